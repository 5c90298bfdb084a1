Partial Public Class [Global]
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lblTarifP
        '
        Me.lblTarifP.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblTarifP.ForeColor = System.Drawing.Color.Black
        Me.lblTarifP.Location = New System.Drawing.Point(232, 24)
        Me.lblTarifP.Name = "lblTarifP"
        Me.lblTarifP.Size = New System.Drawing.Size(240, 23)
        Me.lblTarifP.TabIndex = 37
        Me.lblTarifP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Smerovani
        '
        Me.Smerovani.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Smerovani.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Smerovani.Controls.AddRange(New System.Windows.Forms.Control() {Me.UlozSmerovani, Me.GroupBox15})
        Me.Smerovani.Location = New System.Drawing.Point(4, 40)
        Me.Smerovani.Name = "Smerovani"
        Me.Smerovani.Size = New System.Drawing.Size(648, 260)
        Me.Smerovani.TabIndex = 11
        Me.Smerovani.Text = "Směrování"
        '
        'UlozSmerovani
        '
        Me.UlozSmerovani.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UlozSmerovani.LinkColor = System.Drawing.Color.Red
        Me.UlozSmerovani.Location = New System.Drawing.Point(432, 214)
        Me.UlozSmerovani.Name = "UlozSmerovani"
        Me.UlozSmerovani.Size = New System.Drawing.Size(168, 19)
        Me.UlozSmerovani.TabIndex = 41
        Me.UlozSmerovani.TabStop = True
        Me.UlozSmerovani.Text = "Aktivace / Deaktivace služby"
        Me.UlozSmerovani.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label35, Me.lblPopisSmerovani, Me.Label53, Me.Label57, Me.Label61, Me.Label62, Me.lblCenaSmerovani, Me.Label64, Me.lblSluzbaS, Me.Label66, Me.Label67, Me.lblTarifS})
        Me.GroupBox15.Location = New System.Drawing.Point(7, 9)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(632, 183)
        Me.GroupBox15.TabIndex = 39
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Nastaveno"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label35.Location = New System.Drawing.Point(480, 114)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(121, 24)
        Me.Label35.TabIndex = 60
        Me.Label35.Text = "Popis služby"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPopisSmerovani
        '
        Me.lblPopisSmerovani.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPopisSmerovani.ForeColor = System.Drawing.Color.Black
        Me.lblPopisSmerovani.Location = New System.Drawing.Point(232, 114)
        Me.lblPopisSmerovani.Name = "lblPopisSmerovani"
        Me.lblPopisSmerovani.Size = New System.Drawing.Size(240, 54)
        Me.lblPopisSmerovani.TabIndex = 59
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label53.Location = New System.Drawing.Point(16, 114)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(204, 23)
        Me.Label53.TabIndex = 58
        Me.Label53.Text = "Popis služby ""Pevné směrování"" :"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label57.Location = New System.Drawing.Point(480, 54)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(121, 24)
        Me.Label57.TabIndex = 57
        Me.Label57.Text = "Nastaveno"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label61.Location = New System.Drawing.Point(480, 24)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(121, 24)
        Me.Label61.TabIndex = 56
        Me.Label61.Text = "Název "
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label62.Location = New System.Drawing.Point(480, 84)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(121, 24)
        Me.Label62.TabIndex = 55
        Me.Label62.Text = "Kč bez DPH/ Kč s DPH"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCenaSmerovani
        '
        Me.lblCenaSmerovani.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblCenaSmerovani.ForeColor = System.Drawing.Color.Black
        Me.lblCenaSmerovani.Location = New System.Drawing.Point(232, 84)
        Me.lblCenaSmerovani.Name = "lblCenaSmerovani"
        Me.lblCenaSmerovani.Size = New System.Drawing.Size(240, 23)
        Me.lblCenaSmerovani.TabIndex = 43
        Me.lblCenaSmerovani.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label64.Location = New System.Drawing.Point(16, 84)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(204, 23)
        Me.Label64.TabIndex = 42
        Me.Label64.Text = "Poplatek za službu ""Pevné směrování"" :"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSluzbaS
        '
        Me.lblSluzbaS.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblSluzbaS.ForeColor = System.Drawing.Color.Black
        Me.lblSluzbaS.Location = New System.Drawing.Point(232, 54)
        Me.lblSluzbaS.Name = "lblSluzbaS"
        Me.lblSluzbaS.Size = New System.Drawing.Size(240, 23)
        Me.lblSluzbaS.TabIndex = 41
        Me.lblSluzbaS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label66.Location = New System.Drawing.Point(16, 54)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(204, 23)
        Me.Label66.TabIndex = 40
        Me.Label66.Text = "Nastavená služba ""Pevné směrování"" :"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label67.Location = New System.Drawing.Point(16, 24)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(204, 23)
        Me.Label67.TabIndex = 39
        Me.Label67.Text = "Pro zvolený tarif na volání :"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTarifS
        '
        Me.lblTarifS.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblTarifS.ForeColor = System.Drawing.Color.Black
        Me.lblTarifS.Location = New System.Drawing.Point(232, 24)
        Me.lblTarifS.Name = "lblTarifS"
        Me.lblTarifS.Size = New System.Drawing.Size(240, 23)
        Me.lblTarifS.TabIndex = 37
        Me.lblTarifS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ostatni
        '
        Me.Ostatni.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Ostatni.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ostatni.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox22, Me.GroupBox23})
        Me.Ostatni.Location = New System.Drawing.Point(4, 40)
        Me.Ostatni.Name = "Ostatni"
        Me.Ostatni.Size = New System.Drawing.Size(648, 260)
        Me.Ostatni.TabIndex = 13
        Me.Ostatni.Text = "Ostatní poplatky"
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.GroupBox22.Controls.AddRange(New System.Windows.Forms.Control() {Me.btSmaz2, Me.btSmaz3, Me.btSmaz4, Me.btSmaz1, Me.lblCP4, Me.lblCP3, Me.lblCP2, Me.lblCP1, Me.lblPoplatek4, Me.Label101, Me.lblPoplatek3, Me.Label103, Me.Label104, Me.lblPoplatek2, Me.lblPoplatek1, Me.Label107, Me.Label108, Me.Label109})
        Me.GroupBox22.Location = New System.Drawing.Point(7, 9)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(632, 152)
        Me.GroupBox22.TabIndex = 16
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Nastaveno"
        '
        'btSmaz2
        '
        Me.btSmaz2.Location = New System.Drawing.Point(580, 60)
        Me.btSmaz2.Name = "btSmaz2"
        Me.btSmaz2.Size = New System.Drawing.Size(44, 23)
        Me.btSmaz2.TabIndex = 58
        Me.btSmaz2.Text = "Smaž"
        '
        'btSmaz3
        '
        Me.btSmaz3.Location = New System.Drawing.Point(580, 90)
        Me.btSmaz3.Name = "btSmaz3"
        Me.btSmaz3.Size = New System.Drawing.Size(44, 23)
        Me.btSmaz3.TabIndex = 57
        Me.btSmaz3.Text = "Smaž"
        '
        'btSmaz4
        '
        Me.btSmaz4.Location = New System.Drawing.Point(580, 120)
        Me.btSmaz4.Name = "btSmaz4"
        Me.btSmaz4.Size = New System.Drawing.Size(44, 23)
        Me.btSmaz4.TabIndex = 56
        Me.btSmaz4.Text = "Smaž"
        '
        'btSmaz1
        '
        Me.btSmaz1.Location = New System.Drawing.Point(580, 30)
        Me.btSmaz1.Name = "btSmaz1"
        Me.btSmaz1.Size = New System.Drawing.Size(44, 23)
        Me.btSmaz1.TabIndex = 55
        Me.btSmaz1.Text = "Smaž"
        '
        'lblCP4
        '
        Me.lblCP4.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblCP4.ForeColor = System.Drawing.Color.Black
        Me.lblCP4.Location = New System.Drawing.Point(472, 120)
        Me.lblCP4.Name = "lblCP4"
        Me.lblCP4.Size = New System.Drawing.Size(96, 23)
        Me.lblCP4.TabIndex = 54
        Me.lblCP4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCP3
        '
        Me.lblCP3.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblCP3.ForeColor = System.Drawing.Color.Black
        Me.lblCP3.Location = New System.Drawing.Point(472, 90)
        Me.lblCP3.Name = "lblCP3"
        Me.lblCP3.Size = New System.Drawing.Size(96, 23)
        Me.lblCP3.TabIndex = 53
        Me.lblCP3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCP2
        '
        Me.lblCP2.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblCP2.ForeColor = System.Drawing.Color.Black
        Me.lblCP2.Location = New System.Drawing.Point(472, 60)
        Me.lblCP2.Name = "lblCP2"
        Me.lblCP2.Size = New System.Drawing.Size(96, 23)
        Me.lblCP2.TabIndex = 52
        Me.lblCP2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCP1
        '
        Me.lblCP1.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblCP1.ForeColor = System.Drawing.Color.Black
        Me.lblCP1.Location = New System.Drawing.Point(472, 30)
        Me.lblCP1.Name = "lblCP1"
        Me.lblCP1.Size = New System.Drawing.Size(96, 23)
        Me.lblCP1.TabIndex = 51
        Me.lblCP1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPoplatek4
        '
        Me.lblPoplatek4.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPoplatek4.ForeColor = System.Drawing.Color.Black
        Me.lblPoplatek4.Location = New System.Drawing.Point(112, 120)
        Me.lblPoplatek4.Name = "lblPoplatek4"
        Me.lblPoplatek4.Size = New System.Drawing.Size(352, 21)
        Me.lblPoplatek4.TabIndex = 50
        Me.lblPoplatek4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label101.Location = New System.Drawing.Point(16, 120)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(88, 23)
        Me.Label101.TabIndex = 49
        Me.Label101.Text = "Poplatek č.4 :"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPoplatek3
        '
        Me.lblPoplatek3.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPoplatek3.ForeColor = System.Drawing.Color.Black
        Me.lblPoplatek3.Location = New System.Drawing.Point(112, 90)
        Me.lblPoplatek3.Name = "lblPoplatek3"
        Me.lblPoplatek3.Size = New System.Drawing.Size(352, 23)
        Me.lblPoplatek3.TabIndex = 48
        Me.lblPoplatek3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label103.Location = New System.Drawing.Point(16, 90)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(88, 23)
        Me.Label103.TabIndex = 47
        Me.Label103.Text = "Poplatek č.3 :"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label104.Location = New System.Drawing.Point(120, 10)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(344, 13)
        Me.Label104.TabIndex = 46
        Me.Label104.Text = "Název "
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPoplatek2
        '
        Me.lblPoplatek2.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPoplatek2.ForeColor = System.Drawing.Color.Black
        Me.lblPoplatek2.Location = New System.Drawing.Point(112, 60)
        Me.lblPoplatek2.Name = "lblPoplatek2"
        Me.lblPoplatek2.Size = New System.Drawing.Size(352, 23)
        Me.lblPoplatek2.TabIndex = 45
        Me.lblPoplatek2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPoplatek1
        '
        Me.lblPoplatek1.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPoplatek1.ForeColor = System.Drawing.Color.Black
        Me.lblPoplatek1.Location = New System.Drawing.Point(112, 30)
        Me.lblPoplatek1.Name = "lblPoplatek1"
        Me.lblPoplatek1.Size = New System.Drawing.Size(352, 23)
        Me.lblPoplatek1.TabIndex = 44
        Me.lblPoplatek1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label107.Location = New System.Drawing.Point(16, 60)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(88, 23)
        Me.Label107.TabIndex = 43
        Me.Label107.Text = "Poplatek č.2 :"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label108.Location = New System.Drawing.Point(470, 10)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(121, 13)
        Me.Label108.TabIndex = 42
        Me.Label108.Text = "Kč bez DPH/ Kč s DPH"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label109.Location = New System.Drawing.Point(16, 30)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(88, 23)
        Me.Label109.TabIndex = 41
        Me.Label109.Text = "Poplatek č.1 :"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label99, Me.Label98, Me.txtPoplatek, Me.txtNazevP, Me.UlozOstatni, Me.Label97})
        Me.GroupBox23.Location = New System.Drawing.Point(7, 167)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(632, 83)
        Me.GroupBox23.TabIndex = 15
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Změnit nastavení"
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label99.Location = New System.Drawing.Point(432, 50)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(72, 16)
        Me.Label99.TabIndex = 40
        Me.Label99.Text = "Kč bez DPH"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label98.Location = New System.Drawing.Point(64, 48)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(88, 16)
        Me.Label98.TabIndex = 39
        Me.Label98.Text = "Název poplatku :"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPoplatek
        '
        Me.txtPoplatek.Location = New System.Drawing.Point(384, 48)
        Me.txtPoplatek.Name = "txtPoplatek"
        Me.txtPoplatek.Size = New System.Drawing.Size(40, 20)
        Me.txtPoplatek.TabIndex = 10
        Me.txtPoplatek.Text = "0"
        Me.txtPoplatek.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNazevP
        '
        Me.txtNazevP.Location = New System.Drawing.Point(160, 48)
        Me.txtNazevP.Name = "txtNazevP"
        Me.txtNazevP.Size = New System.Drawing.Size(216, 20)
        Me.txtNazevP.TabIndex = 9
        Me.txtNazevP.Text = ""
        '
        'UlozOstatni
        '
        Me.UlozOstatni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UlozOstatni.LinkColor = System.Drawing.Color.Red
        Me.UlozOstatni.Location = New System.Drawing.Point(512, 48)
        Me.UlozOstatni.Name = "UlozOstatni"
        Me.UlozOstatni.Size = New System.Drawing.Size(83, 19)
        Me.UlozOstatni.TabIndex = 8
        Me.UlozOstatni.TabStop = True
        Me.UlozOstatni.Text = "Uložit změny"
        Me.UlozOstatni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(162, 24)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(278, 16)
        Me.Label97.TabIndex = 6
        Me.Label97.Text = "Napište název poplatku a měsíční částku bez DPH"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DPH
        '
        Me.DPH.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.DPH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DPH.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox11, Me.GroupBox12})
        Me.DPH.Location = New System.Drawing.Point(4, 40)
        Me.DPH.Name = "DPH"
        Me.DPH.Size = New System.Drawing.Size(648, 260)
        Me.DPH.TabIndex = 8
        Me.DPH.Text = "DPH"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.AddRange(New System.Windows.Forms.Control() {Me.UlozDPH, Me.Label7, Me.cbDPH})
        Me.GroupBox11.Location = New System.Drawing.Point(7, 167)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(632, 83)
        Me.GroupBox11.TabIndex = 13
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Změnit nastavení"
        '
        'UlozDPH
        '
        Me.UlozDPH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UlozDPH.LinkColor = System.Drawing.Color.Red
        Me.UlozDPH.Location = New System.Drawing.Point(512, 48)
        Me.UlozDPH.Name = "UlozDPH"
        Me.UlozDPH.Size = New System.Drawing.Size(83, 19)
        Me.UlozDPH.TabIndex = 8
        Me.UlozDPH.TabStop = True
        Me.UlozDPH.Text = "Uložit změny"
        Me.UlozDPH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(192, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(148, 16)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Vyberte druh DPH :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cbDPH
        '
        Me.cbDPH.Location = New System.Drawing.Point(192, 48)
        Me.cbDPH.Name = "cbDPH"
        Me.cbDPH.Size = New System.Drawing.Size(152, 21)
        Me.cbDPH.TabIndex = 5
        Me.cbDPH.Text = "DPH"
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.GroupBox12.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label55, Me.lblDPH, Me.lblNazevDPH, Me.Label58, Me.Label59, Me.Label60})
        Me.GroupBox12.Location = New System.Drawing.Point(7, 9)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(632, 152)
        Me.GroupBox12.TabIndex = 12
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Nastaveno"
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label55.Location = New System.Drawing.Point(335, 21)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(121, 24)
        Me.Label55.TabIndex = 38
        Me.Label55.Text = "Název "
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDPH
        '
        Me.lblDPH.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblDPH.ForeColor = System.Drawing.Color.Black
        Me.lblDPH.Location = New System.Drawing.Point(152, 54)
        Me.lblDPH.Name = "lblDPH"
        Me.lblDPH.Size = New System.Drawing.Size(174, 23)
        Me.lblDPH.TabIndex = 37
        Me.lblDPH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNazevDPH
        '
        Me.lblNazevDPH.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblNazevDPH.ForeColor = System.Drawing.Color.Black
        Me.lblNazevDPH.Location = New System.Drawing.Point(152, 21)
        Me.lblNazevDPH.Name = "lblNazevDPH"
        Me.lblNazevDPH.Size = New System.Drawing.Size(174, 23)
        Me.lblNazevDPH.TabIndex = 36
        Me.lblNazevDPH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label58.Location = New System.Drawing.Point(16, 54)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(124, 23)
        Me.Label58.TabIndex = 35
        Me.Label58.Text = "Výška daně"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label59.Location = New System.Drawing.Point(335, 54)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(121, 24)
        Me.Label59.TabIndex = 30
        Me.Label59.Text = "%"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label60.Location = New System.Drawing.Point(16, 21)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(124, 23)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "Daň z přidané hodnoty"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DATelefonI
        '
        Me.DATelefonI.DeleteCommand = Me.OleDbDeleteCommand2
        Me.DATelefonI.InsertCommand = Me.OleDbInsertCommand2
        Me.DATelefonI.SelectCommand = Me.OleDbSelectCommand2
        Me.DATelefonI.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TTelefonI", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("NazevT", "NazevT"), New System.Data.Common.DataColumnMapping("CenaT", "CenaT"), New System.Data.Common.DataColumnMapping("PopisT", "PopisT"), New System.Data.Common.DataColumnMapping("T1T", "T1T"), New System.Data.Common.DataColumnMapping("C1T", "C1T"), New System.Data.Common.DataColumnMapping("LinkaTelefon", "LinkaTelefon"), New System.Data.Common.DataColumnMapping("LinkaISDN", "LinkaISDN"), New System.Data.Common.DataColumnMapping("DruhPratele", "DruhPratele"), New System.Data.Common.DataColumnMapping("PopisPratele", "PopisPratele"), New System.Data.Common.DataColumnMapping("CenaPratele", "CenaPratele"), New System.Data.Common.DataColumnMapping("AktivniPratele", "AktivniPratele"), New System.Data.Common.DataColumnMapping("PopisInfolimit", "PopisInfolimit"), New System.Data.Common.DataColumnMapping("CenaInfolimit", "CenaInfolimit"), New System.Data.Common.DataColumnMapping("AktivniInfolimit", "AktivniInfolimit"), New System.Data.Common.DataColumnMapping("PopisSmerovani", "PopisSmerovani"), New System.Data.Common.DataColumnMapping("CenaSmerovani", "CenaSmerovani"), New System.Data.Common.DataColumnMapping("AktivniSmerovani", "AktivniSmerovani"), New System.Data.Common.DataColumnMapping("Text150", "Text150"), New System.Data.Common.DataColumnMapping("Text50", "Text50"), New System.Data.Common.DataColumnMapping("CisloCele", "CisloCele"), New System.Data.Common.DataColumnMapping("CisloDesetinne", "CisloDesetinne"), New System.Data.Common.DataColumnMapping("DruhSoukrPodnik", "DruhSoukrPodnik")})})
        Me.DATelefonI.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM TTelefonI WHERE (ID = ?) AND (AktivniInfolimit = ?) AND (AktivniPrat" & _
        "ele = ?) AND (AktivniSmerovani = ?) AND (C1T = ? OR ? IS NULL AND C1T IS NULL) " & _
        "AND (CenaInfolimit = ? OR ? IS NULL AND CenaInfolimit IS NULL) AND (CenaPratele " & _
        "= ? OR ? IS NULL AND CenaPratele IS NULL) AND (CenaSmerovani = ? OR ? IS NULL AN" & _
        "D CenaSmerovani IS NULL) AND (CenaT = ? OR ? IS NULL AND CenaT IS NULL) AND (Cis" & _
        "loDesetinne = ? OR ? IS NULL AND CisloDesetinne IS NULL) AND (DruhPratele = ?) A" & _
        "ND (DruhSoukrPodnik = ?) AND (LinkaISDN = ?) AND (LinkaTelefon = ?) AND (NazevT " & _
        "= ? OR ? IS NULL AND NazevT IS NULL) AND (PopisInfolimit = ? OR ? IS NULL AND Po" & _
        "pisInfolimit IS NULL) AND (PopisPratele = ? OR ? IS NULL AND PopisPratele IS NUL" & _
        "L) AND (PopisSmerovani = ? OR ? IS NULL AND PopisSmerovani IS NULL) AND (PopisT " & _
        "= ? OR ? IS NULL AND PopisT IS NULL) AND (T1T = ? OR ? IS NULL AND T1T IS NULL) " & _
        "AND (Text150 = ? OR ? IS NULL AND Text150 IS NULL) AND (Text50 = ? OR ? IS NULL " & _
        "AND Text50 IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AktivniInfolimit", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AktivniInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AktivniPratele", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AktivniPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AktivniSmerovani", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AktivniSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_C1T", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_C1T1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaInfolimit", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaInfolimit1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaPratele", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaPratele1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaSmerovani", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaSmerovani1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaT", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaT1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CisloDesetinne", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CisloDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CisloDesetinne1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CisloDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DruhPratele", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DruhPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DruhSoukrPodnik", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DruhSoukrPodnik", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LinkaISDN", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LinkaISDN", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LinkaTelefon", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LinkaTelefon", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NazevT", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NazevT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NazevT1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NazevT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisInfolimit", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisInfolimit1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisPratele", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisPratele1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisSmerovani", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisSmerovani1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisT", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisT1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T1T", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T1T1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text150", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text150", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text1501", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text150", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text50", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text50", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text501", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text50", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password=""""" & Global.Microsoft.VisualBasic.ChrW(59) & "User ID=Admin;Data Source=NewTelTarif.mdb;Mode=Share Deny None" & Global.Microsoft.VisualBasic.ChrW(59) & "Extended Properties=""""" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:System database=""""" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Registry" & _
        " Path=""""" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Database Password=""""" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Engine Type=5" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Database Locking Mode=1" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Global Partial Bulk Ops=2" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Globa" & _
        "l Bulk Transactions=1" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:New Database Password=""""" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Create System Database=False" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Encrypt Database=False" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Don't Copy Locale on Compact=False" & _
        "" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Compact Without Replica Repair=False" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:SFP=False"
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO TTelefonI(AktivniInfolimit, AktivniPratele, AktivniSmerovani, C1T, C" & _
        "enaInfolimit, CenaPratele, CenaSmerovani, CenaT, CisloCele, CisloDesetinne, Druh" & _
        "Pratele, DruhSoukrPodnik, LinkaISDN, LinkaTelefon, NazevT, PopisInfolimit, Popis" & _
        "Pratele, PopisSmerovani, PopisT, T1T, Text150, Text50) VALUES (?, ?, ?, ?, ?, ?," & _
        " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AktivniInfolimit", System.Data.OleDb.OleDbType.[Boolean], 2, "AktivniInfolimit"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AktivniPratele", System.Data.OleDb.OleDbType.[Boolean], 2, "AktivniPratele"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AktivniSmerovani", System.Data.OleDb.OleDbType.[Boolean], 2, "AktivniSmerovani"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("C1T", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1T", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaInfolimit", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaInfolimit", System.Data.DataRowVersion.Current, Nothing))
    End Sub

End Class
