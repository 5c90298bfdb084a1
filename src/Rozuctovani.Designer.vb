<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rozuctovani
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Rozuctovani))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.SoukrH = New System.Windows.Forms.TabPage
        Me.LViewSk = New System.Windows.Forms.ListView
        Me.CDatum = New System.Windows.Forms.ColumnHeader
        Me.CCislo = New System.Windows.Forms.ColumnHeader
        Me.CCena = New System.Windows.Forms.ColumnHeader
        Me.CDoba = New System.Windows.Forms.ColumnHeader
        Me.CUcatnik = New System.Windows.Forms.ColumnHeader
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.lblKcSk = New System.Windows.Forms.Label
        Me.lblMinSk = New System.Windows.Forms.Label
        Me.LinkTisk1 = New System.Windows.Forms.LinkLabel
        Me.NeplH = New System.Windows.Forms.TabPage
        Me.LViewNp = New System.Windows.Forms.ListView
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.LinkTisk3 = New System.Windows.Forms.LinkLabel
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblPriradN = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblKcNp = New System.Windows.Forms.Label
        Me.lblMinNp = New System.Windows.Forms.Label
        Me.SluzH = New System.Windows.Forms.TabPage
        Me.LViewSl = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.LinkTisk2 = New System.Windows.Forms.LinkLabel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblKcSl = New System.Windows.Forms.Label
        Me.lblMinSl = New System.Windows.Forms.Label
        Me.Nenalez = New System.Windows.Forms.TabPage
        Me.btNajit = New System.Windows.Forms.Button
        Me.btPridat = New System.Windows.Forms.Button
        Me.LViewNz = New System.Windows.Forms.ListView
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader
        Me.LinkTisk4 = New System.Windows.Forms.LinkLabel
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblPriradNz = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblKcNz = New System.Windows.Forms.Label
        Me.lblMinNz = New System.Windows.Forms.Label
        Me.lblPausal = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblPausalSl = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblPausalSk = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblPomerCisloP = New System.Windows.Forms.Label
        Me.lblCislo = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.SoukrH.SuspendLayout()
        Me.NeplH.SuspendLayout()
        Me.SluzH.SuspendLayout()
        Me.Nenalez.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.SoukrH, Me.NeplH, Me.SluzH, Me.Nenalez})
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(656, 304)
        Me.TabControl1.TabIndex = 2
        '
        'SoukrH
        '
        Me.SoukrH.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SoukrH.Controls.AddRange(New System.Windows.Forms.Control() {Me.LViewSk, Me.GroupBox2, Me.GroupBox1, Me.Label1, Me.lbl1, Me.lblKcSk, Me.lblMinSk, Me.LinkTisk1})
        Me.SoukrH.Location = New System.Drawing.Point(4, 22)
        Me.SoukrH.Name = "SoukrH"
        Me.SoukrH.Size = New System.Drawing.Size(648, 278)
        Me.SoukrH.TabIndex = 0
        Me.SoukrH.Text = "Soukromé hovory"
        '
        'LViewSk
        '
        Me.LViewSk.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CDatum, Me.CCislo, Me.CCena, Me.CDoba, Me.CUcatnik})
        Me.LViewSk.FullRowSelect = True
        Me.LViewSk.Location = New System.Drawing.Point(9, 9)
        Me.LViewSk.Name = "LViewSk"
        Me.LViewSk.Size = New System.Drawing.Size(504, 260)
        Me.LViewSk.TabIndex = 16
        Me.LViewSk.View = System.Windows.Forms.View.Details
        '
        'CDatum
        '
        Me.CDatum.Text = "Datum"
        Me.CDatum.Width = 75
        '
        'CCislo
        '
        Me.CCislo.Text = "Číslo"
        Me.CCislo.Width = 90
        '
        'CCena
        '
        Me.CCena.Text = "Cena"
        Me.CCena.Width = 75
        '
        'CDoba
        '
        Me.CDoba.Text = "Délka"
        Me.CDoba.Width = 75
        '
        'CUcatnik
        '
        Me.CUcatnik.Text = "Volaný účatník"
        Me.CUcatnik.Width = 168
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(520, 149)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(120, 8)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(520, 75)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(120, 8)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(520, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 30)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Cena za soukromé minuty :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl1
        '
        Me.lbl1.Location = New System.Drawing.Point(520, 16)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(120, 30)
        Me.lbl1.TabIndex = 6
        Me.lbl1.Text = "Počet soukromých minut :"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKcSk
        '
        Me.lblKcSk.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblKcSk.Location = New System.Drawing.Point(520, 124)
        Me.lblKcSk.Name = "lblKcSk"
        Me.lblKcSk.Size = New System.Drawing.Size(120, 20)
        Me.lblKcSk.TabIndex = 5
        Me.lblKcSk.Tag = System.Drawing.Color.SaddleBrown
        Me.lblKcSk.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMinSk
        '
        Me.lblMinSk.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblMinSk.Location = New System.Drawing.Point(520, 50)
        Me.lblMinSk.Name = "lblMinSk"
        Me.lblMinSk.Size = New System.Drawing.Size(120, 20)
        Me.lblMinSk.TabIndex = 4
        Me.lblMinSk.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LinkTisk1
        '
        Me.LinkTisk1.ForeColor = System.Drawing.Color.Coral
        Me.LinkTisk1.LinkColor = System.Drawing.Color.Red
        Me.LinkTisk1.Location = New System.Drawing.Point(520, 250)
        Me.LinkTisk1.Name = "LinkTisk1"
        Me.LinkTisk1.Size = New System.Drawing.Size(120, 16)
        Me.LinkTisk1.TabIndex = 15
        Me.LinkTisk1.TabStop = True
        Me.LinkTisk1.Text = "Vytisknout sestavu"
        Me.LinkTisk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NeplH
        '
        Me.NeplH.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NeplH.Controls.AddRange(New System.Windows.Forms.Control() {Me.LViewNp, Me.LinkTisk3, Me.GroupBox9, Me.Label12, Me.lblPriradN, Me.GroupBox3, Me.GroupBox4, Me.Label2, Me.Label3, Me.lblKcNp, Me.lblMinNp})
        Me.NeplH.Location = New System.Drawing.Point(4, 22)
        Me.NeplH.Name = "NeplH"
        Me.NeplH.Size = New System.Drawing.Size(648, 278)
        Me.NeplH.TabIndex = 2
        Me.NeplH.Text = "Nezpoplatňované hovory"
        '
        'LViewNp
        '
        Me.LViewNp.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.LViewNp.FullRowSelect = True
        Me.LViewNp.Location = New System.Drawing.Point(9, 9)
        Me.LViewNp.Name = "LViewNp"
        Me.LViewNp.Size = New System.Drawing.Size(504, 260)
        Me.LViewNp.TabIndex = 24
        Me.LViewNp.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Datum"
        Me.ColumnHeader6.Width = 75
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Číslo"
        Me.ColumnHeader7.Width = 90
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Cena"
        Me.ColumnHeader8.Width = 75
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Délka"
        Me.ColumnHeader9.Width = 75
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Volaný účatník"
        Me.ColumnHeader10.Width = 168
        '
        'LinkTisk3
        '
        Me.LinkTisk3.ForeColor = System.Drawing.Color.Coral
        Me.LinkTisk3.LinkColor = System.Drawing.Color.Red
        Me.LinkTisk3.Location = New System.Drawing.Point(520, 250)
        Me.LinkTisk3.Name = "LinkTisk3"
        Me.LinkTisk3.Size = New System.Drawing.Size(120, 16)
        Me.LinkTisk3.TabIndex = 19
        Me.LinkTisk3.TabStop = True
        Me.LinkTisk3.Text = "Vytisknout sestavu"
        Me.LinkTisk3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(520, 224)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(120, 8)
        Me.GroupBox9.TabIndex = 18
        Me.GroupBox9.TabStop = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(520, 168)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 30)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Hovory budou přiřazeny k :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPriradN
        '
        Me.lblPriradN.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblPriradN.Location = New System.Drawing.Point(520, 202)
        Me.lblPriradN.Name = "lblPriradN"
        Me.lblPriradN.Size = New System.Drawing.Size(120, 20)
        Me.lblPriradN.TabIndex = 16
        Me.lblPriradN.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(520, 149)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(120, 8)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(520, 75)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(120, 8)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(520, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 30)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Cena za nezpoplat. minuty :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(520, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 30)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Počet nezpoplat. minut :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKcNp
        '
        Me.lblKcNp.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblKcNp.Location = New System.Drawing.Point(520, 124)
        Me.lblKcNp.Name = "lblKcNp"
        Me.lblKcNp.Size = New System.Drawing.Size(120, 20)
        Me.lblKcNp.TabIndex = 11
        Me.lblKcNp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMinNp
        '
        Me.lblMinNp.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblMinNp.Location = New System.Drawing.Point(520, 50)
        Me.lblMinNp.Name = "lblMinNp"
        Me.lblMinNp.Size = New System.Drawing.Size(120, 20)
        Me.lblMinNp.TabIndex = 10
        Me.lblMinNp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SluzH
        '
        Me.SluzH.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SluzH.Controls.AddRange(New System.Windows.Forms.Control() {Me.LViewSl, Me.LinkTisk2, Me.GroupBox5, Me.GroupBox6, Me.Label4, Me.Label5, Me.lblKcSl, Me.lblMinSl})
        Me.SluzH.Location = New System.Drawing.Point(4, 22)
        Me.SluzH.Name = "SluzH"
        Me.SluzH.Size = New System.Drawing.Size(648, 278)
        Me.SluzH.TabIndex = 1
        Me.SluzH.Text = "Služební hovory"
        '
        'LViewSl
        '
        Me.LViewSl.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.LViewSl.FullRowSelect = True
        Me.LViewSl.Location = New System.Drawing.Point(9, 9)
        Me.LViewSl.Name = "LViewSl"
        Me.LViewSl.Size = New System.Drawing.Size(504, 260)
        Me.LViewSl.TabIndex = 23
        Me.LViewSl.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Datum"
        Me.ColumnHeader1.Width = 75
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Číslo"
        Me.ColumnHeader2.Width = 90
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Cena"
        Me.ColumnHeader3.Width = 75
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Délka"
        Me.ColumnHeader4.Width = 75
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Volaný účatník"
        Me.ColumnHeader5.Width = 168
        '
        'LinkTisk2
        '
        Me.LinkTisk2.ForeColor = System.Drawing.Color.Coral
        Me.LinkTisk2.LinkColor = System.Drawing.Color.Red
        Me.LinkTisk2.Location = New System.Drawing.Point(520, 250)
        Me.LinkTisk2.Name = "LinkTisk2"
        Me.LinkTisk2.Size = New System.Drawing.Size(120, 16)
        Me.LinkTisk2.TabIndex = 22
        Me.LinkTisk2.TabStop = True
        Me.LinkTisk2.Text = "Vytisknout sestavu"
        Me.LinkTisk2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(520, 149)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(120, 8)
        Me.GroupBox5.TabIndex = 21
        Me.GroupBox5.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(520, 75)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(120, 8)
        Me.GroupBox6.TabIndex = 20
        Me.GroupBox6.TabStop = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(520, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 30)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Cena za služební minuty :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(520, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 30)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Počet služebních minut :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKcSl
        '
        Me.lblKcSl.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblKcSl.Location = New System.Drawing.Point(520, 124)
        Me.lblKcSl.Name = "lblKcSl"
        Me.lblKcSl.Size = New System.Drawing.Size(120, 20)
        Me.lblKcSl.TabIndex = 17
        Me.lblKcSl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMinSl
        '
        Me.lblMinSl.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblMinSl.Location = New System.Drawing.Point(520, 50)
        Me.lblMinSl.Name = "lblMinSl"
        Me.lblMinSl.Size = New System.Drawing.Size(120, 20)
        Me.lblMinSl.TabIndex = 16
        Me.lblMinSl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Nenalez
        '
        Me.Nenalez.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Nenalez.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label14, Me.lblCislo, Me.btNajit, Me.btPridat, Me.LViewNz, Me.LinkTisk4, Me.GroupBox10, Me.Label13, Me.lblPriradNz, Me.GroupBox7, Me.GroupBox8, Me.Label6, Me.Label7, Me.lblKcNz, Me.lblMinNz})
        Me.Nenalez.Location = New System.Drawing.Point(4, 22)
        Me.Nenalez.Name = "Nenalez"
        Me.Nenalez.Size = New System.Drawing.Size(648, 278)
        Me.Nenalez.TabIndex = 3
        Me.Nenalez.Text = "Nenalezené hovory"
        '
        'btNajit
        '
        Me.btNajit.Enabled = False
        Me.btNajit.Location = New System.Drawing.Point(338, 240)
        Me.btNajit.Name = "btNajit"
        Me.btNajit.Size = New System.Drawing.Size(107, 23)
        Me.btNajit.TabIndex = 28
        Me.btNajit.Text = "Najít na internetu"
        '
        'btPridat
        '
        Me.btPridat.Enabled = False
        Me.btPridat.Location = New System.Drawing.Point(223, 240)
        Me.btPridat.Name = "btPridat"
        Me.btPridat.Size = New System.Drawing.Size(107, 23)
        Me.btPridat.TabIndex = 27
        Me.btPridat.Text = "Přidat do seznamu"
        '
        'LViewNz
        '
        Me.LViewNz.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15})
        Me.LViewNz.FullRowSelect = True
        Me.LViewNz.Location = New System.Drawing.Point(9, 9)
        Me.LViewNz.Name = "LViewNz"
        Me.LViewNz.Size = New System.Drawing.Size(504, 215)
        Me.LViewNz.TabIndex = 26
        Me.LViewNz.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Datum"
        Me.ColumnHeader11.Width = 75
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Číslo"
        Me.ColumnHeader12.Width = 90
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Cena"
        Me.ColumnHeader13.Width = 75
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Délka"
        Me.ColumnHeader14.Width = 75
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Volaný účatník"
        Me.ColumnHeader15.Width = 168
        '
        'LinkTisk4
        '
        Me.LinkTisk4.ForeColor = System.Drawing.Color.Coral
        Me.LinkTisk4.LinkColor = System.Drawing.Color.Red
        Me.LinkTisk4.Location = New System.Drawing.Point(520, 250)
        Me.LinkTisk4.Name = "LinkTisk4"
        Me.LinkTisk4.Size = New System.Drawing.Size(120, 16)
        Me.LinkTisk4.TabIndex = 25
        Me.LinkTisk4.TabStop = True
        Me.LinkTisk4.Text = "Vytisknout sestavu"
        Me.LinkTisk4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(520, 224)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(120, 8)
        Me.GroupBox10.TabIndex = 24
        Me.GroupBox10.TabStop = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(520, 168)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 30)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Hovory budou přiřazeny k :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPriradNz
        '
        Me.lblPriradNz.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblPriradNz.Location = New System.Drawing.Point(520, 202)
        Me.lblPriradNz.Name = "lblPriradNz"
        Me.lblPriradNz.Size = New System.Drawing.Size(120, 20)
        Me.lblPriradNz.TabIndex = 22
        Me.lblPriradNz.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(520, 149)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(120, 8)
        Me.GroupBox7.TabIndex = 21
        Me.GroupBox7.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(520, 75)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(120, 8)
        Me.GroupBox8.TabIndex = 20
        Me.GroupBox8.TabStop = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(520, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 30)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Cena za nenalezené minuty :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(520, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 30)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Počet nenalezených minut :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKcNz
        '
        Me.lblKcNz.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblKcNz.Location = New System.Drawing.Point(520, 124)
        Me.lblKcNz.Name = "lblKcNz"
        Me.lblKcNz.Size = New System.Drawing.Size(120, 20)
        Me.lblKcNz.TabIndex = 17
        Me.lblKcNz.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMinNz
        '
        Me.lblMinNz.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblMinNz.Location = New System.Drawing.Point(520, 50)
        Me.lblMinNz.Name = "lblMinNz"
        Me.lblMinNz.Size = New System.Drawing.Size(120, 20)
        Me.lblMinNz.TabIndex = 16
        Me.lblMinNz.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPausal
        '
        Me.lblPausal.ForeColor = System.Drawing.Color.Red
        Me.lblPausal.Location = New System.Drawing.Point(7, 334)
        Me.lblPausal.Name = "lblPausal"
        Me.lblPausal.Size = New System.Drawing.Size(145, 18)
        Me.lblPausal.TabIndex = 6
        Me.lblPausal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(7, 310)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(145, 18)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Paušální poplatky celkem :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(162, 310)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(145, 18)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Paušální poplatky služební :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPausalSl
        '
        Me.lblPausalSl.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblPausalSl.Location = New System.Drawing.Point(162, 334)
        Me.lblPausalSl.Name = "lblPausalSl"
        Me.lblPausalSl.Size = New System.Drawing.Size(145, 18)
        Me.lblPausalSl.TabIndex = 9
        Me.lblPausalSl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(325, 310)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(152, 18)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Paušální poplatky soukromé :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPausalSk
        '
        Me.lblPausalSk.ForeColor = System.Drawing.Color.Navy
        Me.lblPausalSk.Location = New System.Drawing.Point(325, 334)
        Me.lblPausalSk.Name = "lblPausalSk"
        Me.lblPausalSk.Size = New System.Drawing.Size(152, 18)
        Me.lblPausalSk.TabIndex = 11
        Me.lblPausalSk.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(496, 310)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(152, 18)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Poměr paušálu pro služební :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPomerCisloP
        '
        Me.lblPomerCisloP.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblPomerCisloP.Location = New System.Drawing.Point(496, 334)
        Me.lblPomerCisloP.Name = "lblPomerCisloP"
        Me.lblPomerCisloP.Size = New System.Drawing.Size(152, 18)
        Me.lblPomerCisloP.TabIndex = 13
        Me.lblPomerCisloP.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCislo
        '
        Me.lblCislo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCislo.ForeColor = System.Drawing.Color.Navy
        Me.lblCislo.Location = New System.Drawing.Point(108, 240)
        Me.lblCislo.Name = "lblCislo"
        Me.lblCislo.Size = New System.Drawing.Size(107, 23)
        Me.lblCislo.TabIndex = 29
        Me.lblCislo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 240)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 23)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Telefonní číslo:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Rozuctovani
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(656, 359)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label11, Me.lblPomerCisloP, Me.Label10, Me.lblPausalSk, Me.Label9, Me.lblPausalSl, Me.Label8, Me.lblPausal, Me.TabControl1})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(664, 393)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(664, 393)
        Me.Name = "Rozuctovani"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Rozúčtování hovorů"
        Me.TabControl1.ResumeLayout(False)
        Me.SoukrH.ResumeLayout(False)
        Me.NeplH.ResumeLayout(False)
        Me.SluzH.ResumeLayout(False)
        Me.Nenalez.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CDatum As System.Windows.Forms.ColumnHeader
    Friend WithEvents CCislo As System.Windows.Forms.ColumnHeader
    Friend WithEvents LinkTisk4 As System.Windows.Forms.LinkLabel
    Friend WithEvents SoukrH As System.Windows.Forms.TabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkTisk3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LinkTisk2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SluzH As System.Windows.Forms.TabPage
    Friend WithEvents LinkTisk1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NeplH As System.Windows.Forms.TabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblPriradNz As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblPriradN As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblPomerCisloP As System.Windows.Forms.Label
    Friend WithEvents lblPausalSk As System.Windows.Forms.Label
    Friend WithEvents Nenalez As System.Windows.Forms.TabPage
    Friend WithEvents lblPausalSl As System.Windows.Forms.Label
    Friend WithEvents lblMinSk As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblPausal As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblMinNz As System.Windows.Forms.Label
    Friend WithEvents lblKcNz As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMinSl As System.Windows.Forms.Label
    Friend WithEvents lblKcSl As System.Windows.Forms.Label
    Friend WithEvents lblKcSk As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblMinNp As System.Windows.Forms.Label
    Friend WithEvents lblKcNp As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCislo As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btNajit As System.Windows.Forms.Button
    Friend WithEvents btPridat As System.Windows.Forms.Button
    Friend WithEvents LViewNz As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LViewNp As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents LViewSl As System.Windows.Forms.ListView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LViewSk As System.Windows.Forms.ListView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CUcatnik As System.Windows.Forms.ColumnHeader
    Friend WithEvents CDoba As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CCena As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
End Class
