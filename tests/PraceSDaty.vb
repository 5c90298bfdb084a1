Imports System.IO
Imports Karty = Telefon_Detail.Tests.Kontakty
Imports Mono.Data.Sqlite
Imports Telefon_Detail

''' <summary>
''' Práce s daty: backup, restore, the version-10 import and its undo; the backup
''' first, on the files of a new install.
''' </summary>
<TestCaseOrderer("Telefon_Detail.Tests.Poradi", "Tests")>
Public Class PraceSDaty
    Public Sub New()
        Program.Spust()
    End Sub

    ''' <summary>A step for the folder picker: walks its folder list from the root (its first drive, /) to the path and takes it.</summary>
    Private Shared Function Vyber(cesta As String) As Action(Of Form)
        Return Sub(f)
                   For Each jmeno In cesta.Split("/"c).Skip(1)
                       frmPrevod.FoldersList.SelectedItem = jmeno
                   Next
                   frmPrevod.BtZmen.PerformClick()
               End Sub
    End Function

    Private Shared Function NovaSlozka(jmeno As String) As String
        Dim cesta = Program.Slozka & "/" & jmeno
        If Directory.Exists(cesta) Then Directory.Delete(cesta, True)
        Directory.CreateDirectory(cesta)
        Return cesta
    End Function

    ''' <summary>The contacts the program holds, as its list window is filled from them: name, number, business.</summary>
    Private Shared Function Kontakty() As List(Of String)
        Return frmHlavni.DsTelSeznam1.TelData.Rows.Cast(Of DataRow)().Select(Function(r) $"{r("Nazev")} {r("Telefon1")} {r("KodSS")}").OrderBy(Function(k) k).ToList()
    End Function

    <Fact>
    Public Sub PrevodZVerze10NahradiKontaktyANavratVratiPuvodni()
        Dim v10 = NovaSlozka("verze10")
        File.Copy(Program.Slozka & "/TelTab.mdb", v10 & "/TelTab.mdb")
        Using c As New SqliteConnection("Data Source=" & v10 & "/TelTab.mdb")
            c.Open()
            Dim firmy = {"Alfa", "Beta", "Gama", "Delta"}
            For kod = 1 To 4
                Using p As New SqliteCommand("INSERT INTO TelData (NázevFirmy, Telefon1, KódSS) VALUES (@n, @t, @k)", c)
                    p.Parameters.AddWithValue("@n", "Firma " & firmy(kod - 1) & " s.r.o.")
                    p.Parameters.AddWithValue("@t", "60000000" & kod)
                    p.Parameters.AddWithValue("@k", CStr(kod))
                    p.ExecuteNonQuery()
                End Using
            Next
        End Using
        Dim pred = Kontakty()
        Program.Na(Sub() frmHlavni.mnPrevod10.PerformClick(), Vyber(v10))
        Assert.Equal({"Firma Alfa s.r.o. 600000001 True", "Firma Beta s.r.o. 600000002 False",
                      "Firma Delta s.r.o. 600000004 True", "Firma Gama s.r.o. 600000003 False"}, Kontakty())
        Program.Na(Sub() frmHlavni.mnObnovaP.PerformClick())
        Assert.Contains("Data obnovena: Data byla vrácena do stavu před převodem dat z verze 10", Program.Zpravy)
        Assert.Equal(pred, Kontakty())
    End Sub

    ''' <summary>
    ''' On a new install's files (no TelTabNew.old before an import) the backup writes the other
    ''' four, "Přidat nový záznam" after the folder picker saves at once, and the restore brings
    ''' back the days and a card deleted since; a card added after the restore (the database
    ''' numbers it anew) can be edited and deleted.
    ''' </summary>
    <Fact>
    Public Sub NovaInstalaceSeZalohujeAObnovaVratiPozdejsiZmenu()
        Program.Na(Sub() frmHlavni.mnPridej.PerformClick(), Karty.Karta("Firma Záloha s.r.o.", "920000001", ""))
        Dim cil = NovaSlozka("zaloha")
        Dim dny = Obdobi
        Program.Na(Sub() frmHlavni.mnZaloha.PerformClick(), Vyber(cil))
        Dim zaloha = cil & "/Zaloha Telefon Detail"
        Assert.Equal({"zalInfo.ztb", "zalNZaklad.ztb", "zalStartTD.ztb", "zalTelTabNew.ztb"},
                     Directory.GetFiles(zaloha).Select(Function(s) Path.GetFileName(s)).OrderBy(Function(s) s, StringComparer.Ordinal))
        Program.Na(Sub() frmHlavni.mnPridej.PerformClick(), Karty.Karta("Firma Po záloze s.r.o.", "920000002", ""))
        Assert.NotNull(Karty.Ulozena("Firma Po záloze s.r.o."))
        Program.Na(Sub() frmHlavni.mnSeznam.PerformClick(),
                   Sub(f)
                       Karty.Tlacitko("Firma Záloha s.r.o.", frmSeznam.btSmaz)
                       f.Close()
                   End Sub)
        Program.Na(Sub() frmHlavni.mnOstatni.PerformClick(),
                   Sub(f)
                       frmOstatni.nmUP.Value = If(dny = "28", 27, 28)
                       frmOstatni.btUlozDen.PerformClick()
                   End Sub)
        Assert.NotEqual(dny, Obdobi)
        Program.Na(Sub() frmHlavni.mnObnova.PerformClick(), Vyber(zaloha))
        Assert.Contains("Obnova dat: Obnova dat byla úspěšně provedena", Program.Zpravy)
        Assert.Equal(dny, Obdobi)
        Assert.NotNull(Karty.Ulozena("Firma Záloha s.r.o."))
        Program.Na(Sub() frmHlavni.mnPridej.PerformClick(), Karty.Karta("Firma Po obnově s.r.o.", "920000003", ""))
        Program.Na(Sub() frmHlavni.mnSeznam.PerformClick(),
                   Sub(f)
                       Karty.Tlacitko("Firma Po obnově s.r.o.", frmSeznam.btOprav)
                       f.Close()
                   End Sub,
                   Karty.Karta("Firma Po obnově s.r.o.", "920000004", "", True))
        Assert.Equal("920000004", Karty.Ulozena("Firma Po obnově s.r.o.").Telefon1)
        Program.Na(Sub() frmHlavni.mnSeznam.PerformClick(),
                   Sub(f)
                       Karty.Tlacitko("Firma Po obnově s.r.o.", frmSeznam.btSmaz)
                       f.Close()
                   End Sub)
        Assert.Null(Karty.Ulozena("Firma Po obnově s.r.o."))
    End Sub

    <Fact>
    Public Sub ObnovaOdmitneSlozkuBezZalohyIZalohuJineVerze()
        Dim jina = NovaSlozka("jina")
        Program.Na(Sub() frmHlavni.mnObnova.PerformClick(), Vyber(jina))
        Assert.Contains("Chyba dat určených pro obnovu: Datové soubory jsou neúplné nebo jsou poškozeny !" & vbCrLf & "Obnovu dat nelze uskutečnit", Program.Zpravy)
        For Each nazev In {"NZaklad", "StartTD", "TelTabNew", "TelTabNewOld"}
            File.Copy(Program.Slozka & "/" & nazev.Replace("Old", "") & ".mdb", jina & "/zal" & nazev & ".ztb")
        Next
        File.WriteAllLines(jina & "/zalInfo.ztb", {CStr(Date.Now), "3.4.00"})
        Program.Na(Sub() frmHlavni.mnObnova.PerformClick(), Vyber(jina))
        Assert.Contains("Chyba, obnova neuskutečněna!: Zadaná cesta obsahuje data z jiné verze programu", Program.Zpravy)
    End Sub
End Class
