' Keeps the main form's settings and opens its statement files. UlozPromenne copies the in-memory
' settings fields into row 0 of four tables of DsNastaveno1 and then writes them back through four
' data adapters. The six OpenVypis variants all follow one path. Each reads a user-chosen text
' file line by line into CelyText and txtCelyText, then calls its own NactiRTBox parser. If the
' parser throws, they clear frmVypis.LView and stop; otherwise they show frmVypis modally. The
' remaining handlers open other dialogs, and mnSeznam_Click first changes the current directory.
Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form

#Region " Vytvořeno "

#End Region

    ''' <summary>
    ''' Every setting goes to Rows(0) of TUlozeni1 to TUlozeni4, so each table must already hold at
    ''' least one row; Rows(0) on an empty table throws, and these assignments sit outside the Try.
    ''' </summary>
    Private Sub UlozPromenne()   'uložení proměnných do databáze
        ' TUlozeni1 gets the VAT values and the calling and internet tariff values; columns are
        ' looked up by name string at runtime, so renaming a schema column without updating its
        ' string here throws ArgumentException.
        DsNastaveno1.TUlozeni1.Rows(0)("nNazevDPH") = NazevDPH
        DsNastaveno1.TUlozeni1.Rows(0)("npDPH") = pDPH
        DsNastaveno1.TUlozeni1.Rows(0)("nkDPH") = kDPH
        DsNastaveno1.TUlozeni1.Rows(0)("nTextDPH") = TextDPH
        DsNastaveno1.TUlozeni1.Rows(0)("nCisloDPH") = CisloDPH
        DsNastaveno1.TUlozeni1.Rows(0)("nTVolani") = TVolani
        DsNastaveno1.TUlozeni1.Rows(0)("nDruhLinky") = DruhLinky
        DsNastaveno1.TUlozeni1.Rows(0)("nPausalVolani") = PausalVolani
        DsNastaveno1.TUlozeni1.Rows(0)("nSluzbyVolani") = SluzbyVolani
        DsNastaveno1.TUlozeni1.Rows(0)("nT1T") = T1T
        ' Column nC1T is filled from VolneMinutyK; the K, U and U2 readers show that same field in
        ' frmVypis.lblPoskytnute.
        DsNastaveno1.TUlozeni1.Rows(0)("nC1T") = VolneMinutyK
        DsNastaveno1.TUlozeni1.Rows(0)("nTextTVolani") = TextTVolani
        DsNastaveno1.TUlozeni1.Rows(0)("nCisloTVolani") = CisloTVolani
        DsNastaveno1.TUlozeni1.Rows(0)("nDruhSP") = DruhSP
        DsNastaveno1.TUlozeni1.Rows(0)("nTInternet") = TInternet
        DsNastaveno1.TUlozeni1.Rows(0)("nPausalInternet") = PausalInternet
        DsNastaveno1.TUlozeni1.Rows(0)("nSluzbyInternet") = SluzbyInternet
        DsNastaveno1.TUlozeni1.Rows(0)("nT1I") = T1I
        DsNastaveno1.TUlozeni1.Rows(0)("nTextTInternet") = TextTInternet
        DsNastaveno1.TUlozeni1.Rows(0)("nCisloTInternet") = CisloTInternet
        ' TUlozeni2 gets the e-account, rental, fixed, mobile, abroad and INaDoma groups, each
        ' stored as name, price or flag, description, text and number.
        DsNastaveno1.TUlozeni2.Rows(0)("nNazevEUcet") = NazevEUcet
        DsNastaveno1.TUlozeni2.Rows(0)("nPausalEucet") = PausalEucet
        DsNastaveno1.TUlozeni2.Rows(0)("nPopisEUcet") = PopisEucet
        DsNastaveno1.TUlozeni2.Rows(0)("nTextEUcet") = TextEucet
        DsNastaveno1.TUlozeni2.Rows(0)("nCisloEUcet") = CisloEucet
        DsNastaveno1.TUlozeni2.Rows(0)("nNazevNajmu") = NazevNajmu
        DsNastaveno1.TUlozeni2.Rows(0)("nCenaNajmu") = CenaNajmu
        DsNastaveno1.TUlozeni2.Rows(0)("nPopisNajmu") = PopisNajmu
        DsNastaveno1.TUlozeni2.Rows(0)("nVcetneUdrzby") = VcetneUdrzby
        DsNastaveno1.TUlozeni2.Rows(0)("nTextNajem") = TextNajem
        DsNastaveno1.TUlozeni2.Rows(0)("nCisloNajem") = CisloNajem
        DsNastaveno1.TUlozeni2.Rows(0)("nNazevPevna") = NazevPevna
        DsNastaveno1.TUlozeni2.Rows(0)("nCenaPevna") = CenaPevna
        DsNastaveno1.TUlozeni2.Rows(0)("nPopisPevna") = PopisPevna
        DsNastaveno1.TUlozeni2.Rows(0)("nTextPevna") = TextPevna
        DsNastaveno1.TUlozeni2.Rows(0)("nCisloPevna") = CisloPevna
        DsNastaveno1.TUlozeni2.Rows(0)("nNazevMobil") = NazevMobil
        DsNastaveno1.TUlozeni2.Rows(0)("nCenaMobil") = CenaMobil
        DsNastaveno1.TUlozeni2.Rows(0)("nPopisMobil") = PopisMobil
        DsNastaveno1.TUlozeni2.Rows(0)("nTextMobil") = TextMobil
        DsNastaveno1.TUlozeni2.Rows(0)("nCisloMobil") = CisloMobil
        DsNastaveno1.TUlozeni2.Rows(0)("nNazevZahranici") = NazevZahranici
        DsNastaveno1.TUlozeni2.Rows(0)("nCenaZahranici") = CenaZahranici
        DsNastaveno1.TUlozeni2.Rows(0)("nPopisZahranici") = PopisZahranici
        DsNastaveno1.TUlozeni2.Rows(0)("nTextZahranici") = TextZahranici
        DsNastaveno1.TUlozeni2.Rows(0)("nCisloZahranici") = CisloZahranici
        DsNastaveno1.TUlozeni2.Rows(0)("nNazevINaDoma") = NazevINaDoma
        DsNastaveno1.TUlozeni2.Rows(0)("nCenaINaDoma") = CenaINaDoma
        DsNastaveno1.TUlozeni2.Rows(0)("nPopisINaDoma") = PopisINaDoma
        DsNastaveno1.TUlozeni2.Rows(0)("nTextINaDoma") = TextINaDoma
        DsNastaveno1.TUlozeni2.Rows(0)("nCisloINaDoma") = CisloINaDoma
        ' TUlozeni3 gets the Pratele, Infolimit, Memobox, Smerovani and Omezeni groups in the same
        ' name, price, description, text, number pattern.
        DsNastaveno1.TUlozeni3.Rows(0)("nNazevPratele") = NazevPratele
        DsNastaveno1.TUlozeni3.Rows(0)("nCenaPratele") = CenaPratele
        DsNastaveno1.TUlozeni3.Rows(0)("nPopisPratele") = PopisPratele
        DsNastaveno1.TUlozeni3.Rows(0)("nDruhPratele") = DruhPratele
        DsNastaveno1.TUlozeni3.Rows(0)("nTextPratele") = TextPratele
        DsNastaveno1.TUlozeni3.Rows(0)("nCisloPratele") = CisloPratele
        DsNastaveno1.TUlozeni3.Rows(0)("nNazevInfolimit") = NazevInfolimit
        DsNastaveno1.TUlozeni3.Rows(0)("nCenaInfolimit") = CenaInfolimit
        DsNastaveno1.TUlozeni3.Rows(0)("nPopisInfolimit") = PopisInfolimit
        DsNastaveno1.TUlozeni3.Rows(0)("nTextInfolimit") = TextInfolimit
        DsNastaveno1.TUlozeni3.Rows(0)("nCisloInfolimit") = CisloInfolimit
        DsNastaveno1.TUlozeni3.Rows(0)("nNazevMemobox") = NazevMemobox
        DsNastaveno1.TUlozeni3.Rows(0)("nCenaMemobox") = CenaMemobox
        DsNastaveno1.TUlozeni3.Rows(0)("nPopisMemobox") = PopisMemobox
        DsNastaveno1.TUlozeni3.Rows(0)("nTextMemobox") = TextMemobox
        DsNastaveno1.TUlozeni3.Rows(0)("nCisloMemobox") = CisloMemobox
        ' The column key nNazevSmerovana differs in spelling from the field NazevSmerovani; the
        ' key must match the schema column as it stands.
        DsNastaveno1.TUlozeni3.Rows(0)("nNazevSmerovana") = NazevSmerovani
        DsNastaveno1.TUlozeni3.Rows(0)("nCenaSmerovani") = CenaSmerovani
        DsNastaveno1.TUlozeni3.Rows(0)("nPopisSmerovani") = PopisSmerovani
        DsNastaveno1.TUlozeni3.Rows(0)("nTextSmerovani") = TextSmerovani
        DsNastaveno1.TUlozeni3.Rows(0)("nCisloSmerovani") = CisloSmerovani
        DsNastaveno1.TUlozeni3.Rows(0)("nNazevOmezeni") = NazevOmezeni
        DsNastaveno1.TUlozeni3.Rows(0)("nCenaOmezeni") = CenaOmezeni
        DsNastaveno1.TUlozeni3.Rows(0)("nPopisOmezeni") = PopisOmezeni
        DsNastaveno1.TUlozeni3.Rows(0)("nTextOmezeni") = TextOmezeni
        DsNastaveno1.TUlozeni3.Rows(0)("nCisloOmezeni") = CisloOmezeni
        ' TUlozeni4 gets the ratio settings, the ADSL entry, the four fee entries and the
        ' remaining number formats.
        DsNastaveno1.TUlozeni4.Rows(0)("nNazevPomer") = NazevPomer
        DsNastaveno1.TUlozeni4.Rows(0)("nUrceniPomer") = UrceniPomer
        DsNastaveno1.TUlozeni4.Rows(0)("nPopisPomer") = PopisPomer
        DsNastaveno1.TUlozeni4.Rows(0)("nARPomer") = ARPomer
        ' PomerT holds either that literal text or a number as text. For example, with
        ' "Automatické poměrování" and NazevPomer "Podle ceny", PomerX becomes 600 and is stored
        ' in nPomer. If NazevPomer matches neither string, PomerX keeps whatever value it had
        ' before.
        If PomerT = "Automatické poměrování" Then
            If NazevPomer = "Podle minut" Then PomerX = 500
            If NazevPomer = "Podle ceny" Then PomerX = 600
        Else
            ' CInt converts the numeric text, for example "30" to 30. Text that is not numeric
            ' throws before the Try, and any rows already assigned above stay changed in memory.
            PomerX = CInt(PomerT)
        End If
        DsNastaveno1.TUlozeni4.Rows(0)("nPomer") = PomerX
        DsNastaveno1.TUlozeni4.Rows(0)("nTextPomer") = TextPomer
        DsNastaveno1.TUlozeni4.Rows(0)("nCisloPomer") = CisloPomer
        DsNastaveno1.TUlozeni4.Rows(0)("nNenalezene") = NenalezeneP
        DsNastaveno1.TUlozeni4.Rows(0)("nNezpoplatnene") = NezpoplatneneP
        DsNastaveno1.TUlozeni4.Rows(0)("nNazevADSL") = NazevADSL
        DsNastaveno1.TUlozeni4.Rows(0)("nCenaADSL") = CenaADSL
        DsNastaveno1.TUlozeni4.Rows(0)("nPopisADSL") = PopisADSL
        DsNastaveno1.TUlozeni4.Rows(0)("nNazevPoplatky1") = NazevPoplatky1
        DsNastaveno1.TUlozeni4.Rows(0)("nCenaPoplatky1") = CenaPoplatky1
        DsNastaveno1.TUlozeni4.Rows(0)("nPopisPoplatky1") = PopisPoplatky1
        DsNastaveno1.TUlozeni4.Rows(0)("nNazevPoplatky2") = NazevPoplatky2
        DsNastaveno1.TUlozeni4.Rows(0)("nCenaPoplatky2") = CenaPoplatky2
        DsNastaveno1.TUlozeni4.Rows(0)("nPopisPoplatky2") = PopisPoplatky2
        DsNastaveno1.TUlozeni4.Rows(0)("nNazevPoplatky3") = NazevPoplatky3
        DsNastaveno1.TUlozeni4.Rows(0)("nCenaPoplatky3") = CenaPoplatky3
        DsNastaveno1.TUlozeni4.Rows(0)("nPopisPoplatky3") = PopisPoplatky3
        DsNastaveno1.TUlozeni4.Rows(0)("nNazevPoplatky4") = NazevPoplatky4
        DsNastaveno1.TUlozeni4.Rows(0)("nCenaPoplatky4") = CenaPoplatky4
        DsNastaveno1.TUlozeni4.Rows(0)("nPopisPoplatky4") = PopisPoplatky4
        DsNastaveno1.TUlozeni4.Rows(0)("nText150") = Text150
        DsNastaveno1.TUlozeni4.Rows(0)("nCisloCele") = CisloCele1
        DsNastaveno1.TUlozeni4.Rows(0)("nCisloDesetinne") = CisloDesetinne1
        ' Each adapter receives the whole DataSet and writes the changed rows of the table its
        ' mapping points to. The calls run in order, so an exception in one skips the later ones
        ' and leaves some tables saved and others not.
        Try
            DAUlozeno1.Update(DsNastaveno1)
            DAUlozeno2.Update(DsNastaveno1)
            DAUlozeno3.Update(DsNastaveno1)
            DAUlozeno4.Update(DsNastaveno1)
        Catch ex As Exception
            ' The full exception text, including the stack trace, is shown, and the method returns
            ' normally.
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' ShowDialog blocks this form until the dialog closes.
    ''' </summary>
    Private Sub Oprogramu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Oprogramu.Click
        frmOProgramu.ShowDialog()
    End Sub

    Private Sub mnTarify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnTarify.Click
        frmGlobal.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads a statement file chosen by the user, parses it with NactiRTBox, and shows the result
    ''' in frmVypis.
    ''' </summary>
    Private Sub OpenVypis()
        Dim strSingleLine As String = ""
        ' Both are cleared before the dialog opens, so cancelling leaves the text box and CelyText
        ' empty.
        txtCelyText.Text = ""
        CelyText = ""
        ' Cancel returns before any parsing, so frmVypis is not shown and its list is left as it
        ' was.
        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
            Return
        End If
        ' Display the selected file to the user.
        If OpenFileDialog1.FileName <> "" Then
            ' FilePath is a shared field, so it keeps the last chosen path after this method ends.
            FilePath = frmHlavni.OpenFileDialog1.FileName    'zjišťuje kompletní cestu k souboru na počítači uživatele
            Try
                ' File number 1 is fixed; the Finally block releases it on both success and error.
                FileOpen(1, FilePath, OpenMode.Input)
                ' Each line is appended with vbCrLf. A file holding "a" LF "b" becomes "a" CRLF
                ' "b" CRLF, so the text always ends in CRLF and all line endings become CRLF.
                While Not EOF(1)
                    strSingleLine = LineInput(1)
                    CelyText &= strSingleLine & vbCrLf
                End While
                ' The box and CelyText hold the whole file before the parser is called below.
                txtCelyText.Text = CelyText
            Catch ex As Exception
                ' A read error is only shown. Execution still reaches the parser, which then sees
                ' the empty or partly read text.
                MessageBox.Show(ex.Message)
            Finally
                FileClose(1)
            End Try
        End If
        ' Any exception from the parser is treated as a wrong file type, and the message says the
        ' file is not a full-month billing.
        Try
            Call NactiRTBox()
        Catch
            MsgBox("Načítaný soubor není vyučtováním za celý měsíc nebo je poškozen !", MsgBoxStyle.Exclamation, "Chyba načítaného souboru")
            ' Clearing LView removes rows the parser may have added before it failed.
            frmVypis.LView.Items.Clear()
            Exit Sub
        End Try
        ' frmVypis is shown only when parsing finished without an exception.
        frmVypis.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same flow as OpenVypis, but the parser is NactiRTBox1 and the error message speaks of a
    ''' part-month billing.
    ''' </summary>
    Private Sub OpenVypis1()
        Dim strSingleLine As String = ""
        txtCelyText.Text = ""
        CelyText = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
            Return
        End If
        ' Display the selected file to the user.
        If OpenFileDialog1.FileName <> "" Then
            FilePath = frmHlavni.OpenFileDialog1.FileName    'zjišťuje kompletní cestu k souboru na počítači uživatele
            Try
                FileOpen(1, FilePath, OpenMode.Input)
                While Not EOF(1)
                    strSingleLine = LineInput(1)
                    CelyText &= strSingleLine & vbCrLf
                End While
                txtCelyText.Text = CelyText
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                FileClose(1)
            End Try
        End If
        Try
            ' NactiRTBox1 runs against the CelyText and txtCelyText just filled above.
            Call NactiRTBox1()
        Catch
            MsgBox("Načítaný soubor není vyučtováním za část měsíce nebo je poškozen !", MsgBoxStyle.Exclamation, "Chyba načítaného souboru")
            frmVypis.LView.Items.Clear()
            Exit Sub
        End Try
        frmVypis.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same flow as OpenVypis1, with NactiRTBox2 as the parser and the same part-month error
    ''' message.
    ''' </summary>
    Private Sub OpenVypis2()
        Dim strSingleLine As String = ""
        txtCelyText.Text = ""
        CelyText = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
            Return
        End If
        ' Display the selected file to the user.
        If OpenFileDialog1.FileName <> "" Then
            FilePath = frmHlavni.OpenFileDialog1.FileName    'zjišťuje kompletní cestu k souboru na počítači uživatele
            Try
                FileOpen(1, FilePath, OpenMode.Input)
                While Not EOF(1)
                    strSingleLine = LineInput(1)
                    CelyText &= strSingleLine & vbCrLf
                End While
                txtCelyText.Text = CelyText
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                FileClose(1)
            End Try
        End If
        Try
            ' NactiRTBox2 runs against the CelyText and txtCelyText just filled above.
            Call NactiRTBox2()
        Catch
            MsgBox("Načítaný soubor není vyučtováním za část měsíce nebo je poškozen !", MsgBoxStyle.Exclamation, "Chyba načítaného souboru")
            frmVypis.LView.Items.Clear()
            Exit Sub
        End Try
        frmVypis.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same read and parse flow with NactiRTBoxK, plus filling frmVypis.lblPoskytnute before the
    ''' dialog opens.
    ''' </summary>
    Private Sub OpenVypisK()
        Dim strSingleLine As String = ""
        txtCelyText.Text = ""
        CelyText = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
            Return
        End If
        ' Display the selected file to the user.
        If OpenFileDialog1.FileName <> "" Then
            FilePath = frmHlavni.OpenFileDialog1.FileName    'zjišťuje kompletní cestu k souboru na počítači uživatele
            Try
                FileOpen(1, FilePath, OpenMode.Input)
                While Not EOF(1)
                    strSingleLine = LineInput(1)
                    CelyText &= strSingleLine & vbCrLf
                End While
                txtCelyText.Text = CelyText
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                FileClose(1)
            End Try
        End If
        Try
            ' A failure here is reported as the file not being a Karneval statement.
            Call NactiRTBoxK()
        Catch
            MsgBox("Načítaný soubor není výpisem služby ""Karneval"" nebo je poškozený !", MsgBoxStyle.Exclamation, "Chyba načítaného souboru")
            frmVypis.LView.Items.Clear()
            Exit Sub
        End Try
        ' The label takes VolneMinutyK as it stands after parsing, formatted by CStr in the
        ' current culture.
        frmVypis.lblPoskytnute.Text = CStr(VolneMinutyK)
        frmVypis.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same flow as OpenVypisK, but the parser is NactiRTBoxU and the error message names UPC.
    ''' </summary>
    Private Sub OpenVypisU()
        Dim strSingleLine As String = ""
        txtCelyText.Text = ""
        CelyText = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
            Return
        End If
        ' Display the selected file to the user.
        If OpenFileDialog1.FileName <> "" Then
            FilePath = frmHlavni.OpenFileDialog1.FileName    'zjišťuje kompletní cestu k souboru na počítači uživatele
            Try
                FileOpen(1, FilePath, OpenMode.Input)
                While Not EOF(1)
                    strSingleLine = LineInput(1)
                    CelyText &= strSingleLine & vbCrLf
                End While
                txtCelyText.Text = CelyText
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                FileClose(1)
            End Try
        End If
        Try
            Call NactiRTBoxU()
        Catch
            MsgBox("Načítaný soubor není výpisem služby ""UPC"" nebo je poškozený !", MsgBoxStyle.Exclamation, "Chyba načítaného souboru")
            frmVypis.LView.Items.Clear()
            Exit Sub
        End Try
        ' The label is filled from VolneMinutyK only after NactiRTBoxU has succeeded.
        frmVypis.lblPoskytnute.Text = CStr(VolneMinutyK)
        frmVypis.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same flow as OpenVypisU, with NactiRTBoxU2 as the parser and the same UPC error message.
    ''' </summary>
    Private Sub OpenVypisU2()
        Dim strSingleLine As String = ""
        txtCelyText.Text = ""
        CelyText = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
            Return
        End If
        ' Display the selected file to the user.
        If OpenFileDialog1.FileName <> "" Then
            FilePath = frmHlavni.OpenFileDialog1.FileName    'zjišťuje kompletní cestu k souboru na počítači uživatele
            Try
                FileOpen(1, FilePath, OpenMode.Input)
                While Not EOF(1)
                    strSingleLine = LineInput(1)
                    CelyText &= strSingleLine & vbCrLf
                End While
                txtCelyText.Text = CelyText
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                FileClose(1)
            End Try
        End If
        Try
            Call NactiRTBoxU2()
        Catch
            MsgBox("Načítaný soubor není výpisem služby ""UPC"" nebo je poškozený !", MsgBoxStyle.Exclamation, "Chyba načítaného souboru")
            frmVypis.LView.Items.Clear()
            Exit Sub
        End Try
        ' The label is filled from VolneMinutyK only after NactiRTBoxU2 has succeeded.
        frmVypis.lblPoskytnute.Text = CStr(VolneMinutyK)
        frmVypis.ShowDialog()
    End Sub

    ''' <summary>
    ''' ChDir sets the process's current directory to InstalAdr before frmSeznam opens, so relative
    ''' paths resolve there. The directory stays changed after the dialog closes.
    ''' </summary>
    Private Sub mnSeznam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnSeznam.Click
        ChDir(InstalAdr)
        frmSeznam.ShowDialog()
    End Sub

End Class
