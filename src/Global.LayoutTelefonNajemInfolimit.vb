Option Strict Off
Option Explicit On 

Imports System.Data.OleDb

Partial Public Class [Global]
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart1()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Telefon, Me.Najem, Me.Infolimit, Me.Pomer, Me.Rozucto, Me.Internet, Me.Balicky, Me.EUcet, Me.Omezeni, Me.Memobox, Me.Pratele, Me.Smerovani, Me.Ostatni, Me.DPH})
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(656, 304)
        Me.TabControl1.TabIndex = 0
        '
        'Telefon
        '
        Me.Telefon.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Telefon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Telefon.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox6, Me.GroupBox7})
        Me.Telefon.Location = New System.Drawing.Point(4, 40)
        Me.Telefon.Name = "Telefon"
        Me.Telefon.Size = New System.Drawing.Size(648, 260)
        Me.Telefon.TabIndex = 0
        Me.Telefon.Text = "Tarif volání"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label36, Me.rbTelLinkaT, Me.rbISDNT, Me.rbKarneval, Me.Label14, Me.cbTelTarif, Me.UlozTelTarif})
        Me.GroupBox6.Location = New System.Drawing.Point(7, 167)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(632, 83)
        Me.GroupBox6.TabIndex = 11
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Změnit nastavení"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(16, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(136, 16)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "Vyberte druh linky :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbTelLinkaT
        '
        Me.rbTelLinkaT.Location = New System.Drawing.Point(160, 16)
        Me.rbTelLinkaT.Name = "rbTelLinkaT"
        Me.rbTelLinkaT.Size = New System.Drawing.Size(120, 24)
        Me.rbTelLinkaT.TabIndex = 6
        Me.rbTelLinkaT.Text = "Telefonní linka"
        '
        'rbISDNT
        '
        Me.rbISDNT.Location = New System.Drawing.Point(288, 16)
        Me.rbISDNT.Name = "rbISDNT"
        Me.rbISDNT.Size = New System.Drawing.Size(152, 24)
        Me.rbISDNT.TabIndex = 7
        Me.rbISDNT.Text = "Digitální linka ISDN"
        '
        'rbKarneval
        '
        Me.rbKarneval.Location = New System.Drawing.Point(448, 16)
        Me.rbKarneval.Name = "rbKarneval"
        Me.rbKarneval.Size = New System.Drawing.Size(120, 24)
        Me.rbKarneval.TabIndex = 8
        Me.rbKarneval.Text = "Kabelová linka"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 50)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(136, 16)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Vyberte tarif :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbTelTarif
        '
        Me.cbTelTarif.Enabled = False
        Me.cbTelTarif.Location = New System.Drawing.Point(160, 48)
        Me.cbTelTarif.Name = "cbTelTarif"
        Me.cbTelTarif.Size = New System.Drawing.Size(336, 21)
        Me.cbTelTarif.TabIndex = 10
        Me.cbTelTarif.Text = "Telefonní tarif"
        '
        'UlozTelTarif
        '
        Me.UlozTelTarif.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UlozTelTarif.LinkColor = System.Drawing.Color.Red
        Me.UlozTelTarif.Location = New System.Drawing.Point(512, 48)
        Me.UlozTelTarif.Name = "UlozTelTarif"
        Me.UlozTelTarif.Size = New System.Drawing.Size(83, 19)
        Me.UlozTelTarif.TabIndex = 11
        Me.UlozTelTarif.TabStop = True
        Me.UlozTelTarif.Text = "Uložit změny"
        Me.UlozTelTarif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.GroupBox7.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblVolneMinuty, Me.lblVM, Me.lblDruhLinkyT, Me.Label18, Me.lblSluzbyT, Me.Label1, Me.Label2, Me.lblPausalT, Me.lblNazevT, Me.Label4, Me.Label8, Me.Label12})
        Me.GroupBox7.Location = New System.Drawing.Point(7, 9)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(632, 152)
        Me.GroupBox7.TabIndex = 10
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Nastaveno"
        '
        'lblVolneMinuty
        '
        Me.lblVolneMinuty.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblVolneMinuty.ForeColor = System.Drawing.Color.Black
        Me.lblVolneMinuty.Location = New System.Drawing.Point(464, 114)
        Me.lblVolneMinuty.Name = "lblVolneMinuty"
        Me.lblVolneMinuty.Size = New System.Drawing.Size(160, 23)
        Me.lblVolneMinuty.TabIndex = 52
        Me.lblVolneMinuty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVM
        '
        Me.lblVM.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblVM.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.lblVM.Location = New System.Drawing.Point(464, 87)
        Me.lblVM.Name = "lblVM"
        Me.lblVM.Size = New System.Drawing.Size(160, 23)
        Me.lblVM.TabIndex = 51
        Me.lblVM.Text = "Volné minuty :"
        Me.lblVM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDruhLinkyT
        '
        Me.lblDruhLinkyT.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblDruhLinkyT.ForeColor = System.Drawing.Color.Black
        Me.lblDruhLinkyT.Location = New System.Drawing.Point(464, 54)
        Me.lblDruhLinkyT.Name = "lblDruhLinkyT"
        Me.lblDruhLinkyT.Size = New System.Drawing.Size(160, 23)
        Me.lblDruhLinkyT.TabIndex = 50
        Me.lblDruhLinkyT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label18.Location = New System.Drawing.Point(464, 21)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(160, 23)
        Me.Label18.TabIndex = 49
        Me.Label18.Text = "Druh linky :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSluzbyT
        '
        Me.lblSluzbyT.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblSluzbyT.ForeColor = System.Drawing.Color.Black
        Me.lblSluzbyT.Location = New System.Drawing.Point(152, 89)
        Me.lblSluzbyT.Name = "lblSluzbyT"
        Me.lblSluzbyT.Size = New System.Drawing.Size(176, 49)
        Me.lblSluzbyT.TabIndex = 48
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 23)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Služby v ceně paušálu :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label2.Location = New System.Drawing.Point(335, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 24)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Název "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPausalT
        '
        Me.lblPausalT.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPausalT.ForeColor = System.Drawing.Color.Black
        Me.lblPausalT.Location = New System.Drawing.Point(152, 54)
        Me.lblPausalT.Name = "lblPausalT"
        Me.lblPausalT.Size = New System.Drawing.Size(174, 23)
        Me.lblPausalT.TabIndex = 45
        Me.lblPausalT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNazevT
        '
        Me.lblNazevT.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblNazevT.ForeColor = System.Drawing.Color.Black
        Me.lblNazevT.Location = New System.Drawing.Point(152, 21)
        Me.lblNazevT.Name = "lblNazevT"
        Me.lblNazevT.Size = New System.Drawing.Size(174, 23)
        Me.lblNazevT.TabIndex = 44
        Me.lblNazevT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 23)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "Paušální poplatek :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label8.Location = New System.Drawing.Point(335, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(121, 24)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "Kč bez DPH/ Kč s DPH"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(124, 23)
        Me.Label12.TabIndex = 41
        Me.Label12.Text = "Tarif na volání :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Najem
        '
        Me.Najem.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Najem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Najem.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox9, Me.GroupBox10})
        Me.Najem.Location = New System.Drawing.Point(4, 40)
        Me.Najem.Name = "Najem"
        Me.Najem.Size = New System.Drawing.Size(648, 260)
        Me.Najem.TabIndex = 4
        Me.Najem.Text = "Pronájem přístroje"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.AddRange(New System.Windows.Forms.Control() {Me.UlozPristroj, Me.Label34, Me.cbPristroj})
        Me.GroupBox9.Location = New System.Drawing.Point(7, 167)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(632, 83)
        Me.GroupBox9.TabIndex = 11
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Změnit nastavení"
        '
        'UlozPristroj
        '
        Me.UlozPristroj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UlozPristroj.LinkColor = System.Drawing.Color.Red
        Me.UlozPristroj.Location = New System.Drawing.Point(512, 48)
        Me.UlozPristroj.Name = "UlozPristroj"
        Me.UlozPristroj.Size = New System.Drawing.Size(83, 19)
        Me.UlozPristroj.TabIndex = 8
        Me.UlozPristroj.TabStop = True
        Me.UlozPristroj.Text = "Uložit změny"
        Me.UlozPristroj.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(160, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(300, 16)
        Me.Label34.TabIndex = 6
        Me.Label34.Text = "Vyberte pronajatý telefonní přístroj :"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbPristroj
        '
        Me.cbPristroj.Location = New System.Drawing.Point(160, 48)
        Me.cbPristroj.Name = "cbPristroj"
        Me.cbPristroj.Size = New System.Drawing.Size(216, 21)
        Me.cbPristroj.TabIndex = 5
        Me.cbPristroj.Text = "Telefonní přístroj"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.GroupBox10.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblN, Me.lblP, Me.lblSDRoky, Me.lblVU, Me.Label45, Me.Label46, Me.lblCenaNajmu, Me.lblNazevNajmu, Me.Label49, Me.Label50, Me.Label51})
        Me.GroupBox10.Location = New System.Drawing.Point(7, 9)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(632, 152)
        Me.GroupBox10.TabIndex = 10
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Nastaveno"
        '
        'lblN
        '
        Me.lblN.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblN.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblN.Location = New System.Drawing.Point(320, 117)
        Me.lblN.Name = "lblN"
        Me.lblN.Size = New System.Drawing.Size(152, 23)
        Me.lblN.TabIndex = 58
        Me.lblN.Text = "NE = bez údržby"
        Me.lblN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP
        '
        Me.lblP.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblP.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblP.Location = New System.Drawing.Point(168, 117)
        Me.lblP.Name = "lblP"
        Me.lblP.Size = New System.Drawing.Size(152, 23)
        Me.lblP.TabIndex = 57
        Me.lblP.Text = "ANO = včetně údržby"
        Me.lblP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSDRoky
        '
        Me.lblSDRoky.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblSDRoky.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblSDRoky.Location = New System.Drawing.Point(488, 88)
        Me.lblSDRoky.Name = "lblSDRoky"
        Me.lblSDRoky.Size = New System.Drawing.Size(121, 24)
        Me.lblSDRoky.TabIndex = 56
        Me.lblSDRoky.Text = "Údržba přístroje"
        Me.lblSDRoky.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVU
        '
        Me.lblVU.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblVU.ForeColor = System.Drawing.Color.Black
        Me.lblVU.Location = New System.Drawing.Point(168, 87)
        Me.lblVU.Name = "lblVU"
        Me.lblVU.Size = New System.Drawing.Size(304, 23)
        Me.lblVU.TabIndex = 55
        Me.lblVU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label45.Location = New System.Drawing.Point(16, 87)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(137, 23)
        Me.Label45.TabIndex = 54
        Me.Label45.Text = "Včetně údržby :"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label46.Location = New System.Drawing.Point(488, 56)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(121, 24)
        Me.Label46.TabIndex = 30
        Me.Label46.Text = "Kč bez DPH/ Kč s DPH"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCenaNajmu
        '
        Me.lblCenaNajmu.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblCenaNajmu.ForeColor = System.Drawing.Color.Black
        Me.lblCenaNajmu.Location = New System.Drawing.Point(168, 54)
        Me.lblCenaNajmu.Name = "lblCenaNajmu"
        Me.lblCenaNajmu.Size = New System.Drawing.Size(304, 23)
        Me.lblCenaNajmu.TabIndex = 37
        Me.lblCenaNajmu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNazevNajmu
        '
        Me.lblNazevNajmu.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblNazevNajmu.ForeColor = System.Drawing.Color.Black
        Me.lblNazevNajmu.Location = New System.Drawing.Point(168, 21)
        Me.lblNazevNajmu.Name = "lblNazevNajmu"
        Me.lblNazevNajmu.Size = New System.Drawing.Size(304, 23)
        Me.lblNazevNajmu.TabIndex = 36
        Me.lblNazevNajmu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label49.Location = New System.Drawing.Point(16, 54)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(137, 23)
        Me.Label49.TabIndex = 35
        Me.Label49.Text = "Poplatek za pronájem :"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label50.Location = New System.Drawing.Point(488, 24)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(121, 24)
        Me.Label50.TabIndex = 38
        Me.Label50.Text = "Název "
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label51.Location = New System.Drawing.Point(16, 21)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(137, 23)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Pronajatý přístroj :"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Infolimit
        '
        Me.Infolimit.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Infolimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Infolimit.Controls.AddRange(New System.Windows.Forms.Control() {Me.UlozInfolimit, Me.GroupBox14})
        Me.Infolimit.Location = New System.Drawing.Point(4, 40)
        Me.Infolimit.Name = "Infolimit"
        Me.Infolimit.Size = New System.Drawing.Size(648, 260)
        Me.Infolimit.TabIndex = 9
        Me.Infolimit.Text = "Infolimit"
        '
        'UlozInfolimit
        '
        Me.UlozInfolimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UlozInfolimit.LinkColor = System.Drawing.Color.Red
        Me.UlozInfolimit.Location = New System.Drawing.Point(432, 214)
        Me.UlozInfolimit.Name = "UlozInfolimit"
        Me.UlozInfolimit.Size = New System.Drawing.Size(168, 19)
        Me.UlozInfolimit.TabIndex = 40
        Me.UlozInfolimit.TabStop = True
        Me.UlozInfolimit.Text = "Aktivace / Deaktivace služby"
        Me.UlozInfolimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label23, Me.lblPopisInfolimit, Me.Label39, Me.Label40, Me.Label44, Me.Label47, Me.lblCenaInfolimit, Me.Label52, Me.lblSluzbaI, Me.Label54, Me.Label56, Me.lblTarifInfolimit})
        Me.GroupBox14.Location = New System.Drawing.Point(7, 9)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(632, 183)
        Me.GroupBox14.TabIndex = 38
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Nastaveno"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label23.Location = New System.Drawing.Point(480, 114)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(121, 24)
        Me.Label23.TabIndex = 60
        Me.Label23.Text = "Popis služby"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPopisInfolimit
        '
        Me.lblPopisInfolimit.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPopisInfolimit.ForeColor = System.Drawing.Color.Black
        Me.lblPopisInfolimit.Location = New System.Drawing.Point(184, 114)
        Me.lblPopisInfolimit.Name = "lblPopisInfolimit"
        Me.lblPopisInfolimit.Size = New System.Drawing.Size(288, 54)
        Me.lblPopisInfolimit.TabIndex = 59
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label39.Location = New System.Drawing.Point(16, 114)
        Me.Label39.Name = "Label39"
    End Sub
#End Region
End Class
