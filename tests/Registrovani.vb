' Tests the registration request window and key entry: sending the request on-line, saving it to a
' folder, rejecting bad input, and loading a key file. Each test drives the program through
' Program.Na, whose step lambdas act on the windows that the menu click opens. The tests then
' check the messages in Program.Zpravy, the files written and Module1's fields. The constructor
' snapshots Module1.Registrovano and RegistrOK and Dispose writes them back, because entering a
' key here can change them. Vypln fills the form with the same values that Obsah joins into the
' expected registration file, so the two must change together.
Imports System.IO
Imports System.Text
Imports Telefon_Detail

''' <summary>
''' The registration request sent on-line (to the SMTP stand-in of stubs/services, which
''' logs to /tmp/smtp-stand-in.log) or saved into a folder, its field checks, and entering the key.
''' </summary>
Public Class Registrovani
    Implements IDisposable

    ''' <summary>
    ''' Snapshot taken before each test; Dispose writes it back so a key entered here does not leave
    ''' later tests registered or unregistered.
    ''' </summary>
    Private ReadOnly registrovano As Boolean
    Private ReadOnly registrOk As Boolean

    Public Sub New()
        Program.Spust()
        registrovano = Module1.Registrovano
        registrOk = Module1.RegistrOK
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Module1.Registrovano = registrovano
        Module1.RegistrOK = registrOk
    End Sub

    ''' <summary>
    ''' Fills every field of the request form; the texts must match the first eight lines of Obsah,
    ''' since the sent and saved files are compared with it.
    ''' </summary>
    Private Shared Sub Vypln(email As String)
        frmRegistrace.txtJmeno.Text = "Firma"
        frmRegistrace.txtPrijmeni.Text = "Alfa s.r.o."
        frmRegistrace.txtNarozeni.Text = "1990"
        frmRegistrace.txtEmail.Text = email
        frmRegistrace.txtUlice.Text = "Hlavni 1"
        frmRegistrace.txtMesto.Text = "Praha"
        frmRegistrace.txtPSC.Text = "11000"
        frmRegistrace.txtTelefon.Text = "222333444"
    End Sub

    ''' <summary>The registration file of the fields of Vypln, with the code generated last.</summary>
    Private Shared Function Obsah() As String
        ' Lines are joined by CRLF, and the trailing empty element makes the text end with CRLF.
        ' The code line comes from the generated numbers: with RegistrCislo 10, CisloCele 2 and
        ' CisloDesetinne 1 it is 10 + 6 + 6 = 22.
        Return String.Join(vbCrLf, {"Firma", "Alfa s.r.o.", "1990", "firma.alfa@example.cz", "Hlavni 1", "Praha", "11000", "222333444",
                                    CStr(RegistrCislo + 3 * CisloCele + 6 * CisloDesetinne), "Telefon Detail", "Nechci informace", "3.5.01", ""})
    End Function

    <Fact>
    Public Sub ZadostOnlineOdesleSouborAUloziVygenerovaneHodnoty()
        Dim log = "/tmp/smtp-stand-in.log"
        ' The log's length at the start, so only mail appended by this test is read; 0 when the
        ' log does not exist yet.
        Dim od = If(File.Exists(log), New FileInfo(log).Length, 0)
        Program.Na(Sub() frmHlavni.mnZadost.PerformClick(),
                   Sub(f)
                       Vypln("firma.alfa@example.cz")
                       frmRegistrace.btIhned.PerformClick()
                       f.Close()
                   End Sub)
        Assert.Contains("Registrace Telefon Detail: Registrační soubor byl odeslán na adresu : registrace@vyvojar.example", Program.Zpravy)
        Assert.False(File.Exists(Path.Combine(Program.Slozka, "data", "regSoubor.srg")))
        Dim zprava As String
        ' FileShare.ReadWrite lets the log be opened while the mail writer may still hold it open
        ' for writing.
        Using s As New FileStream(log, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            s.Seek(od, SeekOrigin.Begin)
            ' CRs are removed so the header and blank-line matching below works with LF alone.
            zprava = New StreamReader(s).ReadToEnd().Replace(vbCr, "")
        End Using
        Assert.Contains("From: firma.alfa@example.cz" & vbLf & "To: registrace@vyvojar.example", zprava)
        ' The attachment body is the text after the first blank line that follows its filename
        ' header, so the body itself must hold no blank line.
        Dim priloha = zprava.Substring(zprava.IndexOf("filename=regSoubor.srg")).Split({vbLf & vbLf}, StringSplitOptions.None)(1)
        Assert.Equal(Obsah(), Encoding.UTF8.GetString(Convert.FromBase64String(priloha)))

        Dim vygenerovano = {RegistrCislo, CisloCele, CisloDesetinne}
        ' The values are zeroed and the program restarted, so the equality shows they were stored
        ' and read back, not just kept in memory.
        RegistrCislo = 0 : CisloCele = 0 : CisloDesetinne = 0
        Using u As New Uvod()
            u.StartAplikace()
        End Using
        Assert.Equal(vygenerovano, {RegistrCislo, CisloCele, CisloDesetinne})
        Assert.Equal(100, PrvniSpusteni)
    End Sub

    <Fact>
    Public Sub ZadostBezPovinnehoUdajeNeboSeSpatnymEmailemJeOdmitnuta()
        ' Only messages after this count are checked.
        Dim n = Program.Zpravy.Count
        Program.Na(Sub() frmHlavni.mnZadost.PerformClick(),
                   Sub(f)
                       Vypln("firma.alfa@example.cz")
                       ' A one-letter surname counts as a missing required field.
                       frmRegistrace.txtPrijmeni.Text = "A"
                       frmRegistrace.btIhned.PerformClick()
                       Vypln("firma.alfa.example.cz")
                       frmRegistrace.btPozdeji.PerformClick()
                       f.Close()
                   End Sub)
        ' Messages of the registration check and status are filtered out, leaving exactly the two
        ' rejections, in this order.
        Assert.Equal({"Povinné údaje: Nemáte vyplněny všechny povinné údaje !",
                      "Chyba v e-mailové adrese: Špatně zadaná e-mailová adresa !"}, Program.Zpravy.Skip(n).Where(Function(z) Not z.StartsWith("Kontrola registrace:") AndAlso Not z.StartsWith("Registrace: ")))
        Assert.Equal("@", frmRegistrace.txtEmail.Text)
    End Sub

    <Fact>
    Public Sub ZadostEmailemUloziSouborDoZvoleneSlozky()
        Dim slozka = Path.Combine(Path.GetTempPath(), "td-registrace")
        Directory.CreateDirectory(slozka)
        ' An old file is deleted so the assertion shows this run wrote it; File.Delete does not
        ' fail when the file is missing.
        File.Delete(Path.Combine(slozka, "regSoubor.srg"))
        Program.Na(Sub() frmHlavni.mnZadost.PerformClick(),
                   Sub(f)
                       Vypln("firma.alfa@example.cz")
                       frmRegistrace.btPozdeji.PerformClick()
                   End Sub,
                   Sub(f)
                       frmPrevod.TextBox1.Text = slozka
                       frmPrevod.BtZmen.PerformClick()
                   End Sub)
        Assert.Equal(Obsah(), File.ReadAllText(Path.Combine(slozka, "regSoubor.srg")))
        Assert.False(frmRegistrace.Visible)
    End Sub

    <Fact>
    Public Sub VlozeniKliceUloziKodAJmenoAOhlasiVysledekKontroly()
        Dim rgk = Path.Combine(Path.GetTempPath(), "td-klic.rgk")
        ' Key file layout: the code on the first line, then the name.
        File.WriteAllText(rgk, "1" & vbCrLf & "Firma Alfa s.r.o." & vbCrLf)
        Program.Na(Sub() frmHlavni.MnVlozeni.PerformClick(), Program.Soubor(rgk))
        Assert.EndsWith("Program není zaregistrován !", Program.Zpravy.Last())
        ' Cleared, so that a new start must read back the code and the name, which are stored even
        ' though the check failed.
        RegistrKod = 0 : RegistrJmeno = ""
        Using u As New Uvod()
            u.StartAplikace()
        End Using
        Assert.Equal(1, RegistrKod)
        Assert.Equal("Firma Alfa s.r.o.", RegistrJmeno)
        Assert.False(Registrovano)

        ' A first line that is not a number makes the load fail with the error asserted below.
        File.WriteAllText(rgk, "bez kódu" & vbCrLf & "Firma Beta s.r.o." & vbCrLf)
        Program.Na(Sub() frmHlavni.MnVlozeni.PerformClick(), Program.Soubor(rgk))
        Assert.Equal("Chyba načítání: Vybraná cesta neobsahuje registrační soubor nebo je soubor poškozen", Program.Zpravy.Last())
    End Sub
End Class
