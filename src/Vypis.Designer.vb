Partial Class Vypis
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Vypis))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnSoubor = New System.Windows.Forms.MenuItem
        Me.mnNactiV = New System.Windows.Forms.MenuItem
        Me.mnRozucto = New System.Windows.Forms.MenuItem
        Me.mnRozuctovani = New System.Windows.Forms.MenuItem
        Me.mnTisk = New System.Windows.Forms.MenuItem
        Me.mnVzhled = New System.Windows.Forms.MenuItem
        Me.mnNahled = New System.Windows.Forms.MenuItem
        Me.mnTiskni = New System.Windows.Forms.MenuItem
        Me.mnKonec = New System.Windows.Forms.MenuItem
        Me.mnKonecV = New System.Windows.Forms.MenuItem
        Me.mnKonecP = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblKc = New System.Windows.Forms.Label
        Me.lblMinut = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.LView = New System.Windows.Forms.ListView
        Me.CDatumVolani = New System.Windows.Forms.ColumnHeader
        Me.CCasVolani = New System.Windows.Forms.ColumnHeader
        Me.CVolanéCislo = New System.Windows.Forms.ColumnHeader
        Me.CUctovano = New System.Windows.Forms.ColumnHeader
        Me.CProvoz = New System.Windows.Forms.ColumnHeader
        Me.CImpulzy = New System.Windows.Forms.ColumnHeader
        Me.CCena = New System.Windows.Forms.ColumnHeader
        Me.CSkutecna = New System.Windows.Forms.ColumnHeader
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblUcto = New System.Windows.Forms.Label
        Me.lblPlatba = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblZbyvajici = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblProvolane = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblPoskytnute = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnSoubor, Me.mnRozucto, Me.mnTisk, Me.mnKonec})
        '
        'mnSoubor
        '
        Me.mnSoubor.Index = 0
        Me.mnSoubor.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnNactiV})
        Me.mnSoubor.Text = "Soubor"
        '
        'mnNactiV
        '
        Me.mnNactiV.Index = 0
        Me.mnNactiV.Text = "Zavři detail"
        '
        'mnRozucto
        '
        Me.mnRozucto.Index = 1
        Me.mnRozucto.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnRozuctovani})
        Me.mnRozucto.Text = "Rozúčtování"
        '
        'mnRozuctovani
        '
        Me.mnRozuctovani.Index = 0
        Me.mnRozuctovani.Text = "Rozúčtování hovorů"
        '
        'mnTisk
        '
        Me.mnTisk.Index = 2
        Me.mnTisk.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnVzhled, Me.mnNahled, Me.mnTiskni})
        Me.mnTisk.Text = "Tisk"
        '
        'mnVzhled
        '
        Me.mnVzhled.Index = 0
        Me.mnVzhled.Text = "Vzhled stránky"
        '
        'mnNahled
        '
        Me.mnNahled.Index = 1
        Me.mnNahled.Text = "Náhled stránky"
        '
        'mnTiskni
        '
        Me.mnTiskni.Index = 2
        Me.mnTiskni.Text = "Vytiskni"
        '
        'mnKonec
        '
        Me.mnKonec.Index = 3
        Me.mnKonec.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnKonecV, Me.mnKonecP})
        Me.mnKonec.Text = "Konec"
        '
        'mnKonecV
        '
        Me.mnKonecV.Index = 0
        Me.mnKonecV.Text = "Konec výpisu"
        '
        'mnKonecP
        '
        Me.mnKonecP.Index = 1
        Me.mnKonecP.Text = "Konec programu"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(13, 260)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Celkem Kč :"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(13, 235)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Celkem minut :"
        '
        'lblKc
        '
        Me.lblKc.ForeColor = System.Drawing.Color.Red
        Me.lblKc.Location = New System.Drawing.Point(158, 264)
        Me.lblKc.Name = "lblKc"
        Me.lblKc.Size = New System.Drawing.Size(155, 16)
        Me.lblKc.TabIndex = 3
        Me.lblKc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMinut
        '
        Me.lblMinut.ForeColor = System.Drawing.Color.Red
        Me.lblMinut.Location = New System.Drawing.Point(158, 240)
        Me.lblMinut.Name = "lblMinut"
        Me.lblMinut.Size = New System.Drawing.Size(155, 16)
        Me.lblMinut.TabIndex = 4
        Me.lblMinut.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "doc1"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Location = New System.Drawing.Point(148, 49)
        Me.PrintPreviewDialog1.MaximumSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Opacity = 1
        Me.PrintPreviewDialog1.TransparencyKey = System.Drawing.Color.Empty
        Me.PrintPreviewDialog1.Visible = False
        '
        'LView
        '
        Me.LView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CDatumVolani, Me.CCasVolani, Me.CVolanéCislo, Me.CUctovano, Me.CProvoz, Me.CImpulzy, Me.CCena, Me.CSkutecna})
        Me.LView.FullRowSelect = True
        Me.LView.Location = New System.Drawing.Point(8, 0)
        Me.LView.Name = "LView"
        Me.LView.Size = New System.Drawing.Size(644, 217)
        Me.LView.TabIndex = 5
        Me.LView.View = System.Windows.Forms.View.Details
        '
        'CDatumVolani
        '
        Me.CDatumVolani.Text = "Datum volání"
        Me.CDatumVolani.Width = 77
        '
        'CCasVolani
        '
        Me.CCasVolani.Text = "Čas volání"
        Me.CCasVolani.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CCasVolani.Width = 77
        '
        'CVolanéCislo
        '
        Me.CVolanéCislo.Text = "Volané číslo"
        Me.CVolanéCislo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CVolanéCislo.Width = 96
        '
        'CUctovano
        '
        Me.CUctovano.Text = "Účtov.délka"
        Me.CUctovano.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CUctovano.Width = 77
        '
        'CProvoz
        '
        Me.CProvoz.Text = "Provoz"
        Me.CProvoz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CProvoz.Width = 77
        '
        'CImpulzy
        '
        Me.CImpulzy.Text = "Impulzy"
        Me.CImpulzy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CImpulzy.Width = 77
        '
        'CCena
        '
        Me.CCena.Text = "Cena"
        Me.CCena.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CSkutecna
        '
        Me.CSkutecna.Text = "Skuteč.délka"
        Me.CSkutecna.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CSkutecna.Width = 82
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(13, 285)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Zúčtovací období :"
        '
        'lblUcto
        '
        Me.lblUcto.ForeColor = System.Drawing.Color.Red
        Me.lblUcto.Location = New System.Drawing.Point(158, 288)
        Me.lblUcto.Name = "lblUcto"
        Me.lblUcto.Size = New System.Drawing.Size(155, 16)
        Me.lblUcto.TabIndex = 8
        Me.lblUcto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPlatba
        '
        Me.lblPlatba.ForeColor = System.Drawing.Color.Red
        Me.lblPlatba.Location = New System.Drawing.Point(158, 312)
        Me.lblPlatba.Name = "lblPlatba"
        Me.lblPlatba.Size = New System.Drawing.Size(155, 16)
        Me.lblPlatba.TabIndex = 10
        Me.lblPlatba.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(13, 310)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Platba celkem :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label9, Me.Label7, Me.lblZbyvajici, Me.Label10, Me.lblProvolane, Me.Label8, Me.lblPoskytnute, Me.Label6, Me.Label4})
        Me.GroupBox1.ForeColor = System.Drawing.Color.Green
        Me.GroupBox1.Location = New System.Drawing.Point(328, 228)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 105)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Karneval - volné minuty"
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label9.Location = New System.Drawing.Point(275, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 16)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "minut"
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label7.Location = New System.Drawing.Point(275, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 16)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "minut"
        '
        'lblZbyvajici
        '
        Me.lblZbyvajici.ForeColor = System.Drawing.Color.Green
        Me.lblZbyvajici.Location = New System.Drawing.Point(160, 75)
        Me.lblZbyvajici.Name = "lblZbyvajici"
        Me.lblZbyvajici.Size = New System.Drawing.Size(104, 16)
        Me.lblZbyvajici.TabIndex = 16
        Me.lblZbyvajici.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label10.Location = New System.Drawing.Point(9, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 16)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Zbývající volné minuty :"
        '
        'lblProvolane
        '
        Me.lblProvolane.ForeColor = System.Drawing.Color.Green
        Me.lblProvolane.Location = New System.Drawing.Point(216, 50)
        Me.lblProvolane.Name = "lblProvolane"
        Me.lblProvolane.Size = New System.Drawing.Size(48, 16)
        Me.lblProvolane.TabIndex = 14
        Me.lblProvolane.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label8.Location = New System.Drawing.Point(9, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(191, 16)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Provolané volné minuty :"
        '
        'lblPoskytnute
        '
        Me.lblPoskytnute.ForeColor = System.Drawing.Color.Green
        Me.lblPoskytnute.Location = New System.Drawing.Point(216, 25)
        Me.lblPoskytnute.Name = "lblPoskytnute"
        Me.lblPoskytnute.Size = New System.Drawing.Size(48, 16)
        Me.lblPoskytnute.TabIndex = 12
        Me.lblPoskytnute.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label6.Location = New System.Drawing.Point(9, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(191, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Poskytnuté volné minuty:"
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label4.Location = New System.Drawing.Point(275, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 16)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "minut"
        '
        'Vypis
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.ClientSize = New System.Drawing.Size(656, 338)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.lblPlatba, Me.Label5, Me.lblUcto, Me.Label3, Me.LView, Me.lblMinut, Me.lblKc, Me.Label2, Me.Label1})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(664, 393)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(664, 393)
        Me.Name = "Vypis"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Detailní výpis hovorů"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblZbyvajici As System.Windows.Forms.Label
    Friend WithEvents lblMinut As System.Windows.Forms.Label
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblKc As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblUcto As System.Windows.Forms.Label
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents LView As System.Windows.Forms.ListView
    Friend WithEvents lblPlatba As System.Windows.Forms.Label
    Friend WithEvents CCena As System.Windows.Forms.ColumnHeader
    Friend WithEvents mnTiskni As System.Windows.Forms.MenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents mnNahled As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnKonec As System.Windows.Forms.MenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CImpulzy As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblProvolane As System.Windows.Forms.Label
    Friend WithEvents lblPoskytnute As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents CSkutecna As System.Windows.Forms.ColumnHeader
    Friend WithEvents mnRozucto As System.Windows.Forms.MenuItem
    Friend WithEvents mnRozuctovani As System.Windows.Forms.MenuItem
    Friend WithEvents CProvoz As System.Windows.Forms.ColumnHeader
    Friend WithEvents mnSoubor As System.Windows.Forms.MenuItem
    Friend WithEvents mnTisk As System.Windows.Forms.MenuItem
    Friend WithEvents mnVzhled As System.Windows.Forms.MenuItem
    Friend WithEvents mnKonecV As System.Windows.Forms.MenuItem
    Friend WithEvents CUctovano As System.Windows.Forms.ColumnHeader
    Friend WithEvents mnKonecP As System.Windows.Forms.MenuItem
    Friend WithEvents mnNactiV As System.Windows.Forms.MenuItem
    Friend WithEvents CDatumVolani As System.Windows.Forms.ColumnHeader
    Friend WithEvents CCasVolani As System.Windows.Forms.ColumnHeader
    Friend WithEvents CVolanéCislo As System.Windows.Forms.ColumnHeader
End Class
