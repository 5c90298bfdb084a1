Imports System.Data
Imports System.IO
Imports System.Reflection
Imports Telefon_Detail

''' <summary>
''' The six statement loaders of "Detailní výpisy", the split window and an
''' unmatched number added to the contacts. Each statement has the same four calls: one of a
''' business contact, one of a private contact, a free line and a number not in the contacts.
''' </summary>
Public Class Vypisy
    Implements IDisposable

    Private Const Alfa = "777100200", Beta = "212300400", Zdarma = "800500600", Cizi = "603999888"
    ''' <summary>Module1's settings as the test found them, put back at its end.</summary>
    Private ReadOnly stav As New Dictionary(Of FieldInfo, Object)

    Public Sub New()
        Program.Spust()
        For Each p In GetType(Uvod).Assembly.GetType("Telefon_Detail.Module1").GetFields()
            If p.FieldType.IsValueType OrElse p.FieldType Is GetType(String) Then stav(p) = p.GetValue(Nothing)
            ' No flat fees, as in a new install.
            If p.FieldType Is GetType(Single) AndAlso (p.Name.StartsWith("Cena") OrElse p.Name.StartsWith("Pausal")) Then p.SetValue(Nothing, 0F)
        Next
        Obdobi = "5" : ObdobiK = "7" : kDPH = 1.19F : PomerX = 50 : NenalezeneP = True : NezpoplatneneP = True : VolneMinutyK = 100
        Program.Na(Sub()
                       Kontakt("Firma Alfa s.r.o.", Alfa, True)
                       Kontakt("Firma Beta s.r.o.", Beta, False)
                   End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each p In stav
            p.Key.SetValue(Nothing, p.Value)
        Next
        ' Read again, the contacts that a card saved have their IDs, which the delete needs.
        Program.Na(Sub()
                       frmHlavni.DsTelSeznam1.Clear()
                       frmHlavni.DATelSeznam.Fill(frmHlavni.DsTelSeznam1)
                       For Each r In frmHlavni.DsTelSeznam1.TelData.Rows.Cast(Of DataRow)().Where(Function(x) {Alfa, Beta, Cizi}.Contains(x("Telefon1").ToString)).ToList()
                           r.Delete()
                       Next
                       frmHlavni.DATelSeznam.Update(frmHlavni.DsTelSeznam1)
                   End Sub)
    End Sub

    Private Shared Sub Kontakt(nazev As String, cislo As String, sluzebni As Boolean)
        Dim r = frmHlavni.DsTelSeznam1.TelData.NewRow()
        r("Nazev") = nazev : r("Telefon1") = cislo : r("Poznamky") = "-" : r("KodSS") = sluzebni
        frmHlavni.DsTelSeznam1.TelData.Rows.Add(r)
    End Sub

    Private Shared Function Sloupce(l As ListView) As IEnumerable(Of String)
        Return l.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join("|", i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text)))
    End Function

    ''' <summary>
    ''' Loads the lines as a statement through the menu item and opens its split window. Returns
    ''' the rows of the list (columns joined by "|"), the statement's labels, a line for each tab
    ''' (minutes, price, rows) and the fee split. In the split window, akce runs before it closes;
    ''' the windows akce opens take the steps dalsi.
    ''' </summary>
    Private Shared Function Nacti(menu As MenuItem, jmeno As String, radky As String(), Optional akce As Action = Nothing, Optional dalsi As Action(Of Form) = Nothing) As String()
        Dim cesta = Path.Combine(Program.Slozka, jmeno)
        File.WriteAllLines(cesta, radky)
        Dim v As New List(Of String)
        Dim kroky As New List(Of Action(Of Form)) From {
            Program.Soubor(cesta),
            Sub(f)
                Dim w = frmVypis
                v.AddRange(Sloupce(w.LView))
                v.Add(String.Join("|", w.lblKc.Text, w.lblMinut.Text, w.lblUcto.Text, w.lblPlatba.Text, w.lblPoskytnute.Text, w.lblProvolane.Text, w.lblZbyvajici.Text))
                w.mnRozuctovani.PerformClick()
                w.mnKonecV.PerformClick()
            End Sub,
            Sub(f)
                Dim r = frmRozuctovani
                For Each t In {Tuple.Create(r.LViewSk, r.lblMinSk, r.lblKcSk), Tuple.Create(r.LViewSl, r.lblMinSl, r.lblKcSl), Tuple.Create(r.LViewNp, r.lblMinNp, r.lblKcNp), Tuple.Create(r.LViewNz, r.lblMinNz, r.lblKcNz)}
                    v.Add(t.Item1.Parent.Text & " " & t.Item2.Text & " " & t.Item3.Text & ": " & String.Join(", ", Sloupce(t.Item1)))
                Next
                v.Add(String.Join("|", r.lblPausal.Text, r.lblPausalSl.Text, r.lblPausalSk.Text, r.lblPomerCisloP.Text, r.lblPriradN.Text, r.lblPriradNz.Text))
                If akce IsNot Nothing Then akce()
                f.Close()
            End Sub}
        If dalsi IsNot Nothing Then kroky.Add(dalsi)
        Program.Na(Sub() menu.PerformClick(), kroky.ToArray())
        Return v.ToArray()
    End Function

    ''' <summary>The split of the four calls, as every layout but Karneval shows it.</summary>
    Private Shared Function Rozuctovano(datum As String) As String()
        Return {"Soukromé hovory 2:00 1,20 Kč: 15.03." & datum & "|" & Beta & "|1,20|0:02:00|Firma Beta s.r.o.",
                "Služební hovory 3:25 2,50 Kč: 15.03." & datum & "|" & Alfa & "|2,50|0:03:25|Firma Alfa s.r.o.",
                "Nezpoplatňované hovory 1:00 0,00 Kč: 16.03." & datum & "|" & Zdarma & "|0,00|0:01:00|Nezpoplatňovaný hovor",
                "Nenalezené hovory 0:40 1,30 Kč: 16.03." & datum & "|" & Cizi & "|1,30|0:00:40|Nenalezený účastník",
                "0,00 Kč / 0,00 Kč|0,00 Kč / 0,00 Kč|0,00 Kč / 0,00 Kč|50,00  %|Soukromým hovorům|Soukromým hovorům"}
    End Function

    Private Shared ReadOnly Do2005 As String() = {
        "Ucet,Linka,Druh,Datum,Cas,Volane,Zeme,Uctovano,Provoz,Jednotky,Cena,Tarif,Skutecne",
        "1,2,Mobilní,15.03.2006,10:15:00," & Alfa & ",CZ,0:03:25,Mobilní síť,3,2.50,Den,0:03:20",
        "1,2,Místní,15.03.2006,10:20:00," & Beta & ",CZ,0:02:00,Místní,1,1.20,Den,0:01:55",
        "1,2,Ostatní,16.03.2006,11:00:00," & Zdarma & ",CZ,0:01:00,Zelená linka,0,,Den,0:01:00",
        "1,2,Mobilní,16.03.2006,12:00:00," & Cizi & ",CZ,0:00:40,Mobilní síť,1,1.30,Den,0:00:40"}

    <Fact>
    Public Sub KompletniVypisDo2005()
        Assert.Equal({"15.03.2006|10:15:00|" & Alfa & "|0:03:25|Mobilní síť|3|2,50|0:03:20",
                      "15.03.2006|10:20:00|" & Beta & "|0:02:00|Místní|1|1,20|0:01:55",
                      "16.03.2006|11:00:00|" & Zdarma & "|0:01:00|Zelená linka|0|0,00|0:01:00",
                      "16.03.2006|12:00:00|" & Cizi & "|0:00:40|Mobilní síť|1|1,30|0:00:40",
                      "5,00 Kč|7:05 minut|5.3.2006 až 4.4.2006|5,50 Kč včetně DPH|None|None|None"
                     }.Concat(Rozuctovano("2006")), Nacti(frmHlavni.mnNactiKVS, "do2005.csv", Do2005))
    End Sub

    ''' <summary>A statement of 400 calls, over 32,767 characters, loads whole.</summary>
    <Fact>
    Public Sub DlouhyVypisSeNacteCely()
        Dim v = Nacti(frmHlavni.mnNactiKVS, "dlouhy.csv", Do2005.Take(1).Concat(Enumerable.Repeat(Do2005(1), 400)).ToArray())
        Assert.Equal("15.03.2006|10:15:00|" & Alfa & "|0:03:25|Mobilní síť|3|2,50|0:03:20", v(399))
        Assert.StartsWith("1000,00 Kč|", v(400))
    End Sub

    Private Shared ReadOnly Od2005 As String() = {
        "Ucet,Linka,Sluzba,Druh,Smer,Datum,Cas,Volane,Zeme,Uctovano,Provoz,Jednotky,Zaklad,Cena,Tarif,Skutecne",
        "1,2,Hlas,Mobilní,CZ,15.03.06,10:15:00," & Alfa & ",CZ,0:03:25,Mobilní síť,3,2.50,2.50,Den,0:03:20",
        "1,2,Hlas,Místní,CZ,15.03.06,10:20:00," & Beta & ",CZ,0:02:00,Místní,1,1.20,1.20,Den,0:01:55",
        "1,2,Hlas,Ostatní,CZ,16.03.06,11:00:00," & Zdarma & ",CZ,0:01:00,Zelená linka,0,0.00,,Den,0:01:00",
        "1,2,Hlas,Mobilní,CZ,16.03.06,12:00:00," & Cizi & ",CZ,0:00:40,Mobilní síť,1,1.30,1.30,Den,0:00:40"}

    <Fact>
    Public Sub KompletniVypisOd2005()
        Dim v = Nacti(frmHlavni.mnNactiKVN, "od2005.csv", Od2005)
        Assert.Equal({"15.03.06|10:15:00|" & Alfa & "|0:03:25|Mobilní síť|3|2,50|0:03:20",
                      "15.03.06|10:20:00|" & Beta & "|0:02:00|Místní|1|1,20|0:01:55",
                      "16.03.06|11:00:00|" & Zdarma & "|0:01:00|Zelená linka|0|0,00|0:01:00",
                      "16.03.06|12:00:00|" & Cizi & "|0:00:40|Mobilní síť|1|1,30|0:00:40",
                      "5,00 Kč|7:05 minut|5.3.06 až 4.4.06|5,50 Kč včetně DPH|None|None|None"
                     }.Concat(Rozuctovano("06")), v)
    End Sub

    ''' <summary>
    ''' The billing period: a first call in January before the start day begins it in December of
    ''' the year before, start day 1 ends it on the month's last day, and a year from 2010 on keeps
    ''' two digits.
    ''' </summary>
    <Theory>
    <InlineData("5", "03.01.10", "5.12.09 až 4.1.10")>
    <InlineData("1", "15.02.10", "1.2.10 až 28.2.10")>
    Public Sub ObdobiVyuctovaniPresRokAOdPrvnihoDne(den As String, datum As String, obdobi As String)
        Module1.Obdobi = den
        Dim v = Nacti(frmHlavni.mnNactiKVN, "od2005.csv", Od2005.Select(Function(r) r.Replace("15.03.06", datum).Replace("16.03.06", datum)).ToArray())
        Assert.Equal(obdobi, v(4).Split("|"c)(2))
    End Sub

    <Fact>
    Public Sub NeuplnyMesicniVypis()
        Dim v = Nacti(frmHlavni.mnNactiNV, "neuplny.csv", {
            "Datum,Cas,Linka,Volane,Zeme,Uctovano,Skutecne,Cena,Provoz,Druh",
            "15.03.2006,10:15:00,1," & Alfa & ",CZ,0:03:25,0:03:20,2.50,Mobilní síť,Mobilní",
            "15.03.2006,10:20:00,1," & Beta & ",CZ,0:02:00,0:01:55,1.20,Místní,Místní",
            "16.03.2006,11:00:00,1," & Zdarma & ",CZ,0:01:00,0:01:00,0.00,Zelená linka,Zelená",
            "16.03.2006,12:00:00,1," & Cizi & ",CZ,0:00:40,0:00:40,1.30,Mobilní síť,Mobilní"})
        Assert.Equal({"15.03.2006|10:15:00|" & Alfa & "|0:03:25|Mobilní síť|Neudávány|2,50|0:03:20",
                      "15.03.2006|10:20:00|" & Beta & "|0:02:00|Místní|Neudávány|1,20|0:01:55",
                      "16.03.2006|11:00:00|" & Zdarma & "|0:01:00|Zelená linka|Neudávány|0,00|0:01:00",
                      "16.03.2006|12:00:00|" & Cizi & "|0:00:40|Mobilní síť|Neudávány|1,30|0:00:40",
                      "5,00 Kč|7:05 minut|5.3.2006 až 4.4.2006|5,50 Kč včetně DPH|None|None|None"
                     }.Concat(Rozuctovano("2006")), v)
    End Sub

    ''' <summary>
    ''' Karneval prices include VAT (the split shows them without it), the list shows lengths
    ''' rounded as mobile or fixed-line calls, Karneval calls are free even to a contact, and only
    ''' local and long-distance calls use up the free minutes.
    ''' </summary>
    <Fact>
    Public Sub VypisKarneval()
        Dim v = Nacti(frmHlavni.mnNactiKarneval, "karneval.txt", {
            "15.03.2006 10:15:00 1 " & Alfa & " 0:03:25 3.57 Místní volání",
            "15.03.2006 10:20:00 1 " & Beta & " 0:02:25 2.38 Meziměstské volání",
            "16.03.2006 11:00:00 1 " & Beta & " 0:05:00 0.00 Volání Karneval",
            "16.03.2006 12:00:00 1 " & Cizi & " 0:00:40 1.19 Volání do zahraničí"})
        Assert.Equal({"15.03.2006|10:15:00|" & Alfa & "|0:03:30|Místní volání|Mobil|3,57|0:03:25",
                      "15.03.2006|10:20:00|" & Beta & "|0:03:00|Meziměsto|Pevná linka|2,38|0:02:25",
                      "16.03.2006|11:00:00|" & Beta & "|0:05:00|Karneval|Pevná linka|0,00|0:05:00",
                      "16.03.2006|12:00:00|" & Cizi & "|0:01:00|Ostatní|Mobil|1,19|0:00:40",
                      "6,00 Kč / 7,14 Kč s DPH|12  minut|7.3.2006 až 6.4.2006|7,00 Kč včetně DPH|100|6|94",
                      "Soukromé hovory 3:00 2,00 Kč: 15.03.2006|" & Beta & "|2,00|0:03:00|Firma Beta s.r.o.",
                      "Služební hovory 3:30 3,00 Kč: 15.03.2006|" & Alfa & "|3,00|0:03:30|Firma Alfa s.r.o.",
                      "Nezpoplatňované hovory 5:00 0,00 Kč: 16.03.2006|" & Beta & "|0,00|0:05:00|Firma Beta s.r.o.",
                      "Nenalezené hovory 1:00 1,00 Kč: 16.03.2006|" & Cizi & "|1,00|0:01:00|Nenalezený účastník"}, v.Take(9))
    End Sub

    ''' <summary>The free call is not on the first line, where the type follows a line end.</summary>
    <Fact>
    Public Sub VypisUpcSJednotkami()
        Dim v = Nacti(frmHlavni.mnUPCjdn, "upc.txt", {
            "Mobilní " & Alfa & " 15.03.2006 Mobilní síť 10:15:00 0:03:25 3 2.50",
            "Místní " & Beta & " 15.03.2006 Místní 10:20:00 0:02:00 1 1.20",
            "Ostatní " & Zdarma & " 16.03.2006 Zelená linka 11:00:00 0:01:00 0 0.00",
            "Mobilní " & Cizi & " 16.03.2006 Mobilní síť 12:00:00 0:00:40 1 1.30"})
        Assert.Equal({"15.03.2006|10:15:00|" & Alfa & "|0:03:25|Mobilnísíť|3|2,50|0:03:30",
                      "15.03.2006|10:20:00|" & Beta & "|0:02:00|Místní|1|1,20|0:02:00",
                      "16.03.2006|11:00:00|" & Zdarma & "|0:01:00|Zelenálinka|0|0,00|0:02:00",
                      "16.03.2006|12:00:00|" & Cizi & "|0:00:40|Mobilnísíť|1|1,30|0:01:00",
                      "5,00 Kč / 5,95 Kč s DPH|7:05 minut|7.3.2006 až 6.4.2006|5,50 Kč včetně DPH|100|None|None"
                     }.Concat(Rozuctovano("2006")), v)
    End Sub

    ''' <summary>The number keeps its last nine digits.</summary>
    <Fact>
    Public Sub VypisUpcBezJednotek()
        Dim v = Nacti(frmHlavni.mnUPCbjdn, "upc2.txt", {
            "Mobilní 00420" & Alfa & " 15.03.2006 Mobilní síť 10:15:00 0:03:25 2.50",
            "Místní 00420" & Beta & " 15.03.2006 Místní 10:20:00 0:02:00 1.20",
            "Ostatní 00420" & Zdarma & " 16.03.2006 Zelená linka 11:00:00 0:01:00 0.00",
            "Mobilní 00420" & Cizi & " 16.03.2006 Mobilní síť 12:00:00 0:00:40 1.30"})
        Assert.Equal({"15.03.2006|10:15:00|" & Alfa & "|0:03:25|Mobilnísíť|Nezobrazeno|2,50|0:03:30",
                      "15.03.2006|10:20:00|" & Beta & "|0:02:00|Místní|Nezobrazeno|1,20|0:02:00",
                      "16.03.2006|11:00:00|" & Zdarma & "|0:01:00|Zelenálinka|Nezobrazeno|0,00|0:02:00",
                      "16.03.2006|12:00:00|" & Cizi & "|0:00:40|Mobilnísíť|Nezobrazeno|1,30|0:01:00",
                      "5,00 Kč / 5,95 Kč s DPH|7:05 minut|7.3.2006 až 6.4.2006|5,50 Kč včetně DPH|100|None|None"
                     }.Concat(Rozuctovano("2006")), v)
    End Sub

    ''' <summary>A short service number and a call into minute 59 that rounds up to the hour.</summary>
    <Fact>
    Public Sub VypisUpcSKratkymCislemAHovoremDoKonceHodiny()
        Dim v = Nacti(frmHlavni.mnUPCbjdn, "upc3.txt", {
            "Ostatní 1188 15.03.2006 Informace 10:15:00 0:00:50 9.00",
            "Místní 00420" & Beta & " 15.03.2006 Místní 10:20:00 0:59:40 30.00"})
        Assert.Equal({"15.03.2006|10:15:00|1188|0:00:50|Informace|Nezobrazeno|9,00|0:02:00",
                      "15.03.2006|10:20:00|" & Beta & "|0:59:40|Místní|Nezobrazeno|30,00|1:00:00"}, v.Take(2))
    End Sub

    ''' <summary>menu: 0-5, the loaders mnNactiKVS, mnNactiKVN, mnNactiNV, mnNactiKarneval, mnUPCjdn, mnUPCbjdn.</summary>
    <Theory>
    <InlineData(0, "upc.csv", "Načítaný soubor není vyučtováním za celý měsíc nebo je poškozen !")>
    <InlineData(1, "upc.csv", "Načítaný soubor není vyučtováním za část měsíce nebo je poškozen !")>
    <InlineData(2, "upc.csv", "Načítaný soubor není vyučtováním za část měsíce nebo je poškozen !")>
    <InlineData(3, "o2.txt", "Načítaný soubor není výpisem služby ""Karneval"" nebo je poškozený !")>
    <InlineData(4, "o2.txt", "Načítaný soubor není výpisem služby ""UPC"" nebo je poškozený !")>
    <InlineData(5, "o2.txt", "Načítaný soubor není výpisem služby ""UPC"" nebo je poškozený !")>
    Public Sub VypisJinehoTvaruOdmitne(menu As Integer, jmeno As String, zprava As String)
        Dim cesta = Path.Combine(Program.Slozka, jmeno)
        File.WriteAllLines(cesta, If(jmeno = "o2.txt", Do2005, {"Mobilní " & Alfa & " 15.03.2006 Mobilní síť 10:15:00 0:03:25 3 2.50"}))
        Dim n = Program.Zpravy.Count
        Dim h = frmHlavni, polozka = {h.mnNactiKVS, h.mnNactiKVN, h.mnNactiNV, h.mnNactiKarneval, h.mnUPCjdn, h.mnUPCbjdn}(menu)
        ' The statement window would be a window with no step, which fails the action.
        Program.Na(Sub() polozka.PerformClick(), Program.Soubor(cesta))
        Assert.Equal({"Chyba načítaného souboru: " & zprava}, Program.Zpravy.Skip(n))
        Assert.Equal(0, frmVypis.LView.Items.Count)
    End Sub

    ''' <summary>
    ''' Split by minutes: unmatched calls go with the private ones and free calls with the business
    ''' ones, so the business share is (205 + 60) s of 425 s.
    ''' </summary>
    <Fact>
    Public Sub RozuctovaniRozdeliPausalPodleMinut()
        PomerX = 500 : NenalezeneP = True : NezpoplatneneP = False : CenaPoplatky1 = 85
        Dim v = Nacti(frmHlavni.mnNactiKVS, "do2005.csv", Do2005)
        Assert.Equal("5,00 Kč|7:05 minut|5.3.2006 až 4.4.2006|107,00 Kč včetně DPH|None|None|None", v(4))
        Assert.Equal("85,00 Kč / 101,15 Kč|53,00 Kč / 63,07 Kč|32,00 Kč / 38,08 Kč|62,35  %|Služebním hovorům|Soukromým hovorům", v.Last())
    End Sub

    ''' <summary>
    ''' Přidat do seznamu opens the card with the selected unmatched number and closes the
    ''' statement; loaded again, its call is a business one.
    ''' </summary>
    <Fact>
    Public Sub NenalezeneCisloPridaDoSeznamu()
        Dim cislo = "", zbyva = -1
        Nacti(frmHlavni.mnNactiKVS, "do2005.csv", Do2005,
              Sub()
                  frmRozuctovani.TabControl1.SelectedTab = frmRozuctovani.Nenalez
                  frmRozuctovani.LViewNz.Items(0).Focused = True
                  frmRozuctovani.LViewNz.Items(0).Selected = True
                  cislo = frmRozuctovani.lblCislo.Text
                  frmRozuctovani.btPridat.PerformClick()
                  ' The statement window's Closed handler empties its list.
                  zbyva = frmVypis.LView.Items.Count
              End Sub,
              Sub(f)
                  Assert.Equal(Cizi, frmKarta.txtT1.Text)
                  frmKarta.txtNazev.Text = "Firma Gama s.r.o."
                  frmKarta.rbSluzebni.Checked = True
                  frmKarta.btUloz.PerformClick()
              End Sub)
        Assert.Equal({Cizi, "0"}, {cislo, CStr(zbyva)})
        Assert.Equal("Služební hovory 4:05 3,80 Kč: 15.03.2006|" & Alfa & "|2,50|0:03:25|Firma Alfa s.r.o., 16.03.2006|" & Cizi & "|1,30|0:00:40|Firma Gama s.r.o.",
                     Nacti(frmHlavni.mnNactiKVS, "do2005.csv", Do2005)(6))
    End Sub
End Class
