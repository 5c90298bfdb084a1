' Menu handlers for the main form: loading a registration file, opening the other dialogs and web
' pages, importing statement files and shutting down. Each import handler clears OpenFileDialog1's
' file name and sets its filter before calling its OpenVypis routine. Registration and shutdown
' share module-level state (InstalAdr, RegistrKod, RegistrJmeno, Registrovano). Both exit paths
' restore the install directory before saving and quitting.
Option Strict Off
Option Explicit On

Partial Public Class Hlavni
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads a code and a name from a chosen .rgk file and writes them, with PrvniSpusteni set to
    ''' 100, into the first row of the start table. It then saves that table, reruns StartAplikace
    ''' and reports the outcome using the Registrovano flag.
    ''' </summary>
    Private Sub MnVlozeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnVlozeni.Click
        Dim cj_zjist As Integer
        Dim k As Boolean

        k = True
        If Registrovano = k Then
            If MsgBox("Program je již zaregistrován, chcete načíst nové registrační číslo ?", MsgBoxStyle.YesNo, "Registrace") = MsgBoxResult.No Then Exit Sub
        End If

        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Registrační soubory(*.rgk)|*.rgk"
        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
        If OpenFileDialog1.FileName = "" Then Exit Sub

        FilePath = frmHlavni.OpenFileDialog1.FileName

        Try
            FileOpen(1, FilePath, OpenMode.Input)
            ' Trace: cj_zjist starts at 0, so the first pass stores line one in RegistrKod and
            ' moves to 1. The second pass stores line two in RegistrJmeno, resets the counter and
            ' leaves. A one-line file ends at EOF and leaves RegistrJmeno unchanged.
            Do While Not EOF(1)
                If cj_zjist = 0 Then
                    RegistrKod = LineInput(1)
                End If
                If cj_zjist = 1 Then
                    RegistrJmeno = LineInput(1)
                    cj_zjist = 0
                    Exit Do
                End If
                cj_zjist = cj_zjist + 1
            Loop
        Catch
            ' Any error opening or reading the file ends the handler here, before anything is
            ' saved.
            MsgBox("Vybraná cesta neobsahuje registrační soubor nebo je soubor poškozen", MsgBoxStyle.Information, "Chyba načítání")
            Exit Sub
        Finally
            ' This also runs after the Exit Sub in the Catch, so file number 1 is closed on every
            ' path.
            FileClose(1)
        End Try

        ' The file dialog can change the current directory, so the install directory is restored
        ' before the data adapter and later code run.
        ChDir(InstalAdr)

        PrvniSpusteni = 100
        frmOstatni.DsUpravStart1.Clear()
        frmOstatni.DaOpravStart.Fill(frmOstatni.DsUpravStart1)
        ' Rows(0) assumes that Fill returned at least one row; an empty table throws here, outside
        ' any Try.
        frmOstatni.DsUpravStart1.TabStart1.Rows(0).Item("RegJmeno") = RegistrJmeno
        frmOstatni.DsUpravStart1.TabStart1.Rows(0).Item("RegKod") = RegistrKod
        frmOstatni.DsUpravStart1.TabStart1.Rows(0).Item("PrvniSpusteni") = PrvniSpusteni

        Try
            ' A failed save is only reported, and the flow still continues to StartAplikace.
            frmOstatni.DaOpravStart.Update(frmOstatni.DsUpravStart1)
        Catch Chyba As Exception
            MsgBox(Chyba.ToString, MsgBoxStyle.OkOnly)
        End Try

        frmStart.StartAplikace()

        ' Registrovano is read after StartAplikace, so the message reflects whatever state that
        ' call leaves.
        If Registrovano = k Then
            Me.Text = "Telefon Detail      (registrováno na :  """ + RegistrJmeno + """ )" '(v. 3.5)
            MsgBox("Registrační soubor byl úspěšně načten." & vbCrLf & "Program je nyní plně funkční  !", MsgBoxStyle.OkOnly, "Registrace programu.")
        Else
            Me.Text = "Telefon Detail      (registrováno na :  ""Neregistrovaná verze"" )" '(v. 3.5)
            MsgBox("Registrační soubor byl úspěšně načten." & vbCrLf & "Bohužel registrační údaje neodpovídají registrovanému programu." & vbCrLf & "Program není zaregistrován !", MsgBoxStyle.OkOnly, "Registrace programu.")
        End If
    End Sub

    Private Sub mnOstatni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnOstatni.Click
        ChDir(InstalAdr)
        frmOstatni.ShowDialog()

    End Sub

    Private Sub mnNap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnNap.Click
        frmNapoveda.ShowDialog()
    End Sub

    Private Sub mnActualCenik_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnActualCenik.Click
        Process.Start("http://detail.example/actualdetail2.htm")
    End Sub

    Private Sub mnActualProgram_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnActualProgram.Click
        Process.Start("http://detail.example/actualdetail1.htm")
    End Sub

    Private Sub mnHledej_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnHledej.Click
        Process.Start("http://www.teleinfo.cz")
    End Sub

    ''' <summary>
    ''' The OpenVypis routines rely on this prepared dialog; the .csv and .txt filters separate the
    ''' statement formats.
    ''' </summary>
    Private Sub mnNactiKVN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnNactiKVN.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Textové soubory(*.csv)|*.csv"
        OpenVypis2()
    End Sub

    Private Sub mnNactiKVS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnNactiKVS.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Textové soubory(*.csv)|*.csv"
        OpenVypis()
    End Sub

    Private Sub mnNactiNV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnNactiNV.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Textové soubory(*.csv)|*.csv"
        OpenVypis1()
    End Sub

    Private Sub mnNactiKarneval_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnNactiKarneval.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Textové soubory(*.txt)|*.txt"
        OpenVypisK()
    End Sub

    Private Sub mnUPCjdn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnUPCjdn.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Textové soubory(*.txt)|*.txt"
        OpenVypisU()
        ' After loading, the UPC variants also show GroupBox1 on frmVypis.
        frmVypis.GroupBox1.Visible = True
    End Sub

    Private Sub mnUPCbjdn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnUPCbjdn.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Textové soubory(*.txt)|*.txt"
        OpenVypisU2()
        frmVypis.GroupBox1.Visible = True
    End Sub

    Protected Overrides Sub OnClosed(ByVal e As System.EventArgs)
        ' The same shutdown order as KonecP_Click: return to the install directory, save
        ' variables, call KonecPrg, then exit the application.
        ChDir(InstalAdr)
        UlozPromenne()
        post.KonecPrg()
        Application.Exit()
    End Sub

    Private Sub KonecP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KonecP.Click
        ChDir(InstalAdr)
        UlozPromenne()
        post.KonecPrg()
        Application.Exit()

    End Sub

End Class
