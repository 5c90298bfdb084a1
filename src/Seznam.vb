''' <summary>
''' A Windows form that lists the contact cards from the TelData table of frmHlavni's DsTelSeznam1
''' dataset in a ListView, and lets the user view, add, edit, delete and search them. Viewing,
''' editing and deleting all find the DataRow by comparing the Nazev column with the first column of
''' the focused list item. The name therefore works as the key, and the first row with that name
''' wins. Viewing, adding and editing put the shared frmKarta form into read-only or editable mode
''' and choose its save button before showing it modally; deleting removes the row through the
''' binding context and writes it back with DATelSeznam.Update. After each of these four actions
''' NactiSeznam rebuilds the list, while searching reads which fields to look in from flags set by
''' the frmHledej dialog and selects each match in turn.
''' </summary>
Public Class Seznam

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Seznam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the process's current directory to InstalAdr before anything else, so relative
        ' paths used later resolve against it. It then fills the list from the dataset frmHlavni
        ' already holds; this form never fills that dataset itself.
        ChDir(InstalAdr)
        Call NactiSeznam()
    End Sub
    '############################################################################################
    '########################   kliknutí tlačítka ZOBRAZ KARTU   ################################
    Private Sub btZobrat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btZobrat.Click
        ' Any exception inside this block lands in the catch below and is reported as a missing
        ' selection. This includes the NullReferenceException raised when no list item has focus.
        Try
            ' ZaznamC counts the rows visited, starting at 1. When the match is the third row it
            ' holds 3, and the title reads "č.:  3 / N", where N is the list's item count.
            Dim ZaznamC As Integer = 0
            Dim ZaznamN As String
            ' The first column holds Nazev exactly as NactiSeznam wrote it, and this text is the
            ' only key used to find the row.
            Dim ZaznamOznaceny As String = LViewSeznam.FocusedItem.SubItems.Item(0).Text

            Dim RadekZC As DataRow
            For Each RadekZC In frmHlavni.DsTelSeznam1.Tables("TelData").Rows
                ZaznamC = ZaznamC + 1
                ZaznamN = CStr(RadekZC.Item("Nazev"))
                ' The first row whose name equals the selected text wins. Of two cards with the
                ' same name, only the earlier one can be opened here.
                If ZaznamN = ZaznamOznaceny Then
                    frmKarta.txtNazev.Text = ZaznamOznaceny
                    frmKarta.txtDIC.Text = RadekZC.Item("DIC").ToString
                    frmKarta.txtICO.Text = RadekZC.Item("ICO").ToString
                    frmKarta.txtMesto.Text = RadekZC.Item("Mesto").ToString
                    frmKarta.txtPoznamka.Text = RadekZC.Item("Poznamky").ToString
                    frmKarta.txtPSC.Text = RadekZC.Item("PSC").ToString
                    frmKarta.txtT1.Text = RadekZC.Item("Telefon1").ToString
                    frmKarta.txtT2.Text = RadekZC.Item("Telefon2").ToString
                    frmKarta.txtT3.Text = RadekZC.Item("Telefon3").ToString
                    frmKarta.txtT4.Text = RadekZC.Item("Telefon4").ToString
                    frmKarta.txtT5.Text = RadekZC.Item("Telefon5").ToString
                    frmKarta.txtT6.Text = RadekZC.Item("Telefon6").ToString
                    frmKarta.txtUlice.Text = RadekZC.Item("Adresa").ToString
                    ' KodSS is treated as a Boolean: True checks the service radio button, and any
                    ' other value checks the private one.
                    If RadekZC.Item("KodSS") = True Then
                        frmKarta.rbSluzebni.Checked = True
                    Else
                        frmKarta.rbSoukromy.Checked = True
                    End If
                    ' The values "", a single space, "0" and "-" all count as not given. For
                    ' example, an Email of "-" shows "Neuvedeno" on the link label instead of the
                    ' dash. The web address below follows the same rule.
                    If (RadekZC.Item("Email") = "") _
                            Or (RadekZC.Item("Email") = " ") _
                            Or (RadekZC.Item("Email") = "0") _
                            Or (RadekZC.Item("Email") = "-") Then
                        frmKarta.llEmail.Text = "Neuvedeno"
                    Else
                        frmKarta.llEmail.Text = RadekZC.Item("Email")
                    End If
                    If (RadekZC.Item("WWW") = "") _
                            Or (RadekZC.Item("WWW") = " ") _
                            Or (RadekZC.Item("WWW") = "0") _
                            Or (RadekZC.Item("WWW") = "-") Then
                        frmKarta.llWWW.Text = "Neuvedeno"
                    Else
                        frmKarta.llWWW.Text = RadekZC.Item("WWW")
                    End If

                    ' View mode makes every text box read-only and replaces the radio buttons with
                    ' a label. It also shows e-mail and web as link labels instead of editable
                    ' boxes and hides the required-field markers and both save buttons. Because
                    ' frmKarta is shared, each caller sets every one of these states itself, and
                    ' btNova and btOprav set the opposite.
                    frmKarta.txtDIC.ReadOnly = True
                    frmKarta.txtICO.ReadOnly = True
                    frmKarta.txtMesto.ReadOnly = True
                    frmKarta.txtNazev.ReadOnly = True
                    frmKarta.txtPoznamka.ReadOnly = True
                    frmKarta.txtPSC.ReadOnly = True
                    frmKarta.txtT1.ReadOnly = True
                    frmKarta.txtT2.ReadOnly = True
                    frmKarta.txtT3.ReadOnly = True
                    frmKarta.txtT4.ReadOnly = True
                    frmKarta.txtT5.ReadOnly = True
                    frmKarta.txtT6.ReadOnly = True
                    frmKarta.txtUlice.ReadOnly = True
                    ' lblSkSl repeats the radio choice made above in words, because the radio
                    ' buttons themselves are hidden next.
                    If frmKarta.rbSluzebni.Checked = True Then frmKarta.lblSkSl.Text = "Služební"
                    If frmKarta.rbSoukromy.Checked = True Then frmKarta.lblSkSl.Text = "Soukromý"
                    frmKarta.rbSluzebni.Visible = False
                    frmKarta.rbSoukromy.Visible = False
                    frmKarta.lblSkSl.Visible = True
                    frmKarta.txtEmail.Visible = False
                    frmKarta.txtWWW.Visible = False                       '<------- zobrazovací textboxy
                    frmKarta.llEmail.Visible = True                       '         ne ! 
                    frmKarta.llWWW.Visible = True
                    frmKarta.lblMusi1.Visible = False
                    frmKarta.lblMusi2.Visible = False
                    frmKarta.lblMusi3.Visible = False
                    frmKarta.lblMusi4.Visible = False
                    frmKarta.lblMusi5.Visible = False
                    frmKarta.btUloz.Visible = False
                    frmKarta.btUlozOpravu.Visible = False
                    frmKarta.Text = "Karta volaného účastníka č.:  " + CStr(ZaznamC) + " / " + CStr(LViewSeznam.Items.Count)
                    ' Select(0, 0) puts the caret at the start with nothing selected, so the name
                    ' does not open highlighted.
                    frmKarta.txtNazev.Select(0, 0)
                    ' ShowDialog blocks until the card is closed. Only then is the list rebuilt,
                    ' which picks up any change the card made to the dataset.
                    frmKarta.ShowDialog()
                    Call NactiSeznam()
                    ' Leaves right after the first match, so rows after it are never examined.
                    Exit Sub
                End If

            Next
        Catch oEx As Exception
            ' The same message is shown for every failure inside the Try, not only for a missing
            ' selection.
            MsgBox("Označte záznam pro načtení karty !", MsgBoxStyle.OkOnly, "Neoznačený záznam")
        End Try
    End Sub
    '############################################################################################
    '########################   kliknutí tlačítka SMAŽ KARTU   ##################################
    Private Sub btSmaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSmaz.Click
        ' The lookup matches the one used for viewing, but ZaznamC here is a zero-based position.
        ' It is raised only after the comparison, so a match in the first row leaves it at 0.
        Try
            Dim ZaznamC As Integer = 0
            Dim ZaznamN As String
            Dim ZaznamOznaceny As String = LViewSeznam.FocusedItem.SubItems.Item(0).Text

            Dim RadekZC As DataRow
            For Each RadekZC In frmHlavni.DsTelSeznam1.Tables("TelData").Rows


                ZaznamN = CStr(RadekZC.Item("Nazev"))
                If ZaznamN = ZaznamOznaceny Then

                    ' Cancel rebuilds the list and leaves without touching the dataset or the
                    ' database.
                    If MsgBox("Opravdu chcete smazat kartu s názvem  """ & ZaznamN & """  ?", _
                              MsgBoxStyle.OkCancel, "Mazaný záznam") = MsgBoxResult.Cancel Then
                        Call NactiSeznam()
                        Exit Sub
                    End If
                    ' Removes the row through the currency manager of the TelData binding, at the
                    ' position counted in the Rows loop. A match on the third row gives
                    ' RemoveAt(2). This relies on the bound list keeping the same order as the
                    ' table's Rows collection.
                    frmHlavni.BindingContext(frmHlavni.DsTelSeznam1, "TelData").RemoveAt(ZaznamC)
                    ' Leaving the loop at once keeps the For Each from going on over a collection
                    ' that the removal may have changed.
                    Exit For
                End If
                ZaznamC = ZaznamC + 1
            Next
            Try
                ' Update runs even when no row matched. In that case it writes only whatever
                ' changes the dataset already holds.
                frmHlavni.DATelSeznam.Update(frmHlavni.DsTelSeznam1)
            Catch oExU As Exception
                ' When the write fails, RejectChanges rolls back every pending change in TelData.
                ' This restores the removed row, so the list rebuilt below still shows it.
                frmHlavni.DsTelSeznam1.Tables("TelData").RejectChanges()
                MsgBox(oExU.Message, MsgBoxStyle.Exclamation, "Mazaný záznam")
            End Try
            ' Rebuilding makes the deleted card disappear and gives the first item focus again.
            Call NactiSeznam()
        Catch oEx As Exception
            MsgBox("Označte záznam pro smazání karty !", MsgBoxStyle.OkOnly, "Neoznačený záznam")
        End Try
    End Sub
    '####################################################################################################################
    Private Sub NactiSeznam()
        ' Every call clears the list and then adds one item per row in table order, so the list
        ' order follows the Rows order.
        LViewSeznam.Items.Clear()

        Dim radek As DataRow
        For Each radek In frmHlavni.DsTelSeznam1.Tables("TelData").Rows
            ' KodSS converted to Boolean picks the third-column label: True gives "Služební" and
            ' False gives "Soukromý".
            Dim Sluzby As Boolean = CType(radek.Item("KodSS"), Boolean)
            Dim Poznamka As String = CStr(radek.Item("Poznamky"))
            Dim SoukrsSluzb As String
            If Sluzby = True Then SoukrsSluzb = "Služební"
            If Sluzby = False Then SoukrsSluzb = "Soukromý"
            ' A note that is empty or a single space appears as "(None)" in the list. The card
            ' itself still loads the stored Poznamky value.
            If (Poznamka = "") Or (Poznamka = " ") Then Poznamka = "(None)"
            Dim lvItem As New ListViewItem
            ' The item text is Nazev. View, edit, delete and search all find rows by comparing
            ' with exactly this text.
            lvItem.Text = CStr(radek.Item("Nazev"))
            '=======================================================================================================
            lvItem.SubItems.Add(radek.Item("Telefon1"))
            ' The column order is name, first phone, type, then note. The phone search relies on
            ' SubItems(1) holding Telefon1.
            lvItem.SubItems.Add(SoukrsSluzb)
            lvItem.SubItems.Add(Poznamka)
            LViewSeznam.Items.Add(lvItem)
        Next
        ' Selecting and focusing the first item gives FocusedItem a value, so view, edit and
        ' delete work without a click. An empty table leaves FocusedItem unset, and those buttons
        ' then report a missing selection.
        If LViewSeznam.Items.Count <> 0 Then
            LViewSeznam.Select()
            LViewSeznam.Items(0).Selected = True
            LViewSeznam.Items(0).Focused = True
        End If
        ' The count is assigned to the label text through implicit conversion to a string.
        lblCelkemK.Text = LViewSeznam.Items.Count
    End Sub
    '############################################################################################
    '########################   kliknutí tlačítka ZAVŘI SEZNAM   ################################
    Private Sub btCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancel.Click
        Me.Close()
    End Sub
    '############################################################################################
    '########################   kliknutí tlačítka NOVÁ KARTA   ##################################
    Private Sub btNova_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNova.Click
        ' New-card mode is the opposite of view mode. Everything is editable, the radio buttons
        ' and the e-mail and web boxes are visible, the required-field markers show, and only
        ' btUloz is offered as the save button.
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

        frmKarta.btUloz.Visible = True
        frmKarta.btUlozOpravu.Visible = False

        ' Every field is cleared, because the shared frmKarta could otherwise still hold the
        ' values of the card shown before.
        frmKarta.txtDIC.Text = ""
        frmKarta.txtICO.Text = ""
        frmKarta.txtMesto.Text = ""
        frmKarta.txtNazev.Text = ""
        frmKarta.txtPoznamka.Text = ""
        frmKarta.txtPSC.Text = ""
        frmKarta.txtT1.Text = ""
        frmKarta.txtT2.Text = ""
        frmKarta.txtT3.Text = ""
        frmKarta.txtT4.Text = ""
        frmKarta.txtT5.Text = ""
        frmKarta.txtT6.Text = ""
        frmKarta.txtUlice.Text = ""
        ' New cards start as private.
        frmKarta.rbSoukromy.Checked = True
        frmKarta.txtEmail.Text = ""
        frmKarta.txtWWW.Text = ""
        ' Select() moves focus into the name box, and Select(0, 0) then puts the caret at its
        ' start.
        frmKarta.txtNazev.Select()
        frmKarta.txtNazev.Select(0, 0)
        ' The number shown is one past the current list count, so 12 listed cards give "č.:  13".
        frmKarta.Text = "Nová karta volaného účastníka č.:  " + CStr(LViewSeznam.Items.Count + 1)

        frmKarta.ShowDialog()
        ' Rebuilding after the dialog closes shows a card saved from it.
        Call NactiSeznam()
    End Sub
    '############################################################################################
    '########################   kliknutí tlačítka Hledej   ######################################
    Private Sub btHledej_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHledej.Click
        ' frmHledej is shown modally first. After it returns, the flags PodleNazvu, PodleTelefonu,
        ' PodleUlice, PodleMesta, PodleIC and PodleDIC decide which searches run. They are checked
        ' in this order, so if more than one is set the searches run one after another.
        frmHledej.ShowDialog()
        If PodleNazvu = True Then
            Dim HledanNazev As String
            Dim HTextNazev As String = "Hledaný text podle názvu osoby/firmy"
            ' InputBox returns an empty string both for empty input and for Cancel. Either one
            ' ends the whole handler and skips any later search blocks.
            HledanNazev = InputBox("Zadejte hledaný výraz", HTextNazev)
            If HledanNazev = "" Then Exit Sub
            Dim NalezenoNazev As Boolean = False
            Dim RadekH As DataRow
            For Each RadekH In frmHlavni.DsTelSeznam1.Tables("TelData").Rows
                Dim NalezenStr As String = RadekH.Item("Nazev").ToString
                ' InStr with CompareMethod.Text is a case-insensitive substring test that returns
                ' a 1-based position or 0. Any nonzero position counts as a match, so "nov" in
                ' "Novák" gives 1.
                If InStr(1, NalezenStr, HledanNazev, CompareMethod.Text) Then
                    ' Each match pauses on a Yes/No box. No ends the handler at once, and Yes
                    ' moves on to the next row.
                    NalezenoNazev = True
                    'format hrani
                    Dim NalezenyRadek As String
                    Dim NalezenyRadekN As String
                    Dim VolenyRadkIndex As Integer
                    ' Finds the list item whose text equals the row's Nazev, then selects, focuses
                    ' and scrolls it into view. With duplicate names, the first such item is
                    ' selected for each of them.
                    For VolenyRadkIndex = 0 To LViewSeznam.Items.Count - 1
                        NalezenyRadek = LViewSeznam.Items(VolenyRadkIndex).Text.ToString
                        If NalezenyRadek = NalezenStr Then
                            LViewSeznam.Select()
                            LViewSeznam.Items(VolenyRadkIndex).Selected = True
                            LViewSeznam.Items(VolenyRadkIndex).Focused = True
                            LViewSeznam.FocusedItem.EnsureVisible()
                            NalezenyRadekN = LViewSeznam.FocusedItem.Text.ToString
                            Exit For
                        End If
                    Next
                    ' konec formatovani hrani
                    If MsgBox("Byla nalezena karta osoby/firmy s názvem  :" & Chr(13) & Chr(10) & _
                              "                  " & NalezenyRadekN & _
                           Chr(13) & Chr(10) & "   Chcete pokračovat v dalším hledání ?" & Chr(13) & Chr(10), _
                              MsgBoxStyle.YesNo, "Nalezená karta") = MsgBoxResult.No Then Exit Sub
                End If
            Next
            ' Reached only when the user never answered No. The message is shown only when no
            ' match was found.
            If Not NalezenoNazev Then MsgBox("Bohužel hledaný text nenalezen", MsgBoxStyle.Exclamation, "Politování")
        End If
        ' A row matches the phone search if any of its six numbers contains the text.
        If PodleTelefonu = True Then
            Dim HledanTel As String
            Dim HTextNazev As String = "Hledaný text podle telefonního čísla"
            HledanTel = InputBox("Zadejte hledaný výraz", HTextNazev)
            If HledanTel = "" Then Exit Sub
            Dim NalezenoTel As Boolean = False
            Dim RadekH As DataRow
            For Each RadekH In frmHlavni.DsTelSeznam1.Tables("TelData").Rows
                ' The lowercase column names still resolve to the Telefon columns, because
                ' DataTable column lookup falls back to a case-insensitive match when no exact
                ' name exists.
                Dim NalezenStr1 As String = RadekH.Item("telefon1").ToString
                Dim NalezenStr2 As String = RadekH.Item("telefon2").ToString
                Dim NalezenStr3 As String = RadekH.Item("telefon3").ToString
                Dim NalezenStr4 As String = RadekH.Item("telefon4").ToString
                Dim NalezenStr5 As String = RadekH.Item("telefon5").ToString
                Dim NalezenStr6 As String = RadekH.Item("telefon6").ToString
                ' Or is not short-circuit here, so all six InStr calls run for every row. The
                ' positions combine bitwise, and any nonzero result counts as True.
                If InStr(1, NalezenStr1, HledanTel, CompareMethod.Text) _
                       Or InStr(1, NalezenStr2, HledanTel, CompareMethod.Text) _
                       Or InStr(1, NalezenStr3, HledanTel, CompareMethod.Text) _
                       Or InStr(1, NalezenStr4, HledanTel, CompareMethod.Text) _
                       Or InStr(1, NalezenStr5, HledanTel, CompareMethod.Text) _
                       Or InStr(1, NalezenStr6, HledanTel, CompareMethod.Text) Then
                    NalezenoTel = True
                    'format hrani
                    Dim NalezenyRadek As String
                    Dim NalezenyRadekN As String
                    Dim NalezenMajit As String
                    Dim VolenyRadkIndex As Integer
                    For VolenyRadkIndex = 0 To LViewSeznam.Items.Count - 1
                        ' SubItems(1) is the main-number column. The list row is located by the
                        ' card name and by comparing that column with each of the card's six numbers.
                        NalezenyRadek = LViewSeznam.Items(VolenyRadkIndex).SubItems.Item(1).Text
                        ' The list's second column always holds Telefon1, so the phone part of
                        ' this test already holds whenever the name matches. In practice the name
                        ' picks the item.
                        If (LViewSeznam.Items(VolenyRadkIndex).Text = RadekH.Item("Nazev").ToString) _
                            And ((NalezenyRadek = NalezenStr1) _
                            Or (NalezenyRadek = NalezenStr2) _
                            Or (NalezenyRadek = NalezenStr3) _
                            Or (NalezenyRadek = NalezenStr4) _
                            Or (NalezenyRadek = NalezenStr5) _
                            Or (NalezenyRadek = NalezenStr6)) Then
                            LViewSeznam.Select()
                            LViewSeznam.Items(VolenyRadkIndex).Selected = True
                            LViewSeznam.Items(VolenyRadkIndex).Focused = True
                            LViewSeznam.FocusedItem.EnsureVisible()
                            NalezenyRadekN = LViewSeznam.FocusedItem.Text.ToString
                            ' NalezenMajit takes the list's second column, Telefon1, not the
                            ' number that matched. A search for "777" that matches only Telefon3
                            ' "777123456" still reports the card's first number.
                            NalezenMajit = LViewSeznam.FocusedItem.SubItems.Item(1).Text
                            Exit For
                        End If
                    Next
                    ' konec formatovani hrani
                    If MsgBox("Byla nalezena karta s telefonním čísle  :" & Chr(13) & Chr(10) & _
                              "                  " & NalezenMajit & Chr(13) & Chr(10) & _
                              "Patřící osobě/firmě " & Chr(13) & Chr(10) & _
                              "                  " & NalezenyRadekN & _
                           Chr(13) & Chr(10) & "Chcete pokračovat v dalším hledání ?" & Chr(13) & Chr(10), _
                              MsgBoxStyle.YesNo, "Nalezená karta") = MsgBoxResult.No Then Exit Sub
                End If
            Next
            ' The not-found message appears only when no row matched; if the user answered No the
            ' handler has already left.
            If Not NalezenoTel Then MsgBox("Bohužel hledaný text nenalezen", MsgBoxStyle.Exclamation, "Politování")
        End If
        ' The street search looks in Adresa, and NalezenyRadekU carries the matched address into
        ' the message.
        If PodleUlice = True Then
            Dim HledanUlice As String
            Dim HTextNazev As String = "Hledaný text podle ulice"
            HledanUlice = InputBox("Zadejte hledaný výraz", HTextNazev)
            If HledanUlice = "" Then Exit Sub
            Dim NalezenoUlice As Boolean = False
            Dim RadekH As DataRow
            For Each RadekH In frmHlavni.DsTelSeznam1.Tables("TelData").Rows
                Dim NalezenUlice As String = RadekH.Item("Adresa").ToString
                Dim NalezenNazev As String = RadekH.Item("Nazev").ToString
                If InStr(1, NalezenUlice, HledanUlice, CompareMethod.Text) Then
                    NalezenoUlice = True
                    'format hrani
                    Dim NalezenyRadek As String
                    Dim NalezenyRadekN As String
                    Dim NalezenyRadekU As String
                    Dim VolenyRadkIndex As Integer
                    For VolenyRadkIndex = 0 To LViewSeznam.Items.Count - 1
                        NalezenyRadek = LViewSeznam.Items(VolenyRadkIndex).Text.ToString
                        If NalezenyRadek = NalezenNazev Then
                            LViewSeznam.Select()
                            LViewSeznam.Items(VolenyRadkIndex).Selected = True
                            LViewSeznam.Items(VolenyRadkIndex).Focused = True
                            LViewSeznam.FocusedItem.EnsureVisible()
                            NalezenyRadekN = LViewSeznam.FocusedItem.Text.ToString
                            NalezenyRadekU = NalezenUlice
                            Exit For
                        End If
                    Next
                    ' konec formatovani hrani
                    If MsgBox("Byla nalezena karta s názvem ulice :" & Chr(13) & Chr(10) & _
                              "                  " & NalezenyRadekU & Chr(13) & Chr(10) & _
                              "Patřící osobě/firmě " & Chr(13) & Chr(10) & _
                              "                  " & NalezenyRadekN & _
                           Chr(13) & Chr(10) & "Chcete pokračovat v dalším hledání ?" & Chr(13) & Chr(10), _
                              MsgBoxStyle.YesNo, "Nalezená karta") = MsgBoxResult.No Then Exit Sub
                End If
            Next
            If Not NalezenoUlice Then MsgBox("Bohužel text nenalezen", MsgBoxStyle.Exclamation, "Politování")
        End If
        ' The city search looks in Mesto and steps through matches the same way as the street
        ' search.
        If PodleMesta = True Then
            Dim HledanMesto As String
            Dim HTextNazev As String = "Hledaný text podle města"
            HledanMesto = InputBox("Zadejte hledaný výraz", HTextNazev)
            If HledanMesto = "" Then Exit Sub
            Dim NalezenoMesto As Boolean = False
            Dim RadekH As DataRow
            For Each RadekH In frmHlavni.DsTelSeznam1.Tables("TelData").Rows
                Dim NalezenMesto As String = RadekH.Item("Mesto").ToString
                Dim NalezenNazev As String = RadekH.Item("Nazev").ToString
                If InStr(1, NalezenMesto, HledanMesto, CompareMethod.Text) Then
                    NalezenoMesto = True
                    'format hrani
                    Dim NalezenyRadek As String
                    Dim NalezenyRadekN As String
                    Dim NalezenyRadekU As String
                    Dim VolenyRadkIndex As Integer
                    For VolenyRadkIndex = 0 To LViewSeznam.Items.Count - 1
                        NalezenyRadek = LViewSeznam.Items(VolenyRadkIndex).Text.ToString
                        If NalezenyRadek = NalezenNazev Then
                            LViewSeznam.Select()
                            LViewSeznam.Items(VolenyRadkIndex).Selected = True
                            LViewSeznam.Items(VolenyRadkIndex).Focused = True
                            LViewSeznam.FocusedItem.EnsureVisible()
                            NalezenyRadekN = LViewSeznam.FocusedItem.Text.ToString
                            NalezenyRadekU = NalezenMesto
                            Exit For
                        End If
                    Next
                    ' konec formatovani hrani
                    If MsgBox("Byla nalezena karta s názvem města :" & Chr(13) & Chr(10) & _
                              "                  " & NalezenyRadekU & Chr(13) & Chr(10) & _
                              "Patřící osobě/firmě " & Chr(13) & Chr(10) & _
                              "                  " & NalezenyRadekN & _
                           Chr(13) & Chr(10) & "Chcete pokračovat v dalším hledání ?" & Chr(13) & Chr(10), _
                              MsgBoxStyle.YesNo, "Nalezená karta") = MsgBoxResult.No Then Exit Sub
                End If
            Next
            If Not NalezenoMesto Then MsgBox("Bohužel text nenalezen", MsgBoxStyle.Exclamation, "Politování")
        End If
        ' The IČO search is a substring match on ICO, so "123" finds any number containing those
        ' digits.
        If PodleIC = True Then
            Dim HledanIC As String
            Dim HTextNazev As String = "Hledaný text podle IČO"
            HledanIC = InputBox("Zadejte hledaný výraz", HTextNazev)
            If HledanIC = "" Then Exit Sub
            Dim NalezenoIC As Boolean = False
            Dim RadekH As DataRow
            For Each RadekH In frmHlavni.DsTelSeznam1.Tables("TelData").Rows
                Dim NalezenIC As String = RadekH.Item("ICO").ToString
                Dim NalezenNazev As String = RadekH.Item("Nazev").ToString
                If InStr(1, NalezenIC, HledanIC, CompareMethod.Text) Then
                    NalezenoIC = True
                    'format hrani
                    Dim NalezenyRadek As String
                    Dim NalezenyRadekN As String
                    Dim NalezenyRadekU As String
                    Dim VolenyRadkIndex As Integer
                    For VolenyRadkIndex = 0 To LViewSeznam.Items.Count - 1
                        NalezenyRadek = LViewSeznam.Items(VolenyRadkIndex).Text.ToString
                        If NalezenyRadek = NalezenNazev Then
                            LViewSeznam.Select()
                            LViewSeznam.Items(VolenyRadkIndex).Selected = True
                            LViewSeznam.Items(VolenyRadkIndex).Focused = True
                            LViewSeznam.FocusedItem.EnsureVisible()
                            NalezenyRadekN = LViewSeznam.FocusedItem.Text.ToString
                            NalezenyRadekU = NalezenIC
                            Exit For
                        End If
                    Next
                    ' konec formatovani hrani
                    If MsgBox("Byla nalezena karta s identifikací IČ :" & Chr(13) & Chr(10) & _
                              "                  " & NalezenyRadekU & Chr(13) & Chr(10) & _
                              "Patřící osobě/firmě " & Chr(13) & Chr(10) & _
                              "                  " & NalezenyRadekN & _
                           Chr(13) & Chr(10) & "Chcete pokračovat v dalším hledání ?" & Chr(13) & Chr(10), _
                              MsgBoxStyle.YesNo, "Nalezená karta") = MsgBoxResult.No Then Exit Sub
                End If
            Next
            If Not NalezenoIC Then MsgBox("Bohužel text nenalezen", MsgBoxStyle.Exclamation, "Politování")
        End If
        ' The DIČ search looks in DIC and follows the same pattern as the IČO search.
        If PodleDIC = True Then
            Dim HledanDIC As String
            Dim HTextNazev As String = "Hledaný text podle DIČ"
            HledanDIC = InputBox("Zadejte hledaný výraz", HTextNazev)
            If HledanDIC = "" Then Exit Sub
            Dim NalezenoDIC As Boolean = False
            Dim RadekH As DataRow
            For Each RadekH In frmHlavni.DsTelSeznam1.Tables("TelData").Rows
                Dim NalezenDIC As String = RadekH.Item("DIC").ToString
                Dim NalezenNazev As String = RadekH.Item("Nazev").ToString
                If InStr(1, NalezenDIC, HledanDIC, CompareMethod.Text) Then
                    NalezenoDIC = True
                    'format hrani
                    Dim NalezenyRadek As String
                    Dim NalezenyRadekN As String
                    Dim NalezenyRadekU As String
                    Dim VolenyRadkIndex As Integer
                    For VolenyRadkIndex = 0 To LViewSeznam.Items.Count - 1
                        NalezenyRadek = LViewSeznam.Items(VolenyRadkIndex).Text.ToString
                        If NalezenyRadek = NalezenNazev Then
                            LViewSeznam.Select()
                            LViewSeznam.Items(VolenyRadkIndex).Selected = True
                            LViewSeznam.Items(VolenyRadkIndex).Focused = True
                            LViewSeznam.FocusedItem.EnsureVisible()
                            NalezenyRadekN = LViewSeznam.FocusedItem.Text.ToString
                            NalezenyRadekU = NalezenDIC
                            Exit For
                        End If
                    Next
                    ' konec formatovani hrani
                    If MsgBox("Byla nalezena karta s indetifikací DIČ :" & Chr(13) & Chr(10) & _
                              "                  " & NalezenyRadekU & Chr(13) & Chr(10) & _
                              "Patřící osobě/firmě " & Chr(13) & Chr(10) & _
                              "                  " & NalezenyRadekN & _
                           Chr(13) & Chr(10) & "Chcete pokračovat v dalším hledání ?" & Chr(13) & Chr(10), _
                              MsgBoxStyle.YesNo, "Nalezená karta") = MsgBoxResult.No Then Exit Sub
                End If
            Next
            If Not NalezenoDIC Then MsgBox("Bohužel text nenalezen", MsgBoxStyle.Exclamation, "Politování")
        End If
    End Sub
    '############################################################################################
    '########################   kliknutí tlačítka OPRAV KARTU   #################################
    Private Sub btOprav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOprav.Click
        ' Finding the row and filling the fields match viewing, but the card opens editable with
        ' btUlozOpravu as its save button.
        Try
            Dim ZaznamC As Integer = 0
            ' ZaznamCislo is a module-level counter, reset here and raised together with ZaznamC.
            ' When the card opens it holds the 1-based position of the row being edited. If no row
            ' matches, it ends at the row count and no card opens.
            ZaznamCislo = 0
            Dim ZaznamN As String
            Dim ZaznamOznaceny As String = LViewSeznam.FocusedItem.SubItems.Item(0).Text

            Dim RadekZC As DataRow
            For Each RadekZC In frmHlavni.DsTelSeznam1.Tables("TelData").Rows
                ZaznamCislo = ZaznamCislo + 1
                ZaznamC = ZaznamC + 1
                ZaznamN = CStr(RadekZC.Item("Nazev"))
                If ZaznamN = ZaznamOznaceny Then
                    frmKarta.txtNazev.Text = ZaznamOznaceny
                    frmKarta.txtDIC.Text = RadekZC.Item("DIC").ToString
                    frmKarta.txtICO.Text = RadekZC.Item("ICO").ToString
                    frmKarta.txtMesto.Text = RadekZC.Item("Mesto").ToString
                    frmKarta.txtPoznamka.Text = RadekZC.Item("Poznamky").ToString
                    frmKarta.txtPSC.Text = RadekZC.Item("PSC").ToString
                    frmKarta.txtT1.Text = RadekZC.Item("Telefon1").ToString
                    frmKarta.txtT2.Text = RadekZC.Item("Telefon2").ToString
                    frmKarta.txtT3.Text = RadekZC.Item("Telefon3").ToString
                    frmKarta.txtT4.Text = RadekZC.Item("Telefon4").ToString
                    frmKarta.txtT5.Text = RadekZC.Item("Telefon5").ToString
                    frmKarta.txtT6.Text = RadekZC.Item("Telefon6").ToString
                    frmKarta.txtUlice.Text = RadekZC.Item("Adresa").ToString
                    If RadekZC.Item("KodSS") = True Then
                        frmKarta.rbSluzebni.Checked = True
                    Else
                        frmKarta.rbSoukromy.Checked = True
                    End If
                    If (RadekZC.Item("Email") = "") _
                        Or (RadekZC.Item("Email") = " ") _
                        Or (RadekZC.Item("Email") = "0") _
                        Or (RadekZC.Item("Email") = "-") Then
                        frmKarta.llEmail.Text = "Neuvedeno"
                    Else
                        frmKarta.llEmail.Text = RadekZC.Item("Email")
                    End If
                    If (RadekZC.Item("WWW") = "") _
                            Or (RadekZC.Item("WWW") = " ") _
                            Or (RadekZC.Item("WWW") = "0") _
                            Or (RadekZC.Item("WWW") = "-") Then
                        frmKarta.llWWW.Text = "Neuvedeno"
                    Else
                        frmKarta.llWWW.Text = RadekZC.Item("WWW")
                    End If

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
                    ' lblSkSl is still set here, although it stays hidden in this mode.
                    If frmKarta.rbSluzebni.Checked = True Then frmKarta.lblSkSl.Text = "Služební"
                    If frmKarta.rbSoukromy.Checked = True Then frmKarta.lblSkSl.Text = "Soukromý"
                    frmKarta.rbSluzebni.Visible = True
                    frmKarta.rbSoukromy.Visible = True
                    frmKarta.lblSkSl.Visible = False
                    frmKarta.txtEmail.Visible = True
                    ' The e-mail and web boxes are filled from the link labels rather than from
                    ' the row. A value counted as not given therefore arrives in the editable box
                    ' as "Neuvedeno" instead of the stored text.
                    frmKarta.txtEmail.Text = frmKarta.llEmail.Text
                    frmKarta.txtWWW.Visible = True
                    frmKarta.txtWWW.Text = frmKarta.llWWW.Text
                    frmKarta.llEmail.Visible = False
                    frmKarta.llWWW.Visible = False
                    frmKarta.lblMusi1.Visible = True
                    frmKarta.lblMusi2.Visible = True
                    frmKarta.lblMusi3.Visible = True
                    frmKarta.lblMusi4.Visible = True
                    frmKarta.lblMusi5.Visible = True
                    ' Only the correction save button is shown, which marks the card as editing an
                    ' existing row rather than adding one.
                    frmKarta.btUloz.Visible = False
                    frmKarta.btUlozOpravu.Visible = True
                    frmKarta.Text = "Karta volaného účastníka č.:  " + CStr(ZaznamC) + " / " + CStr(LViewSeznam.Items.Count)
                    frmKarta.txtNazev.Select(0, 0)
                    ' The list is rebuilt once the dialog closes, so an edited name or number
                    ' shows at once.
                    frmKarta.ShowDialog()
                    Call NactiSeznam()
                    Exit Sub
                End If

            Next
        Catch oEx As Exception
            ' The same message as for viewing is shown for any failure inside the Try.
            MsgBox("Označte záznam pro načtení karty !", MsgBoxStyle.OkOnly, "Neoznačený záznam")
        End Try
    End Sub
    '############################################################################################
End Class
