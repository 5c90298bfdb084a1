Imports System.IO
Imports System.Threading
Imports Mono.Data.Sqlite
Imports Telefon_Detail

''' <summary>The start of a new install and the billing days.</summary>
Public Class Start
    Public Sub New()
        Program.Spust()
    End Sub

    <Fact>
    Public Sub PrvniSpusteniProvedeNastaveniAOtevreHlavniOkno()
        Assert.Contains(Program.Zpravy, Function(z) z.StartsWith("První spuštení programu"))
        Assert.Equal({"Ostatni", "Global"}, Program.Otevrene.Take(2))
        Assert.Equal(8, frmHlavni.Menu.MenuItems.Count)
        Using u As New Uvod()
            u.StartAplikace()
            Assert.Equal("3.5.01", u.lbVerze.Text)
            Assert.Equal(CStr(Date.Today), u.lblDatum.Text)
            Assert.Equal("1", u.lblPocetSpusteni.Text)
            Assert.NotNull(u.pBox.Image)
        End Using
    End Sub

    <Fact>
    Public Sub OstatniUloziDnyVynulujePocitadloAZavre()
        Program.Na(Sub() frmHlavni.mnOstatni.PerformClick(),
                   Sub(f)
                       For Each tlacitko In {frmOstatni.btUlozDen, frmOstatni.Button1, frmOstatni.btVynuluj}
                           Assert.True(Program.Popisek(tlacitko, 4).Count > 0, tlacitko.Text & ": popisek není vidět")
                       Next
                       frmOstatni.nmUP.Value = 12
                       frmOstatni.nmUPK.Value = 20
                       frmOstatni.btUlozDen.PerformClick()
                   End Sub)
        Assert.Equal("12", Obdobi)
        Assert.Equal("20", ObdobiK)
        Program.Na(Sub() frmHlavni.mnOstatni.PerformClick(), Sub(f) frmOstatni.btVynuluj.PerformClick())
        Assert.Contains("Vynulování počitadla: Počitadlo spuštění programu bylo vynulováno.", Program.Zpravy)
        Using u As New Uvod()
            u.StartAplikace()
            Assert.Equal("0", u.lblPocetSpusteni.Text)
        End Using
        Program.Na(Sub() frmHlavni.mnOstatni.PerformClick(), Sub(f) frmOstatni.Button1.PerformClick())
        Assert.False(frmOstatni.Visible)
        Assert.Equal("12", Obdobi)
    End Sub
End Class

''' <summary>
''' "Konec progarmu", the main window's close box and the statement window's "Konec
''' programu" end the process; the first two save the settings. The program runs in a process of
''' its own, on a new install beside this run's: the runner started there with a step of
''' Podproces, which passes only if the process ends first.
''' </summary>
Public Class Konec
    <Fact>
    Public Sub KazdyKonecUkonciProcesAKonecIZavreniUloziNastaveni()
        Dim instalace = Path.Combine(Path.GetTempPath(), "telefon-detail-konec")
        If Directory.Exists(instalace) Then Directory.Delete(instalace, True)
        For Each podslozka In {"", "Images", "Ikon", "data"}
            Directory.CreateDirectory(Path.Combine(instalace, podslozka))
            For Each puvodni In Directory.GetFiles(Path.Combine(Program.Slozka, podslozka)).Where(Function(s) Not s.EndsWith(".mdb") AndAlso Not s.EndsWith(".old"))
                File.Copy(puvodni, Path.Combine(instalace, podslozka, Path.GetFileName(puvodni)))
            Next
        Next
        Podproces(instalace, "KonecProgramu")
        Assert.Equal("1|" & Date.Today.ToString("yyyy-MM-dd"), Dotaz(instalace & "/StartTD.mdb", "SELECT PocetSpusteni || '|' || substr(DatumSpusteni, 1, 10) FROM TabStart1"))
        Assert.Equal("Poplatek za zkoušku", Dotaz(instalace & "/NZaklad.mdb", "SELECT nNazevPoplatky1 FROM TUlozeni4"))
        Podproces(instalace, "ZavreniOkna")
        Podproces(instalace, "KonecZVypisu")
        Assert.Equal("3", Dotaz(instalace & "/StartTD.mdb", "SELECT PocetSpusteni FROM TabStart1"))
    End Sub

    Private Shared Sub Podproces(instalace As String, krok As String)
        Dim psi As New ProcessStartInfo("mono", "xunit.console.exe Tests.dll -noappdomain -method Telefon_Detail.Tests.Podproces." & krok) With {
            .WorkingDirectory = instalace, .UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(psi)
            Dim vystup = p.StandardOutput.ReadToEndAsync()
            If Not p.WaitForExit(120000) Then p.Kill()
            p.WaitForExit()
            Assert.True(p.ExitCode = 0, krok & ": " & vystup.Result)
        End Using
    End Sub

    Private Shared Function Dotaz(databaze As String, sql As String) As String
        Using c As New SqliteConnection("Data Source=" & databaze), p As New SqliteCommand(sql, c)
            c.Open()
            Return CStr(p.ExecuteScalar())
        End Using
    End Function
End Class

''' <summary>
''' Steps of Konec, each run by it in a process of its own (tests/run leaves them out): a user's
''' exit, after which the program must have ended the process within 30 seconds.
''' </summary>
<Trait("Beh", "Podproces")>
Public Class Podproces
    ''' <summary>A new install's first start, a setting changed, "Konec progarmu".</summary>
    <Fact>
    Public Sub KonecProgramu()
        Program.Spust()
        Program.Na(Sub() NazevPoplatky1 = "Poplatek za zkoušku")
        Ukonci(Sub() frmHlavni.KonecP.PerformClick())
    End Sub

    ''' <summary>The next start: the splash shows the first start, the settings are read back; then the close box.</summary>
    <Fact>
    Public Sub ZavreniOkna()
        Program.Spust(False)
        Program.Na(Sub()
                       Dim uvod = Application.OpenForms.OfType(Of Uvod)().Single()
                       Assert.Equal({"1", CStr(Date.Today)}, {uvod.lblPocetSpusteni.Text, uvod.lblDatum.Text})
                   End Sub)
        Assert.Equal({"5", "Poplatek za zkoušku"}, {Obdobi, NazevPoplatky1})
        Ukonci(Sub() frmHlavni.Close())
    End Sub

    ''' <summary>"Konec programu" of the statement window, over the main window.</summary>
    <Fact>
    Public Sub KonecZVypisu()
        Program.Spust(False)
        Dim cesta = Path.Combine(Program.Slozka, "konec-karneval.txt")
        File.WriteAllText(cesta, "15.03.2006 10:15:00 1 777111222 0:03:25 3.50 Místní volání" & vbCrLf)
        Ukonci(Sub() frmHlavni.mnNactiKarneval.PerformClick(), Program.Soubor(cesta), Sub(f) frmVypis.mnKonecP.PerformClick())
    End Sub

    ''' <summary>Runs a user's exit as Program.Na does; the program must end the process within 30 seconds.</summary>
    Private Shared Sub Ukonci(akce As Action, ParamArray kroky As Action(Of Form)())
        Program.Na(akce, kroky)
        Thread.Sleep(30000)
        Throw New TimeoutException("Program neskončil")
    End Sub
End Class
