' Holds the event handlers that store the user's choices of cost split, outgoing-call restriction,
' voice mailbox, handling of unmatched and uncharged calls, up to four extra fees and the VAT rate
' into form-level variables. Every handler first copies its choice into those shared variables and
' then calls ZapisLabely, which redraws all summary labels from the variables. Several prices are
' shown as a pair, the stored amount and that amount multiplied by kDPH, so the VAT choice affects
' every price line. The restriction and mailbox handlers call a second helper after ZapisLabely,
' which reads the refreshed label or variable back and looks up the matching data row again.
Partial Public Class [Global]
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps the chosen split option to a name, a suitability note, a description, a display value
    ''' PomerT and a numeric value PomerX. These values are 500 for minutes, 600 for price, 0 for
    ''' all private, 100 for all business, or the manual value. ARPomer is cleared in every branch
    ''' that stores anything.
    ''' </summary>
    Private Sub UlozRozuctovani_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UlozRozuctovani.LinkClicked
        Dim Ano As Boolean = True
        Select Case cbPomer.SelectedIndex
            ' No list entry selected means either automatic mode with nothing chosen or manual
            ' entry from the numeric box.
            Case -1 ' Ruční nastavení pomeru
                ' In automatic mode with no option picked, the automatic choice and the list are
                ' switched off and nothing is stored.
                If rbAutomat.Checked = Ano Then
                    rbAutomat.Checked = False

                    cbPomer.Enabled = False
                    Exit Sub
                End If
                If rbRucni.Checked = Ano Then
                    NazevPomer = "Vlastní nastevení"
                    UrceniPomer = "Vhodný pro všechny tarify"
                    PopisPomer = "Rozúčtování podle ručně zadaných procent připadajících na služební hovory"
                    PomerT = nmPomer.Value
                    ' Convert.ToInt32 on a Decimal rounds half to even, so 12.5 becomes 12 and
                    ' 13.5 becomes 14, while PomerT keeps the unrounded value.
                    PomerX = Convert.ToInt32(nmPomer.Value)
                    ARPomer = False
                Else
                    Exit Sub
                End If
            ' The automatic cases put the text "Automatické poměrování" into PomerT, so lblPomer
            ' shows that text instead of a number.
            Case 0  ' = podle minut
                NazevPomer = "Podle minut"
                UrceniPomer = "Vhodný pro všechny tarify"
                PopisPomer = "Rozúčtování podle poměru provolaných minut za soukromé a služební hovory"
                PomerT = "Automatické poměrování"
                PomerX = 500
                ARPomer = False
            Case 1  ' = podle ceny
                NazevPomer = "Podle ceny"
                UrceniPomer = "Nevhodný pro tarify s volnými minutami"
                PopisPomer = "Rozúčtování podle poměru platby za provolané minuty za soukromé a služební hovory - Nezohledňuje volné minuty !!"

                PomerT = "Automatické poměrování"
                PomerX = 600
                ARPomer = False
            Case 2  '= Soukromé
                NazevPomer = "Všechno soukromé"
                UrceniPomer = "Vhodný pro tarify ""Domácnosti"""
                PopisPomer = "Veškeré stálé měsíční platby jsou přiřazeny k soukromým hovorům"
                ' All-private stores 0 and all-business stores 100 in both PomerT and PomerX.
                PomerT = 0
                PomerX = 0
                ARPomer = False
            Case 3  '= pouze 100% služebních hovorů
                NazevPomer = "Všechno služební"
                UrceniPomer = "Vhodný pro tarify""Podnikatel"""
                PopisPomer = "Veškeré stálé měsíční platby jsou přiřazeny k služebním hovorům"
                PomerT = 100
                PomerX = 100
                ARPomer = False
        End Select
        ' Labels are redrawn before the controls are reset, so the summary shows the new values
        ' even though the inputs are then cleared.
        ZapisLabely()
        ' ====== A nyní reset prvků ============
        rbAutomat.Checked = False
        rbRucni.Checked = False
        cbPomer.SelectedIndex = -1
        cbPomer.Text = "Automatické nastavení poměru"
        cbPomer.Enabled = False
        nmPomer.Value = 0
        nmPomer.Enabled = False

    End Sub

    ''' <summary>
    ''' List entry 0 stands for "no restriction" and entry n stands for row n-1 of TOmezeni. For
    ''' example, index 3 reads row 2.
    ''' </summary>
    Private Sub UlozOmezeni_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UlozOmezeni.LinkClicked
        cbOmezeni.Text = "Omezení hovorů"
        ' With no entry selected the handler ends and the stored restriction stays unchanged.
        If cbOmezeni.SelectedIndex < 0 Then Exit Sub
        If cbOmezeni.SelectedIndex = 0 Then
            NazevOmezeni = "Bez sužby ""Omezení"""
            CenaOmezeni = 0
            PopisOmezeni = "Bez služby ""Omezení odchozích hovorů"""
        Else
            NazevOmezeni = DsGlobal1.TOmezeni.Rows(cbOmezeni.SelectedIndex - 1).Item("Nazev").ToString
            ' The fee is turned into text and then parsed as Single under the current culture, so
            ' the decimal separator in the data has to match that culture.
            CenaOmezeni = CType(DsGlobal1.TOmezeni.Rows(cbOmezeni.SelectedIndex - 1).Item("Poplatek").ToString, Single)
            PopisOmezeni = DsGlobal1.TOmezeni.Rows(cbOmezeni.SelectedIndex - 1).Item("Popis").ToString
        End If

        ' The order matters because ZapisLabely first writes the new name into lblNazevO, and
        ' PomocUlozitOmezeni then looks up the row by that label text.
        ZapisLabely()
        PomocUlozitOmezeni()
    End Sub

    ''' <summary>
    ''' Finds the TOmezeni row whose Nazev equals the displayed restriction name and reloads name,
    ''' price and description from it. If no row matches, as with the "no restriction" text, the
    ''' values set earlier stay in place.
    ''' </summary>
    Private Sub PomocUlozitOmezeni()
        Dim Radek As DataRow
        If DruhLinky = "Telefonní linka" Then
            For Each Radek In DsGlobal1.Tables("TOmezeni").Rows
                If lblNazevO.Text = Radek("Nazev").ToString Then
                    NazevOmezeni = Radek("Nazev").ToString
                    CenaOmezeni = CSng(Radek("Poplatek").ToString)
                    PopisOmezeni = Radek("Popis").ToString
                End If

            Next
        Else
            ' For any line type other than "Telefonní linka", the price comes from the CisloD
            ' column instead of Poplatek. The same restriction can therefore cost a different
            ' amount depending on DruhLinky.
            For Each Radek In DsGlobal1.Tables("TOmezeni").Rows

                '======= Omezeni =============
                If lblNazevO.Text = Radek("Nazev").ToString Then
                    If lblNazevO.Text = Radek("Nazev").ToString Then

                        NazevOmezeni = Radek("Nazev").ToString
                        CenaOmezeni = CSng(Radek("CisloD").ToString)
                        PopisOmezeni = Radek("Popis").ToString
                    End If
                End If
            Next
        End If
        ' Redraws the labels so a price taken from a different column becomes visible.
        ZapisLabely()
    End Sub

    ''' <summary>
    ''' Uses the same mapping as the restriction list: entry 0 is "none" and entry n is row n-1 of
    ''' TMemobox. That holds because ZapisLabely fills the list as "None" followed by every row
    ''' name.
    ''' </summary>
    Private Sub UlozMemobox_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UlozMemobox.LinkClicked
        cbMemobox.Text = "Memobox"
        If cbMemobox.SelectedIndex < 0 Then Exit Sub
        If cbMemobox.SelectedIndex = 0 Then
            NazevMemobox = "Bez služby ""Memobox"""
            CenaMemobox = 0
            PopisMemobox = "Bez služby ""Schránka Memobox"""
        Else
            NazevMemobox = DsGlobal1.TMemobox.Rows(cbMemobox.SelectedIndex - 1).Item("Nazev").ToString
            CenaMemobox = CType(DsGlobal1.TMemobox.Rows(cbMemobox.SelectedIndex - 1).Item("Poplatek").ToString, Single)
            PopisMemobox = DsGlobal1.TMemobox.Rows(cbMemobox.SelectedIndex - 1).Item("Popis").ToString
        End If

        ZapisLabely()
        ' PomocUlozitMemobox checks the newly displayed name against the line type and may replace
        ' the choice, so it has to run after ZapisLabely.
        PomocUlozitMemobox()
    End Sub

    ''' <summary>
    ''' Checks the stored mailbox choice against DruhLinky. A telephone line cannot keep "Schránka
    ''' ISDN Box" and gets a warning plus "none". Any other line type can only have "none" or the
    ''' ISDN box.
    ''' </summary>
    Private Sub PomocUlozitMemobox()
        Dim Radek As DataRow
        If DruhLinky = "Telefonní linka" Then
            ' The check reads the label text, which ZapisLabely has just set from NazevMemobox.
            If lblNazevM.Text = "Schránka ISDN Box" Then
                MsgBox("K telefonní lince nelze službu ""ISDN BOX"" zřizovat, vyberte jiný druh schránky Memobox", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Upozornění")
                NazevMemobox = "Bez služby ""Memobox"""
                CenaMemobox = 0.0
                PopisMemobox = "Bez služby ""Schránka Memobox"""
            End If

            ' Reloads price and description from the row with the same name, so a choice made by
            ' index is confirmed by name. The "none" text matches no row and keeps price 0.
            For Each Radek In DsGlobal1.Tables("Tmemobox").Rows
                If NazevMemobox = Radek("Nazev").ToString Then
                    NazevMemobox = Radek("Nazev").ToString
                    CenaMemobox = CSng(Radek("Poplatek").ToString)
                    PopisMemobox = Radek("Popis").ToString
                End If
            Next
        Else
            ' For non-telephone lines the list holds only "None" and "ISDN Box". Index 1 first
            ' reads row 0 of TMemobox in UlozMemobox, and this branch then replaces it with the
            ' ISDN box.
            If NazevMemobox = "Bez služby ""Memobox""" Then
                NazevMemobox = "Bez služby ""Memobox"""
                CenaMemobox = 0.0
                PopisMemobox = "Bez služby ""Schránka Memobox"""
            Else
                NazevMemobox = "Schránka ISDN Box"
                ' The ISDN box price is taken from column C2 of the first TMemobox row, not from a
                ' row of its own.
                CenaMemobox = CSng(DsGlobal1.TMemobox.Rows(0)("C2").ToString)
                PopisMemobox = "Schránka ISDN Box pro digitální linky s variabilním uživatelským nastavením"
            End If
        End If
        ZapisLabely()
    End Sub

    ''' <summary>
    ''' Each pair of radio buttons sets one flag, where True means the calls are assigned to private
    ''' calls and False to business calls. If neither button of a pair is checked, that flag keeps
    ''' its previous value.
    ''' </summary>
    Private Sub UlozRozucto2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UlozRozucto2.LinkClicked
        Dim Ano As Boolean = True
        If rbNzSk.Checked = Ano Then
            NenalezeneP = True
        End If
        If rbNzSl.Checked = Ano Then
            NenalezeneP = False
        End If
        If rbNpSk.Checked = Ano Then
            NezpoplatneneP = True
        End If
        If rbNpSl.Checked = Ano Then
            NezpoplatneneP = False
        End If

        ZapisLabely()

        ' The radio buttons are cleared after saving, so the current assignment is visible only in
        ' the labels.
        rbNzSk.Checked = False
        rbNzSl.Checked = False
        rbNpSk.Checked = False
        rbNpSl.Checked = False

    End Sub

    ''' <summary>
    ''' Stores a named extra fee in the first of four slots whose label still reads "(None)". A slot
    ''' is freed by the matching btSmaz button.
    ''' </summary>
    Private Sub UlozOstatni_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UlozOstatni.LinkClicked
        If txtNazevP.Text = "" Then
            MsgBox("Nemáte zadaný název poplatku !", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Chyba zadávání !")
            Exit Sub
        End If
        ' Only these exact strings count as a missing amount. Other ways of writing zero are
        ' parsed and stored.
        If txtPoplatek.Text = "" Or txtPoplatek.Text = "0" Or txtPoplatek.Text = "*0" Or txtPoplatek.Text = "+0" Or txtPoplatek.Text = "-0" Then
            MsgBox("Nemáte zadanou výši poplatku !", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Chyba zadávání !")
            Exit Sub
        End If
        ' Slots are tested in order 1 to 4, and the Exit Sub after each save means one entry fills
        ' exactly one slot.
        If lblPoplatek1.Text = "(None)" Then
            ' The name is stored after the amount is parsed. If parsing fails, the label is not
            ' rewritten, so the slot still shows as free.
            Try
                CenaPoplatky1 = CType(txtPoplatek.Text, Single)
            Catch
                MsgBox("Zadejte správný formát čísla !", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Špatné číslo !!")
                ' Assigning the number 0 to Text stores the string "0" through implicit
                ' conversion.
                txtPoplatek.Text = 0
                Exit Sub
            End Try
            NazevPoplatky1 = txtNazevP.Text
            txtPoplatek.Text = 0
            txtNazevP.Text = ""
            ZapisLabely()
            Exit Sub
        End If
        If lblPoplatek2.Text = "(None)" Then
            Try
                CenaPoplatky2 = CType(txtPoplatek.Text, Single)
            Catch
                MsgBox("Zadejte správný formát čísla !", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Špatné číslo !!")
                txtPoplatek.Text = 0
                Exit Sub
            End Try
            NazevPoplatky2 = txtNazevP.Text
            txtPoplatek.Text = 0
            txtNazevP.Text = ""
            ZapisLabely()
            Exit Sub
        End If
        If lblPoplatek3.Text = "(None)" Then
            Try
                CenaPoplatky3 = CType(txtPoplatek.Text, Single)
            Catch
                MsgBox("Zadejte správný formát čísla !", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Špatné číslo !!")
                txtPoplatek.Text = 0
                Exit Sub
            End Try
            NazevPoplatky3 = txtNazevP.Text
            txtPoplatek.Text = 0
            txtNazevP.Text = ""
            ZapisLabely()
            Exit Sub
        End If

        If lblPoplatek4.Text = "(None)" Then
            Try
                CenaPoplatky4 = CType(txtPoplatek.Text, Single)
            Catch
                MsgBox("Zadejte správný formát čísla !", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Špatné číslo !!")
                txtPoplatek.Text = 0
                Exit Sub
            End Try
            NazevPoplatky4 = txtNazevP.Text
            txtPoplatek.Text = 0
            txtNazevP.Text = ""
            ZapisLabely()
            Exit Sub
        End If

        ' Reached only when all four labels show a fee name. The entry fields are cleared and
        ' nothing is stored.
        MsgBox("Pozor, všechna místa pro uložení ostatních poplatků jsou obsazena," & vbCrLf & "některý s poplatků smažte, nebo dva a více poplatků slučte do jednoho.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Obsazené pozice !!")
        txtPoplatek.Text = 0
        txtNazevP.Text = ""

    End Sub

    ''' <summary>
    ''' Freeing a slot puts the "(None)" marker back, which UlozOstatni looks for when searching for
    ''' a free slot.
    ''' </summary>
    Private Sub btSmaz1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSmaz1.Click
        NazevPoplatky1 = "(None)"
        CenaPoplatky1 = 0.0
        ZapisLabely()
    End Sub
    Private Sub btSmaz2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSmaz2.Click
        NazevPoplatky2 = "(None)"
        CenaPoplatky2 = 0.0
        ZapisLabely()
    End Sub
    Private Sub btSmaz3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSmaz3.Click
        NazevPoplatky3 = "(None)"
        CenaPoplatky3 = 0.0
        ZapisLabely()
    End Sub
    Private Sub btSmaz4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSmaz4.Click
        NazevPoplatky4 = "(None)"
        CenaPoplatky4 = 0.0
        ZapisLabely()
    End Sub

    ''' <summary>
    ''' Unlike the other lists, the VAT list has no "none" entry, so index n reads row n of TDPH
    ''' directly.
    ''' </summary>
    Private Sub UlozDPH_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UlozDPH.LinkClicked
        cbDPH.Text = "DPH"
        If cbDPH.SelectedIndex < 0 Then Exit Sub
        NazevDPH = DsGlobal1.TDPH.Rows(cbDPH.SelectedIndex).Item("Nazev").ToString
        pDPH = CType(DsGlobal1.TDPH.Rows(cbDPH.SelectedIndex).Item("Velikost").ToString, Single)
        ' kDPH is the factor used throughout ZapisLabely to compute the second price in each pair,
        ' while pDPH is only shown as text.
        kDPH = CType(DsGlobal1.TDPH.Rows(cbDPH.SelectedIndex).Item("Koeficient").ToString, Single)
        ZapisLabely()

    End Sub

    ''' <summary>
    ''' Rewrites every summary label from the shared variables and rebuilds the mailbox list. Every
    ''' save handler calls it, and it changes no stored values.
    ''' </summary>
    Private Sub ZapisLabely()
        ' 02.6.2003
        Dim Ano As Boolean = True
        lblNazevT.Text = TVolani
        lblDruhLinkyT.Text = DruhLinky
        ' Each price pair shows the stored amount and amount × kDPH, both to two decimals. For
        ' example, 100 with a factor of 1.2 shows as 100.00 / 120.00, with the separator set by
        ' the current culture.
        lblPausalT.Text = Format(PausalVolani, "0.00") & " / " & Format((PausalVolani * kDPH), "0.00") ' Paušál volání
        lblSluzbyT.Text = SluzbyVolani
        lblVolneMinuty.Text = VolneMinutyK     ' Volné minuty
        lblTarifP.Text = TVolani               ' Provoz
        lblTarifInfolimit.Text = TVolani       ' Tarif Infolimit
        lblTarifS.Text = TVolani               ' Tarif Smerování
        ' lblDruhLO is assigned again further down from DruhLinky, and that later value is the one
        ' shown.
        lblDruhLO.Text = TVolani
        lblNazevI.Text = TInternet
        lblPausalI.Text = Format(PausalInternet, "0.00") & " / " & Format((PausalInternet * kDPH), "0.00") ' Paušál Internet
        lblSluzbyI.Text = SluzbyInternet
        lblDruhPristupu.Text = TextTInternet
        lblEucet.Text = NazevEUcet
        lblPausalEucet.Text = Format(PausalEucet, "0.00") & " / " & Format((PausalEucet * kDPH), "0.00")
        lblPopisEucet.Text = PopisEucet
        ' ===================================================
        '              Pronajatá zařízení
        ' ===================================================
        lblNazevNajmu.Text = NazevNajmu
        lblCenaNajmu.Text = Format(CenaNajmu, "0.00") & " / " & Format((CenaNajmu * kDPH), "0.00") ' Nájem za pronájem

        ' ====================================================
        If VcetneUdrzby = "V" Then lblVU.Text = "ANO"
        If VcetneUdrzby = "B" Then lblVU.Text = "NE"
        If VcetneUdrzby = "XXX" Or VcetneUdrzby = "Nezadáno" Then lblVU.Text = "XXX"
        ' ====================================================
        lblPevna.Text = NazevPevna                     ' Název sítě Pevná
        lblCenaPevna.Text = Format(CenaPevna, "0.00") & " / " & Format((CenaPevna * kDPH), "0.00")     ' Cena sítě Pevná
        lblPopisPevna.Text = PopisPevna                ' Popis sítě
        ' ====================================================
        lblMobil.Text = NazevMobil                     ' Název sítě Mobil
        lblCenaMobil.Text = Format(CenaMobil, "0.00") & " / " & Format((CenaMobil * kDPH), "0.00")     ' Cena sítě Mobil
        lblPopisMobil.Text = PopisMobil                ' Popis sítě Mobil
        ' ====================================================
        lblZahranici.Text = NazevZahranici             ' Název sítě Zahraničí
        lblCenaZahranici.Text = Format(CenaZahranici, "0.00") & " / " & Format((CenaZahranici * kDPH), "0.00") ' Cena sítě Zahraničí
        lblPopisZahranici.Text = PopisZahranici        ' Popis sítě Zahraničí
        ' ====================================================
        lblINaDoma.Text = NazevINaDoma                 ' Název sítě IN Doma
        lblCenaINaDoma.Text = Format(CenaINaDoma, "0.00") & " / " & Format((CenaINaDoma * kDPH), "0.00") ' Cena sítě IN
        lblPopisINaDoma.Text = PopisINaDoma            ' Popis IN Doma
        ' ====================================================
        lblSluzbaP.Text = DruhPratele                  ' Název služby přitele
        lblCenaPratele.Text = Format(CenaPratele, "0.00") & " / " & Format((CenaPratele * kDPH), "0.00") ' Cena služby přítele
        lblPopisPratele.Text = PopisPratele            ' Popis služby přítele
        ' =====================================================
        lblSluzbaI.Text = NazevInfolimit
        lblCenaInfolimit.Text = Format(CenaInfolimit, "0.00") & " / " & Format((CenaInfolimit * kDPH), "0.00")
        lblPopisInfolimit.Text = PopisInfolimit

        '===== Smerování =========
        lblSluzbaS.Text = NazevSmerovani
        lblCenaSmerovani.Text = Format(CenaSmerovani, "0.00") & " / " & Format((CenaSmerovani * kDPH), "0.00")
        lblPopisSmerovani.Text = PopisSmerovani

        '========================================================
        '============= Rozúčtování =================
        lblNazevRoz.Text = NazevPomer
        lblPomerRoz.Text = UrceniPomer
        lblPopisRoz.Text = PopisPomer
        lblPomer.Text = PomerT       ' Pomer : zápis služebních hovorů
        ' These flags are the ones set in UlozRozucto2, where True is shown as assignment to
        ' private calls.
        If NenalezeneP = Ano Then lblPrirazNz.Text = "Soukromým" Else lblPrirazNz.Text = "Služebním"
        If NezpoplatneneP = Ano Then lblPrirazNp.Text = "Soukromým" Else lblPrirazNp.Text = "Služebním"

        '==== Omezeni =============
        lblNazevO.Text = NazevOmezeni               ' Název služby omezení
        lblCenaO.Text = Format(CenaOmezeni, "0.00") & " / " & Format((CenaOmezeni * kDPH), "0.00") ' Cena Omezení
        lblPopisO.Text = PopisOmezeni        ' Popis služby Omezení
        lblDruhLO.Text = DruhLinky


        '====== Memobox =============
        Dim Radek1 As DataRow
        ' Clearing and refilling the items on every redraw drops the current selection. It also
        ' keeps the index-to-row mapping used by UlozMemobox in line with DruhLinky.
        If DruhLinky = "Telefonní linka" Then
            cbMemobox.Items.Clear()
            cbMemobox.Items.Add("None")
            For Each Radek1 In DsGlobal1.Tables("TMemobox").Rows
                cbMemobox.Items.Add(Radek1("Nazev").ToString)
            Next
        Else
            cbMemobox.Items.Clear()
            cbMemobox.Items.Add("None")
            cbMemobox.Items.Add("ISDN Box")
        End If
        lblNazevM.Text = NazevMemobox               ' Název služby Memobox
        lblCenaM.Text = Format(CenaMemobox, "0.00") & " / " & Format((CenaMemobox * kDPH), "0.00") ' Cena Memobox
        lblPopisM.Text = PopisMemobox        ' Popis služby Memobox

        ' The names include the "(None)" marker for free slots, which UlozOstatni reads back from
        ' these labels.
        lblPoplatek1.Text = NazevPoplatky1
        lblPoplatek2.Text = NazevPoplatky2
        lblPoplatek3.Text = NazevPoplatky3
        lblPoplatek4.Text = NazevPoplatky4

        lblCP1.Text = Format(CenaPoplatky1, "0.00") & " / " & Format((CenaPoplatky1 * kDPH), "0.00")
        lblCP2.Text = Format(CenaPoplatky2, "0.00") & " / " & Format((CenaPoplatky2 * kDPH), "0.00")
        lblCP3.Text = Format(CenaPoplatky3, "0.00") & " / " & Format((CenaPoplatky3 * kDPH), "0.00")
        lblCP4.Text = Format(CenaPoplatky4, "0.00") & " / " & Format((CenaPoplatky4 * kDPH), "0.00")

        lblNazevDPH.Text = NazevDPH
        ' The VAT rate is shown as plain text with no fixed decimal format.
        lblDPH.Text = CStr(pDPH)


    End Sub

    ''' <summary>
    ''' Opens frmNastaveni as a modal dialog, so this form waits until it is closed.
    ''' </summary>
    Private Sub btZobraz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btZobraz.Click
        frmNastaveni.ShowDialog()
    End Sub

    ''' <summary>
    ''' Closes this form without further checks on the stored choices.
    ''' </summary>
    Private Sub btPokracovat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPokracovat.Click
        Me.Close()
    End Sub

End Class
