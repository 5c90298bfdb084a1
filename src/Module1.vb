''' <summary>
''' Loads a telephone call statement from the text of frmHlavni.txtCelyText, lists its calls on
''' frmVypis, sorts them into four groups on frmRozuctovani and works out the amount to pay. All
''' intermediate results live in shared module fields. Each NactiRTBox variant reads one text
''' layout, sums the prices and derives the billing period from the first call's date. It then calls
''' its matching Rozuctuj variant, calls SectiPausal, and cuts the grand total to a whole or half
''' crown. The Rozuctuj variants match each called number against the six telefon columns of the
''' Teldata table and fill the PMin (seconds) and PKc (crowns) group totals, which SectiPausal reads
''' when PomerX is 500 or 600, so that call order must stay. The comma variants take field positions
''' from nCisloSloupce and nPocetSlovNaRadku, while the K and U variants split on spaces and use
''' fixed positions.
''' </summary>
Module Module1

    ''' <summary>
    ''' Per-group totals of call duration, in seconds, set from zero by every Rozuctuj variant; the
    ''' Sk, Sl, Np and Nz suffixes follow the four frmRozuctovani lists LViewSk, LViewSl, LViewNp
    ''' and LViewNz. SectiPausal weighs the flat-fee split by these when PomerX is 500.
    ''' </summary>
    Public PMinSk, PMinSl, PMinNp, PMinNz As Single
    ''' <summary>
    ''' Per-group price totals in crowns, summed from the same calls as PMinSk…PMinNz by the
    ''' Rozuctuj variants; SectiPausal weighs the flat-fee split by these when PomerX is 600.
    ''' </summary>
    Public PKcSk, PKcSl, PKcNp, PKcNz As Single
    ''' <summary>
    ''' Number of entries NactiRTBoxK has written to PoleSlov; its display loop and RozuctujK use it
    ''' as their bound. NactiRTBoxU and NactiRTBoxU2 reset it to 0 and write no entries.
    ''' </summary>
    Public PCSLP As Int32
    Public PHCK As String
    Public InstalAdr As String
    Public FilePath As String

    ''' <summary>
    ''' PoleSlov holds every field of the loaded text in reading order, so in a layout with F fields
    ''' per row the row k starts at index k·F. The comma loaders and NactiRTBoxK ReDim and fill it;
    ''' the Rozuctuj variants then read the same indices again.
    ''' </summary>
    Public PoleSlov(), PoleSlov2() As Object
    ''' <summary>
    ''' Field count of the first text line. The comma loaders set it only when the text holds a CR;
    ''' the K and U loaders add to the value already there without resetting it first.
    ''' </summary>
    Public PSnaRadku As Int32
    ''' <summary>
    ''' Per-group copies of the sorted calls, ReDimmed by the comma loaders and NactiRTBoxK and
    ''' filled from index 0 by Rozuctuj, Rozuctuj1, Rozuctuj2 and RozuctujK. Going by what those
    ''' methods store, Datum receives the call date, Cislo the called number, Cena the price, Delka
    ''' the duration and Volany the contact name or a fixed placeholder text.
    ''' </summary>
    Public PoleSlDatum(), PoleSlCislo(), PoleSlCena(), PoleSlDelka(), PoleSlVolany() As Object
    Public PoleSkDatum(), PoleSkCislo(), PoleSkCena(), PoleSkDelka(), PoleSkVolany() As Object
    Public PoleNpDatum(), PoleNpCislo(), PoleNpCena(), PoleNpDelka(), PoleNpVolany() As Object
    Public PoleNzDatum(), PoleNzCislo(), PoleNzCena(), PoleNzDelka(), PoleNzVolany() As Object
    ''' <summary>
    ''' Rounded durations from NactiRTBoxK, stored at the index where each seven-entry call starts,
    ''' so RozuctujK finds a call's value at PoleCCC(PP1 - 3) from the index PP1 of its number.
    ''' </summary>
    Public PoleCCC() As Object

    'Pole pro pouziti pri typu2
    Public TestKarneval As Boolean

    ''' <summary>
    ''' Column arrays filled by NactiRTBoxU and NactiRTBoxU2, where element i belongs to text line i
    ''' because the row index grows at each CR. PoleImpulzy is filled only by NactiRTBoxU.
    ''' </summary>
    Public PoleDruh(), PoleCislo(), PoleDatum(), PoleCas(), PoleProvoz(), PoleDelka(), PoleImpulzy(), PoleCena() As Object
    Public CisloCele As Int32
    Public CisloDesetinne As Single
    Public DatumSpusteni As Date
    Public PocetSpusteni As Int32
    Public PrvniSpusteni As Int32
    Public PS As Boolean
    'Ostatni
    Public RegistrCislo As Int32
    Public RegC1 As Int32
    Public RegC2 As Int32
    Public RegistrJmeno As String
    Public RegistrKod As Int32
    Public T20 As String
    Public T30 As String
    Public T40 As String
    Public T50 As String
    Public VerzeProgramu As String
    Public Registrovano As Boolean
    Public CelyText As String
    Public CestaPrevodu As String
    Public PodleNazvu As Boolean
    Public PodleUlice As Boolean
    Public PodleMesta As Boolean
    Public PodleIC As Boolean
    Public PodleDIC As Boolean
    Public PodleTelefonu As Boolean
    Public ZaznamCislo As Int32
    Public RegSoubor As String
    Public CestaUlozeni As String
    Public RegistrOK As Boolean
    ''' <summary>
    ''' Text copies of the call total and duration: each loader first sets them to "0", then to
    ''' formatted values, and the Rozuctuj variants replace TiskMinut with the summed duration.
    ''' </summary>
    Public TiskKc, TiskMinut As String
    Public DruhTisku As Int32
    ''' <summary>
    ''' Obdobi and ObdobiK hold the day of the month on which a billing period starts, kept as text
    ''' but compared as numbers; the comma loaders read Obdobi and the K and U loaders ObdobiK.
    ''' ObdobiTisk receives the finished period text.
    ''' </summary>
    Public Obdobi, ObdobiTisk, ObdobiK As String
    ''' <summary>
    ''' Start month of the billing period as text holding 1 to 12; the loaders set MesicTisk to its
    ''' Czech month name.
    ''' </summary>
    Public ObdobiMesic As String
    Public MesicTisk As String
    ''' <summary>
    ''' Layout of the comma-separated text: fields per row and the index, within a row, of the field
    ''' compared with the Teldata phone numbers. NactiRTBox and Rozuctuj use them unchanged,
    ''' NactiRTBox1 and Rozuctuj1 subtract 2 and 3, and NactiRTBox2 and Rozuctuj2 add 2 and 3.
    ''' </summary>
    Public nPocetSlovNaRadku As Int32
    Public nCisloSloupce As Int32
    Public NazevDPH, TextDPH As String
    Public pDPH As Single
    Public CisloDPH As Single
    'Voláni
    Public TVolani, DruhLinky, SluzbyVolani, T1T, TextTVolani As String
    Public DruhSP As Boolean
    Public PausalVolani, C1T, CisloTVolani As Single
    ''' <summary>
    ''' RozuctujK subtracts the whole minutes of calls of type Místní volání or Meziměsto from this
    ''' count to show the minutes left.
    ''' </summary>
    Public VolneMinutyK As Int32
    'Internet
    Public TInternet, SluzbyInternet, T1I, TextTInternet As String
    Public PausalInternet, C1I, CisloTInternet As Single
    'E-Ucet
    Public NazevEUcet, PopisEucet, TextEucet As String
    Public PausalEucet, CisloEucet As Single
    'Najem Účastnického Čísla
    Public NazevNajmu, PopisNajmu, TextNajem As String
    Public CenaNajmu, CisloNajem As Single
    Public VcetneUdrzby As String
    'Pevná Linka
    Public NazevPevna, PopisPevna, TextPevna As String
    Public CenaPevna, CisloPevna As Single
    'Mobil
    Public NazevMobil, PopisMobil, TextMobil As String
    Public CenaMobil, CisloMobil As Single
    'Zahraničí
    Public NazevZahranici, PopisZahranici, TextZahranici As String
    Public CenaZahranici, CisloZahranici As Single
    'Pevná linka na Mobil
    Public NazevINaDoma, PopisINaDoma, TextINaDoma As String
    Public CenaINaDoma, CisloINaDoma As Single
    'Telefonuj s přáteli
    Public NazevPratele, PopisPratele, TextPratele, DruhPratele As String
    Public CenaPratele, CisloPratele As Single
    'Infolimit
    Public NazevInfolimit, PopisInfolimit As String
    Public CenaInfolimit As Single
    Public TextInfolimit As String
    Public CisloInfolimit As Single
    'Memobox
    Public NazevMemobox, PopisMemobox, TextMemobox As String
    Public CenaMemobox, CisloMemobox As Single
    'Směrování
    Public NazevSmerovani, PopisSmerovani, TextSmerovani As String
    Public CenaSmerovani, CisloSmerovani As Single
    'Omezení
    Public NazevOmezeni, PopisOmezeni, TextOmezeni As String
    Public CenaOmezeni, CisloOmezeni As Single
    'Pomer rozúčtování
    Public NazevPomer As String
    ''' <summary>
    ''' Split mode for the flat fees in SectiPausal: a value of 100 or less is the percentage that
    ''' goes to PausalPomer, 500 splits by call seconds and 600 by call prices. Any other value
    ''' above 100 leaves PausalPomer, PausalPomer2 and PomerCislo as they were.
    ''' </summary>
    Public PomerX As Int32
    Public PomerT, UrceniPomer, PopisPomer As String
    ''' <summary>
    ''' SectiPausal gives PausalPomer the Soucet2 share of PausalCelkem and PausalPomer2 the Soucet1
    ''' share, so the two add up to PausalCelkem.
    ''' </summary>
    Public PausalPomer, PausalPomer2 As Single
    ''' <summary>
    ''' Fraction of the flat fees that PausalPomer takes, from 0 to 1 in the split modes; e.g. 0.3
    ''' for PomerX 30.
    ''' </summary>
    Public PomerCislo As Single
    Public TextPomer As String
    Public CisloPomer As Single
    Public ARPomer As Boolean
    ''' <summary>
    ''' When True, SectiPausal counts the Nz group (calls whose number is not in Teldata) on the
    ''' Soucet1 side together with Sk; when False, on the Soucet2 side together with Sl.
    ''' </summary>
    Public NenalezeneP As Boolean
    ''' <summary>
    ''' Same choice as NenalezeneP for the Np group: True puts it on the Soucet1 side, False on the
    ''' Soucet2 side.
    ''' </summary>
    Public NezpoplatneneP As Boolean
    'ADSL
    Public NazevADSL, PopisADSL As String
    Public CenaADSL As Single
    'Poplatky1
    Public NazevPoplatky1, PopisPoplatky1 As String
    Public CenaPoplatky1 As Single
    'Poplatky2
    Public NazevPoplatky2, PopisPoplatky2 As String
    Public CenaPoplatky2 As Single
    'Poplatky3
    Public NazevPoplatky3, PopisPoplatky3 As String
    Public CenaPoplatky3 As Single
    'Poplatky4
    Public NazevPoplatky4, PopisPoplatky4 As String
    Public CenaPoplatky4 As Single
    'Ostatni
    Public PausalCelkem As Single

    Public Text150 As String
    Public CisloCele1 As Int32
    Public CisloDesetinne1 As String
    Public NactiAN As Boolean

    Public KartaTextBox As Boolean 'Určuje jestli je karta ve tvaru novém
    Public KartaHvezdicka As Boolean 'Označuje novou kartu, kde je použita hvězdička pro volání na čísla, která ve formulářích nejsou.

    'Formuláře
    Public frmStart As New Uvod()
    ''' <summary>
    ''' Each form instance is created once, when the module is first used, and every method here
    ''' reads frmHlavni and writes frmVypis and frmRozuctovani through these shared instances.
    ''' </summary>
    Public frmHlavni As New Hlavni()
    Public frmOProgramu As New OProgramu()
    Public frmGlobal As New [Global]()
    Public frmNastaveni As New Nastaveni()
    Public frmVypis As New Vypis()
    Public frmSeznam As New Seznam()
    Public frmRozuctovani As New Rozuctovani()
    Public frmKarta As New Karta()
    Public frmTisk As New Tisk()
    Public frmPrevod As New Adresar()
    Public frmHledej As New Hledej()
    Public frmRegistrace As New Registrace()
    Public frmOstatni As New Ostatni()
    Public frmNapoveda As New Napoveda()

    ''' <summary>
    ''' Multiplier applied to the grand total; 1 leaves amounts unchanged. NactiRTBoxK also divides
    ''' the statement prices by it to show the sum before the multiplier.
    ''' </summary>
    Public kDPH As Single = 1

    ''' <summary>
    ''' Sums the flat fees into PausalCelkem and splits the sum into PausalPomer and PausalPomer2 by
    ''' PomerX. Modes 500 and 600 read the group totals PMin and PKc, so this must run after a
    ''' Rozuctuj variant has filled them for the current statement, as every loader does.
    ''' </summary>
    Public Sub SectiPausal()
        Dim Soucet As Boolean

        ' Soucet is always True, so comparing NenalezeneP or NezpoplatneneP with it is the same as
        ' testing them for True.
        Soucet = True


        PausalCelkem = PausalVolani + PausalInternet + PausalEucet + CenaNajmu + CenaPevna + CenaMobil + CenaZahranici + CenaINaDoma + CenaPratele + CenaInfolimit + CenaMemobox + CenaSmerovani + CenaOmezeni + CenaADSL + CenaPoplatky1 + CenaPoplatky2 + CenaPoplatky3 + CenaPoplatky4

        If PomerX > 100 Then
            ' Split by call seconds. Soucet1 and Soucet2 are Int32 here, so the Single totals are
            ' rounded to whole numbers when assigned. Example: Sl 600, Sk 300, Nz 100 and Np 0
            ' with NenalezeneP True give Soucet1 400 and Soucet2 600, so PausalCelkem 200 splits
            ' into PausalPomer 120 and PausalPomer2 80, and PomerCislo is 0.6.
            If PomerX = 500 Then
                Dim Soucet1, Soucet2 As Int32
                If NenalezeneP = Soucet Then
                    Soucet1 = PMinSk + PMinNz
                    Soucet2 = PMinSl
                Else
                    Soucet1 = PMinSk
                    Soucet2 = PMinSl + PMinNz
                End If
                If NezpoplatneneP = Soucet Then
                    Soucet1 = Soucet1 + PMinNp
                Else
                    Soucet2 = Soucet2 + PMinNp
                End If
                ' The / operator works in floating point, so when both sides are zero these lines
                ' yield NaN instead of throwing.
                PausalPomer = (PausalCelkem / (Soucet1 + Soucet2)) * Soucet2
                PausalPomer2 = (PausalCelkem / (Soucet1 + Soucet2)) * Soucet1
                PomerCislo = Soucet2 / (Soucet1 + Soucet2)
            End If
            If PomerX = 600 Then
                ' Same split weighted by crowns; these sums are Single, so no rounding happens on
                ' assignment. Prices 300 on the Soucet2 side and 100 on the Soucet1 side give
                ' PomerCislo 0.75.
                Dim Soucet1, Soucet2 As Single
                If NenalezeneP = Soucet Then
                    Soucet1 = PKcSk + PKcNz
                    Soucet2 = PKcSl
                Else
                    Soucet1 = PKcSk
                    Soucet2 = PKcSl + PKcNz
                End If
                If NezpoplatneneP = Soucet Then
                    Soucet1 = Soucet1 + PKcNp
                Else
                    Soucet2 = Soucet2 + PKcNp
                End If
                PausalPomer = (PausalCelkem / (Soucet1 + Soucet2)) * Soucet2
                PausalPomer2 = (PausalCelkem / (Soucet1 + Soucet2)) * Soucet1
                PomerCislo = Soucet2 / (Soucet1 + Soucet2)
            End If
        Else
            ' Percentage mode: PomerX 30 with PausalCelkem 200 gives PausalPomer 60, PausalPomer2
            ' 140 and PomerCislo 0.3. Negative values also land here.
            PausalPomer = PausalCelkem * PomerX / 100
            PausalPomer2 = PausalCelkem * (100 - PomerX) / 100
            PomerCislo = PomerX / 100
        End If
    End Sub

    ''' <summary>
    ''' Loads the comma-separated layout: splits txtCelyText into PoleSlov, lists each data row on
    ''' frmVypis and derives the billing period from the first data row's date. It then calls
    ''' Rozuctuj and SectiPausal and shows the amount to pay. Field positions come from
    ''' nCisloSloupce as G1 and nPocetSlovNaRadku as F1; items are appended to frmVypis.LView, which
    ''' this method does not clear.
    ''' </summary>
    Public Sub NactiRTBox()
        ' TiskKc and TiskMinut are strings, so these assignments store the text "0".
        TiskKc = 0
        TiskMinut = 0

        Dim F1, G1, P2, q, V1, N As Int32
        Dim K As String
        Dim V3, V2, svat As String
        Dim L1, L12 As String
        Dim Soucet, Soucet2, Potrebuje As Single
        Dim St, Karta As String

        Dim DelkaGT150, PPRadky As Int32
        Dim PPSlova As Int16

        Dim KonecText, KonecRadku As Int32

        PPSlova = 0


        ' Every comma and CR ends a field, so PPSlova is the field count and bounds PoleSlov and
        ' all per-group arrays. PPSlova is Int16, so a text with more than 32,767 separators
        ' throws OverflowException.
        KonecText = frmHlavni.txtCelyText.Text.Length
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If K = "," Or K = vbCr Then
                PPSlova = PPSlova + 1
            End If
        Next N
        ' PSnaRadku becomes the number of commas before the first CR plus one, e.g. "a,b,c" then
        ' CR gives 3; text without any CR leaves it unchanged.
        KonecRadku = 0
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If K = vbCr Then
                PSnaRadku = KonecRadku + 1
                Exit For
            End If
            If K = "," Then
                KonecRadku = KonecRadku + 1
            End If
        Next N

        ' ReDim to PPSlova gives PPSlova + 1 slots. The split below stores one field per
        ' separator, so indices 0 to PPSlova - 1 are filled and the last slot stays Nothing.
        ReDim PoleSlov(PPSlova)
        ReDim PoleSlDatum(PPSlova)
        ReDim PoleSlCislo(PPSlova)
        ReDim PoleSlCena(PPSlova)
        ReDim PoleSlDelka(PPSlova)
        ReDim PoleSlVolany(PPSlova)
        ReDim PoleSkDatum(PPSlova)
        ReDim PoleSkCislo(PPSlova)
        ReDim PoleSkCena(PPSlova)
        ReDim PoleSkDelka(PPSlova)
        ReDim PoleSkVolany(PPSlova)
        ReDim PoleNpDatum(PPSlova)
        ReDim PoleNpCislo(PPSlova)
        ReDim PoleNpCena(PPSlova)
        ReDim PoleNpDelka(PPSlova)
        ReDim PoleNpVolany(PPSlova)
        ReDim PoleNzDatum(PPSlova)
        ReDim PoleNzCislo(PPSlova)
        ReDim PoleNzCena(PPSlova)
        ReDim PoleNzDelka(PPSlova)
        ReDim PoleNzVolany(PPSlova)


        ' Quote characters are dropped, each comma or CR closes the current field, and every '.'
        ' becomes ','. CSng parses with the current culture, so "12.50" read as "12,50" gives 12.5
        ' where ',' is the decimal separator. Characters after the last separator are never
        ' stored. Example: "1.5","x" then CR yields the fields 1,5 and x.
        L1 = ""
        V1 = 0
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If K <> Chr(34) Then
                If K = "," Or K = vbCr Then
                    PoleSlov(V1) = L1
                    V1 = V1 + 1
                    L1 = ""
                Else
                    If K = "." Then
                        K = ","
                    End If
                    L1 = L1 + K
                End If
            End If
        Next N

        ' G1 is the index, within a row, of the called-number field and F1 the row length. N runs
        ' over F1, 2·F1 and so on, so the first row, indices 0 to F1 - 1, is not listed, and
        ' offsets down to G1 - 2 need G1 to be at least 2 to stay inside the row.
        G1 = nCisloSloupce
        F1 = nPocetSlovNaRadku

        For N = F1 To UBound(PoleSlov) - 1 Step F1
            'Ošetření proti prázdné položce bez telefonního čísla

            If PoleSlov(G1 + 5 + N) = "" Then
                PoleSlov(G1 + 5 + N) = Format(PoleSlov(G1 + 5 + N), "0,00")
            End If
            ' An empty G1 + 3 field is listed as "Nerozh.", and the replacement stays in PoleSlov.
            If PoleSlov(G1 + 3 + N) = "" Then
                PoleSlov(G1 + 3 + N) = "Nerozh."
            End If

            ' Turns commas in the date field back into dots, undoing the '.' to ',' step of the
            ' split, so "05,03,2010" becomes "05.03.2010" again for the list, for Rozuctuj and for
            ' the period parse below.
            Karta = ""
            svat = PoleSlov(G1 - 2 + N)
            DelkaGT150 = svat.Length
            For PPRadky = 0 To DelkaGT150 - 1
                St = svat.Substring(PPRadky, 1)
                If St = "," Then
                    St = "."
                End If
                Karta = Karta + St
            Next PPRadky
            PoleSlov(G1 - 2 + N) = Karta

            ' The price field G1 + 5 must convert with CSng at this point; text that is not a
            ' number makes CSng throw InvalidCastException.
            Soucet = Soucet + CSng(PoleSlov(G1 + 5 + N))
            ' Columns: date, the field before the number, the number, the duration G1 + 2, the
            ' fields G1 + 3 and G1 + 4, the price and G1 + 7. Rozuctuj reads the number, duration
            ' and price at the same offsets.
            Dim MyItem As ListViewItem = New ListViewItem
            MyItem.Text = PoleSlov(G1 - 2 + N)
            MyItem.SubItems.Add(PoleSlov(G1 - 1 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + 2 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + 3 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + 4 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + 5 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + 7 + N))

            frmVypis.LView.Items.Add(MyItem)
        Next N

        ' Soucet2 has no value yet, so the minute label and TiskMinut read "0 Minut" until
        ' Rozuctuj replaces both with the summed durations.
        frmVypis.lblKc.Text = Format(Soucet, "0.00 Kč")
        frmVypis.lblMinut.Text = Soucet2 & " Minut"
        TiskKc = Format(Soucet, "0.00 Kč")
        TiskMinut = Soucet2 & " Minut"

        'Zjistíme od kterého do kterého je nejvíc položek.

        V3 = PoleSlov(G1 - 2 + F1)
        ' The first data row's date must be in dd.mm.yyyy form with two-digit day and month:
        ' "05.03.2010" gives the day P2 = 5, the month q = 3 and the year L12 = "2010". A string
        ' shorter than ten characters makes Substring throw.
        V3 = V3.Substring(0, 2)
        P2 = V3
        V2 = PoleSlov(G1 - 2 + F1)
        V2 = V2.Substring(3, 2)
        q = V2
        L12 = PoleSlov(G1 - 2 + F1)
        L12 = L12.Substring(6, 4)


        ' Obdobi is text but is compared as a number with the day P2. The period starts in the
        ' first call's month when that day is on or after Obdobi, otherwise in the month before:
        ' Obdobi 15 with a first call on 20.03.2010 gives March, and with one on 10.03.2010 gives
        ' February.
        If Obdobi <= P2 Then
            ObdobiMesic = q
        ElseIf q = 1 Then
            ObdobiMesic = 12
            L12 = CStr(CInt(L12) - 1)
        Else
            ObdobiMesic = q - 1
        End If
        ' When the first call falls in January before the start day, the period begins in
        ' December of the previous year.
        If ObdobiMesic = 1 Then
            MesicTisk = "leden"
        End If
        ' The chain of tests gives MesicTisk the Czech name of the start month; a value outside 1
        ' to 12 leaves MesicTisk as it was.
        If ObdobiMesic = 2 Then
            MesicTisk = "únor"
        End If
        If ObdobiMesic = 3 Then
            MesicTisk = "březen"
        End If
        If ObdobiMesic = 4 Then
            MesicTisk = "duben"
        End If
        If ObdobiMesic = 5 Then
            MesicTisk = "květen"
        End If
        If ObdobiMesic = 6 Then
            MesicTisk = "červen"
        End If
        If ObdobiMesic = 7 Then
            MesicTisk = "červenec"
        End If
        If ObdobiMesic = 8 Then
            MesicTisk = "srpen"
        End If
        If ObdobiMesic = 9 Then
            MesicTisk = "září"
        End If
        If ObdobiMesic = 10 Then
            MesicTisk = "říjen"
        End If
        If ObdobiMesic = 11 Then
            MesicTisk = "listopad"
        End If
        If ObdobiMesic = 12 Then
            MesicTisk = "prosinec"
        End If

        Dim Od3, Od As Int32
        Dim Do1, Do3 As Int32
        Dim Rok, RokDo As Int32

        ' Od is the start day from Obdobi and Rok the year from the first call, already moved back
        ' one year in the January case; both are converted from text and throw
        ' InvalidCastException if it is not numeric.
        Od = Obdobi
        Od3 = ObdobiMesic
        Rok = L12

        ' The period ends the day before the start day, one month later, and start day 1 ends on
        ' the last day of the same month. For example, a start of 15.3.2010 gives "15.3.2010 až
        ' 14.4.2010", and a December start moves the end into the next year.
        If Od = 1 Then
            ' Date.DaysInMonth needs Od3 in 1 to 12 and Rok in 1 to 9999, else it throws
            ' ArgumentOutOfRangeException; a start on 1.2.2012 ends on 29.2.2012.
            Do1 = Date.DaysInMonth(Rok, Od3)
        Else
            Do1 = Od - 1
        End If
        If Od = 1 Then
            Do3 = Od3
        ElseIf Od3 = 12 Then
            Do3 = 1
        Else
            Do3 = Od3 + 1
        End If
        ' Only a December start after day 1 crosses into the next year: 1.12.2010 ends on
        ' 31.12.2010, while 10.12.2010 ends on 9.1.2011.
        If Od3 = 12 And Od <> 1 Then
            RokDo = Rok + 1
        Else
            RokDo = Rok
        End If

        ObdobiTisk = Od & "." & Od3 & "." & Rok & " až " & Do1 & "." & Do3 & "." & RokDo
        frmVypis.lblUcto.Text = ObdobiTisk

        ' Rozuctuj reads PoleSlov with the changes made above (dates with dots, filled-in empty
        ' fields) and fills the group totals that SectiPausal needs for PomerX 500 and 600, so
        ' Rozuctuj must stay before SectiPausal.
        Rozuctuj()

        SectiPausal()
        ' The grand total is the flat fees plus the listed call prices, times kDPH.
        Soucet = (PausalCelkem + Soucet) * kDPH


        ' Cuts the total to a whole or half crown by its fractional part, with Soucet2 reused for
        ' ten times that part: 123.67 gives 6.7, above 5, and so 123.50; 123.40 gives 123.00;
        ' exactly 123.50 gives 5, not above 5, and so 123.00. The result never exceeds the total.
        Potrebuje = Int(Soucet)
        Soucet2 = ((Soucet - Int(Soucet)) * 10)
        If Soucet2 > 5 Then
            Potrebuje = Potrebuje + 0.5
        Else
            Potrebuje = Potrebuje
        End If

        frmVypis.lblPlatba.Text = Format(Potrebuje, "0.00 Kč včetně DPH")

    End Sub

    ''' <summary>
    ''' Same flow as NactiRTBox for a layout with three fewer fields per row and the number two
    ''' positions earlier. The date field is trimmed before use, one list column shows the fixed
    ''' text "Neudávány", and Rozuctuj1 does the sorting with the same shifts.
    ''' </summary>
    Public Sub NactiRTBox1()
        'Používá se stejně jako první, pouze rozhazené číslo.
        'Odebráno číslo u zahraničních hovorů.

        TiskKc = 0
        TiskMinut = 0

        Dim F1, G1, P2, q, V1, N As Int32
        Dim K As String
        Dim V3, V2, svat As String
        Dim L1, L12 As String
        Dim Soucet, Soucet2, Potrebuje As Single
        Dim St, Karta As String

        Dim DelkaGT150, PPRadky As Int32
        Dim PPSlova As Int16

        Dim KonecText, KonecRadku As Int32

        PPSlova = 0


        KonecText = frmHlavni.txtCelyText.Text.Length
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If K = "," Or K = vbCr Then
                PPSlova = PPSlova + 1
            End If
        Next N
        KonecRadku = 0
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If K = vbCr Then
                PSnaRadku = KonecRadku + 1
                Exit For
            End If
            If K = "," Then
                KonecRadku = KonecRadku + 1
            End If
        Next N

        ReDim PoleSlov(PPSlova)
        ReDim PoleSlDatum(PPSlova)
        ReDim PoleSlCislo(PPSlova)
        ReDim PoleSlCena(PPSlova)
        ReDim PoleSlDelka(PPSlova)
        ReDim PoleSlVolany(PPSlova)
        ReDim PoleSkDatum(PPSlova)
        ReDim PoleSkCislo(PPSlova)
        ReDim PoleSkCena(PPSlova)
        ReDim PoleSkDelka(PPSlova)
        ReDim PoleSkVolany(PPSlova)
        ReDim PoleNpDatum(PPSlova)
        ReDim PoleNpCislo(PPSlova)
        ReDim PoleNpCena(PPSlova)
        ReDim PoleNpDelka(PPSlova)
        ReDim PoleNpVolany(PPSlova)
        ReDim PoleNzDatum(PPSlova)
        ReDim PoleNzCislo(PPSlova)
        ReDim PoleNzCena(PPSlova)
        ReDim PoleNzDelka(PPSlova)
        ReDim PoleNzVolany(PPSlova)


        L1 = ""
        V1 = 0
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If K <> Chr(34) Then
                If K = "," Or K = vbCr Then
                    PoleSlov(V1) = L1
                    V1 = V1 + 1
                    L1 = ""
                Else
                    If K = "." Then
                        K = ","
                    End If
                    L1 = L1 + K
                End If
            End If
        Next N

        ' With nCisloSloupce 5 and nPocetSlovNaRadku 12, G1 is 3 and rows are 9 fields long, so
        ' the first data row's number sits at index 12. Rozuctuj1 applies the same shifts, so both
        ' methods read the same fields.
        G1 = nCisloSloupce - 2
        F1 = nPocetSlovNaRadku - 3

        For N = F1 To UBound(PoleSlov) - 1 Step F1
            'Ošetření proti prázdné položce bez telefonního čísla

            If PoleSlov(G1 + 4 + N) = "" Then
                PoleSlov(G1 + 4 + N) = Format(PoleSlov(G1 + 4 + N), "0,00")
            End If
            ' In this layout the price is field G1 + 4 and the field that gets "Nerozh." when
            ' empty is G1 + 5.
            If PoleSlov(G1 + 5 + N) = "" Then
                PoleSlov(G1 + 5 + N) = "Nerozh."
            End If

            Karta = ""
            ' The date is field G1 - 3; Trim removes surrounding whitespace before commas turn
            ' back into dots, so the period parse and Rozuctuj1 see the date from its first
            ' character.
            svat = PoleSlov(G1 - 3 + N)
            svat = svat.Trim
            DelkaGT150 = svat.Length
            For PPRadky = 0 To DelkaGT150 - 1
                St = svat.Substring(PPRadky, 1)
                If St = "," Then
                    St = "."
                End If
                Karta = Karta + St
            Next PPRadky
            PoleSlov(G1 - 3 + N) = Karta

            Soucet = Soucet + CSng(PoleSlov(G1 + 4 + N))
            ' Columns: date, G1 - 2, the number, the duration G1 + 2, G1 + 5, the fixed
            ' "Neudávány", the price and G1 + 3, giving the same eight columns as NactiRTBox.
            Dim MyItem As ListViewItem = New ListViewItem
            MyItem.Text = PoleSlov(G1 - 3 + N)
            MyItem.SubItems.Add(PoleSlov(G1 - 2 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + 2 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + 5 + N))
            MyItem.SubItems.Add("Neudávány")
            MyItem.SubItems.Add(PoleSlov(G1 + 4 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + 3 + N))


            frmVypis.LView.Items.Add(MyItem)
        Next N

        ' As in NactiRTBox, these minute texts are provisional until Rozuctuj1 replaces them.
        frmVypis.lblKc.Text = Format(Soucet, "0.00 Kč")
        frmVypis.lblMinut.Text = Soucet2 & " Minut"
        TiskKc = Format(Soucet, "0.00 Kč")
        TiskMinut = Soucet2 & " Minut"

        'Zjistíme od kterého do kterého je nejvíc položek.

        V3 = PoleSlov(G1 - 3 + F1)
        ' Trim comes before Substring so that whitespace before the date does not shift the
        ' dd.mm.yyyy positions; the trimmed date still needs at least ten characters.
        V3 = V3.Trim
        V3 = V3.Substring(0, 2)
        P2 = V3
        V2 = PoleSlov(G1 - 3 + F1)
        V2 = V2.Trim
        V2 = V2.Substring(3, 2)
        q = V2
        L12 = PoleSlov(G1 - 3 + F1)
        L12 = L12.Trim
        L12 = L12.Substring(6, 4)


        If Obdobi <= P2 Then
            ObdobiMesic = q
        ElseIf q = 1 Then
            ObdobiMesic = 12
            L12 = CStr(CInt(L12) - 1)
        Else
            ObdobiMesic = q - 1
        End If
        If ObdobiMesic = 1 Then
            MesicTisk = "leden"
        End If
        If ObdobiMesic = 2 Then
            MesicTisk = "únor"
        End If
        If ObdobiMesic = 3 Then
            MesicTisk = "březen"
        End If
        If ObdobiMesic = 4 Then
            MesicTisk = "duben"
        End If
        If ObdobiMesic = 5 Then
            MesicTisk = "květen"
        End If
        If ObdobiMesic = 6 Then
            MesicTisk = "červen"
        End If
        If ObdobiMesic = 7 Then
            MesicTisk = "červenec"
        End If
        If ObdobiMesic = 8 Then
            MesicTisk = "srpen"
        End If
        If ObdobiMesic = 9 Then
            MesicTisk = "září"
        End If
        If ObdobiMesic = 10 Then
            MesicTisk = "říjen"
        End If
        If ObdobiMesic = 11 Then
            MesicTisk = "listopad"
        End If
        If ObdobiMesic = 12 Then
            MesicTisk = "prosinec"
        End If

        Dim Od3, Od As Int32
        Dim Do1, Do3 As Int32
        Dim Rok, RokDo As Int32

        Od = Obdobi
        Od3 = ObdobiMesic
        Rok = L12

        If Od = 1 Then
            Do1 = Date.DaysInMonth(Rok, Od3)
        Else
            Do1 = Od - 1
        End If
        If Od = 1 Then
            Do3 = Od3
        ElseIf Od3 = 12 Then
            Do3 = 1
        Else
            Do3 = Od3 + 1
        End If
        If Od3 = 12 And Od <> 1 Then
            RokDo = Rok + 1
        Else
            RokDo = Rok
        End If

        ObdobiTisk = Od & "." & Od3 & "." & Rok & " až " & Do1 & "." & Do3 & "." & RokDo
        frmVypis.lblUcto.Text = ObdobiTisk

        ' Rozuctuj1 fills the group totals and must run before SectiPausal for PomerX 500 and 600.
        Rozuctuj1()

        SectiPausal()
        Soucet = (PausalCelkem + Soucet) * kDPH


        ' Same half-crown cut as in NactiRTBox: 88.71 gives 88.50 and 88.45 gives 88.00.
        Potrebuje = Int(Soucet)
        Soucet2 = ((Soucet - Int(Soucet)) * 10)
        If Soucet2 > 5 Then
            Potrebuje = Potrebuje + 0.5
        Else
            Potrebuje = Potrebuje
        End If

        frmVypis.lblPlatba.Text = Format(Potrebuje, "0.00 Kč včetně DPH")

    End Sub

    ''' <summary>
    ''' Same flow as NactiRTBox for a layout with three more fields per row and the number two
    ''' positions later, whose dates carry a two-digit year. Rozuctuj2 does the sorting with the
    ''' same shifts.
    ''' </summary>
    Public Sub NactiRTBox2()
        'Používá se jako třetí, pouze rozhazené číslo.
        'Odebíráno číslo volajícího.

        TiskKc = 0
        TiskMinut = 0

        Dim F1, G1, P2, q, V1, N As Int32
        Dim K As String
        Dim V3, V2, svat As String
        Dim L1, L12 As String
        Dim Soucet, Soucet2, Potrebuje As Single
        Dim St, Karta As String

        Dim DelkaGT150, PPRadky As Int32
        Dim PPSlova As Int16

        Dim KonecText, KonecRadku As Int32

        PPSlova = 0


        KonecText = frmHlavni.txtCelyText.Text.Length
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If K = "," Or K = vbCr Then
                PPSlova = PPSlova + 1
            End If
        Next N
        KonecRadku = 0
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If K = vbCr Then
                PSnaRadku = KonecRadku + 1
                Exit For
            End If
            If K = "," Then
                KonecRadku = KonecRadku + 1
            End If
        Next N

        ReDim PoleSlov(PPSlova)
        ReDim PoleSlDatum(PPSlova)
        ReDim PoleSlCislo(PPSlova)
        ReDim PoleSlCena(PPSlova)
        ReDim PoleSlDelka(PPSlova)
        ReDim PoleSlVolany(PPSlova)
        ReDim PoleSkDatum(PPSlova)
        ReDim PoleSkCislo(PPSlova)
        ReDim PoleSkCena(PPSlova)
        ReDim PoleSkDelka(PPSlova)
        ReDim PoleSkVolany(PPSlova)
        ReDim PoleNpDatum(PPSlova)
        ReDim PoleNpCislo(PPSlova)
        ReDim PoleNpCena(PPSlova)
        ReDim PoleNpDelka(PPSlova)
        ReDim PoleNpVolany(PPSlova)
        ReDim PoleNzDatum(PPSlova)
        ReDim PoleNzCislo(PPSlova)
        ReDim PoleNzCena(PPSlova)
        ReDim PoleNzDelka(PPSlova)
        ReDim PoleNzVolany(PPSlova)


        L1 = ""
        V1 = 0
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If K <> Chr(34) Then
                If K = "," Or K = vbCr Then
                    PoleSlov(V1) = L1
                    V1 = V1 + 1
                    L1 = ""
                Else
                    If K = "." Then
                        K = ","
                    End If
                    L1 = L1 + K
                End If
            End If
        Next N

        ' With nCisloSloupce 5 and nPocetSlovNaRadku 12, G1 is 7 and rows are 15 fields long, so
        ' the first data row's number sits at index 22. Rozuctuj2 adds the same 2 and 3.
        G1 = nCisloSloupce + 2
        F1 = nPocetSlovNaRadku + 3

        For N = F1 To UBound(PoleSlov) - 1 Step F1
            'Ošetření proti prázdné položce bez telefonního čísla

            If PoleSlov(G1 + 6 + N) = "" Then
                PoleSlov(G1 + 6 + N) = Format(PoleSlov(G1 + 6 + N), "0,00")
            End If
            ' The price is field G1 + 6 here; the field that gets "Nerozh." when empty stays at G1
            ' + 3.
            If PoleSlov(G1 + 3 + N) = "" Then
                PoleSlov(G1 + 3 + N) = "Nerozh."
            End If

            Karta = ""
            svat = PoleSlov(G1 - 2 + N)
            DelkaGT150 = svat.Length
            For PPRadky = 0 To DelkaGT150 - 1
                St = svat.Substring(PPRadky, 1)
                If St = "," Then
                    St = "."
                End If
                Karta = Karta + St
            Next PPRadky
            PoleSlov(G1 - 2 + N) = Karta

            Soucet = Soucet + CSng(PoleSlov(G1 + 6 + N))
            ' Columns: date, G1 - 1, the number, the duration G1 + 2, G1 + 3, G1 + 4, the price G1
            ' + 6 and G1 + 8.
            Dim MyItem As ListViewItem = New ListViewItem
            MyItem.Text = PoleSlov(G1 - 2 + N)
            MyItem.SubItems.Add(PoleSlov(G1 - 1 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + 2 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + 3 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + 4 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + 6 + N))
            MyItem.SubItems.Add(PoleSlov(G1 + 8 + N))

            frmVypis.LView.Items.Add(MyItem)
        Next N

        frmVypis.lblKc.Text = Format(Soucet, "0.00 Kč")
        frmVypis.lblMinut.Text = Soucet2 & " Minut"
        TiskKc = Format(Soucet, "0.00 Kč")
        TiskMinut = Soucet2 & " Minut"

        'Zjistíme od kterého do kterého je nejvíc položek.

        V3 = PoleSlov(G1 - 2 + F1)
        V3 = V3.Substring(0, 2)
        P2 = V3
        V2 = PoleSlov(G1 - 2 + F1)
        V2 = V2.Substring(3, 2)
        q = V2
        L12 = PoleSlov(G1 - 2 + F1)
        ' Only two year digits are read, so "05.03.09" gives L12 "09", Rok 9 and RokDo 9 or 10.
        L12 = L12.Substring(6, 2)


        If Obdobi <= P2 Then
            ObdobiMesic = q
        ElseIf q = 1 Then
            ObdobiMesic = 12
            ' For "09" this gives "8", which Format with "00" prints as "08" in the period text
            ' below.
            L12 = CStr(CInt(L12) - 1)
        Else
            ObdobiMesic = q - 1
        End If
        If ObdobiMesic = 1 Then
            MesicTisk = "leden"
        End If
        If ObdobiMesic = 2 Then
            MesicTisk = "únor"
        End If
        If ObdobiMesic = 3 Then
            MesicTisk = "březen"
        End If
        If ObdobiMesic = 4 Then
            MesicTisk = "duben"
        End If
        If ObdobiMesic = 5 Then
            MesicTisk = "květen"
        End If
        If ObdobiMesic = 6 Then
            MesicTisk = "červen"
        End If
        If ObdobiMesic = 7 Then
            MesicTisk = "červenec"
        End If
        If ObdobiMesic = 8 Then
            MesicTisk = "srpen"
        End If
        If ObdobiMesic = 9 Then
            MesicTisk = "září"
        End If
        If ObdobiMesic = 10 Then
            MesicTisk = "říjen"
        End If
        If ObdobiMesic = 11 Then
            MesicTisk = "listopad"
        End If
        If ObdobiMesic = 12 Then
            MesicTisk = "prosinec"
        End If

        Dim Od3, Od As Int32
        Dim Do1, Do3 As Int32
        Dim Rok, RokDo As Int32

        Od = Obdobi
        Od3 = ObdobiMesic
        Rok = L12

        If Od = 1 Then
            ' Rok is the two-digit value, e.g. 8 for 08. For 1 to 99 the leap-year result of
            ' Date.DaysInMonth matches the year 2000 + Rok, so a period starting on 1.2.08 still
            ' ends on 29.2.08.
            Do1 = Date.DaysInMonth(Rok, Od3)
        Else
            Do1 = Od - 1
        End If
        If Od = 1 Then
            Do3 = Od3
        ElseIf Od3 = 12 Then
            Do3 = 1
        Else
            Do3 = Od3 + 1
        End If
        If Od3 = 12 And Od <> 1 Then
            RokDo = Rok + 1
        Else
            RokDo = Rok
        End If

        ' The "00" format restores the leading zero that is lost when a two-digit year such as
        ' "09" is converted to Int32, giving "…09".
        ObdobiTisk = Od & "." & Od3 & "." & Format(Rok, "00") & " až " & Do1 & "." & Do3 & "." & Format(RokDo, "00")
        frmVypis.lblUcto.Text = ObdobiTisk

        ' Rozuctuj2 reads PoleSlov at the shifted offsets and fills the group totals, so it must
        ' run before SectiPausal.
        Rozuctuj2()

        SectiPausal()
        Soucet = (PausalCelkem + Soucet) * kDPH


        ' Same half-crown cut as in NactiRTBox.
        Potrebuje = Int(Soucet)
        Soucet2 = ((Soucet - Int(Soucet)) * 10)
        If Soucet2 > 5 Then
            Potrebuje = Potrebuje + 0.5
        Else
            Potrebuje = Potrebuje
        End If

        frmVypis.lblPlatba.Text = Format(Potrebuje, "0.00 Kč včetně DPH")

    End Sub

    ''' <summary>
    ''' Loads a space-separated layout in which each call becomes seven PoleSlov entries: six
    ''' number-like tokens and a type derived from the rest of the line. It lists each call with a
    ''' duration rounded by the rules below, keeps the rounded values in PoleCCC and derives the
    ''' period from ObdobiK. Then it calls RozuctujK and SectiPausal. The listed sum is divided by
    ''' kDPH for the figure before the multiplier.
    ''' </summary>
    Public Sub NactiRTBoxK()
        'Odebíráno číslo a desetinná část.

        TiskKc = 0
        TiskMinut = 0
        ' PCSLP counts the entries written to PoleSlov and bounds both the display loop and
        ' RozuctujK; PHCK is a string, so it becomes "0".
        PCSLP = 0
        PHCK = 0

        Dim F1, G1, P2, q, V1, N, O As Int32
        Dim K As String
        Dim V3, V2, svat, L12 As String
        Dim Soucet, Soucet2, Potrebuje, trojcislo1 As Single
        Dim St, Karta As String

        Dim DelkaGT150, PPRadky As Int32
        Dim PPSlova As Int16

        Dim J, C As String
        Dim R As Int32
        R = 0
        Dim KonecText As Int32
        PPSlova = 0

        ' PPSlova counts spaces only, and the arrays below get PPSlova + 2 slots.
        KonecText = frmHlavni.txtCelyText.Text.Length
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If K = " " Then
                PPSlova = PPSlova + 1
            End If
        Next N
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            ' R counts non-numeric characters in a row; digits, ':' (code 58), '.' and ',' reset
            ' it. And binds tighter than Or, so the test reads as (47 < code < 59) Or '.' Or ','.
            If Asc(K) < 59 And Asc(K) > 47 Or Asc(K) = 46 Or Asc(K) = 44 Then
                R = 0
            Else
                R = R + 1
            End If


            ' A space is non-numeric and so raises R, so R is never 0 on a space; PSnaRadku
            ' therefore grows once at the first non-numeric character after each numeric run, and
            ' the scan stops at the second non-numeric character in a row. PSnaRadku is not reset
            ' first.
            If K = " " And R = 0 Or R = 1 Then
                PSnaRadku = PSnaRadku + 1
            End If
            If R > 1 Then
                Exit For
            End If
        Next N


        ReDim PoleSlov(PPSlova + 1)
        ReDim PoleSlDatum(PPSlova + 1)
        ReDim PoleSlCislo(PPSlova + 1)
        ReDim PoleSlCena(PPSlova + 1)
        ReDim PoleSlDelka(PPSlova + 1)
        ReDim PoleSlVolany(PPSlova + 1)
        ReDim PoleSkDatum(PPSlova + 1)
        ReDim PoleSkCislo(PPSlova + 1)
        ReDim PoleSkCena(PPSlova + 1)
        ReDim PoleSkDelka(PPSlova + 1)
        ReDim PoleSkVolany(PPSlova + 1)
        ReDim PoleNpDatum(PPSlova + 1)
        ReDim PoleNpCislo(PPSlova + 1)
        ReDim PoleNpCena(PPSlova + 1)
        ReDim PoleNpDelka(PPSlova + 1)
        ReDim PoleNpVolany(PPSlova + 1)
        ReDim PoleNzDatum(PPSlova + 1)
        ReDim PoleNzCislo(PPSlova + 1)
        ReDim PoleNzCena(PPSlova + 1)
        ReDim PoleNzDelka(PPSlova + 1)
        ReDim PoleNzVolany(PPSlova + 1)
        ReDim PoleCCC(PPSlova + 1)


        ' Per line, runs of digits, ':', '.' and ',' ended by a space become PoleSlov entries and
        ' other characters are dropped; O counts the runs. From the sixth run on (O = 6), every
        ' further character goes into C and K is set to "<" so it is not read as a digit. At CR, C
        ' decides the type entry, so a line normally adds seven entries. V1 starts at 0 as an
        ' Int32 local.
        J = ""
        C = ""
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            ' InStr returns 0 when the keyword is missing, which If reads as False. Each keyword
            ' found adds its own type entry, so a text holding two of them adds two entries and
            ' shifts every later call by one.
            If K = vbCr Then
                If InStr(1, C, "Karneval") Or InStr(1, C, "Místní") Or InStr(1, C, "810") Or InStr(1, C, "800") Or InStr(1, C, "Meziměstské") Then
                    If InStr(1, C, "Karneval") Then
                        PoleSlov(V1) = "Karneval"
                        V1 = V1 + 1
                        PCSLP = PCSLP + 1
                    End If
                    If InStr(1, C, "Místní") Then
                        PoleSlov(V1) = "Místní volání"
                        V1 = V1 + 1
                        PCSLP = PCSLP + 1
                    End If
                    If InStr(1, C, "810") Then
                        PoleSlov(V1) = "Infolinky"
                        V1 = V1 + 1
                        PCSLP = PCSLP + 1
                    End If
                    If InStr(1, C, "800") Then
                        PoleSlov(V1) = "Linky zdarma"
                        V1 = V1 + 1
                        PCSLP = PCSLP + 1
                    End If
                    If InStr(1, C, "Meziměstské") Then
                        PoleSlov(V1) = "Meziměsto"
                        V1 = V1 + 1
                        PCSLP = PCSLP + 1
                    End If
                Else
                    ' A CR with no text after the sixth run, such as a blank line, ends the whole
                    ' parse, so the text must start with call lines; any other text adds the type
                    ' "Ostatní".
                    If C = "" Then
                        Exit For
                    End If
                    PoleSlov(V1) = "Ostatní"
                    V1 = V1 + 1
                    PCSLP = PCSLP + 1
                End If
                C = ""
                O = 0
            End If
            ' This check comes after the CR step, which resets O to 0, so the CR itself is never
            ' added to C.
            If O = 6 Then
                C = C + K
                K = "<"
            End If
            ' Code 32 lets a space into this block, where it ends the current run; an empty J, as
            ' after two spaces in a row, adds nothing. A CR never reaches the inner test, so only
            ' a space ends a run.
            If Asc(K) < 59 And Asc(K) > 47 Or Asc(K) = 46 Or Asc(K) = 44 Or Asc(K) = 32 Then
                If K = " " Or K = vbCr Then
                    If J <> "" Then
                        PoleSlov(V1) = J
                        V1 = V1 + 1
                        PCSLP = PCSLP + 1
                        J = ""
                        O = O + 1
                    End If
                Else
                    J = J + K
                End If
            End If

        Next N

        ' Each call is seven entries: 0 the date, 1 and 2 further tokens, 3 the called number, 4
        ' the duration, 5 the price and 6 the type. G1 = 5 addresses them as G1 - 5 to G1 + 1, and
        ' F1 = 7 steps from one call to the next.
        G1 = 5
        F1 = 7


        ' Unlike the comma layout, the first call starts at index 0; no header row is skipped.
        For N = 0 To PCSLP - 1 Step F1
            Dim Volany, DatumVypsat, DelsiHodnota, trojcislo, trojcislo2, trojcislo3 As String
            Dim Delka2 As Date
            Dim S2, N1, O1 As Int32
            Dim GG As Date

            ' The price entry gets ',' in place of '.' so that CSng reads "12.50" as 12.5 under a
            ' culture with ',' as the decimal separator.
            Karta = ""
            svat = PoleSlov(5 + N)
            DelkaGT150 = svat.Length
            For PPRadky = 0 To DelkaGT150 - 1
                St = svat.Substring(PPRadky, 1)
                If St = "." Then
                    St = ","
                End If
                Karta = Karta + St
            Next PPRadky
            PoleSlov(5 + N) = Karta
            Soucet = Soucet + CSng(PoleSlov(5 + N))
            ' trojcislo1 is the running sum divided by kDPH; after the loop it holds the whole sum
            ' before the multiplier, e.g. a sum of 120 with kDPH 1.2 gives 100.
            trojcislo1 = Soucet / kDPH

            Volany = PoleSlov(3 + N)
            ' The duration entry converts to a Date, e.g. "0:02:35" gives hour 0, minute 2 and
            ' second 35. The parts are kept as strings, then compared and added as numbers below.
            Delka2 = PoleSlov(G1 - 1 + N)
            S2 = Delka2.Second
            trojcislo3 = S2.ToString
            N1 = Delka2.Minute
            trojcislo2 = N1.ToString
            O1 = Delka2.Hour
            trojcislo = O1.ToString

            ' The first three characters of the called number choose the rounding rule: the listed
            ' prefixes are labelled "Mobil" and all others "Pevná linka". A number shorter than
            ' three characters makes Substring throw.
            DelsiHodnota = Volany.Substring(0, 3)
            If DelsiHodnota = "608" Or DelsiHodnota = "775" Or DelsiHodnota = "776" Or DelsiHodnota = "777" Or DelsiHodnota = "601" Or DelsiHodnota = "602" Or DelsiHodnota = "606" Or DelsiHodnota = "607" Or DelsiHodnota = "720" Or DelsiHodnota = "721" Or DelsiHodnota = "722" Or DelsiHodnota = "723" Or DelsiHodnota = "724" Or DelsiHodnota = "725" Or DelsiHodnota = "726" Or DelsiHodnota = "727" Or DelsiHodnota = "728" Or DelsiHodnota = "729" Or DelsiHodnota = "603" Or DelsiHodnota = "604" Or DelsiHodnota = "605" Or DelsiHodnota = "730" Or DelsiHodnota = "731" Or DelsiHodnota = "732" Or DelsiHodnota = "733" Or DelsiHodnota = "734" Or DelsiHodnota = "735" Or DelsiHodnota = "736" Or DelsiHodnota = "737" Or DelsiHodnota = "738" Or DelsiHodnota = "739" Then
                DatumVypsat = "Mobil"
                ' Mobil rounding: up to 1:00 becomes 1:00; above that, seconds up to 30 become 30
                ' and seconds above 30 carry to the next full minute, so 2:10 gives 2:30 and 2:45
                ' gives 3:00.
                If Delka2 <= "0:01:00" Then
                    Delka2 = "0:01:00"
                Else
                    If trojcislo3 <= 30 Then
                        trojcislo3 = 30
                    End If
                    If trojcislo3 > 30 Then
                        trojcislo3 = "00"
                        trojcislo2 = trojcislo2 + 1
                    End If
                    ' The duration is rebuilt from its parts, so minute 60 carries into the hour.
                    ' Only the duration changes; the price summed above is taken from the
                    ' statement as it stands.
                    Delka2 = Date.MinValue.AddHours(trojcislo).AddMinutes(trojcislo2).AddSeconds(trojcislo3)
                End If
            Else
                DatumVypsat = "Pevná linka"
                ' Pevná linka rounding: up to 2:00 becomes 2:00; above that, any seconds carry to
                ' the next full minute, so 2:01 gives 3:00 while 3:00 stays 3:00.
                If Delka2 <= "0:02:00" Then
                    Delka2 = "0:02:00"
                Else
                    If trojcislo3 >= 1 Then
                        trojcislo3 = "00"
                        trojcislo2 = trojcislo2 + 1
                    End If
                    Delka2 = Date.MinValue.AddHours(trojcislo).AddMinutes(trojcislo2).AddSeconds(trojcislo3)
                End If
            End If

            ' The rounded duration is stored at the call's start index N, where RozuctujK reads it
            ' back as PoleCCC(PP1 - 3).
            PoleCCC(N) = Delka2

            GG = PoleCCC(N)

            ' Columns: date, entry 1, the called number, the rounded duration, the type, Mobil or
            ' Pevná linka, the price and the statement's own duration.
            Dim MyItem As ListViewItem = New ListViewItem
            MyItem.Text = PoleSlov(G1 - 5 + N)
            MyItem.SubItems.Add(PoleSlov(G1 - 4 + N))
            MyItem.SubItems.Add(PoleSlov(G1 - 2 + N))
            MyItem.SubItems.Add(GG)
            MyItem.SubItems.Add(PoleSlov(G1 + 1 + N))
            MyItem.SubItems.Add(DatumVypsat)
            MyItem.SubItems.Add(PoleSlov(G1 + N))
            MyItem.SubItems.Add(PoleSlov(G1 - 1 + N))

            frmVypis.LView.Items.Add(MyItem)
        Next N

        ' lblKc shows the sum before and after the kDPH multiplier; TiskKc keeps only the figure
        ' before it.
        frmVypis.lblKc.Text = Format(trojcislo1, "0.00 Kč") + " / " + Format(trojcislo1 * kDPH, "0.00 Kč") + " s DPH"
        frmVypis.lblMinut.Text = Soucet2 & " Minut"
        TiskKc = Format(trojcislo1, "0.00 Kč")
        TiskMinut = Soucet2 & " Minut"

        'Zjistíme od kterého do kterého je nejvíc položek.

        V3 = PoleSlov(G1 - 5)
        ' The period comes from entry 0, the first call's date in dd.mm.yyyy form, with ObdobiK as
        ' the start day; the month choice below works as in NactiRTBox.
        V3 = V3.Substring(0, 2)
        P2 = V3
        V2 = PoleSlov(G1 - 5)
        V2 = V2.Substring(3, 2)
        q = V2
        L12 = PoleSlov(G1 - 5)
        L12 = L12.Substring(6, 4)


        ' ObdobiK 20 with a first call on 05.01.2011 gives December, and the year becomes 2010.
        If ObdobiK <= P2 Then
            ObdobiMesic = q
        ElseIf q = 1 Then
            ObdobiMesic = 12
            L12 = CStr(CInt(L12) - 1)
        Else
            ObdobiMesic = q - 1
        End If
        If ObdobiMesic = 1 Then
            MesicTisk = "leden"
        End If
        If ObdobiMesic = 2 Then
            MesicTisk = "únor"
        End If
        If ObdobiMesic = 3 Then
            MesicTisk = "březen"
        End If
        If ObdobiMesic = 4 Then
            MesicTisk = "duben"
        End If
        If ObdobiMesic = 5 Then
            MesicTisk = "květen"
        End If
        If ObdobiMesic = 6 Then
            MesicTisk = "červen"
        End If
        If ObdobiMesic = 7 Then
            MesicTisk = "červenec"
        End If
        If ObdobiMesic = 8 Then
            MesicTisk = "srpen"
        End If
        If ObdobiMesic = 9 Then
            MesicTisk = "září"
        End If
        If ObdobiMesic = 10 Then
            MesicTisk = "říjen"
        End If
        If ObdobiMesic = 11 Then
            MesicTisk = "listopad"
        End If
        If ObdobiMesic = 12 Then
            MesicTisk = "prosinec"
        End If

        Dim Od3, Od As Int32
        Dim Do1, Do3 As Int32
        Dim Rok, RokDo As Int32

        Od = ObdobiK
        Od3 = ObdobiMesic
        Rok = L12

        If Od = 1 Then
            Do1 = Date.DaysInMonth(Rok, Od3)
        Else
            Do1 = Od - 1
        End If
        If Od = 1 Then
            Do3 = Od3
        ElseIf Od3 = 12 Then
            Do3 = 1
        Else
            Do3 = Od3 + 1
        End If
        If Od3 = 12 And Od <> 1 Then
            RokDo = Rok + 1
        Else
            RokDo = Rok
        End If

        ObdobiTisk = Od & "." & Od3 & "." & Rok & " až " & Do1 & "." & Do3 & "." & RokDo
        frmVypis.lblUcto.Text = ObdobiTisk

        ' RozuctujK reads PoleSlov, PoleCCC and PCSLP as set above and fills the group totals
        ' SectiPausal may need, so it must run first.
        RozuctujK()

        SectiPausal()
        ' The flat fees are added to the figure before the multiplier, and the sum is then
        ' multiplied by kDPH; the half-crown cut below works as in NactiRTBox.
        trojcislo1 = ((PausalCelkem + trojcislo1) * kDPH)


        Potrebuje = Int(trojcislo1)
        Soucet2 = ((trojcislo1 - Int(trojcislo1)) * 10)
        If Soucet2 > 5 Then
            Potrebuje = Potrebuje + 0.5
        Else
            Potrebuje = Potrebuje
        End If

        frmVypis.lblPlatba.Text = Format(Potrebuje, "0.00 Kč včetně DPH")

    End Sub

    ''' <summary>
    ''' Loads a space-separated layout into the PoleDruh to PoleCena column arrays, one row per CR,
    ''' with eight fields per line: a type text, the number, date, a second text field, time,
    ''' duration, impulses and price. It lists the calls with a rounded duration beside the
    ''' statement's one and derives the period from the first row's date and ObdobiK. Then it calls
    ''' RozuctujU and SectiPausal.
    ''' </summary>
    Public Sub NactiRTBoxU()
        ' XYX is always True, so NS = XYX and BS = XYX just test NS and BS for True.
        Dim XYX As Boolean = True

        TiskKc = 0
        TiskMinut = 0
        PCSLP = 0
        PHCK = 0

        Dim P2, q, V1, N, O, B, I As Int32
        Dim K As String
        Dim V3, V2, L12, Vyse As String
        Dim Soucet, Soucet2, Potrebuje, trojcislo1 As Single
        Dim S, Karta As String

        Dim PPSlova, PPRadky As Int16

        Dim JJ8 As String

        Dim C As String
        Dim R As Int32
        R = 0
        Dim KonecText As Int32
        Dim NS, BS As Boolean
        PPSlova = 0

        KonecText = frmHlavni.txtCelyText.Text.Length

        ' PPSlova counts spaces and CRs and PPRadky counts CRs only; the display loop runs over
        ' PPRadky rows, so a last line with no closing CR is not listed. Both are Int16.
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If K = " " Or K = vbCr Then
                PPSlova = PPSlova + 1
                If K = vbCr Then
                    PPRadky = PPRadky + 1
                End If
            End If
        Next N

        ' PSnaRadku grows by the spaces of the first line plus one for its CR, starting from the
        ' value it already had.
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If K = " " Then
                PSnaRadku = PSnaRadku + 1
            End If
            If K = vbCr Then
                PSnaRadku = PSnaRadku + 1
                Exit For
            End If
        Next N



        ReDim PoleDruh(PPSlova + 1)
        ReDim PoleCislo(PPSlova + 1)
        ReDim PoleDatum(PPSlova + 1)
        ReDim PoleCas(PPSlova + 1)
        ReDim PoleProvoz(PPSlova + 1)
        ReDim PoleDelka(PPSlova + 1)
        ReDim PoleImpulzy(PPSlova + 1)
        ReDim PoleCena(PPSlova + 1)

        ' A character is numeric when it is a digit, ':', '.' or ','. JJ8 collects every character
        ' except spaces and CRs, so a text field of several words is stored without its spaces,
        ' e.g. "Místní volání" as "Místnívolání". NS is set at each separator, BS marks that the
        ' current token holds a numeric character, and O counts the fields of the line.
        JJ8 = ""
        C = ""
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If Asc(K) < 59 And Asc(K) > 47 Or Asc(K) = 46 Or Asc(K) = 44 Then
                ' A numeric character right after a separator that followed text closes that text:
                ' at O = 0 it becomes PoleDruh and at O = 3 PoleProvoz. A stored numeric token
                ' clears NS, so consecutive numbers such as number and date do not trigger this.
                If NS = XYX Then
                    If O = 0 Then
                        PoleDruh(V1) = JJ8
                    End If
                    If O = 3 Then
                        PoleProvoz(V1) = JJ8
                    End If
                    O = O + 1
                    JJ8 = ""
                    NS = False
                End If
                BS = True
            End If
            ' A space or CR closes a token that holds a numeric character and stores it by
            ' position: 1 number, 2 date, 4 time, 5 duration, 6 impulses, 7 price. A separator
            ' after pure text only sets NS, so the text keeps growing until a numeric character
            ' follows.
            If K = " " Or K = vbCr Then
                NS = True
                If BS = XYX Then
                    If O = 1 Then
                        PoleCislo(V1) = JJ8
                    End If
                    If O = 2 Then
                        PoleDatum(V1) = JJ8
                    End If
                    If O = 4 Then
                        PoleCas(V1) = JJ8
                    End If
                    If O = 5 Then
                        PoleDelka(V1) = JJ8
                    End If
                    If O = 6 Then
                        PoleImpulzy(V1) = JJ8
                    End If
                    If O = 7 Then
                        PoleCena(V1) = JJ8
                    End If
                    O = O + 1
                    JJ8 = ""
                    NS = False
                    BS = False
                End If
            Else
                JJ8 = JJ8 + K
            End If

            ' Each CR starts the next row. Any LF after it is not a separator, so it becomes the
            ' first character of the next row's type text.
            If K = vbCr Then
                V1 = V1 + 1
                O = 0
            End If
        Next N

        ' Row N reads index N of every column; PoleCena and PoleCislo must hold text for each row,
        ' because Length and Substring are called on them.
        For N = 0 To PPRadky - 1
            Dim Volany, DatumVypsat, DelsiHodnota, trojcislo, trojcislo2, trojcislo3 As String
            Dim Delka2 As Date
            Dim S2, N1, O1 As Int32

            ' ',' replaces '.' in the price so that CSng reads it under a culture with ','
            ' decimals, and PoleCena keeps the converted text for RozuctujU.
            Karta = ""
            Vyse = PoleCena(0 + N)
            I = Vyse.Length
            For B = 0 To I - 1
                S = Vyse.Substring(B, 1)
                If S = "." Then
                    S = ","
                End If
                Karta = Karta + S

            Next B
            PoleCena(0 + N) = Karta
            Soucet = Soucet + CSng(PoleCena(0 + N))

            ' Here trojcislo1 is the plain running sum, with no division by kDPH as in
            ' NactiRTBoxK.
            trojcislo1 = Soucet

            Volany = PoleCislo(0 + N)
            Delka2 = PoleDelka(0 + N)
            S2 = Delka2.Second
            trojcislo3 = S2.ToString
            N1 = Delka2.Minute
            trojcislo2 = N1.ToString
            O1 = Delka2.Hour
            trojcislo = O1.ToString

            ' Prefix test and rounding work as in NactiRTBoxK; the rounded Delka2 is only shown in
            ' the last column and not stored, so RozuctujU works with the statement's own
            ' duration.
            DelsiHodnota = Volany.Substring(0, 3)
            If DelsiHodnota = "608" Or DelsiHodnota = "775" Or DelsiHodnota = "776" Or DelsiHodnota = "777" Or DelsiHodnota = "601" Or DelsiHodnota = "602" Or DelsiHodnota = "606" Or DelsiHodnota = "607" Or DelsiHodnota = "720" Or DelsiHodnota = "721" Or DelsiHodnota = "722" Or DelsiHodnota = "723" Or DelsiHodnota = "724" Or DelsiHodnota = "725" Or DelsiHodnota = "726" Or DelsiHodnota = "727" Or DelsiHodnota = "728" Or DelsiHodnota = "729" Or DelsiHodnota = "603" Or DelsiHodnota = "604" Or DelsiHodnota = "605" Or DelsiHodnota = "730" Or DelsiHodnota = "731" Or DelsiHodnota = "732" Or DelsiHodnota = "733" Or DelsiHodnota = "734" Or DelsiHodnota = "735" Or DelsiHodnota = "736" Or DelsiHodnota = "737" Or DelsiHodnota = "738" Or DelsiHodnota = "739" Then
                DatumVypsat = "Mobil"
                If Delka2 <= "0:01:00" Then
                    Delka2 = "0:01:00"
                Else
                    If trojcislo3 <= 30 Then
                        trojcislo3 = 30
                    End If
                    If trojcislo3 > 30 Then
                        trojcislo3 = "00"
                        trojcislo2 = trojcislo2 + 1
                    End If
                    Delka2 = Date.MinValue.AddHours(trojcislo).AddMinutes(trojcislo2).AddSeconds(trojcislo3)
                End If
            Else
                DatumVypsat = "Pevná linka"
                If Delka2 <= "0:02:00" Then
                    Delka2 = "0:02:00"
                Else
                    If trojcislo3 >= 1 Then
                        trojcislo3 = "00"
                        trojcislo2 = trojcislo2 + 1
                    End If
                    Delka2 = Date.MinValue.AddHours(trojcislo).AddMinutes(trojcislo2).AddSeconds(trojcislo3)
                End If
            End If

            ' Columns: date, time, the number, the statement's duration, the second text field,
            ' impulses, price and the rounded duration.
            Dim MyItem As ListViewItem = New ListViewItem
            MyItem.Text = PoleDatum(0 + N)
            MyItem.SubItems.Add(PoleCas(0 + N))
            MyItem.SubItems.Add(PoleCislo(0 + N))
            MyItem.SubItems.Add(PoleDelka(0 + N))
            MyItem.SubItems.Add(PoleProvoz(0 + N))
            MyItem.SubItems.Add(PoleImpulzy(0 + N))
            MyItem.SubItems.Add(PoleCena(0 + N))
            MyItem.SubItems.Add(Delka2)

            frmVypis.LView.Items.Add(MyItem)
        Next N

        ' lblKc shows the sum and the sum times kDPH; TiskKc keeps the sum alone.
        frmVypis.lblKc.Text = Format(trojcislo1, "0.00 Kč") + " / " + Format(trojcislo1 * kDPH, "0.00 Kč") + " s DPH"
        frmVypis.lblMinut.Text = Soucet2 & " Minut"
        TiskKc = Format(trojcislo1, "0.00 Kč")
        TiskMinut = Soucet2 & " Minut"

        'Zjistíme od kterého do kterého je nejvíc položek.

        V3 = PoleDatum(0)
        ' PoleDatum(0), the first row's date, must be in dd.mm.yyyy form with at least ten
        ' characters.
        V3 = V3.Substring(0, 2)
        P2 = V3
        V2 = PoleDatum(0)
        V2 = V2.Substring(3, 2)
        q = V2
        L12 = PoleDatum(0)
        L12 = L12.Substring(6, 4)


        If ObdobiK <= P2 Then
            ObdobiMesic = q
        ElseIf q = 1 Then
            ObdobiMesic = 12
            L12 = CStr(CInt(L12) - 1)
        Else
            ObdobiMesic = q - 1
        End If
        If ObdobiMesic = 1 Then
            MesicTisk = "leden"
        End If
        If ObdobiMesic = 2 Then
            MesicTisk = "únor"
        End If
        If ObdobiMesic = 3 Then
            MesicTisk = "březen"
        End If
        If ObdobiMesic = 4 Then
            MesicTisk = "duben"
        End If
        If ObdobiMesic = 5 Then
            MesicTisk = "květen"
        End If
        If ObdobiMesic = 6 Then
            MesicTisk = "červen"
        End If
        If ObdobiMesic = 7 Then
            MesicTisk = "červenec"
        End If
        If ObdobiMesic = 8 Then
            MesicTisk = "srpen"
        End If
        If ObdobiMesic = 9 Then
            MesicTisk = "září"
        End If
        If ObdobiMesic = 10 Then
            MesicTisk = "říjen"
        End If
        If ObdobiMesic = 11 Then
            MesicTisk = "listopad"
        End If
        If ObdobiMesic = 12 Then
            MesicTisk = "prosinec"
        End If

        Dim Od3, Od As Int32
        Dim Do1, Do3 As Int32
        Dim Rok, RokDo As Int32

        Od = ObdobiK
        Od3 = ObdobiMesic
        Rok = L12

        If Od = 1 Then
            Do1 = Date.DaysInMonth(Rok, Od3)
        Else
            Do1 = Od - 1
        End If
        If Od = 1 Then
            Do3 = Od3
        ElseIf Od3 = 12 Then
            Do3 = 1
        Else
            Do3 = Od3 + 1
        End If
        If Od3 = 12 And Od <> 1 Then
            RokDo = Rok + 1
        Else
            RokDo = Rok
        End If

        ObdobiTisk = Od & "." & Od3 & "." & Rok & " až " & Do1 & "." & Do3 & "." & RokDo
        frmVypis.lblUcto.Text = ObdobiTisk

        ' RozuctujU reads PoleCena after the '.' to ',' change above, so its CSng calls get the
        ' converted prices.
        RozuctujU()

        SectiPausal()
        ' The flat fees join the sum before the kDPH multiplier, as in NactiRTBoxK.
        trojcislo1 = ((PausalCelkem + trojcislo1) * kDPH)


        Potrebuje = Int(trojcislo1)
        Soucet2 = ((trojcislo1 - Int(trojcislo1)) * 10)
        If Soucet2 > 5 Then
            Potrebuje = Potrebuje + 0.5
        Else
            Potrebuje = Potrebuje
        End If

        frmVypis.lblPlatba.Text = Format(Potrebuje, "0.00 Kč včetně DPH")

    End Sub

    ''' <summary>
    ''' Variant of NactiRTBoxU for a layout without an impulses field: position 6 holds the price,
    ''' the number is cut to its last nine characters, and a three-character token at the number
    ''' position is skipped. Rows show the fixed text "Nezobrazeno" in the impulses column, and
    ''' RozuctujU does the sorting.
    ''' </summary>
    Public Sub NactiRTBoxU2()
        Dim XYX As Boolean = True

        TiskKc = 0
        TiskMinut = 0
        PCSLP = 0
        PHCK = 0

        Dim XX As Integer
        Dim xxxx2 As String

        Dim P2, q, V1, N, O, B, I As Int32
        Dim K As String
        Dim V3, V2, L12, Vyse As String
        Dim Soucet, Soucet2, Potrebuje, trojcislo1 As Single
        Dim S, Karta As String

        Dim PPSlova, PPRadky As Int16

        Dim JJ8 As String

        Dim C As String
        Dim R As Int32
        R = 0
        Dim KonecText As Int32
        Dim NS, BS As Boolean
        PPSlova = 0

        KonecText = frmHlavni.txtCelyText.Text.Length

        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If K = " " Or K = vbCr Then
                PPSlova = PPSlova + 1
                If K = vbCr Then
                    PPRadky = PPRadky + 1
                End If
            End If
        Next N

        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If K = " " Then
                PSnaRadku = PSnaRadku + 1
            End If
            If K = vbCr Then
                PSnaRadku = PSnaRadku + 1
                Exit For
            End If
        Next N

        ReDim PoleDruh(PPSlova + 1)
        ReDim PoleCislo(PPSlova + 1)
        ReDim PoleDatum(PPSlova + 1)
        ReDim PoleCas(PPSlova + 1)
        ReDim PoleProvoz(PPSlova + 1)
        ReDim PoleDelka(PPSlova + 1)
        ReDim PoleImpulzy(PPSlova + 1)
        ReDim PoleCena(PPSlova + 1)

        JJ8 = ""
        C = ""
        For N = 0 To KonecText - 1
            K = frmHlavni.txtCelyText.Text.Substring(N, 1)
            If Asc(K) < 59 And Asc(K) > 47 Or Asc(K) = 46 Or Asc(K) = 44 Then
                If NS = XYX Then
                    If O = 0 Then
                        PoleDruh(V1) = JJ8
                    End If
                    If O = 3 Then
                        PoleProvoz(V1) = JJ8
                    End If
                    O = O + 1
                    JJ8 = ""
                    NS = False
                End If
                BS = True
            End If
            If K = " " Or K = vbCr Then
                NS = True
                If BS = XYX Then
                    ' A three-character numeric token at O = 1 lowers O to 0, none of the stores
                    ' below match, and O returns to 1, so the token is dropped and the next token
                    ' is still taken as the number.
                    If JJ8.Length = 3 Then
                        O = O - 1
                    ElseIf O = 1 Then
                        ' Keeps the last nine characters, so "00123456789" becomes "123456789". A
                        ' number shorter than nine characters is kept whole.
                        XX = JJ8.Length
                        xxxx2 = JJ8.Remove(0, Math.Max(XX - 9, 0))
                        PoleCislo(V1) = xxxx2
                    End If
                    If O = 2 Then
                        PoleDatum(V1) = JJ8
                    End If
                    If O = 4 Then
                        PoleCas(V1) = JJ8
                    End If
                    If O = 5 Then
                        PoleDelka(V1) = JJ8
                    End If
                    ' Position 6 is the price in this layout, so PoleImpulzy is left unfilled.
                    If O = 6 Then
                        PoleCena(V1) = JJ8
                    End If
                    O = O + 1
                    JJ8 = ""
                    NS = False
                    BS = False
                End If
            Else
                JJ8 = JJ8 + K
            End If

            If K = vbCr Then
                V1 = V1 + 1
                O = 0
            End If
        Next N

        ' Display works as in NactiRTBoxU: the price gets ',' for '.', is summed into trojcislo1,
        ' and the duration is rounded by the same prefix rules.
        For N = 0 To PPRadky - 1
            Dim Volany, DatumVypsat, DelsiHodnota, trojcislo, trojcislo2, trojcislo3 As String
            Dim Delka2 As Date
            Dim S2, N1, O1 As Int32

            Karta = ""
            Vyse = PoleCena(0 + N)
            I = Vyse.Length
            For B = 0 To I - 1
                S = Vyse.Substring(B, 1)
                If S = "." Then
                    S = ","
                End If
                Karta = Karta + S

            Next B
            PoleCena(0 + N) = Karta
            Soucet = Soucet + CSng(PoleCena(0 + N))

            trojcislo1 = Soucet

            Volany = PoleCislo(0 + N)
            Delka2 = PoleDelka(0 + N)
            S2 = Delka2.Second
            trojcislo3 = S2.ToString
            N1 = Delka2.Minute
            trojcislo2 = N1.ToString
            O1 = Delka2.Hour
            trojcislo = O1.ToString

            DelsiHodnota = Volany.Substring(0, 3)
            If DelsiHodnota = "608" Or DelsiHodnota = "775" Or DelsiHodnota = "776" Or DelsiHodnota = "777" Or DelsiHodnota = "601" Or DelsiHodnota = "602" Or DelsiHodnota = "606" Or DelsiHodnota = "607" Or DelsiHodnota = "720" Or DelsiHodnota = "721" Or DelsiHodnota = "722" Or DelsiHodnota = "723" Or DelsiHodnota = "724" Or DelsiHodnota = "725" Or DelsiHodnota = "726" Or DelsiHodnota = "727" Or DelsiHodnota = "728" Or DelsiHodnota = "729" Or DelsiHodnota = "603" Or DelsiHodnota = "604" Or DelsiHodnota = "605" Or DelsiHodnota = "730" Or DelsiHodnota = "731" Or DelsiHodnota = "732" Or DelsiHodnota = "733" Or DelsiHodnota = "734" Or DelsiHodnota = "735" Or DelsiHodnota = "736" Or DelsiHodnota = "737" Or DelsiHodnota = "738" Or DelsiHodnota = "739" Then
                DatumVypsat = "Mobil"
                If Delka2 <= "0:01:00" Then
                    Delka2 = "0:01:00"
                Else
                    If trojcislo3 <= 30 Then
                        trojcislo3 = 30
                    End If
                    If trojcislo3 > 30 Then
                        trojcislo3 = "00"
                        trojcislo2 = trojcislo2 + 1
                    End If
                    Delka2 = Date.MinValue.AddHours(trojcislo).AddMinutes(trojcislo2).AddSeconds(trojcislo3)
                End If
            Else
                DatumVypsat = "Pevná linka"
                If Delka2 <= "0:02:00" Then
                    Delka2 = "0:02:00"
                Else
                    If trojcislo3 >= 1 Then
                        trojcislo3 = "00"
                        trojcislo2 = trojcislo2 + 1
                    End If
                    Delka2 = Date.MinValue.AddHours(trojcislo).AddMinutes(trojcislo2).AddSeconds(trojcislo3)
                End If
            End If

            Dim MyItem As ListViewItem = New ListViewItem
            MyItem.Text = PoleDatum(0 + N)
            MyItem.SubItems.Add(PoleCas(0 + N))
            MyItem.SubItems.Add(PoleCislo(0 + N))
            MyItem.SubItems.Add(PoleDelka(0 + N))
            MyItem.SubItems.Add(PoleProvoz(0 + N))
            ' The impulses column shows a fixed text because this layout has no impulses field.
            MyItem.SubItems.Add("Nezobrazeno")
            MyItem.SubItems.Add(PoleCena(0 + N))
            MyItem.SubItems.Add(Delka2)

            frmVypis.LView.Items.Add(MyItem)
        Next N

        frmVypis.lblKc.Text = Format(trojcislo1, "0.00 Kč") + " / " + Format(trojcislo1 * kDPH, "0.00 Kč") + " s DPH"
        frmVypis.lblMinut.Text = Soucet2 & " Minut"
        TiskKc = Format(trojcislo1, "0.00 Kč")
        TiskMinut = Soucet2 & " Minut"

        'Zjistíme od kterého do kterého je nejvíc položek.

        V3 = PoleDatum(0)
        V3 = V3.Substring(0, 2)
        P2 = V3
        V2 = PoleDatum(0)
        V2 = V2.Substring(3, 2)
        q = V2
        L12 = PoleDatum(0)
        L12 = L12.Substring(6, 4)


        If ObdobiK <= P2 Then
            ObdobiMesic = q
        ElseIf q = 1 Then
            ObdobiMesic = 12
            L12 = CStr(CInt(L12) - 1)
        Else
            ObdobiMesic = q - 1
        End If
        If ObdobiMesic = 1 Then
            MesicTisk = "leden"
        End If
        If ObdobiMesic = 2 Then
            MesicTisk = "únor"
        End If
        If ObdobiMesic = 3 Then
            MesicTisk = "březen"
        End If
        If ObdobiMesic = 4 Then
            MesicTisk = "duben"
        End If
        If ObdobiMesic = 5 Then
            MesicTisk = "květen"
        End If
        If ObdobiMesic = 6 Then
            MesicTisk = "červen"
        End If
        If ObdobiMesic = 7 Then
            MesicTisk = "červenec"
        End If
        If ObdobiMesic = 8 Then
            MesicTisk = "srpen"
        End If
        If ObdobiMesic = 9 Then
            MesicTisk = "září"
        End If
        If ObdobiMesic = 10 Then
            MesicTisk = "říjen"
        End If
        If ObdobiMesic = 11 Then
            MesicTisk = "listopad"
        End If
        If ObdobiMesic = 12 Then
            MesicTisk = "prosinec"
        End If

        Dim Od3, Od As Int32
        Dim Do1, Do3 As Int32
        Dim Rok, RokDo As Int32

        Od = ObdobiK
        Od3 = ObdobiMesic
        Rok = L12

        If Od = 1 Then
            Do1 = Date.DaysInMonth(Rok, Od3)
        Else
            Do1 = Od - 1
        End If
        If Od = 1 Then
            Do3 = Od3
        ElseIf Od3 = 12 Then
            Do3 = 1
        Else
            Do3 = Od3 + 1
        End If
        If Od3 = 12 And Od <> 1 Then
            RokDo = Rok + 1
        Else
            RokDo = Rok
        End If

        ObdobiTisk = Od & "." & Od3 & "." & Rok & " až " & Do1 & "." & Do3 & "." & RokDo
        frmVypis.lblUcto.Text = ObdobiTisk

        ' Both U loaders share RozuctujU, which reads only the columns both of them fill.
        RozuctujU()

        SectiPausal()
        trojcislo1 = ((PausalCelkem + trojcislo1) * kDPH)


        Potrebuje = Int(trojcislo1)
        Soucet2 = ((trojcislo1 - Int(trojcislo1)) * 10)
        If Soucet2 > 5 Then
            Potrebuje = Potrebuje + 0.5
        Else
            Potrebuje = Potrebuje
        End If

        frmVypis.lblPlatba.Text = Format(Potrebuje, "0.00 Kč včetně DPH")

    End Sub

    ''' <summary>
    ''' Sorts the rows of the NactiRTBox layout into the four lists of frmRozuctovani. A number
    ''' found in Teldata goes to LViewSl when the row's KodSS is True and to LViewSk when it is
    ''' False; any other call goes to LViewNp when its type field starts with "Ostat" or "Zelen" and
    ''' to LViewNz otherwise. It also fills the per-group arrays and the PMin and PKc totals, and
    ''' writes the totals to the labels.
    ''' </summary>
    Public Sub Rozuctuj()
        'Rozúčtuje hovory do seznamů.

        Dim Podzamni As Boolean

        Dim PSk1 As Boolean

        ' Podzamni is always True, so PSk1 = Podzamni just tests KodSS for True.
        Podzamni = True


        ' Lists and totals start from zero on each call; the per-group arrays are not cleared here
        ' but were ReDimmed by the loader just before.
        frmRozuctovani.LViewSl.Items.Clear()
        frmRozuctovani.LViewSk.Items.Clear()
        frmRozuctovani.LViewNp.Items.Clear()
        frmRozuctovani.LViewNz.Items.Clear()

        PMinSk = 0 : PMinSl = 0 : PMinNp = 0 : PMinNz = 0
        PKcSk = 0 : PKcSl = 0 : PKcNp = 0 : PKcNz = 0

        Dim PPSek As Single
        Dim A As Int32
        Dim PCCislo, PDCislo, PDatum, PDelka, PUDruh, PMDatum1 As String

        Dim DataPodm As Int32
        Dim Prom2, Prom4, Prom5, Prom6, Prom7, Prom8 As String
        Dim PP1, PP2, PP4 As Int32
        Dim PMIN, PKcs As String

        Dim PPDoba1, PPDoba2, PPPPPP, PPPPPPPP As Int32
        Dim PRozCasV, Rozdil As Date
        Dim Porovnani, RozsireniPrerW As TimeSpan

        PP4 = 0 : PPDoba2 = 0 : PPPPPPPP = 0 : PPPPPP = 0

        ' A and PP2 equal G1 and F1 of NactiRTBox, so PP1 = A + PP2, A + 2·PP2 and so on is the
        ' number field of each data row, and the other fields are read at the offsets the loader
        ' used.
        A = nCisloSloupce
        PP2 = nPocetSlovNaRadku

        For PP1 = A + PP2 To UBound(PoleSlov) Step PP2
            DataPodm = 0

            ' PDatum holds the called number, PCCislo the date, PDCislo the duration and PDelka
            ' the price. PMDatum1 is the first five characters of field PP1 - 3, which must be at
            ' least five characters long or Substring throws.
            PDatum = PoleSlov(PP1)
            PDelka = PoleSlov(PP1 + 5)
            PDCislo = PoleSlov(PP1 + 2)
            PMDatum1 = PoleSlov(PP1 - 3)
            PMDatum1 = PMDatum1.Substring(0, 5)
            PCCislo = PoleSlov(PP1 - 2)

            ' Both strings parse to times on today's date, so their difference is the call length:
            ' "0:03:25" gives 205 in PMIN. PMIN is text, which CSng turns back into a number when
            ' it is summed.
            Rozdil = DateTime.Parse("00:00:00")
            PRozCasV = DateTime.Parse(PDCislo)
            Porovnani = PRozCasV.Subtract(Rozdil)
            RozsireniPrerW = Porovnani.Duration
            PMIN = RozsireniPrerW.TotalSeconds.ToString

            PKcs = PDelka

            ' The six telefon columns of each Teldata row are compared with the number as exact
            ' strings, and the first matching row decides the list and supplies the contact name
            ' from Nazev. KodSS must convert with CBool, as "True" or "0" do; an empty value
            ' throws InvalidCastException.
            For Each Radek As DataRow In frmHlavni.DsTelSeznam1.Tables("Teldata").Rows

                Prom2 = Radek("telefon1").ToString
                Prom4 = Radek("telefon2").ToString
                Prom5 = Radek("telefon3").ToString
                Prom6 = Radek("telefon4").ToString
                Prom7 = Radek("telefon5").ToString
                Prom8 = Radek("telefon6").ToString
                PUDruh = Radek("Nazev").ToString
                PSk1 = CBool(Radek("KodSS").ToString)

                If PDatum = Prom2 Or PDatum = Prom4 Or PDatum = Prom5 Or PDatum = Prom6 Or PDatum = Prom7 Or PDatum = Prom8 Then

                    ' KodSS True: LViewSl, the Sl totals and the Sl arrays at index PP4. Since
                    ' KodSS is either True or False, one of the two branches always runs for a
                    ' matching row and ends the search with Exit For.
                    If PSk1 = Podzamni Then
                        Dim MyItem As ListViewItem = New ListViewItem
                        MyItem.Text = PCCislo
                        MyItem.SubItems.Add(PDatum)
                        MyItem.SubItems.Add(PDelka)
                        MyItem.SubItems.Add(PDCislo)
                        MyItem.SubItems.Add(PUDruh)

                        frmRozuctovani.LViewSl.Items.Add(MyItem)

                        DataPodm = 1
                        PMinSl = PMinSl + CSng(PMIN)
                        PKcSl = PKcSl + CSng(PKcs)

                        PoleSlDatum(PP4) = PCCislo
                        PoleSlCislo(PP4) = PDatum
                        PoleSlCena(PP4) = PDelka
                        PoleSlDelka(PP4) = PDCislo
                        PoleSlVolany(PP4) = PUDruh
                        PP4 = PP4 + 1
                        Exit For
                    End If
                    ' KodSS False: the same for LViewSk, the Sk totals and the Sk arrays at index
                    ' PPDoba2.
                    If PSk1 = False Then
                        Dim MyItem As ListViewItem = New ListViewItem
                        MyItem.Text = PCCislo
                        MyItem.SubItems.Add(PDatum)
                        MyItem.SubItems.Add(PDelka)
                        MyItem.SubItems.Add(PDCislo)
                        MyItem.SubItems.Add(PUDruh)
                        frmRozuctovani.LViewSk.Items.Add(MyItem)
                        DataPodm = 1
                        PMinSk = PMinSk + CSng(PMIN)
                        PPDoba1 = Math.Floor(PMinNp / 60)
                        PKcSk = PKcSk + CSng(PKcs)

                        PoleSkDatum(PPDoba2) = PCCislo
                        PoleSkCislo(PPDoba2) = PDatum
                        PoleSkCena(PPDoba2) = PDelka
                        PoleSkDelka(PPDoba2) = PDCislo
                        PoleSkVolany(PPDoba2) = PUDruh
                        PPDoba2 = PPDoba2 + 1

                        Exit For
                    End If

                End If
            Next

            ' No Teldata row matched. The Np arrays are indexed by PPPPPP and the Nz arrays by
            ' PPPPPPPP, each counting from 0 independently of the other groups.
            If DataPodm = 0 Then
                If PMDatum1 = "Ostat" Or PMDatum1 = "Zelen" Then
                    Dim MyItem As ListViewItem = New ListViewItem
                    MyItem.Text = PCCislo
                    MyItem.SubItems.Add(PDatum)
                    MyItem.SubItems.Add(PDelka)
                    MyItem.SubItems.Add(PDCislo)
                    MyItem.SubItems.Add("Nezpoplatňovaný hovor")
                    frmRozuctovani.LViewNp.Items.Add(MyItem)

                    PMinNp = PMinNp + CSng(PMIN)
                    PKcNp = PKcNp + CSng(PKcs)

                    PoleNpDatum(PPPPPP) = PCCislo
                    PoleNpCislo(PPPPPP) = PDatum
                    PoleNpCena(PPPPPP) = PDelka
                    PoleNpDelka(PPPPPP) = PDCislo
                    PoleNpVolany(PPPPPP) = "Nezpoplatňovaný hovor"

                    PPPPPP = PPPPPP + 1
                Else
                    Dim MyItem As ListViewItem = New ListViewItem
                    MyItem.Text = PCCislo
                    MyItem.SubItems.Add(PDatum)
                    MyItem.SubItems.Add(PDelka)
                    MyItem.SubItems.Add(PDCislo)
                    MyItem.SubItems.Add("Nenalezený účastník")
                    frmRozuctovani.LViewNz.Items.Add(MyItem)
                    PMinNz = PMinNz + CSng(PMIN)
                    PKcNz = PKcNz + CSng(PKcs)

                    PoleNzDatum(PPPPPPPP) = PCCislo
                    PoleNzCislo(PPPPPPPP) = PDatum
                    PoleNzCena(PPPPPPPP) = PDelka
                    PoleNzDelka(PPPPPPPP) = PDCislo
                    PoleNzVolany(PPPPPPPP) = "Nenalezený účastník"

                    PPPPPPPP = PPPPPPPP + 1
                End If
            End If

        Next

        ' PPSek is the total seconds of all four groups, which frmVypis and TiskMinut show.
        PPSek = PMinSl + PMinSk + PMinNp + PMinNz

        ' Seconds are shown as minutes and seconds, e.g. 3725 gives "62:05"; Format with "00"
        ' rounds the seconds part to two digits.
        frmRozuctovani.lblMinSl.Text = Math.Floor(PMinSl / 60) & ":" & Format((((PMinSl / 60) - (Math.Floor(PMinSl / 60))) * 60), "00")
        frmRozuctovani.lblMinSk.Text = Math.Floor(PMinSk / 60) & ":" & Format((((PMinSk / 60) - (Math.Floor(PMinSk / 60))) * 60), "00")
        frmRozuctovani.lblMinNp.Text = Math.Floor(PMinNp / 60) & ":" & Format((((PMinNp / 60) - (Math.Floor(PMinNp / 60))) * 60), "00")
        frmRozuctovani.lblMinNz.Text = Math.Floor(PMinNz / 60) & ":" & Format((((PMinNz / 60) - (Math.Floor(PMinNz / 60))) * 60), "00")
        frmVypis.lblMinut.Text = Math.Floor(PPSek / 60) & ":" & Format((((PPSek / 60) - (Math.Floor(PPSek / 60))) * 60), "00") & " minut"
        TiskMinut = Math.Floor(PPSek / 60) & ":" & Format((((PPSek / 60) - (Math.Floor(PPSek / 60))) * 60), "00") & " minut"
        frmRozuctovani.lblKcSl.Text = Format(PKcSl, "0.00 Kč")
        frmRozuctovani.lblKcSk.Text = Format(PKcSk, "0.00 Kč")
        frmRozuctovani.lblKcNz.Text = Format(PKcNz, "0.00 Kč")
        frmRozuctovani.lblKcNp.Text = Format(PKcNp, "0.00 Kč")

        ' The labels that RozuctujK fills with used and remaining free minutes show "None" for
        ' this layout.
        frmVypis.lblProvolane.Text = "None"
        frmVypis.lblZbyvajici.Text = "None"
        frmVypis.lblPoskytnute.Text = "None"
    End Sub

    ''' <summary>
    ''' Same sorting as Rozuctuj for the NactiRTBox1 layout: A and PP2 carry the same shifts as that
    ''' loader, the price is read at PP1 + 4, the type at PP1 + 6 and the date, trimmed, at PP1 - 3.
    ''' </summary>
    Public Sub Rozuctuj1()
        'Rozúčtuje hovory do seznamů.

        Dim Podzamni As Boolean

        Dim PSk1 As Boolean

        Podzamni = True

        frmRozuctovani.LViewSl.Items.Clear()
        frmRozuctovani.LViewSk.Items.Clear()
        frmRozuctovani.LViewNp.Items.Clear()
        frmRozuctovani.LViewNz.Items.Clear()

        PMinSk = 0 : PMinSl = 0 : PMinNp = 0 : PMinNz = 0
        PKcSk = 0 : PKcSl = 0 : PKcNp = 0 : PKcNz = 0

        Dim PPSek As Single
        Dim A As Int32
        Dim PCCislo, PDCislo, PDatum, PDelka, PUDruh, PMDatum1 As String

        Dim DataPodm As Int32
        Dim Prom2, Prom4, Prom5, Prom6, Prom7, Prom8 As String
        Dim PP1, PP2, PP4 As Int32
        Dim PMIN, PKcs As String

        Dim PPDoba1, PPDoba2, PPPPPP, PPPPPPPP As Int32
        Dim PRozCasV, Rozdil As Date
        Dim Porovnani, RozsireniPrerW As TimeSpan

        PP4 = 0 : PPDoba2 = 0 : PPPPPPPP = 0 : PPPPPP = 0

        ' With nCisloSloupce 5 and nPocetSlovNaRadku 12, PP1 starts at 12 and steps by 9, matching
        ' the number fields NactiRTBox1 lists.
        A = nCisloSloupce - 2
        PP2 = nPocetSlovNaRadku - 3

        For PP1 = A + PP2 To UBound(PoleSlov) Step PP2
            DataPodm = 0

            PDatum = PoleSlov(PP1)
            PDelka = PoleSlov(PP1 + 4)
            PDCislo = PoleSlov(PP1 + 2)
            ' Here the type field comes after the number, at PP1 + 6, and it needs at least five
            ' characters for Substring.
            PMDatum1 = PoleSlov(PP1 + 6)
            PMDatum1 = PMDatum1.Substring(0, 5)

            PCCislo = PoleSlov(PP1 - 3)
            ' Trimmed like the date that NactiRTBox1 lists, so both lists show the same text.
            PCCislo = PCCislo.Trim

            Rozdil = DateTime.Parse("00:00:00")
            PRozCasV = DateTime.Parse(PDCislo)
            Porovnani = PRozCasV.Subtract(Rozdil)
            RozsireniPrerW = Porovnani.Duration
            PMIN = RozsireniPrerW.TotalSeconds.ToString

            PKcs = PDelka

            For Each Radek As DataRow In frmHlavni.DsTelSeznam1.Tables("Teldata").Rows

                Prom2 = Radek("telefon1").ToString
                Prom4 = Radek("telefon2").ToString
                Prom5 = Radek("telefon3").ToString
                Prom6 = Radek("telefon4").ToString
                Prom7 = Radek("telefon5").ToString
                Prom8 = Radek("telefon6").ToString
                PUDruh = Radek("Nazev").ToString
                PSk1 = CBool(Radek("KodSS").ToString)

                If PDatum = Prom2 Or PDatum = Prom4 Or PDatum = Prom5 Or PDatum = Prom6 Or PDatum = Prom7 Or PDatum = Prom8 Then

                    If PSk1 = Podzamni Then
                        Dim MyItem As ListViewItem = New ListViewItem
                        MyItem.Text = PCCislo
                        MyItem.SubItems.Add(PDatum)
                        MyItem.SubItems.Add(PDelka)
                        MyItem.SubItems.Add(PDCislo)
                        MyItem.SubItems.Add(PUDruh)

                        frmRozuctovani.LViewSl.Items.Add(MyItem)

                        DataPodm = 1
                        PMinSl = PMinSl + CSng(PMIN)
                        PKcSl = PKcSl + CSng(PKcs)

                        PoleSlDatum(PP4) = PCCislo
                        PoleSlCislo(PP4) = PDatum
                        PoleSlCena(PP4) = PDelka
                        PoleSlDelka(PP4) = PDCislo
                        PoleSlVolany(PP4) = PUDruh
                        PP4 = PP4 + 1
                        Exit For
                    End If
                    If PSk1 = False Then
                        Dim MyItem As ListViewItem = New ListViewItem
                        MyItem.Text = PCCislo
                        MyItem.SubItems.Add(PDatum)
                        MyItem.SubItems.Add(PDelka)
                        MyItem.SubItems.Add(PDCislo)
                        MyItem.SubItems.Add(PUDruh)
                        frmRozuctovani.LViewSk.Items.Add(MyItem)
                        DataPodm = 1
                        PMinSk = PMinSk + CSng(PMIN)
                        PPDoba1 = Math.Floor(PMinNp / 60)
                        PKcSk = PKcSk + CSng(PKcs)

                        PoleSkDatum(PPDoba2) = PCCislo
                        PoleSkCislo(PPDoba2) = PDatum
                        PoleSkCena(PPDoba2) = PDelka
                        PoleSkDelka(PPDoba2) = PDCislo
                        PoleSkVolany(PPDoba2) = PUDruh
                        PPDoba2 = PPDoba2 + 1

                        Exit For
                    End If

                End If
            Next

            If DataPodm = 0 Then
                If PMDatum1 = "Ostat" Or PMDatum1 = "Zelen" Then
                    Dim MyItem As ListViewItem = New ListViewItem
                    MyItem.Text = PCCislo
                    MyItem.SubItems.Add(PDatum)
                    MyItem.SubItems.Add(PDelka)
                    MyItem.SubItems.Add(PDCislo)
                    MyItem.SubItems.Add("Nezpoplatňovaný hovor")
                    frmRozuctovani.LViewNp.Items.Add(MyItem)

                    PMinNp = PMinNp + CSng(PMIN)
                    PKcNp = PKcNp + CSng(PKcs)

                    PoleNpDatum(PPPPPP) = PCCislo
                    PoleNpCislo(PPPPPP) = PDatum
                    PoleNpCena(PPPPPP) = PDelka
                    PoleNpDelka(PPPPPP) = PDCislo
                    PoleNpVolany(PPPPPP) = "Nezpoplatňovaný hovor"

                    PPPPPP = PPPPPP + 1
                Else
                    Dim MyItem As ListViewItem = New ListViewItem
                    MyItem.Text = PCCislo
                    MyItem.SubItems.Add(PDatum)
                    MyItem.SubItems.Add(PDelka)
                    MyItem.SubItems.Add(PDCislo)
                    MyItem.SubItems.Add("Nenalezený účastník")
                    frmRozuctovani.LViewNz.Items.Add(MyItem)
                    PMinNz = PMinNz + CSng(PMIN)
                    PKcNz = PKcNz + CSng(PKcs)

                    PoleNzDatum(PPPPPPPP) = PCCislo
                    PoleNzCislo(PPPPPPPP) = PDatum
                    PoleNzCena(PPPPPPPP) = PDelka
                    PoleNzDelka(PPPPPPPP) = PDCislo
                    PoleNzVolany(PPPPPPPP) = "Nenalezený účastník"

                    PPPPPPPP = PPPPPPPP + 1
                End If
            End If

        Next

        PPSek = PMinSl + PMinSk + PMinNp + PMinNz

        frmRozuctovani.lblMinSl.Text = Math.Floor(PMinSl / 60) & ":" & Format((((PMinSl / 60) - (Math.Floor(PMinSl / 60))) * 60), "00")
        frmRozuctovani.lblMinSk.Text = Math.Floor(PMinSk / 60) & ":" & Format((((PMinSk / 60) - (Math.Floor(PMinSk / 60))) * 60), "00")
        frmRozuctovani.lblMinNp.Text = Math.Floor(PMinNp / 60) & ":" & Format((((PMinNp / 60) - (Math.Floor(PMinNp / 60))) * 60), "00")
        frmRozuctovani.lblMinNz.Text = Math.Floor(PMinNz / 60) & ":" & Format((((PMinNz / 60) - (Math.Floor(PMinNz / 60))) * 60), "00")
        frmVypis.lblMinut.Text = Math.Floor(PPSek / 60) & ":" & Format((((PPSek / 60) - (Math.Floor(PPSek / 60))) * 60), "00") & " minut"
        TiskMinut = Math.Floor(PPSek / 60) & ":" & Format((((PPSek / 60) - (Math.Floor(PPSek / 60))) * 60), "00") & " minut"
        frmRozuctovani.lblKcSl.Text = Format(PKcSl, "0.00 Kč")
        frmRozuctovani.lblKcSk.Text = Format(PKcSk, "0.00 Kč")
        frmRozuctovani.lblKcNz.Text = Format(PKcNz, "0.00 Kč")
        frmRozuctovani.lblKcNp.Text = Format(PKcNp, "0.00 Kč")

        frmVypis.lblProvolane.Text = "None"
        frmVypis.lblZbyvajici.Text = "None"
        frmVypis.lblPoskytnute.Text = "None"
    End Sub

    ''' <summary>
    ''' Same sorting as Rozuctuj for the NactiRTBox2 layout: A and PP2 carry the same shifts as that
    ''' loader, the price is read at PP1 + 6, the type at PP1 - 4 and the date at PP1 - 2.
    ''' </summary>
    Public Sub Rozuctuj2()
        'Rozuctuje hovory do patricneho seznamu.

        Dim Podzamni As Boolean

        Dim PSk1 As Boolean

        Podzamni = True

        frmRozuctovani.LViewSl.Items.Clear()
        frmRozuctovani.LViewSk.Items.Clear()
        frmRozuctovani.LViewNp.Items.Clear()
        frmRozuctovani.LViewNz.Items.Clear()

        PMinSk = 0 : PMinSl = 0 : PMinNp = 0 : PMinNz = 0
        PKcSk = 0 : PKcSl = 0 : PKcNp = 0 : PKcNz = 0

        Dim PPSek As Single
        Dim A As Int32
        Dim PCCislo, PDCislo, PDatum, PDelka, PUDruh, PMDatum1 As String

        Dim DataPodm As Int32
        Dim Prom2, Prom4, Prom5, Prom6, Prom7, Prom8 As String
        Dim PP1, PP2, PP4 As Int32
        Dim PMIN, PKcs As String

        Dim PPDoba1, PPDoba2, PPPPPP, PPPPPPPP As Int32
        Dim PRozCasV, Rozdil As Date
        Dim Porovnani, RozsireniPrerW As TimeSpan

        PP4 = 0 : PPDoba2 = 0 : PPPPPPPP = 0 : PPPPPP = 0

        ' With nCisloSloupce 5 and nPocetSlovNaRadku 12, PP1 starts at 22 and steps by 15,
        ' matching the number fields NactiRTBox2 lists.
        A = nCisloSloupce + 2
        PP2 = nPocetSlovNaRadku + 3

        For PP1 = A + PP2 To UBound(PoleSlov) Step PP2
            DataPodm = 0

            PDatum = PoleSlov(PP1)
            PDelka = PoleSlov(PP1 + 6)
            PDCislo = PoleSlov(PP1 + 2)
            ' The type field sits four places before the number here and needs at least five
            ' characters.
            PMDatum1 = PoleSlov(PP1 - 4)
            PMDatum1 = PMDatum1.Substring(0, 5)
            PCCislo = PoleSlov(PP1 - 2)

            Rozdil = DateTime.Parse("00:00:00")
            PRozCasV = DateTime.Parse(PDCislo)
            Porovnani = PRozCasV.Subtract(Rozdil)
            RozsireniPrerW = Porovnani.Duration
            PMIN = RozsireniPrerW.TotalSeconds.ToString

            PKcs = PDelka

            For Each Radek As DataRow In frmHlavni.DsTelSeznam1.Tables("Teldata").Rows

                Prom2 = Radek("telefon1").ToString
                Prom4 = Radek("telefon2").ToString
                Prom5 = Radek("telefon3").ToString
                Prom6 = Radek("telefon4").ToString
                Prom7 = Radek("telefon5").ToString
                Prom8 = Radek("telefon6").ToString
                PUDruh = Radek("Nazev").ToString
                PSk1 = CBool(Radek("KodSS").ToString)

                If PDatum = Prom2 Or PDatum = Prom4 Or PDatum = Prom5 Or PDatum = Prom6 Or PDatum = Prom7 Or PDatum = Prom8 Then

                    If PSk1 = Podzamni Then
                        Dim MyItem As ListViewItem = New ListViewItem
                        MyItem.Text = PCCislo
                        MyItem.SubItems.Add(PDatum)
                        MyItem.SubItems.Add(PDelka)
                        MyItem.SubItems.Add(PDCislo)
                        MyItem.SubItems.Add(PUDruh)

                        frmRozuctovani.LViewSl.Items.Add(MyItem)

                        DataPodm = 1
                        PMinSl = PMinSl + CSng(PMIN)
                        PKcSl = PKcSl + CSng(PKcs)

                        PoleSlDatum(PP4) = PCCislo
                        PoleSlCislo(PP4) = PDatum
                        PoleSlCena(PP4) = PDelka
                        PoleSlDelka(PP4) = PDCislo
                        PoleSlVolany(PP4) = PUDruh
                        PP4 = PP4 + 1
                        Exit For
                    End If
                    If PSk1 = False Then
                        Dim MyItem As ListViewItem = New ListViewItem
                        MyItem.Text = PCCislo
                        MyItem.SubItems.Add(PDatum)
                        MyItem.SubItems.Add(PDelka)
                        MyItem.SubItems.Add(PDCislo)
                        MyItem.SubItems.Add(PUDruh)
                        frmRozuctovani.LViewSk.Items.Add(MyItem)
                        DataPodm = 1
                        PMinSk = PMinSk + CSng(PMIN)
                        PPDoba1 = Math.Floor(PMinNp / 60)
                        PKcSk = PKcSk + CSng(PKcs)

                        PoleSkDatum(PPDoba2) = PCCislo
                        PoleSkCislo(PPDoba2) = PDatum
                        PoleSkCena(PPDoba2) = PDelka
                        PoleSkDelka(PPDoba2) = PDCislo
                        PoleSkVolany(PPDoba2) = PUDruh
                        PPDoba2 = PPDoba2 + 1

                        Exit For
                    End If

                End If
            Next

            If DataPodm = 0 Then
                If PMDatum1 = "Ostat" Or PMDatum1 = "Zelen" Then
                    Dim MyItem As ListViewItem = New ListViewItem
                    MyItem.Text = PCCislo
                    MyItem.SubItems.Add(PDatum)
                    MyItem.SubItems.Add(PDelka)
                    MyItem.SubItems.Add(PDCislo)
                    MyItem.SubItems.Add("Nezpoplatňovaný hovor")
                    frmRozuctovani.LViewNp.Items.Add(MyItem)

                    PMinNp = PMinNp + CSng(PMIN)
                    PKcNp = PKcNp + CSng(PKcs)

                    PoleNpDatum(PPPPPP) = PCCislo
                    PoleNpCislo(PPPPPP) = PDatum
                    PoleNpCena(PPPPPP) = PDelka
                    PoleNpDelka(PPPPPP) = PDCislo
                    PoleNpVolany(PPPPPP) = "Nezpoplatňovaný hovor"

                    PPPPPP = PPPPPP + 1
                Else
                    Dim MyItem As ListViewItem = New ListViewItem
                    MyItem.Text = PCCislo
                    MyItem.SubItems.Add(PDatum)
                    MyItem.SubItems.Add(PDelka)
                    MyItem.SubItems.Add(PDCislo)
                    MyItem.SubItems.Add("Nenalezený účastník")
                    frmRozuctovani.LViewNz.Items.Add(MyItem)
                    PMinNz = PMinNz + CSng(PMIN)
                    PKcNz = PKcNz + CSng(PKcs)

                    PoleNzDatum(PPPPPPPP) = PCCislo
                    PoleNzCislo(PPPPPPPP) = PDatum
                    PoleNzCena(PPPPPPPP) = PDelka
                    PoleNzDelka(PPPPPPPP) = PDCislo
                    PoleNzVolany(PPPPPPPP) = "Nenalezený účastník"

                    PPPPPPPP = PPPPPPPP + 1
                End If
            End If

        Next

        PPSek = PMinSl + PMinSk + PMinNp + PMinNz

        frmRozuctovani.lblMinSl.Text = Math.Floor(PMinSl / 60) & ":" & Format((((PMinSl / 60) - (Math.Floor(PMinSl / 60))) * 60), "00")
        frmRozuctovani.lblMinSk.Text = Math.Floor(PMinSk / 60) & ":" & Format((((PMinSk / 60) - (Math.Floor(PMinSk / 60))) * 60), "00")
        frmRozuctovani.lblMinNp.Text = Math.Floor(PMinNp / 60) & ":" & Format((((PMinNp / 60) - (Math.Floor(PMinNp / 60))) * 60), "00")
        frmRozuctovani.lblMinNz.Text = Math.Floor(PMinNz / 60) & ":" & Format((((PMinNz / 60) - (Math.Floor(PMinNz / 60))) * 60), "00")
        frmVypis.lblMinut.Text = Math.Floor(PPSek / 60) & ":" & Format((((PPSek / 60) - (Math.Floor(PPSek / 60))) * 60), "00") & " minut"
        TiskMinut = Math.Floor(PPSek / 60) & ":" & Format((((PPSek / 60) - (Math.Floor(PPSek / 60))) * 60), "00") & " minut"
        frmRozuctovani.lblKcSl.Text = Format(PKcSl, "0.00 Kč")
        frmRozuctovani.lblKcSk.Text = Format(PKcSk, "0.00 Kč")
        frmRozuctovani.lblKcNz.Text = Format(PKcNz, "0.00 Kč")
        frmRozuctovani.lblKcNp.Text = Format(PKcNp, "0.00 Kč")

        frmVypis.lblProvolane.Text = "None"
        frmVypis.lblZbyvajici.Text = "None"
        frmVypis.lblPoskytnute.Text = "None"
    End Sub

    ''' <summary>
    ''' Sorts the seven-entry calls of NactiRTBoxK. Calls of type Karneval or Linky zdarma go to
    ''' LViewNp whether or not their number is in Teldata; other matched calls go to LViewSl or
    ''' LViewSk by KodSS, and unmatched ones to LViewNz. Durations are the rounded values from
    ''' PoleCCC, and the seconds of Místní volání and Meziměsto calls are summed against
    ''' VolneMinutyK.
    ''' </summary>
    Public Sub RozuctujK()
        'Rozúčtuje hovory do seznamů.
        Dim Karneval As Boolean
        Dim PSk1 As Boolean

        ' Karneval is always True, so PSk1 = Karneval just tests KodSS for True.
        Karneval = True

        frmRozuctovani.LViewSl.Items.Clear()
        frmRozuctovani.LViewSk.Items.Clear()
        frmRozuctovani.LViewNp.Items.Clear()
        frmRozuctovani.LViewNz.Items.Clear()

        PMinSk = 0 : PMinSl = 0 : PMinNp = 0 : PMinNz = 0
        PKcSk = 0 : PKcSl = 0 : PKcNp = 0 : PKcNz = 0

        Dim PPSek, PKcNez2, PMinNez2, PMinMex2 As Single
        Dim B As Int32
        Dim PCCislo, Volany, Zarovnani, Zarovnani2, DruhHovoru, PUDruh As String
        Dim Datum As Date
        Dim PusObjev As Int32

        Dim Prom1, Prom2, Prom3, Prom4, Prom5, Prom6 As String
        Dim PP1, PP2, PP4 As Int32
        Dim PMIN, PKcs As String

        Dim PPDoba1, PPDoba2, PPPPPP, PPPPPPPP As Int32
        Dim PRozCasV, Rozdil As Date
        Dim Porovnani, RozsireniPrerW As TimeSpan

        PKcNez2 = 0 : PMinNez2 = 0 : PMinMex2 = 0
        PP4 = 0 : PPDoba2 = 0 : PPPPPPPP = 0 : PPPPPP = 0

        ' PP1 starts at 3, the number entry of the first call, and steps by 7 to the number of
        ' each later call; PoleCCC(PP1 - 3) and PoleSlov(PP1 - 3) are that call's first slot.
        B = 3
        PP2 = 7

        For PP1 = B To PCSLP Step PP2
            PusObjev = 0

            Datum = PoleCCC(PP1 - 3)
            Volany = PoleSlov(PP1)
            ' The price entry is divided by the fixed 1.19, not by kDPH, and formatted with two
            ' decimals, so a price of 11.90 becomes 10.00 in the current culture's notation; these
            ' values feed the lists and PKc totals.
            Zarovnani = Format((PoleSlov(PP1 + 2) / 1.19), "0.00")
            ' Zarovnani2 is the rounded duration as text, which DateTime.Parse reads back below to
            ' get the seconds.
            Zarovnani2 = Datum
            DruhHovoru = PoleSlov(PP1 + 3)
            PCCislo = PoleSlov(PP1 - 3)

            Rozdil = DateTime.Parse("00:00:00")
            PRozCasV = DateTime.Parse(Zarovnani2)
            Porovnani = PRozCasV.Subtract(Rozdil)
            RozsireniPrerW = Porovnani.Duration
            PMIN = RozsireniPrerW.TotalSeconds.ToString

            PKcs = Zarovnani

            For Each Radek As DataRow In frmHlavni.DsTelSeznam1.Tables("Teldata").Rows

                Prom1 = Radek("telefon1").ToString
                Prom2 = Radek("telefon2").ToString
                Prom3 = Radek("telefon3").ToString
                Prom4 = Radek("telefon4").ToString
                Prom5 = Radek("telefon5").ToString
                Prom6 = Radek("telefon6").ToString
                PUDruh = Radek("Nazev").ToString
                PSk1 = CBool(Radek("KodSS").ToString)

                ' Type Karneval or Linky zdarma takes priority over KodSS: the call goes to Np
                ' with the contact's name, and its seconds are not counted toward the free
                ' minutes.
                If Volany = Prom1 Or Volany = Prom2 Or Volany = Prom3 Or Volany = Prom4 Or Volany = Prom5 Or Volany = Prom6 Then

                    If DruhHovoru = "Karneval" Or DruhHovoru = "Linky zdarma" Then
                        Dim MyItem3 As ListViewItem = New ListViewItem
                        MyItem3.Text = PCCislo
                        MyItem3.SubItems.Add(Volany)
                        MyItem3.SubItems.Add(Zarovnani)
                        MyItem3.SubItems.Add(Zarovnani2)
                        MyItem3.SubItems.Add(PUDruh)
                        frmRozuctovani.LViewNp.Items.Add(MyItem3)

                        PMinNp = PMinNp + CSng(PMIN)
                        PKcNp = PKcNp + CSng(PKcs)

                        PoleNpDatum(PPPPPP) = PCCislo
                        PoleNpCislo(PPPPPP) = Volany
                        PoleNpCena(PPPPPP) = Zarovnani
                        PoleNpDelka(PPPPPP) = Zarovnani2
                        PoleNpVolany(PPPPPP) = PUDruh
                        PPPPPP = PPPPPP + 1

                        PusObjev = 1
                        Exit For

                    End If

                    ' Matched calls of type Místní volání or Meziměsto also add their seconds to
                    ' PMinMex2; both branches then leave the search.
                    If PSk1 = Karneval Then
                        Dim MyItem2 As ListViewItem = New ListViewItem
                        MyItem2.Text = PCCislo
                        MyItem2.SubItems.Add(Volany)
                        MyItem2.SubItems.Add(Zarovnani)
                        MyItem2.SubItems.Add(Zarovnani2)
                        MyItem2.SubItems.Add(PUDruh)
                        frmRozuctovani.LViewSl.Items.Add(MyItem2)
                        PusObjev = 1
                        PMinSl = PMinSl + CSng(PMIN)
                        PKcSl = PKcSl + CSng(PKcs)

                        PoleSlDatum(PP4) = PCCislo
                        PoleSlCislo(PP4) = Volany
                        PoleSlCena(PP4) = Zarovnani
                        PoleSlDelka(PP4) = Zarovnani2
                        PoleSlVolany(PP4) = PUDruh
                        PP4 = PP4 + 1
                        If (DruhHovoru = "Místní volání") Or (DruhHovoru = "Meziměsto") Then
                            PMinMex2 = PMinMex2 + CSng(PMIN)
                            Exit For
                        Else
                            Exit For
                        End If
                    End If
                    If PSk1 = False Then
                        Dim MyItem3 As ListViewItem = New ListViewItem
                        MyItem3.Text = PCCislo
                        MyItem3.SubItems.Add(Volany)
                        MyItem3.SubItems.Add(Zarovnani)
                        MyItem3.SubItems.Add(Zarovnani2)
                        MyItem3.SubItems.Add(PUDruh)
                        frmRozuctovani.LViewSk.Items.Add(MyItem3)
                        PusObjev = 1
                        PMinSk = PMinSk + CSng(PMIN)
                        PPDoba1 = Math.Floor(PMinNp / 60)
                        PKcSk = PKcSk + CSng(PKcs)

                        PoleSkDatum(PPDoba2) = PCCislo
                        PoleSkCislo(PPDoba2) = Volany
                        PoleSkCena(PPDoba2) = Zarovnani
                        PoleSkDelka(PPDoba2) = Zarovnani2
                        PoleSkVolany(PPDoba2) = PUDruh
                        PPDoba2 = PPDoba2 + 1

                        If (DruhHovoru = "Místní volání") Or (DruhHovoru = "Meziměsto") Then
                            PMinMex2 = PMinMex2 + CSng(PMIN)
                            Exit For
                        Else
                            Exit For
                        End If
                    End If

                End If
            Next

            ' Unmatched calls of type Karneval or Linky zdarma still go to Np, labelled as not
            ' found, and other unmatched calls go to Nz.
            If PusObjev = 0 Then
                If DruhHovoru = "Karneval" Or DruhHovoru = "Linky zdarma" Then
                    Dim MyItem4 As ListViewItem = New ListViewItem
                    MyItem4.Text = PCCislo
                    MyItem4.SubItems.Add(Volany)
                    MyItem4.SubItems.Add(Zarovnani)
                    MyItem4.SubItems.Add(Zarovnani2)
                    MyItem4.SubItems.Add("Nenalezený účastník")
                    frmRozuctovani.LViewNp.Items.Add(MyItem4)

                    PMinNp = PMinNp + CSng(PMIN)
                    PKcNp = PKcNp + CSng(PKcs)

                    PoleNpDatum(PPPPPP) = PCCislo
                    PoleNpCislo(PPPPPP) = Volany
                    PoleNpCena(PPPPPP) = Zarovnani
                    PoleNpDelka(PPPPPP) = Zarovnani2
                    PoleNpVolany(PPPPPP) = "Nenalezený účastník"
                    PPPPPP = PPPPPP + 1


                Else
                    Dim MyItem5 As ListViewItem = New ListViewItem
                    MyItem5.Text = PCCislo
                    MyItem5.SubItems.Add(Volany)
                    MyItem5.SubItems.Add(Zarovnani)
                    MyItem5.SubItems.Add(Zarovnani2)
                    MyItem5.SubItems.Add("Nenalezený účastník")
                    frmRozuctovani.LViewNz.Items.Add(MyItem5)

                    PMinNz = PMinNz + CSng(PMIN)
                    PKcNz = PKcNz + CSng(PKcs)

                    PoleNzDatum(PPPPPPPP) = PCCislo
                    PoleNzCislo(PPPPPPPP) = Volany
                    PoleNzCena(PPPPPPPP) = Zarovnani
                    PoleNzDelka(PPPPPPPP) = Zarovnani2
                    PoleNzVolany(PPPPPPPP) = "Nenalezený účastník"
                    PPPPPPPP = PPPPPPPP + 1
                    ' Unmatched calls of type Místní volání or Meziměsto still count against the
                    ' free minutes.
                    If (DruhHovoru = "Místní volání") Or (DruhHovoru = "Meziměsto") Then
                        PMinMex2 = PMinMex2 + CSng(PMIN)
                    End If
                End If
            End If
        Next

        PPSek = PMinSl + PMinSk + PMinNp + PMinNz

        frmRozuctovani.lblMinSl.Text = Math.Floor(PMinSl / 60) & ":" & Format((((PMinSl / 60) - (Math.Floor(PMinSl / 60))) * 60), "00")
        frmRozuctovani.lblMinSk.Text = Math.Floor(PMinSk / 60) & ":" & Format((((PMinSk / 60) - (Math.Floor(PMinSk / 60))) * 60), "00")
        frmRozuctovani.lblMinNp.Text = Math.Floor(PMinNp / 60) & ":" & Format((((PMinNp / 60) - (Math.Floor(PMinNp / 60))) * 60), "00")
        frmRozuctovani.lblMinNz.Text = Math.Floor(PMinNz / 60) & ":" & Format((((PMinNz / 60) - (Math.Floor(PMinNz / 60))) * 60), "00")
        ' lblMinut shows whole minutes only, while TiskMinut keeps minutes and seconds.
        frmVypis.lblMinut.Text = Math.Floor(PPSek / 60) & "  minut"
        TiskMinut = Math.Floor(PPSek / 60) & ":" & Format((((PPSek / 60) - (Math.Floor(PPSek / 60))) * 60), "00") & " minut"
        frmRozuctovani.lblKcSl.Text = Format(PKcSl, "0.00 Kč")
        frmRozuctovani.lblKcSk.Text = Format(PKcSk, "0.00 Kč")
        frmRozuctovani.lblKcNz.Text = Format(PKcNz, "0.00 Kč")
        frmRozuctovani.lblKcNp.Text = Format(PKcNp, "0.00 Kč")

        Dim P1, P2 As Single

        ' P1 is the seconds counted against the free minutes; PKcNez2 and PMinNez2 stay 0 in this
        ' method. With VolneMinutyK 100 and P1 3630, 60 minutes show as used and 40 as left.
        P1 = PKcNez2 + PMinMex2 + PMinNez2
        P2 = (VolneMinutyK - Math.Floor(P1 / 60))

        frmVypis.lblProvolane.Text = Math.Floor(P1 / 60)
        ' Zero or fewer minutes left shows "Provoláno" instead of a number.
        If P2 <= 0 Then
            frmVypis.lblZbyvajici.Text = "Provoláno"
        Else
            frmVypis.lblZbyvajici.Text = P2
        End If

    End Sub

    ''' <summary>
    ''' Sorts the rows loaded by NactiRTBoxU or NactiRTBoxU2 into the four lists by the same rules
    ''' as Rozuctuj, reading the column arrays instead of PoleSlov. It fills only the lists and the
    ''' PMin and PKc totals, not the per-group arrays, and hides frmVypis.GroupBox1.
    ''' </summary>
    Public Sub RozuctujU()
        Dim PUPodminka1 As Boolean
        Dim PSk1 As Boolean

        PUPodminka1 = True

        frmRozuctovani.LViewSl.Items.Clear()
        frmRozuctovani.LViewSk.Items.Clear()
        frmRozuctovani.LViewNp.Items.Clear()
        frmRozuctovani.LViewNz.Items.Clear()

        PMinSk = 0 : PMinSl = 0 : PMinNp = 0 : PMinNz = 0
        PKcSk = 0 : PKcSl = 0 : PKcNp = 0 : PKcNz = 0

        Dim PPSek As Single
        Dim X, PP1 As Int32
        Dim PocetHovoru As Int32
        Dim Datum, Zarovnani, Zarovnani2, Volany, PUDruh, PMDatum1 As String
        Dim PusObjev As Int32

        Dim Prom1, Prom2, Prom3, Prom4, Prom5, Prom6 As String
        Dim PMIN, PKcs As String

        Dim PPDoba1 As Int32
        Dim PRozCasV, Rozdil As Date
        Dim Porovnani, RozsireniPrerW As TimeSpan

        ' Nothing equals "" in VB, so only filled dates are counted. Rows 0 to PocetHovoru - 1 are
        ' then read, which takes the filled rows to come first.
        For X = 0 To UBound(PoleDatum)
            If PoleDatum(X) <> "" Then
                PocetHovoru = PocetHovoru + 1
            End If
        Next X

        For PP1 = 0 To PocetHovoru - 1

            PusObjev = 0

            ' Datum holds the called number and Volany the date; the list shows the date first,
            ' then the number.
            Datum = PoleCislo(PP1)
            Zarovnani = PoleCena(PP1)
            Zarovnani2 = PoleDelka(PP1)
            PMDatum1 = PoleDruh(PP1)
            ' PoleDruh needs at least five characters for this Substring. Trim drops the LF that a
            ' CR LF line end leaves before the type of every line after the first.
            PMDatum1 = PMDatum1.Trim.Substring(0, 5)
            Volany = PoleDatum(PP1)

            ' The statement's own duration is parsed, not the rounded value shown by the U
            ' loaders: "0:02:35" gives 155 seconds in PMIN.
            Rozdil = DateTime.Parse("00:00:00")
            PRozCasV = DateTime.Parse(Zarovnani2)
            Porovnani = PRozCasV.Subtract(Rozdil)
            RozsireniPrerW = Porovnani.Duration
            PMIN = RozsireniPrerW.TotalSeconds.ToString

            PKcs = Zarovnani

            For Each Radek As DataRow In frmHlavni.DsTelSeznam1.Tables("Teldata").Rows

                Prom1 = Radek("telefon1").ToString
                Prom2 = Radek("telefon2").ToString
                Prom3 = Radek("telefon3").ToString
                Prom4 = Radek("telefon4").ToString
                Prom5 = Radek("telefon5").ToString
                Prom6 = Radek("telefon6").ToString
                PUDruh = Radek("Nazev").ToString
                PSk1 = CBool(Radek("KodSS").ToString)

                ' The number is compared as an exact string with the six telefon columns; the
                ' first matching row decides between Sl and Sk by KodSS and ends the search.
                If Datum = Prom1 Or Datum = Prom2 Or Datum = Prom3 Or Datum = Prom4 Or Datum = Prom5 Or Datum = Prom6 Then

                    If PSk1 = PUPodminka1 Then
                        Dim MyItem2 As ListViewItem = New ListViewItem
                        MyItem2.Text = Volany
                        MyItem2.SubItems.Add(Datum)
                        MyItem2.SubItems.Add(Zarovnani)
                        MyItem2.SubItems.Add(Zarovnani2)
                        MyItem2.SubItems.Add(PUDruh)
                        frmRozuctovani.LViewSl.Items.Add(MyItem2)
                        PusObjev = 1
                        PMinSl = PMinSl + CSng(PMIN)
                        PKcSl = PKcSl + CSng(PKcs)

                        Exit For

                    End If
                    If PSk1 = False Then
                        Dim MyItem3 As ListViewItem = New ListViewItem
                        MyItem3.Text = Volany
                        MyItem3.SubItems.Add(Datum)
                        MyItem3.SubItems.Add(Zarovnani)
                        MyItem3.SubItems.Add(Zarovnani2)
                        MyItem3.SubItems.Add(PUDruh)
                        frmRozuctovani.LViewSk.Items.Add(MyItem3)
                        PusObjev = 1
                        PMinSk = PMinSk + CSng(PMIN)
                        PPDoba1 = Math.Floor(PMinNp / 60)
                        PKcSk = PKcSk + CSng(PKcs)

                        Exit For
                    End If

                End If
            Next

            ' Unmatched calls whose trimmed type starts with "Ostat" or "Zelen" go to Np, all
            ' others to Nz.
            If PusObjev = 0 Then
                If PMDatum1 = "Ostat" Or PMDatum1 = "Zelen" Then
                    Dim MyItem4 As ListViewItem = New ListViewItem
                    MyItem4.Text = Volany
                    MyItem4.SubItems.Add(Datum)
                    MyItem4.SubItems.Add(Zarovnani)
                    MyItem4.SubItems.Add(Zarovnani2)
                    MyItem4.SubItems.Add("Nezpoplatňovaný hovor")
                    frmRozuctovani.LViewNp.Items.Add(MyItem4)

                    PMinNp = PMinNp + CSng(PMIN)
                    PKcNp = PKcNp + CSng(PKcs)
                Else
                    Dim MyItem5 As ListViewItem = New ListViewItem
                    MyItem5.Text = Volany
                    MyItem5.SubItems.Add(Datum)
                    MyItem5.SubItems.Add(Zarovnani)
                    MyItem5.SubItems.Add(Zarovnani2)
                    MyItem5.SubItems.Add("Nenalezený účastník")
                    frmRozuctovani.LViewNz.Items.Add(MyItem5)
                    PMinNz = PMinNz + CSng(PMIN)
                    PKcNz = PKcNz + CSng(PKcs)
                End If

            End If
        Next

        PPSek = PMinSl + PMinSk + PMinNp + PMinNz

        frmRozuctovani.lblMinSl.Text = Math.Floor(PMinSl / 60) & ":" & Format((((PMinSl / 60) - (Math.Floor(PMinSl / 60))) * 60), "00")
        frmRozuctovani.lblMinSk.Text = Math.Floor(PMinSk / 60) & ":" & Format((((PMinSk / 60) - (Math.Floor(PMinSk / 60))) * 60), "00")
        frmRozuctovani.lblMinNp.Text = Math.Floor(PMinNp / 60) & ":" & Format((((PMinNp / 60) - (Math.Floor(PMinNp / 60))) * 60), "00")
        frmRozuctovani.lblMinNz.Text = Math.Floor(PMinNz / 60) & ":" & Format((((PMinNz / 60) - (Math.Floor(PMinNz / 60))) * 60), "00")
        frmVypis.lblMinut.Text = Math.Floor(PPSek / 60) & ":" & Format((((PPSek / 60) - (Math.Floor(PPSek / 60))) * 60), "00") & " minut"
        TiskMinut = Math.Floor(PPSek / 60) & ":" & Format((((PPSek / 60) - (Math.Floor(PPSek / 60))) * 60), "00") & " minut"
        frmRozuctovani.lblKcSl.Text = Format(PKcSl, "0.00 Kč")
        frmRozuctovani.lblKcSk.Text = Format(PKcSk, "0.00 Kč")
        frmRozuctovani.lblKcNz.Text = Format(PKcNz, "0.00 Kč")
        frmRozuctovani.lblKcNp.Text = Format(PKcNp, "0.00 Kč")
        ' This layout has no free-minute figures, so the group box is hidden and its labels show
        ' "None".
        frmVypis.GroupBox1.Visible = False
        frmVypis.lblProvolane.Text = "None"
        frmVypis.lblZbyvajici.Text = "None"
        frmVypis.lblPoskytnute.Text = "None"

    End Sub

End Module
