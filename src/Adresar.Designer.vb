Partial Class Adresar
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtP1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTest As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FilesList As System.Windows.Forms.ListBox
    Friend WithEvents FoldersList As System.Windows.Forms.ListBox
    Friend WithEvents DrivesList As System.Windows.Forms.ComboBox
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents BtZmen As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Adresar))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.FilesList = New System.Windows.Forms.ListBox
        Me.FoldersList = New System.Windows.Forms.ListBox
        Me.btOK = New System.Windows.Forms.Button
        Me.BtZmen = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.DrivesList = New System.Windows.Forms.ComboBox
        Me.txtTest = New System.Windows.Forms.TextBox
        Me.txtP1 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(102, 73)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(345, 20)
        Me.TextBox1.TabIndex = 32
        Me.TextBox1.Text = "TextBox1"
        '
        'FilesList
        '
        Me.FilesList.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilesList.ItemHeight = 14
        Me.FilesList.Location = New System.Drawing.Point(256, 104)
        Me.FilesList.Name = "FilesList"
        Me.FilesList.Size = New System.Drawing.Size(192, 158)
        Me.FilesList.TabIndex = 31
        '
        'FoldersList
        '
        Me.FoldersList.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoldersList.ItemHeight = 14
        Me.FoldersList.Location = New System.Drawing.Point(21, 104)
        Me.FoldersList.Name = "FoldersList"
        Me.FoldersList.Size = New System.Drawing.Size(227, 158)
        Me.FoldersList.Sorted = True
        Me.FoldersList.TabIndex = 30
        '
        'btOK
        '
        Me.btOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btOK.Location = New System.Drawing.Point(480, 240)
        Me.btOK.Name = "btOK"
        Me.btOK.Size = New System.Drawing.Size(88, 24)
        Me.btOK.TabIndex = 28
        Me.btOK.Text = "Zpět"
        Me.btOK.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtZmen
        '
        Me.BtZmen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BtZmen.Location = New System.Drawing.Point(480, 192)
        Me.BtZmen.Name = "BtZmen"
        Me.BtZmen.Size = New System.Drawing.Size(88, 24)
        Me.BtZmen.TabIndex = 27
        Me.BtZmen.Text = "Vybrat cestu"
        Me.BtZmen.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(491, 33)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Vyberte cestu k adresáři se starší verzí programu TelVypis verze 1O ze kterého bud" & _
        "ete převádět data do nové verze Telefon Detail"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DrivesList
        '
        Me.DrivesList.Location = New System.Drawing.Point(21, 73)
        Me.DrivesList.Name = "DrivesList"
        Me.DrivesList.Size = New System.Drawing.Size(77, 21)
        Me.DrivesList.TabIndex = 33
        Me.DrivesList.Text = "ComboBox1"
        '
        'txtTest
        '
        Me.txtTest.Location = New System.Drawing.Point(536, 8)
        Me.txtTest.Name = "txtTest"
        Me.txtTest.TabIndex = 34
        Me.txtTest.Text = ""
        Me.txtTest.Visible = False
        '
        'txtP1
        '
        Me.txtP1.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtP1.Location = New System.Drawing.Point(452, 73)
        Me.txtP1.Name = "txtP1"
        Me.txtP1.ReadOnly = True
        Me.txtP1.Size = New System.Drawing.Size(115, 20)
        Me.txtP1.TabIndex = 35
        Me.txtP1.Text = "\Zaloha Telefon Detail"
        Me.txtP1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(5, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(582, 7)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        '
        'Adresar
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(592, 286)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.txtP1, Me.txtTest, Me.DrivesList, Me.TextBox1, Me.FilesList, Me.FoldersList, Me.btOK, Me.BtZmen, Me.Label1})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(600, 320)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 320)
        Me.Name = "Adresar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Výběr adresáře"
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
