Imports System.Web.Mail
Imports System.Data.OleDb
Imports Telefon_Detail.Pristupy


Partial Public Class [Global]
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'Label39
        '
        Me.Label39.Size = New System.Drawing.Size(157, 23)
        Me.Label39.TabIndex = 58
        Me.Label39.Text = "Popis služby ""Infolimit"" :"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label40.Location = New System.Drawing.Point(480, 54)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(121, 24)
        Me.Label40.TabIndex = 57
        Me.Label40.Text = "Nastaveno"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label44.Location = New System.Drawing.Point(480, 24)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(121, 24)
        Me.Label44.TabIndex = 56
        Me.Label44.Text = "Název "
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label47.Location = New System.Drawing.Point(480, 84)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(121, 24)
        Me.Label47.TabIndex = 55
        Me.Label47.Text = "Kč bez DPH/ Kč s DPH"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCenaInfolimit
        '
        Me.lblCenaInfolimit.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblCenaInfolimit.ForeColor = System.Drawing.Color.Black
        Me.lblCenaInfolimit.Location = New System.Drawing.Point(184, 84)
        Me.lblCenaInfolimit.Name = "lblCenaInfolimit"
        Me.lblCenaInfolimit.Size = New System.Drawing.Size(288, 23)
        Me.lblCenaInfolimit.TabIndex = 43
        Me.lblCenaInfolimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label52.Location = New System.Drawing.Point(16, 84)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(157, 23)
        Me.Label52.TabIndex = 42
        Me.Label52.Text = "Poplatek za službu ""Infolimit"" :"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSluzbaI
        '
        Me.lblSluzbaI.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblSluzbaI.ForeColor = System.Drawing.Color.Black
        Me.lblSluzbaI.Location = New System.Drawing.Point(184, 54)
        Me.lblSluzbaI.Name = "lblSluzbaI"
        Me.lblSluzbaI.Size = New System.Drawing.Size(288, 23)
        Me.lblSluzbaI.TabIndex = 41
        Me.lblSluzbaI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label54.Location = New System.Drawing.Point(16, 54)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(157, 23)
        Me.Label54.TabIndex = 40
        Me.Label54.Text = "Nastavená služba ""Infolimit"" :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label56.Location = New System.Drawing.Point(16, 24)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(157, 23)
        Me.Label56.TabIndex = 39
        Me.Label56.Text = "Pro zvolený tarif na volání :"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTarifInfolimit
        '
        Me.lblTarifInfolimit.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblTarifInfolimit.ForeColor = System.Drawing.Color.Black
        Me.lblTarifInfolimit.Location = New System.Drawing.Point(184, 24)
        Me.lblTarifInfolimit.Name = "lblTarifInfolimit"
        Me.lblTarifInfolimit.Size = New System.Drawing.Size(288, 23)
        Me.lblTarifInfolimit.TabIndex = 37
        Me.lblTarifInfolimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pomer
        '
        Me.Pomer.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Pomer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pomer.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox17, Me.GroupBox16})
        Me.Pomer.Location = New System.Drawing.Point(4, 40)
        Me.Pomer.Name = "Pomer"
        Me.Pomer.Size = New System.Drawing.Size(648, 260)
        Me.Pomer.TabIndex = 12
        Me.Pomer.Text = "Rozúčtování 1"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label63, Me.rbRucni, Me.rbAutomat, Me.Label69, Me.nmPomer, Me.cbPomer, Me.UlozRozuctovani, Me.Label76})
        Me.GroupBox17.Location = New System.Drawing.Point(7, 167)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(632, 83)
        Me.GroupBox17.TabIndex = 14
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Změnit nastavení"
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(484, 50)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(16, 16)
        Me.Label63.TabIndex = 15
        Me.Label63.Text = "%"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbRucni
        '
        Me.rbRucni.Location = New System.Drawing.Point(21, 48)
        Me.rbRucni.Name = "rbRucni"
        Me.rbRucni.Size = New System.Drawing.Size(112, 24)
        Me.rbRucni.TabIndex = 14
        Me.rbRucni.Text = "Ruční nastavení"
        '
        'rbAutomat
        '
        Me.rbAutomat.Location = New System.Drawing.Point(21, 20)
        Me.rbAutomat.Name = "rbAutomat"
        Me.rbAutomat.Size = New System.Drawing.Size(120, 24)
        Me.rbAutomat.TabIndex = 13
        Me.rbAutomat.Text = "Automat.nastavení"
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(426, 24)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(201, 16)
        Me.Label69.TabIndex = 12
        Me.Label69.Text = "Procenta připadající na služební hovory"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nmPomer
        '
        Me.nmPomer.Enabled = False
        Me.nmPomer.Location = New System.Drawing.Point(429, 48)
        Me.nmPomer.Name = "nmPomer"
        Me.nmPomer.Size = New System.Drawing.Size(49, 20)
        Me.nmPomer.TabIndex = 10
        Me.nmPomer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbPomer
        '
        Me.cbPomer.Enabled = False
        Me.cbPomer.Location = New System.Drawing.Point(161, 48)
        Me.cbPomer.Name = "cbPomer"
        Me.cbPomer.Size = New System.Drawing.Size(260, 21)
        Me.cbPomer.TabIndex = 9
        Me.cbPomer.Text = "Automatické nastavení poměru"
        '
        'UlozRozuctovani
        '
        Me.UlozRozuctovani.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UlozRozuctovani.LinkColor = System.Drawing.Color.Red
        Me.UlozRozuctovani.Location = New System.Drawing.Point(512, 48)
        Me.UlozRozuctovani.Name = "UlozRozuctovani"
        Me.UlozRozuctovani.Size = New System.Drawing.Size(83, 19)
        Me.UlozRozuctovani.TabIndex = 8
        Me.UlozRozuctovani.TabStop = True
        Me.UlozRozuctovani.Text = "Uložit změny"
        Me.UlozRozuctovani.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(160, 24)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(248, 16)
        Me.Label76.TabIndex = 6
        Me.Label76.Text = "Vyberte automatické poměrné rozúčtování"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.GroupBox16.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label70, Me.lblPomer, Me.lblPopisRoz, Me.Label65, Me.Label68, Me.lblPomerRoz, Me.lblNazevRoz, Me.Label71, Me.Label73})
        Me.GroupBox16.Location = New System.Drawing.Point(7, 9)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(632, 152)
        Me.GroupBox16.TabIndex = 13
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Nastaveno"
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label70.Location = New System.Drawing.Point(560, 84)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(17, 24)
        Me.Label70.TabIndex = 55
        Me.Label70.Text = "%"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPomer
        '
        Me.lblPomer.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPomer.ForeColor = System.Drawing.Color.Black
        Me.lblPomer.Location = New System.Drawing.Point(472, 83)
        Me.lblPomer.Name = "lblPomer"
        Me.lblPomer.Size = New System.Drawing.Size(80, 24)
        Me.lblPomer.TabIndex = 54
        Me.lblPomer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPopisRoz
        '
        Me.lblPopisRoz.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPopisRoz.ForeColor = System.Drawing.Color.Black
        Me.lblPopisRoz.Location = New System.Drawing.Point(152, 83)
        Me.lblPopisRoz.Name = "lblPopisRoz"
        Me.lblPopisRoz.Size = New System.Drawing.Size(320, 51)
        Me.lblPopisRoz.TabIndex = 53
        Me.lblPopisRoz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label65.Location = New System.Drawing.Point(16, 87)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(137, 23)
        Me.Label65.TabIndex = 39
        Me.Label65.Text = "Popis rozúčtování :"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label68.Location = New System.Drawing.Point(488, 24)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(121, 39)
        Me.Label68.TabIndex = 38
        Me.Label68.Text = "Poměr poplatků připadající na služební hovory :"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPomerRoz
        '
        Me.lblPomerRoz.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPomerRoz.ForeColor = System.Drawing.Color.Black
        Me.lblPomerRoz.Location = New System.Drawing.Point(152, 54)
        Me.lblPomerRoz.Name = "lblPomerRoz"
        Me.lblPomerRoz.Size = New System.Drawing.Size(320, 23)
        Me.lblPomerRoz.TabIndex = 37
        Me.lblPomerRoz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNazevRoz
        '
        Me.lblNazevRoz.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblNazevRoz.ForeColor = System.Drawing.Color.Black
        Me.lblNazevRoz.Location = New System.Drawing.Point(152, 21)
        Me.lblNazevRoz.Name = "lblNazevRoz"
        Me.lblNazevRoz.Size = New System.Drawing.Size(320, 23)
        Me.lblNazevRoz.TabIndex = 36
        Me.lblNazevRoz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label71.Location = New System.Drawing.Point(16, 54)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(124, 23)
        Me.Label71.TabIndex = 35
        Me.Label71.Text = "Vhodnost rozúčtování :"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label73.Location = New System.Drawing.Point(16, 21)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(124, 23)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "Název rozúčtování :"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Rozucto
        '
        Me.Rozucto.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Rozucto.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox26, Me.GroupBox25, Me.GroupBox24})
        Me.Rozucto.Location = New System.Drawing.Point(4, 40)
        Me.Rozucto.Name = "Rozucto"
        Me.Rozucto.Size = New System.Drawing.Size(648, 260)
        Me.Rozucto.TabIndex = 14
        Me.Rozucto.Text = "Rozúčtování 2"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.AddRange(New System.Windows.Forms.Control() {Me.rbNzSk, Me.rbNzSl})
        Me.GroupBox26.Location = New System.Drawing.Point(7, 167)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(316, 83)
        Me.GroupBox26.TabIndex = 16
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Nenalezené hovory přiřadit k hovorům :"
        '
        'rbNzSk
        '
        Me.rbNzSk.Location = New System.Drawing.Point(16, 20)
        Me.rbNzSk.Name = "rbNzSk"
        Me.rbNzSk.Size = New System.Drawing.Size(171, 24)
        Me.rbNzSk.TabIndex = 13
        Me.rbNzSk.Text = "Soukromým (Doporučeno)"
        '
        'rbNzSl
        '
        Me.rbNzSl.Location = New System.Drawing.Point(16, 48)
        Me.rbNzSl.Name = "rbNzSl"
        Me.rbNzSl.Size = New System.Drawing.Size(171, 24)
        Me.rbNzSl.TabIndex = 14
        Me.rbNzSl.Text = "Služebním"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.AddRange(New System.Windows.Forms.Control() {Me.rbNpSk, Me.rbNpSl, Me.UlozRozucto2})
        Me.GroupBox25.Location = New System.Drawing.Point(322, 167)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(316, 83)
        Me.GroupBox25.TabIndex = 15
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Nezpoplatňované hovory přiřadit k hovorům :"
        '
        'rbNpSk
        '
        Me.rbNpSk.Location = New System.Drawing.Point(16, 20)
        Me.rbNpSk.Name = "rbNpSk"
        Me.rbNpSk.Size = New System.Drawing.Size(171, 24)
        Me.rbNpSk.TabIndex = 15
        Me.rbNpSk.Text = "Soukromým (Doporučeno)"
        '
        'rbNpSl
        '
        Me.rbNpSl.Location = New System.Drawing.Point(16, 48)
        Me.rbNpSl.Name = "rbNpSl"
        Me.rbNpSl.Size = New System.Drawing.Size(171, 24)
        Me.rbNpSl.TabIndex = 16
        Me.rbNpSl.Text = "Služebním"
        '
        'UlozRozucto2
        '
        Me.UlozRozucto2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UlozRozucto2.LinkColor = System.Drawing.Color.Red
        Me.UlozRozucto2.Location = New System.Drawing.Point(198, 48)
        Me.UlozRozucto2.Name = "UlozRozucto2"
        Me.UlozRozucto2.Size = New System.Drawing.Size(83, 19)
        Me.UlozRozucto2.TabIndex = 8
        Me.UlozRozucto2.TabStop = True
        Me.UlozRozucto2.Text = "Uložit změny"
        Me.UlozRozucto2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.GroupBox24.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblPrirazNp, Me.Label77, Me.lblPrirazNz, Me.Label96})
        Me.GroupBox24.Location = New System.Drawing.Point(7, 9)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(632, 152)
        Me.GroupBox24.TabIndex = 14
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Nastaveno"
        '
        'lblPrirazNp
        '
        Me.lblPrirazNp.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPrirazNp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrirazNp.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblPrirazNp.Location = New System.Drawing.Point(8, 118)
        Me.lblPrirazNp.Name = "lblPrirazNp"
        Me.lblPrirazNp.Size = New System.Drawing.Size(616, 23)
        Me.lblPrirazNp.TabIndex = 38
        Me.lblPrirazNp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label77.Location = New System.Drawing.Point(8, 85)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(616, 23)
        Me.Label77.TabIndex = 37
        Me.Label77.Text = "Na výstupní sestavě jsou rozúčtované hovory v části "" Nezpoplatňované hovory "" při" & _
        "řazeny k hovorům :"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPrirazNz
        '
        Me.lblPrirazNz.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPrirazNz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrirazNz.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblPrirazNz.Location = New System.Drawing.Point(8, 54)
        Me.lblPrirazNz.Name = "lblPrirazNz"
        Me.lblPrirazNz.Size = New System.Drawing.Size(616, 23)
        Me.lblPrirazNz.TabIndex = 36
        Me.lblPrirazNz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label96.Location = New System.Drawing.Point(8, 21)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(616, 23)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "Na výstupní sestavě jsou rozúčtované hovory v části "" Nenalezené hovory "" přiřaze" & _
        "ny k hovorům :"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Internet
        '
        Me.Internet.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Internet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Internet.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.GroupBox2})
        Me.Internet.Location = New System.Drawing.Point(4, 40)
        Me.Internet.Name = "Internet"
        Me.Internet.Size = New System.Drawing.Size(648, 260)
        Me.Internet.TabIndex = 2
        Me.Internet.Text = "      Internet     "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.UlozInternet, Me.Label13, Me.cbInternet})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 166)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(632, 83)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Změnit nastavení"
        '
        'UlozInternet
        '
        Me.UlozInternet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UlozInternet.LinkColor = System.Drawing.Color.Red
        Me.UlozInternet.Location = New System.Drawing.Point(512, 48)
        Me.UlozInternet.Name = "UlozInternet"
        Me.UlozInternet.Size = New System.Drawing.Size(83, 19)
        Me.UlozInternet.TabIndex = 14
        Me.UlozInternet.TabStop = True
        Me.UlozInternet.Text = "Uložit změny"
        Me.UlozInternet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(231, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(148, 16)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Vyberte přístup k Internetu :"
        '
        'cbInternet
        '
        Me.cbInternet.Location = New System.Drawing.Point(177, 48)
        Me.cbInternet.Name = "cbInternet"
        Me.cbInternet.Size = New System.Drawing.Size(248, 21)
        Me.cbInternet.TabIndex = 12
        Me.cbInternet.Text = "Přístup k internetu"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblDruhPristupu, Me.Label3, Me.lblSluzbyI, Me.Label5, Me.Label6, Me.lblPausalI, Me.lblNazevI, Me.Label9, Me.Label10, Me.Label11})
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(632, 152)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Nastaveno"
        '
        'lblDruhPristupu
        '
        Me.lblDruhPristupu.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblDruhPristupu.ForeColor = System.Drawing.Color.Black
        Me.lblDruhPristupu.Location = New System.Drawing.Point(464, 54)
        Me.lblDruhPristupu.Name = "lblDruhPristupu"
        Me.lblDruhPristupu.Size = New System.Drawing.Size(160, 23)
        Me.lblDruhPristupu.TabIndex = 50
        Me.lblDruhPristupu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label3.Location = New System.Drawing.Point(464, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 23)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Druh přístupu :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSluzbyI
        '
        Me.lblSluzbyI.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblSluzbyI.ForeColor = System.Drawing.Color.Black
        Me.lblSluzbyI.Location = New System.Drawing.Point(152, 89)
        Me.lblSluzbyI.Name = "lblSluzbyI"
        Me.lblSluzbyI.Size = New System.Drawing.Size(176, 49)
        Me.lblSluzbyI.TabIndex = 48
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 23)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "Služby v ceně paušálu :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label6.Location = New System.Drawing.Point(335, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(121, 24)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "název "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPausalI
        '
        Me.lblPausalI.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPausalI.ForeColor = System.Drawing.Color.Black
        Me.lblPausalI.Location = New System.Drawing.Point(152, 54)
        Me.lblPausalI.Name = "lblPausalI"
        Me.lblPausalI.Size = New System.Drawing.Size(174, 23)
        Me.lblPausalI.TabIndex = 45
        Me.lblPausalI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNazevI
        '
        Me.lblNazevI.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblNazevI.ForeColor = System.Drawing.Color.Black
        Me.lblNazevI.Location = New System.Drawing.Point(152, 21)
        Me.lblNazevI.Name = "lblNazevI"
        Me.lblNazevI.Size = New System.Drawing.Size(174, 23)
        Me.lblNazevI.TabIndex = 44
        Me.lblNazevI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(124, 23)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "Paušální poplatek :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label10.Location = New System.Drawing.Point(335, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(121, 24)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "Kč bez DPH/ Kč s DPH"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(124, 23)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "Přístup k internetu :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Balicky
        '
        Me.Balicky.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Balicky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Balicky.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox3, Me.GroupBox4})
        Me.Balicky.Location = New System.Drawing.Point(4, 40)
        Me.Balicky.Name = "Balicky"
        Me.Balicky.Size = New System.Drawing.Size(648, 260)
        Me.Balicky.TabIndex = 3
        Me.Balicky.Text = "Balíčky Pevná"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.cbINaDoma, Me.cbZahranici, Me.cbMobil, Me.Label33, Me.UlozBalicek, Me.cbPevna})
        Me.GroupBox3.Location = New System.Drawing.Point(8, 166)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(632, 83)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Změnit nastavení"
        '
        'cbINaDoma
        '
        Me.cbINaDoma.Location = New System.Drawing.Point(320, 50)
        Me.cbINaDoma.Name = "cbINaDoma"
        Me.cbINaDoma.Size = New System.Drawing.Size(152, 21)
        Me.cbINaDoma.TabIndex = 50
        Me.cbINaDoma.Text = "Balíček Internet NaDoma"
        '
        'cbZahranici
        '
        Me.cbZahranici.Location = New System.Drawing.Point(320, 20)
        Me.cbZahranici.Name = "cbZahranici"
        Me.cbZahranici.Size = New System.Drawing.Size(152, 21)
        Me.cbZahranici.TabIndex = 47
        Me.cbZahranici.Text = "Balíček Zahraničí"
        '
        'cbMobil
        '
        Me.cbMobil.Location = New System.Drawing.Point(148, 50)
        Me.cbMobil.Name = "cbMobil"
        Me.cbMobil.Size = New System.Drawing.Size(152, 21)
        Me.cbMobil.TabIndex = 46
        Me.cbMobil.Text = "Balíček Mobil"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(16, 19)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(126, 23)
        Me.Label33.TabIndex = 44
        Me.Label33.Text = "Vyberte Balíčky :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UlozBalicek
        '
        Me.UlozBalicek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UlozBalicek.LinkColor = System.Drawing.Color.Red
        Me.UlozBalicek.Location = New System.Drawing.Point(512, 48)
        Me.UlozBalicek.Name = "UlozBalicek"
        Me.UlozBalicek.Size = New System.Drawing.Size(83, 19)
        Me.UlozBalicek.TabIndex = 14
        Me.UlozBalicek.TabStop = True
        Me.UlozBalicek.Text = "Uložit změny"
        Me.UlozBalicek.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbPevna
        '
        Me.cbPevna.Location = New System.Drawing.Point(148, 20)
        Me.cbPevna.Name = "cbPevna"
        Me.cbPevna.Size = New System.Drawing.Size(152, 21)
        Me.cbPevna.TabIndex = 12
        Me.cbPevna.Text = "Balíček Pevná"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblPopisINaDoma, Me.lblPopisZahranici, Me.lblPopisMobil, Me.lblPopisPevna, Me.Label28, Me.lblCenaINaDoma, Me.lblCenaZahranici, Me.lblCenaMobil, Me.lblCenaPevna, Me.lblINaDoma, Me.Label16, Me.lblZahranici, Me.Label20, Me.Label21, Me.lblMobil, Me.lblPevna, Me.Label24, Me.Label25, Me.Label26})
        Me.GroupBox4.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(632, 152)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Nastaveno"
        '
        'lblPopisINaDoma
        '
        Me.lblPopisINaDoma.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPopisINaDoma.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPopisINaDoma.ForeColor = System.Drawing.Color.Black
        Me.lblPopisINaDoma.Location = New System.Drawing.Point(352, 120)
        Me.lblPopisINaDoma.Name = "lblPopisINaDoma"
        Me.lblPopisINaDoma.Size = New System.Drawing.Size(271, 23)
        Me.lblPopisINaDoma.TabIndex = 59
        Me.lblPopisINaDoma.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPopisZahranici
        '
        Me.lblPopisZahranici.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPopisZahranici.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPopisZahranici.ForeColor = System.Drawing.Color.Black
        Me.lblPopisZahranici.Location = New System.Drawing.Point(352, 90)
        Me.lblPopisZahranici.Name = "lblPopisZahranici"
        Me.lblPopisZahranici.Size = New System.Drawing.Size(271, 23)
        Me.lblPopisZahranici.TabIndex = 58
        Me.lblPopisZahranici.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPopisMobil
        '
        Me.lblPopisMobil.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPopisMobil.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPopisMobil.ForeColor = System.Drawing.Color.Black
        Me.lblPopisMobil.Location = New System.Drawing.Point(352, 60)
        Me.lblPopisMobil.Name = "lblPopisMobil"
        Me.lblPopisMobil.Size = New System.Drawing.Size(271, 23)
        Me.lblPopisMobil.TabIndex = 57
        Me.lblPopisMobil.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPopisPevna
        '
        Me.lblPopisPevna.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblPopisPevna.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPopisPevna.ForeColor = System.Drawing.Color.Black
        Me.lblPopisPevna.Location = New System.Drawing.Point(352, 30)
        Me.lblPopisPevna.Name = "lblPopisPevna"
        Me.lblPopisPevna.Size = New System.Drawing.Size(271, 23)
        Me.lblPopisPevna.TabIndex = 56
        Me.lblPopisPevna.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label28.Location = New System.Drawing.Point(352, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(272, 13)
        Me.Label28.TabIndex = 55
        Me.Label28.Text = "Nadtarifní služby :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCenaINaDoma
        '
        Me.lblCenaINaDoma.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.lblCenaINaDoma.ForeColor = System.Drawing.Color.Black
        Me.lblCenaINaDoma.Location = New System.Drawing.Point(253, 120)
        Me.lblCenaINaDoma.Name = "lblCenaINaDoma"
        Me.lblCenaINaDoma.Size = New System.Drawing.Size(85, 23)
        Me.lblCenaINaDoma.TabIndex = 54
    End Sub
End Class
