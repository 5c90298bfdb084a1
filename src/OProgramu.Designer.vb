<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OProgramu
    Inherits System.Windows.Forms.Form

    'Overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(OProgramu))
        Me.pBox = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblVerze = New System.Windows.Forms.Label
        Me.lblVyroba = New System.Windows.Forms.Label
        Me.lblVyrobil = New System.Windows.Forms.Label
        Me.btOK = New System.Windows.Forms.Button
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.lblRegCislo = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'pBox
        '
        Me.pBox.Location = New System.Drawing.Point(16, 16)
        Me.pBox.Name = "pBox"
        Me.pBox.Size = New System.Drawing.Size(62, 50)
        Me.pBox.TabIndex = 0
        Me.pBox.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(109, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Telefon Detail"
        '
        'lblVerze
        '
        Me.lblVerze.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVerze.Location = New System.Drawing.Point(11, 74)
        Me.lblVerze.Name = "lblVerze"
        Me.lblVerze.Size = New System.Drawing.Size(307, 23)
        Me.lblVerze.TabIndex = 2
        Me.lblVerze.Text = "verze"
        Me.lblVerze.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVyroba
        '
        Me.lblVyroba.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyroba.Location = New System.Drawing.Point(11, 101)
        Me.lblVyroba.Name = "lblVyroba"
        Me.lblVyroba.Size = New System.Drawing.Size(307, 23)
        Me.lblVyroba.TabIndex = 3
        Me.lblVyroba.Text = "prostředí"
        Me.lblVyroba.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVyrobil
        '
        Me.lblVyrobil.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyrobil.Location = New System.Drawing.Point(11, 131)
        Me.lblVyrobil.Name = "lblVyrobil"
        Me.lblVyrobil.Size = New System.Drawing.Size(307, 23)
        Me.lblVyrobil.TabIndex = 4
        Me.lblVyrobil.Text = "vyrobil"
        Me.lblVyrobil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btOK
        '
        Me.btOK.Location = New System.Drawing.Point(226, 253)
        Me.btOK.Name = "btOK"
        Me.btOK.TabIndex = 5
        Me.btOK.Text = "OK"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(11, 211)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(141, 23)
        Me.LinkLabel1.TabIndex = 7
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Internetové stránky"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(199, 211)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(115, 23)
        Me.LinkLabel2.TabIndex = 8
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "autor@vyvojar.example"
        '
        'lblRegCislo
        '
        Me.lblRegCislo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRegCislo.Location = New System.Drawing.Point(10, 164)
        Me.lblRegCislo.Name = "lblRegCislo"
        Me.lblRegCislo.Size = New System.Drawing.Size(307, 23)
        Me.lblRegCislo.TabIndex = 9
        Me.lblRegCislo.Text = "registrační číslo"
        Me.lblRegCislo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OProgramu
        '
        Me.AcceptButton = Me.btOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(328, 302)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblRegCislo, Me.LinkLabel2, Me.LinkLabel1, Me.btOK, Me.lblVyrobil, Me.lblVyroba, Me.lblVerze, Me.Label1, Me.pBox})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(336, 336)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(336, 336)
        Me.Name = "OProgramu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "O programu"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblRegCislo As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents pBox As System.Windows.Forms.PictureBox
    Friend WithEvents lblVerze As System.Windows.Forms.Label
    Friend WithEvents lblVyrobil As System.Windows.Forms.Label
    Friend WithEvents lblVyroba As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
End Class
