' Menu handlers of the main form for record entry and for moving whole data files: adding a card,
' importing records from a TelVypis 10 database, undoing that import, backing up and restoring the
' database files, and starting a registration request. The file handlers share the global paths
' InstalAdr and CestaPrevodu, and read CestaPrevodu after the shared frmPrevod folder dialog
' closes; txtTest holding "0" after that dialog makes them stop. The import, undo and restore
' handlers end by calling frmStart.StartAplikace and StartHlavni and rebuilding the window title,
' so the application starts again over the changed files. Backup writes a date and version file
' that restore reads back to refuse a backup from another program version.
Imports System.IO

Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Switches frmKarta into entry mode before showing it modally. All text fields become
    ''' writable. The radio buttons and the email and web boxes replace the lblSkSl label and the
    ''' link labels. The lblMusi markers are shown, and only btUloz is offered for saving, while
    ''' btUlozOpravu stays hidden.
    ''' </summary>
    Private Sub mnPridej_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnPridej.Click
        ChDir(InstalAdr)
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

        ' The fields are cleared because the reused frmKarta may still hold the values of the card
        ' shown last. A new record starts with rbSoukromy checked.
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
        frmKarta.rbSoukromy.Checked = True
        frmKarta.txtEmail.Text = ""
        frmKarta.txtWWW.Text = ""
        ' Focuses the name box with the caret at position 0 and nothing selected, so typing starts
        ' in the first field.
        frmKarta.txtNazev.Select()
        frmKarta.txtNazev.Select(0, 0)

        ' ShowDialog blocks until the card is closed; saving is left to the buttons of frmKarta.
        frmKarta.ShowDialog()

    End Sub

    ''' <summary>
    ''' Replaces every current phone-list record with records taken from a TelVypis 10 database. The
    ''' steps run in this order: choose the folder, copy its TelTab.mdb into the install folder,
    ''' save TelTabNew.mdb as TelTabNew.old, delete all TelData rows and save, fill DsPrevod1
    ''' through DAPrevod, add one TelData row per old row, save again, and restart the application.
    ''' </summary>
    Private Sub mnPrevod10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnPrevod10.Click
        'Nezbytne dodefinovat pro prevod cetne verze 10
        Dim Ano As Boolean = True     'Kvuli prevodu dat
        ChDir(InstalAdr)
        'definice promennych pro prevod dat 
        Dim PridatNb As Boolean
        Dim sadt As DataRow

        ' frmPrevod is shared with the backup and restore handlers. Each caller sets the label,
        ' the file list visibility and the folder list width itself, because these settings stay
        ' from the previous use.
        frmPrevod.Label1.Text = "Vyberte cestu k adresáři se starší verzí programu TelVypis verze 1O ze kterého budete převádět data do nové verze Telefon Detail"
        frmPrevod.TextBox1.Text = "Cesta k adresáři"
        frmPrevod.FilesList.Visible = True
        frmPrevod.FoldersList.Width = 227
        frmPrevod.ShowDialog()

        If frmPrevod.txtTest.Text = "0" Then Exit Sub

        lblPracuji.Visible = True
        Dim UrcCestujSoubor, ZalCest, instTela, zalTela, ZalCestnew As String
        'puvodni soubor prvni verze
        UrcCestujSoubor = CestaPrevodu & "\TelTab.mdb"
        'a soubor verze 1O se prevadi jen v pripade existence souboru predesle verze1O.
        'prevadeci soubor ve verzi 1O v adres progr.
        instTela = InstalAdr & "\TelTab.mdb"
        'zalozni verze puvodniho databazoveho souboru z verze 10
        zalTela = InstalAdr & "\TelTab.old"
        'soubor nove verze, ktery je prevadecim souborem
        ZalCestnew = InstalAdr & "\TelTabNew.mdb"
        'zalozni verze puvodniho souboru z nove verze pred zalohami
        ZalCest = InstalAdr & "\TelTabNew.old"

        ' Refuses when CestaPrevodu equals InstalAdr as text, since the old file would then be
        ' copied onto itself.
        If UrcCestujSoubor = instTela Then
            MsgBox("Soubor dat starší a nové verze se schoduje, akce nemá smysl!", MsgBoxStyle.OkOnly, "Chyba dat určených pro převod")
            lblPracuji.Visible = False
            Exit Sub
        End If

        If File.Exists(UrcCestujSoubor) Then
            Try
                If MsgBox("Opravdu chcete převést data ze starší verze programu ""TelVyp 10"" do nové verze ""Telefon Detail""  ? ", _
                    MsgBoxStyle.OkCancel, "Nalezena data pro převod") = MsgBoxResult.Cancel Then
                    lblPracuji.Visible = False
                    Exit Sub
                End If
                ' The old file overwrites TelTab.mdb in the install folder. TelTabNew.mdb is then
                ' copied to TelTabNew.old before any row is deleted, which gives mnObnovaP_Click a
                ' copy from before the import. A failed copy lands in the Catch and stops the
                ' import before any record is removed.
                FileCopy(UrcCestujSoubor, instTela)
                FileCopy(ZalCestnew, ZalCest)
            Catch
                MsgBox("Datové soubory jsou pravděpodobně poškozeny, nejprve obnovte soubory ve verzi TelVyp 10 ze zálohy a potom převod opakujte !", _
                    MsgBoxStyle.OkOnly, "Chyba dat určených pro převod")
                lblPracuji.Visible = False
                Exit Sub
            Finally
                FileClose(1)
            End Try

        Else
            MsgBox("Zadaná cesta neobsahuje soubor s daty programu TelVypis verze 10", _
                MsgBoxStyle.OkOnly, "Chyba, data nenalezena!")
            lblPracuji.Visible = False
            Exit Sub
        End If


        'nejprve se odstrani data v aktualni verzi
        ChDir(InstalAdr)

        Dim pos, X As Integer

        ' Rows are removed from the last index down to 0, so each RemoveAt leaves the lower
        ' indices unchanged. With 3 rows it removes 2, then 1, then 0. The deletions reach the
        ' database only through the Update that follows.
        For X = BindingContext(DsTelSeznam1, "TelData").Count - 1 To 0 Step -1
            BindingContext(DsTelSeznam1, "TelData").RemoveAt(X)
        Next X
        Try
            ' If the delete cannot be saved, the full exception text is shown and the handler
            ' stops before any old record is added.
            DATelSeznam.Update(DsTelSeznam1)
        Catch ex As Exception
            MsgBox(ex.ToString)
            lblPracuji.Visible = False
            Exit Sub
        End Try
        'potom se natahnou data z verze 10

        DsPrevod1.Clear()
        DAPrevod.Fill(DsPrevod1)
        ' The column names here belong to the old schema and carry diacritics, while the TelData
        ' columns below are written without them. Each value is read with ToString, so a DBNull
        ' field becomes an empty string.
        For Each sadt In DsPrevod1.Tables("Teldata").Rows

            Dim Pruzkum, Nazev, Adr, Pozn, J, PSC, DIC, ICO, kodSS, telefon1, telefon2, telefon3 As String
            Nazev = sadt("Názevfirmy").ToString
            Adr = sadt("Adresa").ToString
            Pruzkum = sadt("Město").ToString
            PSC = sadt("PSČ").ToString
            J = sadt("Email").ToString
            telefon1 = sadt("Telefon1").ToString
            telefon2 = sadt("Telefon2").ToString
            telefon3 = sadt("Telefon3").ToString
            kodSS = sadt("kódSS").ToString
            Pozn = sadt("Poznámky").ToString
            DIC = sadt("DIČ").ToString
            ICO = sadt("IČO").ToString

            ' The old kódSS codes map to the Boolean KodSS: "1" and "4" give True, "2" and "3"
            ' give False. Any other code keeps PridatNb as set for the previous row. For the first
            ' row that value is False, because the variable is declared outside the loop.
            If kodSS = "1" Then PridatNb = True
            If kodSS = "2" Then PridatNb = False
            If kodSS = "3" Then PridatNb = False
            If kodSS = "4" Then PridatNb = True

            ' After AddNew and EndCurrentEdit, the new row is taken to be the last one in TelData,
            ' so its index is Count - 1. For example, once the third old row is added, Count is 3
            ' and pos is 2.
            BindingContext(DsTelSeznam1, "TelData").AddNew()
            BindingContext(DsTelSeznam1, "TelData").Position = 0
            ' Mono ends the edit only when the position moves, so it is ended here for every row.
            BindingContext(DsTelSeznam1, "TelData").EndCurrentEdit()
            pos = BindingContext(DsTelSeznam1, "TelData").Count - 1
            DsTelSeznam1.TelData.Rows(pos)("Nazev") = Nazev
            DsTelSeznam1.TelData.Rows(pos)("Adresa") = Adr
            DsTelSeznam1.TelData.Rows(pos)("Mesto") = Pruzkum
            DsTelSeznam1.TelData.Rows(pos)("PSC") = PSC
            DsTelSeznam1.TelData.Rows(pos)("ICO") = ICO
            DsTelSeznam1.TelData.Rows(pos)("DIC") = DIC
            DsTelSeznam1.TelData.Rows(pos)("Telefon1") = telefon1
            DsTelSeznam1.TelData.Rows(pos)("Telefon2") = telefon2
            DsTelSeznam1.TelData.Rows(pos)("Telefon3") = telefon3
            ' Columns that have no match in the old data get fixed values: "0" for the extra
            ' telephones and "-" for WWW and the three Text columns.
            DsTelSeznam1.TelData.Rows(pos)("Telefon4") = "0"
            DsTelSeznam1.TelData.Rows(pos)("Telefon5") = "0"
            DsTelSeznam1.TelData.Rows(pos)("Telefon6") = "0"
            DsTelSeznam1.TelData.Rows(pos)("KodSS") = PridatNb
            DsTelSeznam1.TelData.Rows(pos)("Poznamky") = Pozn
            DsTelSeznam1.TelData.Rows(pos)("Email") = J
            DsTelSeznam1.TelData.Rows(pos)("WWW") = "-"
            DsTelSeznam1.TelData.Rows(pos)("Text50") = "-"
            DsTelSeznam1.TelData.Rows(pos)("Text30") = "-"
            DsTelSeznam1.TelData.Rows(pos)("Text150") = "-"

        Next
        Try
            ' A single Update writes all the added rows. If it fails, the exception is shown and
            ' the restart below is skipped.
            DATelSeznam.Update(DsTelSeznam1)
        Catch ex As Exception
            MsgBox(ex.ToString)
            lblPracuji.Visible = False
            Exit Sub
        End Try

        lblPracuji.Visible = False


        MsgBox("Data ze starší verze ""10"" byla úspěšně obnovena." & vbCrLf & _
               "Byla vytvořena záloha původních dat nové verze ""Telefon Detail""" & vbCrLf & _
               "Data lze vrátit do původního stavu před převodem.", _
               MsgBoxStyle.OkOnly, "Data obnovena.")

        ' Starts the application state again and rebuilds the title from VerzeProgramu.
        ' RegistrJmeno is added when Registrovano is True, and "(Neregistrováno)" otherwise. The
        ' undo and restore handlers end with the same sequence.
        frmStart.StartAplikace()
        StartHlavni()
        If Registrovano = Ano Then
            Me.Text = "Telefon Detail" & " ;  " & "Verze : " & VerzeProgramu & _
            " ;  (" & RegistrJmeno & ")"
        Else
            Me.Text = "Telefon Detail" & " ;  " & "Verze : " & VerzeProgramu & " ;  (Neregistrováno)"
        End If


    End Sub

    ''' <summary>
    ''' Undoes an import by copying TelTabNew.old, the copy made by mnPrevod10_Click, back over
    ''' TelTabNew.mdb. Without that file nothing is changed, and the user is told that no import has
    ''' been made yet.
    ''' </summary>
    Private Sub mnObnovaP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnObnovaP.Click
        Dim Ano As Boolean = True 'Kvuli prevodu dat
        ChDir(InstalAdr)
        Dim ZalCestnew, UrcCestujSoubor As String

        'zalozni verze puvodniho souboru z nove verze pred zalohami
        UrcCestujSoubor = InstalAdr & "\TelTabNew.old"
        ZalCestnew = InstalAdr & "\TelTabNew.mdb"

        If File.Exists(UrcCestujSoubor) Then
            Try
                ' Answering No leaves the data untouched, and the restart below runs only after
                ' the copy has succeeded.
                If MsgBox("Opravdu chcete uvést data do stavu před natažením dat ze starší verze programu ""TelVyp 10"" ? ", _
                    MsgBoxStyle.YesNo, "Nalezena záložní data po převodu") = MsgBoxResult.No Then
                    Exit Sub
                End If
                FileCopy(UrcCestujSoubor, ZalCestnew)

            Catch
                MsgBox("Datové soubory jsou pravděpodobně poškozeny, nejprve obnovte soubory ve verzi TelVyp 10 ze zálohy a potom převod opakujte !", _
                    MsgBoxStyle.OkOnly, "Chyba dat určených pro převod")
                Exit Sub
            Finally
                FileClose(1)
            End Try

        Else
            MsgBox("Soubor se záložními daty po natažení dat z verze 10 neexistuje, " & vbCrLf & _
            "pravděpodobně nebyl převod dat z verze 10 ještě vytvořen.", MsgBoxStyle.OkOnly, "Chyba, data nenalezena!")
            Exit Sub
        End If
        MsgBox("Data byla vrácena do stavu před převodem dat z verze 10", _
                MsgBoxStyle.OkOnly, "Data obnovena")

        frmStart.StartAplikace()
        StartHlavni()
        If Registrovano = Ano Then
            Me.Text = "Telefon Detail" & " ;  " & "Verze : " & VerzeProgramu & _
            " ;  (" & RegistrJmeno & ")"
        Else
            Me.Text = "Telefon Detail" & " ;  " & "Verze : " & VerzeProgramu & " ;  (Neregistrováno)"
        End If
    End Sub

    ''' <summary>
    ''' Copies the database files into CestaPrevodu\Zaloha Telefon Detail under fixed names. It
    ''' first writes a date and version file, which is copied along as zalInfo.ztb. mnObnova_Click
    ''' looks for exactly these names in the folder the user picks.
    ''' </summary>
    Private Sub mnZaloha_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnZaloha.Click


        frmPrevod.Label1.Text = "Vyberte cestu kam bude uložena záloha Vašich dat."
        ' txtP1 proposes the subfolder name, but the copy paths below always use the fixed name
        ' \Zaloha Telefon Detail.
        frmPrevod.txtP1.Text = "\Zaloha Telefon Detail"
        frmPrevod.txtP1.Visible = True
        frmPrevod.FilesList.Visible = False
        frmPrevod.FoldersList.Width = 425

        frmPrevod.ShowDialog()

        If frmPrevod.txtTest.Text = "0" Then
            frmPrevod.txtP1.Visible = False
            Exit Sub
        End If

        ' The info file gets two lines: the current date and time as text, then VerzeProgramu.
        ' mnObnova_Click reads these back as the creation date and the version.
        Dim Datum As Date = Date.Now
        Dim Verze As String = VerzeProgramu
        Dim strDatum As String = Datum & vbCrLf & Verze
        Dim ZalInfoSoubor As String = InstalAdr & "/data/DatumZal.dtz"
        FileOpen(1, ZalInfoSoubor, OpenMode.Output)
        PrintLine(1, strDatum)
        FileClose(1)
        Dim UrcCestuCelaNZaklad, UrcCestuCelaStartTD, _
        UrcCestuCelaTeltabNewOld, UrcCestuCelaTeltabNew, UrcCestuCelaDatum As String
        Dim ZalCestuCelaNZaklad, ZalCestuCelaStartTD, _
        ZalCestuCelaTeltabNewOld, ZalCestuCelaTeltabNew, ZalCestuCelaDatum As String
        'puvodni soubor 
        ZalCestuCelaNZaklad = CestaPrevodu & "\Zaloha Telefon Detail\zalNZaklad.ztb"
        ZalCestuCelaStartTD = CestaPrevodu & "\Zaloha Telefon Detail\zalStartTD.ztb"
        ZalCestuCelaTeltabNewOld = CestaPrevodu & "\Zaloha Telefon Detail\zalTelTabNewOld.ztb"
        ZalCestuCelaTeltabNew = CestaPrevodu & "\Zaloha Telefon Detail\zalTelTabNew.ztb"
        ZalCestuCelaDatum = CestaPrevodu & "\Zaloha Telefon Detail\zalInfo.ztb"
        'soubor nove verze
        UrcCestuCelaNZaklad = InstalAdr & "\NZaklad.mdb"
        UrcCestuCelaStartTD = InstalAdr & "\StartTD.mdb"
        UrcCestuCelaTeltabNewOld = InstalAdr & "\TelTabNew.old"
        UrcCestuCelaTeltabNew = InstalAdr & "\TelTabNew.mdb"
        UrcCestuCelaDatum = ZalInfoSoubor
        ' The folder is created before the user confirms, so it can remain empty when they
        ' decline.
        If Not Directory.Exists(CestaPrevodu & "\Zaloha Telefon Detail") Then
            Directory.CreateDirectory(CestaPrevodu & "\Zaloha Telefon Detail")
        End If
        ' Only NZaklad.mdb is checked before copying. If one of the other files is missing,
        ' FileCopy raises inside the Try and the damaged-files message is shown.
        If File.Exists(UrcCestuCelaNZaklad) Then
            Try
                If MsgBox("Bude vytvořena záloha dat do Vámi zvolené cesty : " & vbCrLf & _
                        CestaPrevodu & "\Zaloha Telefon Detail", _
                        MsgBoxStyle.YesNo, "Zálohování dat") = MsgBoxResult.No Then
                    frmPrevod.txtP1.Visible = False
                    Exit Sub
                End If
                ' An existing zalNZaklad.ztb is taken as a sign of an earlier backup, and
                ' declining to overwrite leaves that backup intact.
                If File.Exists(ZalCestuCelaNZaklad) Then
                    If MsgBox("Cesta obsahuje starší zálohu, chcete ji přepsat ?", _
                    MsgBoxStyle.YesNo, "Nalezena záložní data") = MsgBoxResult.No Then
                        Exit Sub
                    End If

                End If
                FileCopy(UrcCestuCelaNZaklad, ZalCestuCelaNZaklad)
                FileCopy(UrcCestuCelaStartTD, ZalCestuCelaStartTD)
                ' TelTabNew.old exists only after an import. When it is absent, a copy left in the
                ' backup folder is deleted, so a later restore cannot bring back an undo file from
                ' an older backup.
                If File.Exists(UrcCestuCelaTeltabNewOld) Then
                    FileCopy(UrcCestuCelaTeltabNewOld, ZalCestuCelaTeltabNewOld)
                ElseIf File.Exists(ZalCestuCelaTeltabNewOld) Then
                    File.Delete(ZalCestuCelaTeltabNewOld)
                End If
                FileCopy(UrcCestuCelaTeltabNew, ZalCestuCelaTeltabNew)
                FileCopy(UrcCestuCelaDatum, ZalCestuCelaDatum)
                MsgBox("Záloha dat byla úspěšně provedena", _
                    MsgBoxStyle.OkOnly, "Záloha dat")

            Catch
                MsgBox("Datové soubory jsou pravděpodobně poškozeny !", _
                    MsgBoxStyle.OkOnly, "Chyba dat určených pro zálohu")
            Finally
                ' Finally also runs when Exit Sub leaves the Try, so the temporary DatumZal.dtz is
                ' removed after every attempt that reaches the Try, whether it succeeds, fails or
                ' is declined.
                FileClose(1)
                File.Delete(ZalInfoSoubor)
            End Try

        Else
            MsgBox("Zadaná cesta neobsahuje soubory k záloze", _
                MsgBoxStyle.OkOnly, "Chyba, data nenalezena!")
            File.Delete(ZalInfoSoubor)
            frmPrevod.txtP1.Visible = False
            Exit Sub
        End If
        frmPrevod.txtP1.Visible = False

    End Sub

    ''' <summary>
    ''' Restores from the folder that holds the backup files directly, so the user must pick the
    ''' backup folder itself. zalTelTabNewOld.ztb is optional, and the other three data files and
    ''' zalInfo.ztb are required.
    ''' </summary>
    Private Sub mnObnova_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnObnova.Click

        'Nezbytne dodefinovat pro prevod cetne verze 10

        Dim Ano As Boolean = True     'Kvuli prevodu dat
        'definice promennych pro prevod dat 
        ChDir(InstalAdr)

        frmPrevod.Label1.Text = "Vyberte cestu kde jsou uložena záložní data."
        frmPrevod.FilesList.Visible = True
        frmPrevod.FoldersList.Width = 227
        frmPrevod.ShowDialog()

        If frmPrevod.txtTest.Text = "0" Then Exit Sub
        Dim UrcCestuNZaklad, UrcCestuStartTD, UrcCestuTeltabNewOld, UrcCestujTeltabNew As String
        Dim ZalCestuNZaklad, ZalCestuStartTD, ZalCestuTeltabNewOld, ZalCestuTeltabNew As String
        Dim Prvni As Integer
        Dim DatumVytvoreni, VerzePrvniho As String
        'puvodni soubor 
        ZalCestuNZaklad = CestaPrevodu & "\zalNZaklad.ztb"
        ZalCestuStartTD = CestaPrevodu & "\zalStartTD.ztb"
        ZalCestuTeltabNewOld = CestaPrevodu & "\zalTelTabNewOld.ztb"
        ZalCestuTeltabNew = CestaPrevodu & "\zalTelTabNew.ztb"
        Dim InfoSoubor As String = CestaPrevodu & "\zalInfo.ztb"
        'soubor nove verze
        UrcCestuNZaklad = InstalAdr & "\NZaklad.mdb"
        UrcCestuStartTD = InstalAdr & "\StartTD.mdb"
        UrcCestuTeltabNewOld = InstalAdr & "\TelTabNew.old"
        UrcCestujTeltabNew = InstalAdr & "\TelTabNew.mdb"
        ' The data files and zalInfo.ztb must be present before anything is overwritten;
        ' zalTelTabNewOld.ztb exists only when an import had been done before the backup.
        If File.Exists(ZalCestuNZaklad) And File.Exists(ZalCestuStartTD) And _
            File.Exists(ZalCestuTeltabNew) And _
            File.Exists(InfoSoubor) Then

            Try
                FileOpen(1, InfoSoubor, OpenMode.Input)
                While Not EOF(1)
                    Prvni += 1
                    If Prvni = 1 Then DatumVytvoreni = LineInput(1)
                    If Prvni = 2 Then VerzePrvniho = LineInput(1)
                End While
            Catch
                MsgBox("Chybějící soubor s informací o záloze dat", _
                    MsgBoxStyle.OkOnly, "Obnova se neuskutečnila")
            Finally
                Prvni = 0
                FileClose(1)
            End Try
            ' The backup is accepted only when its stored version text exactly equals
            ' VerzeProgramu. On any mismatch the other-version message is shown and no file is
            ' changed.
            If VerzePrvniho = VerzeProgramu Then

                If File.Exists(ZalCestuNZaklad) Then
                    Try
                        If MsgBox("Chcete stávající data nahradit daty záložními : " & vbCrLf & _
                                  "pořízenými dne : " & " " & DatumVytvoreni, _
                            MsgBoxStyle.YesNo, "Obnova dat") = MsgBoxResult.No Then
                            Exit Sub
                        End If
                        ' Overwrites the live NZaklad.mdb, StartTD.mdb and TelTabNew.mdb. When the
                        ' backup holds no zalTelTabNewOld.ztb, the TelTabNew.old already in the
                        ' install folder is left as it is.
                        FileCopy(ZalCestuNZaklad, UrcCestuNZaklad)
                        FileCopy(ZalCestuStartTD, UrcCestuStartTD)
                        If File.Exists(ZalCestuTeltabNewOld) Then FileCopy(ZalCestuTeltabNewOld, UrcCestuTeltabNewOld)
                        FileCopy(ZalCestuTeltabNew, UrcCestujTeltabNew)
                        MsgBox("Obnova dat byla úspěšně provedena", _
                               MsgBoxStyle.OkOnly, "Obnova dat")
                    Catch
                        MsgBox("Datové soubory jsou pravděpodobně poškozeny !", _
                            MsgBoxStyle.OkOnly, "Chyba dat určených pro obnovu")
                    Finally
                        FileClose(1)
                    End Try

                Else
                    MsgBox("Zadaná cesta neobsahuje soubory k obnově", _
                        MsgBoxStyle.OkOnly, "Chyba, data nenalezena!")
                    Exit Sub
                End If
                ' This restart runs after the copy block, whether the copy succeeded or showed the
                ' damaged-files message. Only declining the confirmation skips it.
                frmStart.StartAplikace()
                StartHlavni()
                If Registrovano = Ano Then
                    Me.Text = "Telefon Detail" & " ;  " & "Verze : " & VerzeProgramu & _
                    " ;  (" & RegistrJmeno & ")"
                Else
                    Me.Text = "Telefon Detail" & " ;  " & "Verze : " & VerzeProgramu & " ;  (Neregistrováno)"
                End If

            Else
                MsgBox("Zadaná cesta obsahuje data z jiné verze programu", _
                    MsgBoxStyle.OkOnly, "Chyba, obnova neuskutečněna!")
            End If

        Else
            MsgBox("Datové soubory jsou neúplné nebo jsou poškozeny !" & vbCrLf & _
                   "Obnovu dat nelze uskutečnit", _
                MsgBoxStyle.OkOnly, "Chyba dat určených pro obnovu")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Starts a new registration request. A confirmation is asked first if the program is already
    ''' registered, and another if registration data were already generated (RegistrOK). A No to
    ''' either question ends the handler without opening frmRegistrace.
    ''' </summary>
    Private Sub mnZadost_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnZadost.Click

        Dim Ano As Boolean = True
        If Registrovano = Ano Then

            If MsgBox("Program je již zaregistrován, chcete provést novou registraci ?", _
                    MsgBoxStyle.YesNo, "Registrace") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        If RegistrOK = Ano Then
            If MsgBox("Vaše registrační údaje již byly jednou pro registraci vygenerovány, opravdu chcete vytvořit nové registrační údaje pro zaslání?", _
                        MsgBoxStyle.YesNo, "Kontrola registrace") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        'Zadani registracnich udaju
        frmRegistrace.txtEmail.Text = ""
        frmRegistrace.txtJmeno.Text = ""
        frmRegistrace.txtMesto.Text = ""
        frmRegistrace.txtNarozeni.Text = ""
        frmRegistrace.txtPrijmeni.Text = ""
        frmRegistrace.txtPSC.Text = ""
        frmRegistrace.txtTelefon.Text = ""
        frmRegistrace.txtUlice.Text = ""
        frmRegistrace.txtJmeno.Focus()

        frmRegistrace.ShowDialog()


    End Sub

End Class
