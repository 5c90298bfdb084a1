Partial Class Registrace
    Inherits System.Windows.Forms.Form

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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtJmeno As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtNarozeni As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPrijmeni As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTelefon As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPSC As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtMesto As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtUlice As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btIhned As System.Windows.Forms.Button
    Friend WithEvents btPozdeji As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents chbSouhlas As System.Windows.Forms.CheckBox
    Friend WithEvents ChbInformace As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Registrace))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtJmeno = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtNarozeni = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPrijmeni = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtTelefon = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPSC = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtMesto = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtUlice = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.btIhned = New System.Windows.Forms.Button
        Me.btPozdeji = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.chbSouhlas = New System.Windows.Forms.CheckBox
        Me.ChbInformace = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(9, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Jméno :"
        '
        'txtJmeno
        '
        Me.txtJmeno.Location = New System.Drawing.Point(118, 20)
        Me.txtJmeno.Name = "txtJmeno"
        Me.txtJmeno.Size = New System.Drawing.Size(146, 20)
        Me.txtJmeno.TabIndex = 1
        Me.txtJmeno.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtEmail, Me.Label4, Me.txtNarozeni, Me.Label3, Me.txtPrijmeni, Me.Label2, Me.txtJmeno, Me.Label1})
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(277, 127)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Povinné údaje pro registraci :"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(118, 95)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(146, 20)
        Me.txtEmail.TabIndex = 7
        Me.txtEmail.Text = "@"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(9, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "E-mail :"
        '
        'txtNarozeni
        '
        Me.txtNarozeni.Location = New System.Drawing.Point(118, 70)
        Me.txtNarozeni.Name = "txtNarozeni"
        Me.txtNarozeni.Size = New System.Drawing.Size(146, 20)
        Me.txtNarozeni.TabIndex = 5
        Me.txtNarozeni.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(9, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Rok narození :"
        '
        'txtPrijmeni
        '
        Me.txtPrijmeni.Location = New System.Drawing.Point(118, 45)
        Me.txtPrijmeni.Name = "txtPrijmeni"
        Me.txtPrijmeni.Size = New System.Drawing.Size(146, 20)
        Me.txtPrijmeni.TabIndex = 3
        Me.txtPrijmeni.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(9, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Příjmení :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtTelefon, Me.Label5, Me.txtPSC, Me.Label6, Me.txtMesto, Me.Label7, Me.txtUlice, Me.Label8})
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(293, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(277, 127)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dobrovolné údaje :"
        '
        'txtTelefon
        '
        Me.txtTelefon.Location = New System.Drawing.Point(118, 95)
        Me.txtTelefon.Name = "txtTelefon"
        Me.txtTelefon.Size = New System.Drawing.Size(146, 20)
        Me.txtTelefon.TabIndex = 7
        Me.txtTelefon.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(9, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Telefon :"
        '
        'txtPSC
        '
        Me.txtPSC.Location = New System.Drawing.Point(118, 70)
        Me.txtPSC.Name = "txtPSC"
        Me.txtPSC.Size = New System.Drawing.Size(146, 20)
        Me.txtPSC.TabIndex = 5
        Me.txtPSC.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(9, 73)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "PSČ :"
        '
        'txtMesto
        '
        Me.txtMesto.Location = New System.Drawing.Point(118, 45)
        Me.txtMesto.Name = "txtMesto"
        Me.txtMesto.Size = New System.Drawing.Size(146, 20)
        Me.txtMesto.TabIndex = 3
        Me.txtMesto.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(9, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Město :"
        '
        'txtUlice
        '
        Me.txtUlice.Location = New System.Drawing.Point(118, 20)
        Me.txtUlice.Name = "txtUlice"
        Me.txtUlice.Size = New System.Drawing.Size(146, 20)
        Me.txtUlice.TabIndex = 1
        Me.txtUlice.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(9, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Ulice :"
        '
        'btIhned
        '
        Me.btIhned.Location = New System.Drawing.Point(80, 192)
        Me.btIhned.Name = "btIhned"
        Me.btIhned.Size = New System.Drawing.Size(122, 23)
        Me.btIhned.TabIndex = 4
        Me.btIhned.Text = "Registrovat On-line"
        '
        'btPozdeji
        '
        Me.btPozdeji.Location = New System.Drawing.Point(372, 192)
        Me.btPozdeji.Name = "btPozdeji"
        Me.btPozdeji.Size = New System.Drawing.Size(122, 23)
        Me.btPozdeji.TabIndex = 5
        Me.btPozdeji.Text = "Registrovat E-mailem"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "doc1"
        '
        'chbSouhlas
        '
        Me.chbSouhlas.Location = New System.Drawing.Point(8, 144)
        Me.chbSouhlas.Name = "chbSouhlas"
        Me.chbSouhlas.Size = New System.Drawing.Size(268, 28)
        Me.chbSouhlas.TabIndex = 6
        Me.chbSouhlas.Text = "Souhlasím se zařazením dat do databáze programátora (pouze pro jeho potřebu)"
        '
        'ChbInformace
        '
        Me.ChbInformace.Location = New System.Drawing.Point(298, 144)
        Me.ChbInformace.Name = "ChbInformace"
        Me.ChbInformace.Size = New System.Drawing.Size(266, 24)
        Me.ChbInformace.TabIndex = 7
        Me.ChbInformace.Text = "Chci být informován o nových verzích programu"
        '
        'Registrace
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.ClientSize = New System.Drawing.Size(576, 238)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ChbInformace, Me.chbSouhlas, Me.btPozdeji, Me.btIhned, Me.GroupBox2, Me.GroupBox1})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(584, 272)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(584, 272)
        Me.Name = "Registrace"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registrace"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
