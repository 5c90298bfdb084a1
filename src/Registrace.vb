' Collects a user's registration details on a form, checks them, builds a random registration code
' and saves the code's numbers in the program's start table. The immediate button writes a
' temporary registration text file, calls the mail routine and then deletes the file. The later
' button lets the user pick a folder through the shared frmPrevod dialog and copies the file
' there. Both buttons follow the same order: consent check, PovinneUdaje sets pokracuj, GenerReg
' fills the shared numbers, the file text is built from the form fields, and UlozGener stores the
' numbers.
Option Explicit On
Imports System.Data.OleDb
Imports System.IO


Public Class Registrace

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' pokracuj is the result flag of PovinneUdaje, CestaReg is the temporary file path and Inform
    ''' is the mailing choice line written into the file.
    ''' </summary>
    Public pokracuj As Boolean
    Public CestaReg As String
    Public Inform As String

    Private Sub btIhned_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btIhned.Click

        Dim SouhlasOk As Boolean = True
        If chbSouhlas.Checked = False Then
            MsgBox("Souhlas se zařazením Vašich údajů do databáze programátora musí být aktivní !", , "Zapis do databáze.")
        Else
            ' The two tests cover both checkbox states, so Inform is always set before the file
            ' text is built.
            If ChbInformace.Checked = SouhlasOk Then
                Inform = "Chci informace"
            End If
            If ChbInformace.Checked = False Then
                Inform = "Nechci informace"
            End If
            ' The temporary file sits in the data folder under the install path and is overwritten
            ' on each attempt.
            CestaReg = InstalAdr + "/data/regSoubor.srg"
            ' pokracuj is reset first because PovinneUdaje leaves it unchanged when a required
            ' field is too short, so a stale True must not pass.
            pokracuj = False
            PovinneUdaje()
            If pokracuj = False Then
                txtJmeno.Focus()
            Else
                GenerReg()
                If RegistrOK = False Then
                    MsgBox("Vytvoření registračního kódů bylo neúspěšné, restartujte program a spusťte novou registraci", MsgBoxStyle.Information, "Chyba při registraci")
                Else
                    ' The code is RegistrCislo + 3×CisloCele + 6×CisloDesetinne. For example,
                    ' draws 2, 3 and 4 give 199998 + 891 + 2376 = 203265.
                    Dim KodReg As String = CStr((RegistrCislo + (CisloCele * 3S)) + (CisloDesetinne * 6.0F))
                    RegSoubor = txtJmeno.Text + Chr(13) + Chr(10) + txtPrijmeni.Text + Chr(13) + Chr(10) _
                        + txtNarozeni.Text + Chr(13) + Chr(10) + txtEmail.Text + Chr(13) + Chr(10) + txtUlice.Text _
                        + Chr(13) + Chr(10) + txtMesto.Text + Chr(13) + Chr(10) + txtPSC.Text + Chr(13) + Chr(10) _
                        + txtTelefon.Text + Chr(13) + Chr(10) + KodReg + _
                        Chr(13) + Chr(10) + "Telefon Detail" + Chr(13) + Chr(10) + Inform + Chr(13) + Chr(10) + VerzeProgramu
                    ' File number 1 is opened, written and closed before MainPost runs, so the
                    ' file exists in full when mailing starts.
                    FileOpen(1, CestaReg, OpenMode.Output)
                    PrintLine(1, RegSoubor)
                    FileClose(1)

                    MainPost()      ' Spusti odesilaní Emailu
                    ' The file is deleted only after MainPost returns.
                    File.Delete(CestaReg)


                    UlozGener()


                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets pokracuj to True only when the birth year converts to an integer, the name, surname and
    ''' year have at least 2 characters, the email has at least 5 characters and the email contains
    ''' "@".
    ''' </summary>
    Private Sub PovinneUdaje()

        Dim Rokn As Integer
        Try
            ' A non-numeric value such as the placeholder "19xx" makes CInt throw, which is caught
            ' below and stops the checks.
            Rokn = CInt(txtNarozeni.Text)
        Catch
            MsgBox("Rok narození musí být číslo !", 0, "Špatný formát")
            txtNarozeni.Text = "19xx"
            txtNarozeni.Focus()
            pokracuj = False
            Exit Sub
        End Try
        If txtJmeno.Text.Length < 2 Or txtPrijmeni.Text.Length < 2 Or txtNarozeni.Text.Length < 2 Or txtEmail.Text.Length < 5 Then
            MsgBox("Nemáte vyplněny všechny povinné údaje !", 0, "Povinné údaje")
        Else
            ' InStr returns the 1-based position of "@", or 0 when it is absent, so any position
            ' counts as True.
            If InStr(1, txtEmail.Text, "@") Then
                pokracuj = True
            Else
                MsgBox("Špatně zadaná e-mailová adresa !", 0, "Chyba v e-mailové adrese")
                txtEmail.Text = "@"
                txtEmail.Focus()
                pokracuj = False
            End If
        End If
    End Sub

    Private Sub GenerReg()
        Dim PromenaPoc As Integer
        Randomize()
        ' Rnd()×99 lies in [0, 99), so Int gives 0 to 98 and the +1 gives a draw of 1 to 99. The
        ' next two draws give 1 to 9.
        PromenaPoc = CInt(Int(Rnd() * 99) + 1)
        Randomize()
        Dim PromenaDes As Integer = CInt(Int(Rnd() * 9) + 1)
        Randomize()
        Dim PromenaCel As Integer = CInt(Int(Rnd() * 9) + 1)
        ' Results: RegistrCislo is 99999 to 9899901, and CisloCele and CisloDesetinne are each 99
        ' to 891, in steps of 99.
        RegistrCislo = 99999 * PromenaPoc
        CisloCele = 99 * PromenaDes
        CisloDesetinne = 99 * PromenaCel
        RegistrOK = True
    End Sub

    Private Sub UlozGener()

        ' The same PrvniSpusteni value is written in both tables below.
        PrvniSpusteni = 100

        'Zde se již nemusí znovu otevirat adaptery a datasety tabulek a formulářů, kdyby dodatečně došlo k tomu, že se musely otevřít z důvodu chybějícího dat (nemíchat registraci jako data v tabulce s registrací jako kontrola přehazování verzí !)
        ChDir(InstalAdr)


        ' The dataset is cleared and refilled so that Rows(0) is the stored start row. The table
        ' must hold at least one row.
        frmOstatni.DsUpravStart1.Clear()
        frmOstatni.DaOpravStart.Fill(frmOstatni.DsUpravStart1)
        frmOstatni.DsUpravStart1.TabStart1.Rows(0)("CCele") = CisloCele
        frmOstatni.DsUpravStart1.TabStart1.Rows(0)("CDesetinne") = CisloDesetinne
        frmOstatni.DsUpravStart1.TabStart1.Rows(0)("PrvniSpusteni") = PrvniSpusteni ' u registrace stejné jako u kontroly !!!!
        frmOstatni.DsUpravStart1.TabStart1.Rows(0)("RegCislo") = RegistrCislo

        Try
            ' If saving fails, RegistrOK turns False and the exit skips the frmStart copy below,
            ' so that copy keeps its old values.
            frmOstatni.DaOpravStart.Update(frmOstatni.DsUpravStart1)
        Catch ex As Exception
            MsgBox("Chyba při ukládání registračních údajů, restartujte program a registraci opakujte", MsgBoxStyle.Critical, "Chyba dat")
            RegistrOK = False
            Exit Sub
        End Try

        ' Only the in-memory frmStart dataset is updated here; no Update call is made for it.
        frmStart.DsStart1.Clear()
        frmStart.OleDbDataAdapter1.Fill(frmStart.DsStart1)
        frmStart.DsStart1.TabStart1.Rows(0)("CCele") = CisloCele
        frmStart.DsStart1.TabStart1.Rows(0)("CDesetinne") = CisloDesetinne
        frmStart.DsStart1.TabStart1.Rows(0)("RegCislo") = RegistrCislo
        frmStart.DsStart1.TabStart1.Rows(0)("PrvniSpusteni") = PrvniSpusteni

        Registrovano = False
    End Sub

    Private Sub btPozdeji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPozdeji.Click

        Dim SouhlasOk As Boolean = True
        If chbSouhlas.Checked = False Then
            MsgBox("Souhlas se zařazením Vašich údajů do databáze programátora musí být aktivní !", , "Zapis do databáze.")
        Else
            If ChbInformace.Checked = SouhlasOk Then
                Inform = "Chci informace"
            End If
            If ChbInformace.Checked = False Then
                Inform = "Nechci informace"
            End If
            ' From here the flow matches btIhned up to the code, but the file is written only
            ' after the dialog reports a chosen folder.
            pokracuj = False
            PovinneUdaje()
            If pokracuj = False Then
                txtJmeno.Focus()
            Else
                GenerReg()
                If RegistrOK = False Then
                    MsgBox("Vytvoření registračního kódů bylo neúspěšné, restartujte program a spusťte novou registraci", MsgBoxStyle.Information, "Chyba při registraci")
                Else
                    Dim KodReg As String = CStr((RegistrCislo + (CisloCele * 3S)) + (CisloDesetinne * 6.0F))
                    MsgBox("Do Vámi zvolené cesty bude vytvořen registrační soubor," + Chr(13) + Chr(10) + "který odešlete jako přílohu e-mailu na adresu : registrace@vyvojar.example.", , "Registrace Telefon Detail")
                    CestaReg = InstalAdr + "/data/regSoubor.srg"
                    frmPrevod.Label1.Text = "Vyberte cestu kam má být uložen registrační soubor"
                    frmPrevod.TextBox1.Text = "Cesta k adresáři"
                    frmPrevod.FilesList.Visible = False
                    frmPrevod.FoldersList.Width = 425
                    frmPrevod.ShowDialog()
                    ' The dialog signals a confirmed choice through txtTest holding "1". Any other
                    ' value skips saving and leaves the form open.
                    If frmPrevod.txtTest.Text = "1" Then
                        RegSoubor = txtJmeno.Text + Chr(13) + Chr(10) + txtPrijmeni.Text + Chr(13) + Chr(10) _
                        + txtNarozeni.Text + Chr(13) + Chr(10) + txtEmail.Text + Chr(13) + Chr(10) + txtUlice.Text _
                        + Chr(13) + Chr(10) + txtMesto.Text + Chr(13) + Chr(10) + txtPSC.Text + Chr(13) + Chr(10) _
                        + txtTelefon.Text + Chr(13) + Chr(10) + KodReg + _
                        Chr(13) + Chr(10) + "Telefon Detail" + Chr(13) + Chr(10) + Inform + Chr(13) + Chr(10) + VerzeProgramu
                        FileOpen(1, CestaReg, OpenMode.Output)
                        PrintLine(1, RegSoubor)
                        FileClose(1)
                        ' CestaUlozeni gets the file name appended, the temporary file is copied
                        ' there, and then the temporary file is deleted.
                        CestaUlozeni += "/regSoubor.srg"
                        FileCopy(CestaReg, CestaUlozeni)
                        File.Delete(CestaReg)
                        If MsgBox("Do Vámi zvolené cesty byl vytvořen registrační soubor," + Chr(13) + Chr(10) + "soubor odešlete jako přílohu e-mailu na adresu : registrace@vyvojar.example") Then
                        End If
                        UlozGener()
                        ' Closing the form runs OnClosed, which calls KonecPrg. The immediate
                        ' button does not close the form.
                        Close()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Registrace_Load(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles MyBase.Load
        ' Namísto standardních procedur jsou umístěny tyto dva příkazy
        chbSouhlas.Checked = True
        ' The consent box starts checked and the mailing box starts unchecked.
        ChbInformace.Checked = False
    End Sub

    ''' <summary>
    ''' Any close of this form, including a close after registration, leads to KonecPrg.
    ''' </summary>
    Protected Overrides Sub OnClosed(ByVal e As System.EventArgs)
        KonecPrg()
    End Sub
End Class
