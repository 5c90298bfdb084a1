Partial Class Karta
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Karta))
        Me.txtT5 = New System.Windows.Forms.TextBox
        Me.txtT2 = New System.Windows.Forms.TextBox
        Me.txtT1 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblMusi4 = New System.Windows.Forms.Label
        Me.txtT3 = New System.Windows.Forms.TextBox
        Me.txtT4 = New System.Windows.Forms.TextBox
        Me.txtT6 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtDIC = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtICO = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPSC = New System.Windows.Forms.TextBox
        Me.txtMesto = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtUlice = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNazev = New System.Windows.Forms.TextBox
        Me.lblMusi2 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtPoznamka = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lblSkSl = New System.Windows.Forms.Label
        Me.lblMusi3 = New System.Windows.Forms.Label
        Me.rbSluzebni = New System.Windows.Forms.RadioButton
        Me.rbSoukromy = New System.Windows.Forms.RadioButton
        Me.lblMusi5 = New System.Windows.Forms.Label
        Me.lblMusi1 = New System.Windows.Forms.Label
        Me.btUloz = New System.Windows.Forms.Button
        Me.btZavri = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.llEmail = New System.Windows.Forms.LinkLabel
        Me.llWWW = New System.Windows.Forms.LinkLabel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtWWW = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.btUlozOpravu = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtT5
        '
        Me.txtT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtT5.Location = New System.Drawing.Point(320, 20)
        Me.txtT5.Name = "txtT5"
        Me.txtT5.Size = New System.Drawing.Size(120, 22)
        Me.txtT5.TabIndex = 10
        Me.txtT5.Tag = "23"
        Me.txtT5.Text = ""
        '
        'txtT2
        '
        Me.txtT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtT2.Location = New System.Drawing.Point(25, 50)
        Me.txtT2.Name = "txtT2"
        Me.txtT2.Size = New System.Drawing.Size(120, 22)
        Me.txtT2.TabIndex = 7
        Me.txtT2.Tag = "23"
        Me.txtT2.Text = ""
        '
        'txtT1
        '
        Me.txtT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtT1.Location = New System.Drawing.Point(25, 20)
        Me.txtT1.Name = "txtT1"
        Me.txtT1.Size = New System.Drawing.Size(120, 22)
        Me.txtT1.TabIndex = 6
        Me.txtT1.Tag = "23"
        Me.txtT1.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblMusi4, Me.txtT3, Me.txtT4, Me.txtT6, Me.txtT1, Me.txtT2, Me.txtT5})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 164)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(472, 88)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Telefonní čísla  (1 až 6) :"
        '
        'lblMusi4
        '
        Me.lblMusi4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMusi4.ForeColor = System.Drawing.Color.Red
        Me.lblMusi4.Location = New System.Drawing.Point(151, 27)
        Me.lblMusi4.Name = "lblMusi4"
        Me.lblMusi4.Size = New System.Drawing.Size(10, 21)
        Me.lblMusi4.TabIndex = 25
        Me.lblMusi4.Tag = "22"
        Me.lblMusi4.Text = "*"
        Me.lblMusi4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtT3
        '
        Me.txtT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtT3.Location = New System.Drawing.Point(175, 20)
        Me.txtT3.Name = "txtT3"
        Me.txtT3.Size = New System.Drawing.Size(120, 22)
        Me.txtT3.TabIndex = 8
        Me.txtT3.Tag = "23"
        Me.txtT3.Text = ""
        '
        'txtT4
        '
        Me.txtT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtT4.Location = New System.Drawing.Point(175, 50)
        Me.txtT4.Name = "txtT4"
        Me.txtT4.Size = New System.Drawing.Size(120, 22)
        Me.txtT4.TabIndex = 9
        Me.txtT4.Tag = "23"
        Me.txtT4.Text = ""
        '
        'txtT6
        '
        Me.txtT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtT6.Location = New System.Drawing.Point(320, 49)
        Me.txtT6.Name = "txtT6"
        Me.txtT6.Size = New System.Drawing.Size(120, 22)
        Me.txtT6.TabIndex = 11
        Me.txtT6.Tag = "23"
        Me.txtT6.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtDIC, Me.Label5, Me.txtICO, Me.Label6, Me.Label4, Me.txtPSC, Me.txtMesto, Me.Label3, Me.Label2, Me.txtUlice, Me.Label1, Me.txtNazev, Me.lblMusi2})
        Me.GroupBox2.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(472, 151)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Základní údaje :"
        '
        'txtDIC
        '
        Me.txtDIC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDIC.Location = New System.Drawing.Point(329, 112)
        Me.txtDIC.Name = "txtDIC"
        Me.txtDIC.Size = New System.Drawing.Size(118, 22)
        Me.txtDIC.TabIndex = 5
        Me.txtDIC.Tag = "23"
        Me.txtDIC.Text = "CZ"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(289, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 19)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "DIČ :"
        '
        'txtICO
        '
        Me.txtICO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtICO.Location = New System.Drawing.Point(143, 111)
        Me.txtICO.Name = "txtICO"
        Me.txtICO.Size = New System.Drawing.Size(118, 22)
        Me.txtICO.TabIndex = 4
        Me.txtICO.Tag = "23"
        Me.txtICO.Text = ""
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(26, 113)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 20)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "IČ :"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(324, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 19)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "PSČ :"
        '
        'txtPSC
        '
        Me.txtPSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPSC.Location = New System.Drawing.Point(369, 81)
        Me.txtPSC.Name = "txtPSC"
        Me.txtPSC.Size = New System.Drawing.Size(80, 22)
        Me.txtPSC.TabIndex = 3
        Me.txtPSC.Tag = "23"
        Me.txtPSC.Text = ""
        '
        'txtMesto
        '
        Me.txtMesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMesto.Location = New System.Drawing.Point(143, 81)
        Me.txtMesto.Name = "txtMesto"
        Me.txtMesto.Size = New System.Drawing.Size(175, 22)
        Me.txtMesto.TabIndex = 2
        Me.txtMesto.Tag = "23"
        Me.txtMesto.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(25, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 20)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Město :"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(25, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 20)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Ulice :"
        '
        'txtUlice
        '
        Me.txtUlice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtUlice.Location = New System.Drawing.Point(143, 51)
        Me.txtUlice.Name = "txtUlice"
        Me.txtUlice.Size = New System.Drawing.Size(304, 22)
        Me.txtUlice.TabIndex = 1
        Me.txtUlice.Tag = "23"
        Me.txtUlice.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(25, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 20)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Název účastníka :"
        '
        'txtNazev
        '
        Me.txtNazev.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNazev.Location = New System.Drawing.Point(143, 21)
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.Size = New System.Drawing.Size(304, 22)
        Me.txtNazev.TabIndex = 0
        Me.txtNazev.Tag = "23"
        Me.txtNazev.Text = ""
        '
        'lblMusi2
        '
        Me.lblMusi2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMusi2.ForeColor = System.Drawing.Color.Red
        Me.lblMusi2.Location = New System.Drawing.Point(453, 26)
        Me.lblMusi2.Name = "lblMusi2"
        Me.lblMusi2.Size = New System.Drawing.Size(10, 21)
        Me.lblMusi2.TabIndex = 24
        Me.lblMusi2.Tag = "22"
        Me.lblMusi2.Text = "*"
        Me.lblMusi2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtPoznamka})
        Me.GroupBox3.Location = New System.Drawing.Point(8, 258)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(472, 94)
        Me.GroupBox3.TabIndex = 22
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Poznámka :"
        '
        'txtPoznamka
        '
        Me.txtPoznamka.Location = New System.Drawing.Point(24, 21)
        Me.txtPoznamka.Multiline = True
        Me.txtPoznamka.Name = "txtPoznamka"
        Me.txtPoznamka.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPoznamka.Size = New System.Drawing.Size(416, 60)
        Me.txtPoznamka.TabIndex = 12
        Me.txtPoznamka.Tag = "23"
        Me.txtPoznamka.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblSkSl, Me.lblMusi3, Me.rbSluzebni, Me.rbSoukromy})
        Me.GroupBox4.Location = New System.Drawing.Point(488, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(160, 86)
        Me.GroupBox4.TabIndex = 23
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Soukromý / služební :"
        '
        'lblSkSl
        '
        Me.lblSkSl.ForeColor = System.Drawing.Color.Blue
        Me.lblSkSl.Location = New System.Drawing.Point(8, 32)
        Me.lblSkSl.Name = "lblSkSl"
        Me.lblSkSl.Size = New System.Drawing.Size(143, 23)
        Me.lblSkSl.TabIndex = 26
        Me.lblSkSl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSkSl.Visible = False
        '
        'lblMusi3
        '
        Me.lblMusi3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMusi3.ForeColor = System.Drawing.Color.Red
        Me.lblMusi3.Location = New System.Drawing.Point(139, 42)
        Me.lblMusi3.Name = "lblMusi3"
        Me.lblMusi3.Size = New System.Drawing.Size(10, 21)
        Me.lblMusi3.TabIndex = 25
        Me.lblMusi3.Tag = "22"
        Me.lblMusi3.Text = "*"
        Me.lblMusi3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbSluzebni
        '
        Me.rbSluzebni.Location = New System.Drawing.Point(9, 50)
        Me.rbSluzebni.Name = "rbSluzebni"
        Me.rbSluzebni.Size = New System.Drawing.Size(120, 24)
        Me.rbSluzebni.TabIndex = 14
        Me.rbSluzebni.TabStop = True
        Me.rbSluzebni.Tag = "23"
        Me.rbSluzebni.Text = "Služební kontakt :"
        '
        'rbSoukromy
        '
        Me.rbSoukromy.Location = New System.Drawing.Point(8, 19)
        Me.rbSoukromy.Name = "rbSoukromy"
        Me.rbSoukromy.Size = New System.Drawing.Size(120, 24)
        Me.rbSoukromy.TabIndex = 13
        Me.rbSoukromy.TabStop = True
        Me.rbSoukromy.Tag = "23"
        Me.rbSoukromy.Text = "Soukromý kontakt :"
        '
        'lblMusi5
        '
        Me.lblMusi5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMusi5.ForeColor = System.Drawing.Color.Red
        Me.lblMusi5.Location = New System.Drawing.Point(485, 335)
        Me.lblMusi5.Name = "lblMusi5"
        Me.lblMusi5.Size = New System.Drawing.Size(10, 21)
        Me.lblMusi5.TabIndex = 25
        Me.lblMusi5.Tag = "22"
        Me.lblMusi5.Text = "*"
        Me.lblMusi5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMusi1
        '
        Me.lblMusi1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMusi1.ForeColor = System.Drawing.Color.Red
        Me.lblMusi1.Location = New System.Drawing.Point(501, 329)
        Me.lblMusi1.Name = "lblMusi1"
        Me.lblMusi1.Size = New System.Drawing.Size(153, 23)
        Me.lblMusi1.TabIndex = 26
        Me.lblMusi1.Tag = "22"
        Me.lblMusi1.Text = "Tyto položky musí být vyplněny !"
        Me.lblMusi1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btUloz
        '
        Me.btUloz.Location = New System.Drawing.Point(528, 264)
        Me.btUloz.Name = "btUloz"
        Me.btUloz.TabIndex = 27
        Me.btUloz.Text = "Uložit kartu"
        '
        'btZavri
        '
        Me.btZavri.Location = New System.Drawing.Point(529, 299)
        Me.btZavri.Name = "btZavri"
        Me.btZavri.TabIndex = 28
        Me.btZavri.Text = "Zavřít kartu"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.AddRange(New System.Windows.Forms.Control() {Me.llEmail, Me.llWWW, Me.Label8, Me.Label7, Me.txtWWW, Me.txtEmail})
        Me.GroupBox5.Location = New System.Drawing.Point(488, 104)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(160, 148)
        Me.GroupBox5.TabIndex = 29
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Internet"
        '
        'llEmail
        '
        Me.llEmail.Location = New System.Drawing.Point(8, 47)
        Me.llEmail.Name = "llEmail"
        Me.llEmail.Size = New System.Drawing.Size(143, 23)
        Me.llEmail.TabIndex = 18
        Me.llEmail.TabStop = True
        Me.llEmail.Text = "E-mailová adresa :"
        Me.llEmail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'llWWW
        '
        Me.llWWW.Location = New System.Drawing.Point(8, 108)
        Me.llWWW.Name = "llWWW"
        Me.llWWW.Size = New System.Drawing.Size(143, 23)
        Me.llWWW.TabIndex = 17
        Me.llWWW.TabStop = True
        Me.llWWW.Text = "Adresa www stránek"
        Me.llWWW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 82)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(143, 20)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Stránky WWW:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(143, 20)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "E-mailová adresa :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtWWW
        '
        Me.txtWWW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWWW.Location = New System.Drawing.Point(8, 108)
        Me.txtWWW.Name = "txtWWW"
        Me.txtWWW.Size = New System.Drawing.Size(143, 22)
        Me.txtWWW.TabIndex = 13
        Me.txtWWW.Tag = "23"
        Me.txtWWW.Text = ""
        '
        'txtEmail
        '
        Me.txtEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(8, 47)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(144, 22)
        Me.txtEmail.TabIndex = 12
        Me.txtEmail.Tag = "23"
        Me.txtEmail.Text = ""
        '
        'btUlozOpravu
        '
        Me.btUlozOpravu.Location = New System.Drawing.Point(530, 264)
        Me.btUlozOpravu.Name = "btUlozOpravu"
        Me.btUlozOpravu.TabIndex = 30
        Me.btUlozOpravu.Text = "Ulož opravu"
        '
        'Karta
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(656, 359)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btUlozOpravu, Me.GroupBox5, Me.btZavri, Me.btUloz, Me.lblMusi1, Me.lblMusi5, Me.GroupBox4, Me.GroupBox3, Me.GroupBox2, Me.GroupBox1})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(664, 393)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(664, 393)
        Me.Name = "Karta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Karta volaného účatníka"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btZavri As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDIC As System.Windows.Forms.TextBox
    Friend WithEvents txtICO As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMesto As System.Windows.Forms.TextBox
    Friend WithEvents txtNazev As System.Windows.Forms.TextBox
    Friend WithEvents txtPoznamka As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPSC As System.Windows.Forms.TextBox
    Friend WithEvents txtT1 As System.Windows.Forms.TextBox
    Friend WithEvents txtT2 As System.Windows.Forms.TextBox
    Friend WithEvents txtT3 As System.Windows.Forms.TextBox
    Friend WithEvents txtT4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtT5 As System.Windows.Forms.TextBox
    Friend WithEvents txtT6 As System.Windows.Forms.TextBox
    Friend WithEvents txtUlice As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rbSluzebni As System.Windows.Forms.RadioButton
    Friend WithEvents rbSoukromy As System.Windows.Forms.RadioButton
    Friend WithEvents lblSkSl As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtWWW As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents llEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents llWWW As System.Windows.Forms.LinkLabel
    Friend WithEvents lblMusi1 As System.Windows.Forms.Label
    Friend WithEvents lblMusi2 As System.Windows.Forms.Label
    Friend WithEvents lblMusi3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblMusi4 As System.Windows.Forms.Label
    Friend WithEvents lblMusi5 As System.Windows.Forms.Label
    Friend WithEvents btUlozOpravu As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btUloz As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
