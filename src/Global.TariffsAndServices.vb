' Lets the user pick a phone line tariff, internet access, e-account, rented handset, packages and
' optional services, and stores each choice in shared variables declared outside this class. Load
' fills the dataset DsGlobal1 from its data adapters and builds the combo boxes from it. The
' line-type radio buttons refill the tariff combo, and each "Uloz" link copies the selected row's
' fields into the shared variables, then calls ZapisLabely. The service helpers find the current
' tariff row by matching lblTarifP's text against NazevT. Their on/off flags (CisloPratele,
' CisloInfolimit, CisloSmerovani) decide which services are re-checked after a tariff change.
Partial Public Class [Global]
    Inherits System.Windows.Forms.Form



    Private Sub Global_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the process working directory to InstalAdr before any adapter runs, so anything the
        ' fills resolve relative to the current directory is found there.
        ChDir(InstalAdr)
        With DsGlobal1
            ' Clearing first means a repeated load replaces the tables' rows instead of appending
            ' a second copy of every row.
            .Clear()
            DATelefonL.Fill(DsGlobal1)
            DATelefonI.Fill(DsGlobal1)
            DATelefonK.Fill(DsGlobal1)
            DAInternet.Fill(DsGlobal1)
            DAEucet.Fill(DsGlobal1)
            DAPristroj.Fill(DsGlobal1)
            DAPevna.Fill(DsGlobal1)
            DAMobil.Fill(DsGlobal1)
            DAZahranici.Fill(DsGlobal1)
            DAINaDoma.Fill(DsGlobal1)
            DAOmezeni.Fill(DsGlobal1)
            DAMemobox.Fill(DsGlobal1)
            DADPH.Fill(DsGlobal1)
        End With
        ' The combos are built only after every table is filled, because NacteniComboBoxu reads
        ' the tables by name. ZapisLabely then runs once the combos exist.
        Call NacteniComboBoxu()
        Call ZapisLabely()
    End Sub

    Private Sub NacteniComboBoxu()
        ' Every list is emptied first so that calling this again does not duplicate items.
        ' cbTelTarif is left empty here and is filled only by the line-type radio handlers.
        cbTelTarif.Items.Clear()
        cbInternet.Items.Clear()
        cbPevna.Items.Clear()
        cbMobil.Items.Clear()
        cbZahranici.Items.Clear()
        cbINaDoma.Items.Clear()
        cbEucet.Items.Clear()
        cbPristroj.Items.Clear()
        cbPomer.Items.Clear()
        cbOmezeni.Items.Clear()
        cbMemobox.Items.Clear()
        cbDPH.Items.Clear()

        ' A leading "(None)" item shifts each table row down by one in these combos. The save
        ' handlers therefore read row SelectedIndex - 1, and treat index 0 as "no service".
        cbInternet.Items.Add("(None)")
        cbPevna.Items.Add("(None)")
        cbMobil.Items.Add("(None)")
        cbZahranici.Items.Add("(None)")
        cbINaDoma.Items.Add("(None)")
        cbEucet.Items.Add("(None)")
        cbPristroj.Items.Add("(None)")

        ' cbPomer holds four fixed choices that come from no table. The radio buttons and nmPomer
        ' are reset so that neither automatic nor manual mode starts selected.
        cbPomer.Items.Add("Podle minut (Doporučeno)")
        cbPomer.Items.Add("Podle platby (Nerozúčtovává volné minuty !!)")
        cbPomer.Items.Add("Nerozúčtovávat - všechny soukromé (Možnost)")
        cbPomer.Items.Add("Nerozúčtovávat - všechny služební (Nedoporučeno)")
        rbAutomat.Checked = False
        rbRucni.Checked = False
        nmPomer.Value = 0

        ' cbOmezeni gets a leading "None" item like the combos above. cbMemobox gets only "None"
        ' and is not filled from any table in this method.
        cbOmezeni.Items.Add("None")
        cbMemobox.Items.Add("None")
        rbNzSk.Checked = False
        rbNzSl.Checked = False
        rbNpSk.Checked = False
        rbNpSl.Checked = False

        Dim Radek As DataRow

        ' cbDPH has no placeholder item, so its index matches the Tdph row index directly.
        For Each Radek In DsGlobal1.Tables("Tdph").Rows
            cbDPH.Items.Add(Radek("Nazev").ToString)
        Next

        For Each Radek In DsGlobal1.Tables("TInternet").Rows
            cbInternet.Items.Add(Radek("NazevI").ToString)
        Next

        For Each Radek In DsGlobal1.Tables("TEucet").Rows
            cbEucet.Items.Add(Radek("Nazev").ToString)
        Next

        For Each Radek In DsGlobal1.Tables("TPristroj").Rows
            cbPristroj.Items.Add(Radek("Nazev").ToString)
        Next

        For Each Radek In DsGlobal1.Tables("TBalicekPevna").Rows
            cbPevna.Items.Add(Radek("NazevB").ToString)
        Next

        For Each Radek In DsGlobal1.Tables("TBalicekMobil").Rows
            cbMobil.Items.Add(Radek("NazevB").ToString)
        Next

        For Each Radek In DsGlobal1.Tables("TBalicekZahr").Rows
            cbZahranici.Items.Add(Radek("NazevB").ToString)
        Next

        For Each Radek In DsGlobal1.Tables("TBalicek INaDoma").Rows
            cbINaDoma.Items.Add(Radek("NazevB").ToString)
        Next

        For Each Radek In DsGlobal1.Tables("TOmezeni").Rows
            cbOmezeni.Items.Add(Radek("Nazev").ToString)
        Next

    End Sub

    ''' <summary>
    ''' Runs both when this radio button becomes checked and when it becomes unchecked. The list is
    ''' cleared in both cases, so switching to another line type leaves no stale tariffs even before
    ''' the other handler refills the list.
    ''' </summary>
    Private Sub rbTelLinkaT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTelLinkaT.CheckedChanged
        Dim Radek As DataRow
        Dim Tr As Boolean = True
        cbTelTarif.Items.Clear()
        cbTelTarif.Text = "Telefonní tarif"

        ' Only the handler of the newly checked button refills the list. The free-minutes labels
        ' are hidden for this line type and shown only for the cable tariffs.
        If rbTelLinkaT.Checked = Tr Then
            lblVM.Visible = False
            lblVolneMinuty.Visible = False
            For Each Radek In DsGlobal1.Tables("TTelefonL").Rows
                cbTelTarif.Items.Add(Radek("NazevT").ToString)
            Next
            cbTelTarif.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the analogue line handler, but the list is filled from TTelefonI.
    ''' </summary>
    Private Sub rbISDNT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbISDNT.CheckedChanged
        Dim Radek As DataRow
        Dim Tr As Boolean = True
        cbTelTarif.Items.Clear()
        cbTelTarif.Text = "Telefonní tarif"

        If rbISDNT.Checked = Tr Then
            lblVM.Visible = False
            lblVolneMinuty.Visible = False
            For Each Radek In DsGlobal1.Tables("TTelefonI").Rows
                cbTelTarif.Items.Add(Radek("NazevT").ToString)
            Next
            cbTelTarif.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the other line handlers, but the list is filled from TTelefonK, and the
    ''' free-minutes labels are made visible because only these rows supply CisloCele.
    ''' </summary>
    Private Sub rbKarneval_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbKarneval.CheckedChanged
        Dim Radek As DataRow
        Dim Tr As Boolean = True
        cbTelTarif.Items.Clear()
        cbTelTarif.Text = "Telefonní tarif"

        If rbKarneval.Checked = Tr Then
            lblVM.Visible = True
            lblVolneMinuty.Visible = True
            For Each Radek In DsGlobal1.Tables("TTelefonK").Rows
                cbTelTarif.Items.Add(Radek("NazevT").ToString)
            Next
            cbTelTarif.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' This handler and the rbRucni handler both derive the state only from rbAutomat. Whichever
    ''' radio fires, cbPomer and nmPomer end up mutually exclusive: the ratio combo is enabled in
    ''' automatic mode and the numeric value otherwise.
    ''' </summary>
    Private Sub rbAutomat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAutomat.CheckedChanged
        Dim Tr As Boolean = True

        If rbAutomat.Checked = Tr Then
            cbPomer.Enabled = True
            nmPomer.Enabled = False
        End If

        If rbAutomat.Checked = False Then
            cbPomer.Enabled = False
            nmPomer.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Reads rbAutomat rather than rbRucni, so the result matches the rbAutomat handler no matter
    ''' which of the two events fires first.
    ''' </summary>
    Private Sub rbRucni_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRucni.CheckedChanged
        Dim Tr As Boolean = True

        If rbAutomat.Checked = Tr Then
            cbPomer.Enabled = True
            nmPomer.Enabled = False
        End If

        If rbAutomat.Checked = False Then
            cbPomer.Enabled = False
            nmPomer.Enabled = True
        End If

    End Sub

    Private Sub UlozTelTarif_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UlozTelTarif.LinkClicked
        Dim Tr As Boolean = True

        cbTelTarif.Text = "Telefonní tarif"

        ' Nothing is saved if no line type has been chosen (the combo is still disabled) or no
        ' tariff is selected. The radios are reset so that the user must pick a line type again.
        If cbTelTarif.Enabled = False Or cbTelTarif.SelectedIndex < 0 Then
            rbTelLinkaT.Checked = False
            rbISDNT.Checked = False
            cbTelTarif.Enabled = False
            Exit Sub
        End If

        cbTelTarif.Enabled = False
        ' The tariff combo has no "(None)" entry, so SelectedIndex is used as the row index
        ' directly. For example, choosing the third tariff of an ISDN line reads TTelefonI row 2.
        TVolani = cbTelTarif.SelectedItem

        If rbTelLinkaT.Checked = Tr Then
            DruhLinky = "Telefonní linka"
            PausalVolani = DsGlobal1.TTelefonL.Rows(cbTelTarif.SelectedIndex).Item("CenaT").ToString
            SluzbyVolani = DsGlobal1.TTelefonL.Rows(cbTelTarif.SelectedIndex).Item("PopisT").ToString
        End If

        If rbISDNT.Checked = Tr Then
            DruhLinky = "Digitální linka ISDN"
            PausalVolani = DsGlobal1.TTelefonI.Rows(cbTelTarif.SelectedIndex).Item("CenaT").ToString
            SluzbyVolani = DsGlobal1.TTelefonI.Rows(cbTelTarif.SelectedIndex).Item("PopisT").ToString
        End If

        If rbKarneval.Checked = Tr Then
            DruhLinky = "Kabelová linka"
            PausalVolani = DsGlobal1.TTelefonK.Rows(cbTelTarif.SelectedIndex).Item("CenaT").ToString
            SluzbyVolani = DsGlobal1.TTelefonK.Rows(cbTelTarif.SelectedIndex).Item("PopisT").ToString
            ' Only the cable branch stores a free-minutes value, taken from CisloCele. For the
            ' other line types VolneMinutyK keeps whatever it held before.
            VolneMinutyK = DsGlobal1.TTelefonK.Rows(cbTelTarif.SelectedIndex).Item("CisloCele").ToString
        End If

        ' The row values must be read before these lines. Unchecking a radio fires its
        ' CheckedChanged handler, which clears cbTelTarif's items and with them the selection.
        rbTelLinkaT.Checked = False
        rbISDNT.Checked = False
        ' The helpers below look the tariff up through lblTarifP.Text rather than the combo
        ' selection. This first ZapisLabely call is placed before them, and the second one comes
        ' after they have updated the service variables.
        Call ZapisLabely()

        ' Only services whose flag is 1 are re-validated against the new tariff. If the new tariff
        ' does not allow a service, its helper shows a message and switches the service off.
        ' Omezeni and Memobox are re-applied unconditionally.
        If CisloPratele = 1 Then
            Call PomocUlozitPratele()
        End If

        If CisloInfolimit = 1 Then
            Call PomocUlozitInfolimit()
        End If

        If CisloSmerovani = 1 Then
            Call PomocUlozitSmerovani()
        End If

        Call PomocUlozitOmezeni()
        Call PomocUlozitMemobox()

        Call ZapisLabely()

    End Sub

    Private Sub UlozInternet_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UlozInternet.LinkClicked
        cbInternet.Text = "Přístup k internetu"

        ' With nothing selected the saved internet values stay unchanged. Index 0 ("(None)") sets
        ' placeholder values and a zero price.
        If cbInternet.SelectedIndex < 0 Then
            Exit Sub
        End If

        If cbInternet.SelectedIndex = 0 Then
            TInternet = "Nezadáno"
            PausalInternet = 0
            SluzbyInternet = "Nezadáno"
            Call ZapisLabely()
            Exit Sub
        End If


        ' For example, the second list item (index 1) maps to TInternet row 0.
        TInternet = DsGlobal1.TInternet.Rows(cbInternet.SelectedIndex - 1).Item("NazevI").ToString
        PausalInternet = DsGlobal1.TInternet.Rows(cbInternet.SelectedIndex - 1).Item("CenaI").ToString
        SluzbyInternet = DsGlobal1.TInternet.Rows(cbInternet.SelectedIndex - 1).Item("PopisI").ToString
        TextTInternet = DsGlobal1.TInternet.Rows(cbInternet.SelectedIndex - 1).Item("T1I").ToString
        Call ZapisLabely()

    End Sub

    Private Sub UlozEucet_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UlozEucet.LinkClicked
        cbEucet.Text = "E-účet"

        If cbEucet.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' Index 0 is the "(None)" item: it stores a zero payment and placeholder texts instead of
        ' reading a row.
        If cbEucet.SelectedIndex = 0 Then
            NazevEUcet = "Bez služby E-účet"
            PausalEucet = 0
            PopisEucet = "Nezadáno"
            Call ZapisLabely()
            Exit Sub
        End If

        NazevEUcet = DsGlobal1.TEucet.Rows(cbEucet.SelectedIndex - 1).Item("Nazev").ToString
        PausalEucet = DsGlobal1.TEucet.Rows(cbEucet.SelectedIndex - 1).Item("Platba").ToString
        PopisEucet = DsGlobal1.TEucet.Rows(cbEucet.SelectedIndex - 1).Item("Popis").ToString
        Call ZapisLabely()

    End Sub

    Private Sub UlozPristroj_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UlozPristroj.LinkClicked
        cbPristroj.Text = "Telefonní přístroj"

        If cbPristroj.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' The "(None)" item stores a zero rent. VcetneUdrzby gets the literal "XXX" instead of a
        ' T1 column value.
        If cbPristroj.SelectedIndex = 0 Then
            NazevNajmu = "Bez pronajatého přístroje"
            CenaNajmu = 0
            PopisNajmu = "Nezadáno"
            VcetneUdrzby = "XXX"
            Call ZapisLabely()
            Exit Sub

        End If

        ' Selected index n reads TPristroj row n - 1 because of the leading "(None)" item.
        NazevNajmu = DsGlobal1.TPristroj.Rows(cbPristroj.SelectedIndex - 1).Item("Nazev").ToString
        CenaNajmu = DsGlobal1.TPristroj.Rows(cbPristroj.SelectedIndex - 1).Item("Platba").ToString
        PopisNajmu = DsGlobal1.TPristroj.Rows(cbPristroj.SelectedIndex - 1).Item("Popis").ToString
        VcetneUdrzby = DsGlobal1.TPristroj.Rows(cbPristroj.SelectedIndex - 1).Item("T1").ToString
        Call ZapisLabely()

    End Sub

    Private Sub UlozBalicek_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UlozBalicek.LinkClicked

        ' Resets the visible text of the four combos. Each combo is then handled on its own, so
        ' one click saves every package that has a selection.
        cbPevna.Text = "Balíček Pevná"
        cbMobil.Text = "Balíček Mobil"
        cbZahranici.Text = "Balíček Zahraničí"
        cbINaDoma.Text = "Balíček Internet NaDoma"

        ' A combo with no selection (index -1) leaves its package variables untouched. Index 0
        ' clears the package with a zero price, and any higher index reads row SelectedIndex - 1.
        If cbPevna.SelectedIndex >= 0 Then
            If cbPevna.SelectedIndex = 0 Then
                NazevPevna = "Bez balíčku Pevná"
                CenaPevna = 0
                PopisPevna = "Bez balíčku Pevná"

            Else
                NazevPevna = DsGlobal1.TBalicekPevna.Rows(cbPevna.SelectedIndex - 1).Item("NazevB").ToString
                CenaPevna = DsGlobal1.TBalicekPevna.Rows(cbPevna.SelectedIndex - 1).Item("CenaB").ToString
                PopisPevna = DsGlobal1.TBalicekPevna.Rows(cbPevna.SelectedIndex - 1).Item("PopisB").ToString

            End If
        End If

        ' Same three-way rule for the mobile package, read from TBalicekMobil.
        If cbMobil.SelectedIndex >= 0 Then
            If cbMobil.SelectedIndex = 0 Then
                NazevMobil = "Bez balíčku Mobil"
                CenaMobil = 0
                PopisMobil = "Bez balíčku Mobil"

            Else
                NazevMobil = DsGlobal1.TBalicekMobil.Rows(cbMobil.SelectedIndex - 1).Item("NazevB").ToString
                CenaMobil = DsGlobal1.TBalicekMobil.Rows(cbMobil.SelectedIndex - 1).Item("CenaB").ToString
                PopisMobil = DsGlobal1.TBalicekMobil.Rows(cbMobil.SelectedIndex - 1).Item("PopisB").ToString

            End If
        End If

        ' Same three-way rule for the abroad package, read from TBalicekZahr.
        If cbZahranici.SelectedIndex >= 0 Then
            If cbZahranici.SelectedIndex = 0 Then
                NazevZahranici = "Bez balíčku Zahraničí"
                CenaZahranici = 0
                PopisZahranici = "Bez balíčku Zahraničí"

            Else
                NazevZahranici = DsGlobal1.TBalicekZahr.Rows(cbZahranici.SelectedIndex - 1).Item("NazevB").ToString
                CenaZahranici = DsGlobal1.TBalicekZahr.Rows(cbZahranici.SelectedIndex - 1).Item("CenaB").ToString
                PopisZahranici = DsGlobal1.TBalicekZahr.Rows(cbZahranici.SelectedIndex - 1).Item("PopisB").ToString

            End If
        End If

        ' Same three-way rule for the Internet NaDoma package, read from TBalicek_INaDoma.
        If cbINaDoma.SelectedIndex >= 0 Then
            If cbINaDoma.SelectedIndex = 0 Then
                NazevINaDoma = "Bez balíčku Internet NaDoma"
                CenaINaDoma = 0
                PopisINaDoma = "Bez balíčku Internet NaDoma"

            Else
                NazevINaDoma = DsGlobal1.TBalicek_INaDoma.Rows(cbINaDoma.SelectedIndex - 1).Item("NazevB").ToString
                CenaINaDoma = DsGlobal1.TBalicek_INaDoma.Rows(cbINaDoma.SelectedIndex - 1).Item("CenaB").ToString
                PopisINaDoma = DsGlobal1.TBalicek_INaDoma.Rows(cbINaDoma.SelectedIndex - 1).Item("PopisB").ToString

            End If
        End If

        Call ZapisLabely()

    End Sub

    Private Sub UlozPratele_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UlozPratele.LinkClicked

        ' Acts as a toggle on CisloPratele. When the service is off (0), the helper tries to
        ' activate it for the current tariff. When it is on, it is switched off and its price
        ' reset to 0.
        If CisloPratele = 0 Then
            Call PomocUlozitPratele()

        Else
            DruhPratele = "Služba neaktivní"
            CenaPratele = 0
            PopisPratele = "Služba není aktivovaná"
            CisloPratele = 0
        End If

        Call ZapisLabely()

    End Sub

    ''' <summary>
    ''' Looks for the tariff row whose NazevT equals lblTarifP.Text. Lines other than "Telefonní
    ''' linka" are looked up in TTelefonI. If no row matches, nothing is assigned, so the previous
    ''' values and CisloPratele stay as they were.
    ''' </summary>
    Private Sub PomocUlozitPratele()
        Dim Radek As DataRow
        Dim AktivovatelnostP As Boolean
        Dim AktivovatelnostPI As Boolean
        Dim Tr As Boolean = True

        If DruhLinky = "Telefonní linka" Then
            For Each Radek In DsGlobal1.Tables("TTelefonL").Rows
                If lblTarifP.Text = Radek("NazevT").ToString Then
                    ' The column's text is converted implicitly to Boolean, so it must read as a
                    ' Boolean (for example "True"/"False") or a number, or the assignment throws.
                    AktivovatelnostP = Radek("AktivniPratele").ToString
                    If AktivovatelnostP = Tr Then
                        DruhPratele = Radek("T1T").ToString
                        CenaPratele = Radek("CenaPratele").ToString
                        PopisPratele = Radek("PopisPratele").ToString
                        ' A flag of 1 marks the service as active, both for the toggle link and
                        ' for the re-validation done after a tariff is saved.
                        CisloPratele = 1
                    Else
                        ' Shown when the matched tariff row does not allow the service. The
                        ' service is then forced off with placeholder texts and a zero price.
                        MsgBox("K tomuto tarifu nelze službu ""Přátelé/Partneři"" zřizovat", MsgBoxStyle.Information, "Upozornění")
                        DruhPratele = "Služba neaktivní"
                        CenaPratele = 0
                        PopisPratele = "Služba není aktivovaná"
                        CisloPratele = 0
                    End If
                End If
            Next
        Else
            For Each Radek In DsGlobal1.Tables("TTelefonI").Rows
                If lblTarifP.Text = Radek("NazevT").ToString Then
                    AktivovatelnostPI = Radek("AktivniPratele").ToString
                    If AktivovatelnostPI = Tr Then
                        DruhPratele = Radek("T1T").ToString
                        CenaPratele = Radek("CenaPratele").ToString
                        PopisPratele = Radek("PopisPratele").ToString
                        CisloPratele = 1
                    Else
                        MsgBox("K tomuto tarifu nelze službu ""Přátelé/Partneři"" zřizovat", MsgBoxStyle.Information, "Upozornění")
                        DruhPratele = "Služba neaktivní"
                        CenaPratele = 0
                        PopisPratele = "Služba není aktivovaná"
                        CisloPratele = 0
                    End If
                End If
            Next
        End If


    End Sub

    ''' <summary>
    ''' Toggle on CisloInfolimit: 0 tries to activate the service for the current tariff, and any
    ''' other value switches it off with a zero price.
    ''' </summary>
    Private Sub UlozInfolimit_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UlozInfolimit.LinkClicked
        If CisloInfolimit = 0 Then
            Call PomocUlozitInfolimit()
        Else
            NazevInfolimit = "Služba neaktivní"
            CenaInfolimit = 0
            PopisInfolimit = "Služba není aktivovaná"
            CisloInfolimit = 0
        End If

        Call ZapisLabely()
    End Sub

    ''' <summary>
    ''' Only the analogue tariff table can enable Infolimit. The row is matched by lblTarifP.Text,
    ''' and the AktivniInfolimit column text is converted to Boolean as in the other helpers.
    ''' </summary>
    Private Sub PomocUlozitInfolimit()
        Dim Radek As DataRow
        Dim AktivovatelnostIL As Boolean
        Dim Tr As Boolean = True

        If DruhLinky = "Telefonní linka" Then
            For Each Radek In DsGlobal1.Tables("TTelefonL").Rows
                If lblTarifP.Text = Radek("NazevT").ToString Then
                    AktivovatelnostIL = Radek("AktivniInfolimit").ToString
                    If AktivovatelnostIL = Tr Then
                        NazevInfolimit = "Infolimit"
                        CenaInfolimit = Radek("CenaInfolimit").ToString
                        PopisInfolimit = Radek("PopisInfolimit").ToString
                        CisloInfolimit = 1
                    Else
                        MsgBox("K tomuto tarifu nelze službu ""Infolimit"" zřizovat", MsgBoxStyle.Information, "Upozornění")
                        NazevInfolimit = "Služba neaktivní"
                        CenaInfolimit = 0
                        PopisInfolimit = "Služba není aktivovaná"
                        CisloInfolimit = 0
                    End If
                End If
            Next
        Else
            ' Any line type other than "Telefonní linka" is refused outright, without looking at
            ' any table, and the service is reset to inactive.
            MsgBox("K digitální lince nelze službu ""Infolimit"" zřizovat", MsgBoxStyle.Information, "Upozornění")
            NazevInfolimit = "Služba neaktivní"
            CenaInfolimit = 0
            PopisInfolimit = "Služba není aktivovaná"
            CisloInfolimit = 0
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Toggle on CisloSmerovani, following the same rule as the other two service links.
    ''' </summary>
    Private Sub UlozSmerovani_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UlozSmerovani.LinkClicked
        If CisloSmerovani = 0 Then
            Call PomocUlozitSmerovani()
        Else
            NazevSmerovani = "Služba neaktivní"
            CenaSmerovani = 0
            PopisSmerovani = "Služba není aktivovaná"
            CisloSmerovani = 0
        End If

        Call ZapisLabely()
    End Sub

    ''' <summary>
    ''' Same lookup as the Infolimit helper, but it uses the AktivniSmerovani, CenaSmerovani and
    ''' PopisSmerovani columns. When a tariff allows the service, the stored name is the fixed text
    ''' "Pevné směrovaní".
    ''' </summary>
    Private Sub PomocUlozitSmerovani()
        Dim Radek As DataRow
        Dim AktivovatelnostS As Boolean
        Dim Tr As Boolean = True

        If DruhLinky = "Telefonní linka" Then
            For Each Radek In DsGlobal1.Tables("TTelefonL").Rows
                If lblTarifP.Text = Radek("NazevT").ToString Then
                    AktivovatelnostS = Radek("AktivniSmerovani").ToString
                    If AktivovatelnostS = Tr Then
                        NazevSmerovani = "Pevné směrovaní"
                        CenaSmerovani = Radek("CenaSmerovani").ToString
                        PopisSmerovani = Radek("PopisSmerovani").ToString
                        CisloSmerovani = 1
                    Else
                        MsgBox("K tomuto tarifu nelze službu ""Pevné směrování"" zřizovat", MsgBoxStyle.Information, "Upozornění")
                        NazevSmerovani = "Služba neaktivní"
                        CenaSmerovani = 0
                        PopisSmerovani = "Služba není aktivovaná"
                        CisloSmerovani = 0
                    End If
                End If
            Next
        Else
            ' Non-analogue lines always get the refusal message and an inactive service with a
            ' zero price.
            MsgBox("K digitální lince nelze službu ""Pevné směrování"" zřizovat", MsgBoxStyle.Information, "Upozornění")
            NazevSmerovani = "Služba neaktivní"
            CenaSmerovani = 0
            PopisSmerovani = "Služba není aktivovaná"
            CisloSmerovani = 0
            Exit Sub
        End If

    End Sub

End Class
