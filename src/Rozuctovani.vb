''' <summary>
''' Form that shows how a flat fee is split between service and private calls, and offers actions
''' for the numbers listed in LViewNz. On load, it runs Module1.SectiPausal and then reads the
''' shared results. The amounts are shown both plain and multiplied by kDPH, and the ratio is shown
''' as a percentage. Picking a row copies its number into lblCislo, which the add and search buttons
''' then use. The add button opens frmKarta as a blank entry card, and the search button opens a
''' Google search in the browser. Four print links store a print kind in DruhTisku and open frmTisk,
''' but only when Registrovano is set.
''' </summary>
Public Class Rozuctovani
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Rozuctovani_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim True1 As Boolean = True
        ' SectiPausal has to run first, because it fills PausalCelkem, PausalPomer, PausalPomer2
        ' and PomerCislo, which the labels below read.
        Call Module1.SectiPausal()

        ' Each label shows the amount, then the amount times kDPH, for example 250 with kDPH 1.5
        ' gives "250.00 Kč / 375.00 Kč"; the decimal separator follows the current culture.
        lblPausal.Text = Format(PausalCelkem, "0.00 Kč") & " / " & Format(PausalCelkem * kDPH, "0.00 Kč")
        lblPausalSl.Text = Format(PausalPomer, "0.00 Kč") & " / " & Format(PausalPomer * kDPH, "0.00 Kč")
        lblPausalSk.Text = Format(PausalPomer2, "0.00 Kč") & " / " & Format(PausalPomer2 * kDPH, "0.00 Kč")
        ' The % in the format string multiplies the value by 100, so a PomerCislo of 0.25 is shown
        ' as "25.00  %".
        lblPomerCisloP.Text = Format(PomerCislo, "0.00  %")

        ' Each flag chooses which group its items are assigned to, and the label shows that group.
        If NezpoplatneneP = True1 Then
            lblPriradN.Text = "Soukromým hovorům"
        Else
            lblPriradN.Text = "Služebním hovorům"
        End If

        If NenalezeneP = True1 Then
            lblPriradNz.Text = "Soukromým hovorům"
        Else
            lblPriradNz.Text = "Služebním hovorům"
        End If

        ' The buttons are enabled here only if the list already has rows; otherwise the first
        ' selection enables them.
        If LViewNz.Items.Count <> 0 Then
            btPridat.Enabled = True
            btNajit.Enabled = True
        End If
    End Sub

    Private Sub LinkTisk1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkTisk1.LinkClicked
        If Registrovano = False Then
            MsgBox("V neregistrované verzi programu nelze vytvářet tiskové výstupy !", 64, "Nelze tisknout !")
            Return
        Else
            ' DruhTisku is set before Tisk opens the print dialog, so the value is in place when
            ' the dialog is shown.
            DruhTisku = 1
            Call Tisk()
        End If
    End Sub

    Private Sub LinkTisk2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkTisk2.LinkClicked
        If Registrovano = False Then
            MsgBox("V neregistrované verzi programu nelze vytvářet tiskové výstupy !", 64, "Nelze tisknout !")
            Return
        Else
            DruhTisku = 2
            Call Tisk()
        End If
    End Sub

    Private Sub LinkTisk3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkTisk3.LinkClicked
        If Registrovano = False Then
            MsgBox("V neregistrované verzi programu nelze vytvářet tiskové výstupy !", 64, "Nelze tisknout !")
            Return
        Else
            DruhTisku = 3
            Call Tisk()
        End If
    End Sub

    Private Sub LinkTisk4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkTisk4.LinkClicked
        If Registrovano = False Then
            MsgBox("V neregistrované verzi programu nelze vytvářet tiskové výstupy !", 64, "Nelze tisknout !")
            Return
        Else
            DruhTisku = 4
            Call Tisk()
        End If
    End Sub

    Private Sub Tisk()
        ' The registration check is repeated here, so it holds for every caller of Tisk and not
        ' just the links.
        If Registrovano = False Then
            MsgBox("V neregistrované verzi programu nelze vytvářet tiskové výstupy !", 64, "Nelze tisknout !")
            Return
        End If
        frmTisk.ShowDialog()
    End Sub

    Private Sub btPridat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPridat.Click
        ' An empty lblCislo means no row has been picked yet.
        If lblCislo.Text = "" Then
            MsgBox("Není vybrané žádné číslo pro uložení do seznamu", 64, "Výběr čísla")
            Return
        End If

        ' Unlocks every field, shows the required-field markers and shows btUloz instead of
        ' btUlozOpravu, so the card opens as a new entry and not as an edit.
        frmKarta.txtDIC.ReadOnly = False
        frmKarta.txtICO.ReadOnly = False
        frmKarta.txtMesto.ReadOnly = False
        frmKarta.txtNazev.ReadOnly = False
        frmKarta.txtPoznamka.ReadOnly = False
        frmKarta.txtPSC.ReadOnly = False
        frmKarta.txtT1.ReadOnly = False
        frmKarta.txtT2.ReadOnly = False
        frmKarta.txtT3.ReadOnly = False
        frmKarta.txtT4.ReadOnly = False
        frmKarta.txtT5.ReadOnly = False
        frmKarta.txtT6.ReadOnly = False
        frmKarta.txtUlice.ReadOnly = False
        frmKarta.rbSluzebni.Visible = True
        frmKarta.rbSoukromy.Visible = True
        frmKarta.lblSkSl.Visible = False
        frmKarta.txtEmail.Visible = True
        frmKarta.txtWWW.Visible = True
        frmKarta.llEmail.Visible = False
        frmKarta.llWWW.Visible = False
        frmKarta.lblMusi1.Visible = True
        frmKarta.lblMusi2.Visible = True
        frmKarta.lblMusi3.Visible = True
        frmKarta.lblMusi4.Visible = True
        frmKarta.lblMusi5.Visible = True
        frmKarta.btUlozOpravu.Visible = False
        frmKarta.btUloz.Visible = True

        frmKarta.txtDIC.Text = ""
        frmKarta.txtICO.Text = ""
        frmKarta.txtMesto.Text = ""
        frmKarta.txtNazev.Text = ""
        frmKarta.txtPoznamka.Text = ""
        frmKarta.txtPSC.Text = ""
        ' Only the first phone field is prefilled, with the picked number; the card defaults to
        ' private.
        frmKarta.txtT1.Text = lblCislo.Text
        frmKarta.txtT2.Text = ""
        frmKarta.txtT3.Text = ""
        frmKarta.txtT4.Text = ""
        frmKarta.txtT5.Text = ""
        frmKarta.txtT6.Text = ""
        frmKarta.txtUlice.Text = ""
        frmKarta.rbSoukromy.Checked = True
        frmKarta.txtEmail.Text = ""
        frmKarta.txtWWW.Text = ""

        ' Focuses the name field with the caret at the start, so typing begins there.
        frmKarta.txtNazev.Select()
        frmKarta.txtNazev.Select(0, 0)

        frmKarta.ShowDialog()

        ' The statement window is under this dialog and so disabled, and Mono drops a Close of a
        ' disabled window; a DialogResult ends its ShowDialog once this dialog is closed.
        frmVypis.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub LViewNz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LViewNz.SelectedIndexChanged
        ' The second column of the focused row holds the number used by both buttons.
        lblCislo.Text = LViewNz.FocusedItem.SubItems.Item(1).Text
        btPridat.Enabled = True
        btNajit.Enabled = True
    End Sub

    Private Sub btNajit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNajit.Click
        Dim _url As String

        If lblCislo.Text = "" Then
            MsgBox("Není vybrané žádné číslo pro vyhledání na internetu", 64, "Výběr čísla")
            Return
        End If

        ' EscapeDataString percent-encodes the number, so "+420 123" becomes "%2B420%20123" and
        ' the plus sign and space survive in the query.
        _url = "http://www.google.com/search?hl=cs&as_qdr=all&q=" & Uri.EscapeDataString(lblCislo.Text) & "&btnG=Hledat&lr=lang_cs"

        Dim psi As New System.Diagnostics.ProcessStartInfo(_url)
        ' Starting a process with a URL hands it to the system's default handler, normally the
        ' browser.
        System.Diagnostics.Process.Start(psi)
    End Sub
End Class
