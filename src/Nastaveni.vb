''' <summary>
''' Builds a read-only text summary of all current tariff and accounting settings each time the form
''' becomes visible. Naplnit walks the settings in a fixed order, calling Nadpis for each section
''' heading and Radek for each name-value line. Both append to the shared Obsah buffer, and Cena
''' formats each price without and with VAT. The finished text goes into one text box, followed by a
''' note on the price format.
''' </summary>
Public Class Nastaveni

    ''' <summary>
    ''' Only meaningful during a Naplnit run; it is emptied at the start, so showing the form twice
    ''' does not double the text.
    ''' </summary>
    Private Obsah As String

    ''' <summary>
    ''' VisibleChanged also fires on hiding, so filling only when visible rebuilds the summary on
    ''' every showing and picks up settings changed in between.
    ''' </summary>
    Private Sub Nastaveni_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then Naplnit()
    End Sub

    Private Sub btZavrit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btZavrit.Click
        Me.Close()
    End Sub

    Private Sub Naplnit()
        Obsah = ""
        Nadpis("Telefonní tarif")
        Radek("Tarif", TVolani)
        Radek("Druh linky", DruhLinky)
        Radek("Paušál volání", Cena(PausalVolani))
        Radek("Služby", SluzbyVolani)
        Radek("Volné minuty", CStr(VolneMinutyK))

        Nadpis("Internet")
        Radek("Přístup k internetu", TInternet)
        Radek("Druh přístupu", TextTInternet)
        Radek("Paušál internet", Cena(PausalInternet))
        Radek("Služby", SluzbyInternet)

        Nadpis("E-účet")
        Radek("E-účet", NazevEUcet)
        Radek("Platba", Cena(PausalEucet))
        Radek("Popis", PopisEucet)

        Nadpis("Pronajatý přístroj")
        Radek("Přístroj", NazevNajmu)
        Radek("Nájem", Cena(CenaNajmu))
        Radek("Popis", PopisNajmu)
        ' VcetneUdrzby is a one-letter code: V shows ANO, B shows NE, and any other value,
        ' including empty, shows XXX.
        If VcetneUdrzby = "V" Then
            Radek("Včetně údržby", "ANO")
        ElseIf VcetneUdrzby = "B" Then
            Radek("Včetně údržby", "NE")
        Else
            Radek("Včetně údržby", "XXX")
        End If

        Nadpis("Balíčky")
        Radek("Pevná", NazevPevna & ", " & Cena(CenaPevna))
        Radek("Popis", PopisPevna)
        Radek("Mobil", NazevMobil & ", " & Cena(CenaMobil))
        Radek("Popis", PopisMobil)
        Radek("Zahraničí", NazevZahranici & ", " & Cena(CenaZahranici))
        Radek("Popis", PopisZahranici)
        Radek("Internet NaDoma", NazevINaDoma & ", " & Cena(CenaINaDoma))
        Radek("Popis", PopisINaDoma)

        Nadpis("Služby")
        Radek("Omezení", NazevOmezeni & ", " & Cena(CenaOmezeni))
        Radek("Popis", PopisOmezeni)
        Radek("Memobox", NazevMemobox & ", " & Cena(CenaMemobox))
        Radek("Popis", PopisMemobox)
        Radek("Přátelé/Partneři", DruhPratele & ", " & Cena(CenaPratele))
        Radek("Popis", PopisPratele)
        Radek("Infolimit", NazevInfolimit & ", " & Cena(CenaInfolimit))
        Radek("Popis", PopisInfolimit)
        Radek("Směrování", NazevSmerovani & ", " & Cena(CenaSmerovani))
        Radek("Popis", PopisSmerovani)

        Nadpis("Rozúčtování")
        Radek("Způsob", NazevPomer)
        Radek("Určení", UrceniPomer)
        Radek("Popis", PopisPomer)
        Radek("Poměr služebních hovorů", PomerT)
        ' True sends these calls to the private side, False to the business side.
        If NenalezeneP Then
            Radek("Nenalezená čísla přiřadit", "Soukromým")
        Else
            Radek("Nenalezená čísla přiřadit", "Služebním")
        End If
        If NezpoplatneneP Then
            Radek("Nezpoplatňovaná čísla přiřadit", "Soukromým")
        Else
            Radek("Nezpoplatňovaná čísla přiřadit", "Služebním")
        End If

        Nadpis("Ostatní poplatky")
        Radek("Poplatek 1", NazevPoplatky1 & ", " & Cena(CenaPoplatky1))
        Radek("Poplatek 2", NazevPoplatky2 & ", " & Cena(CenaPoplatky2))
        Radek("Poplatek 3", NazevPoplatky3 & ", " & Cena(CenaPoplatky3))
        Radek("Poplatek 4", NazevPoplatky4 & ", " & Cena(CenaPoplatky4))

        Nadpis("DPH")
        Radek("DPH", NazevDPH)
        Radek("Sazba DPH", CStr(pDPH))
        Radek("Koeficient DPH", CStr(kDPH))

        txtNastaveni.Text = Obsah & vbCrLf & "Ceny jsou uvedeny v Kč bez DPH / s DPH."
        txtNastaveni.SelectionStart = 0
        txtNastaveni.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Obsah is empty only before the first section, so every heading except the first gets a blank
    ''' line above it.
    ''' </summary>
    Private Sub Nadpis(ByVal Nazev As String)
        If Obsah <> "" Then Obsah &= vbCrLf
        Obsah &= "=== " & Nazev & " ===" & vbCrLf
    End Sub

    Private Sub Radek(ByVal Nazev As String, ByVal Hodnota As String)
        Obsah &= Nazev & ": " & Hodnota & vbCrLf
    End Sub

    ''' <summary>
    ''' Example: Castka 100 with kDPH 1.2 gives "100.00 / 120.00", or commas as decimal separators
    ''' under a Czech culture, since Format follows the current culture.
    ''' </summary>
    Private Function Cena(ByVal Castka As Single) As String
        Return Format(Castka, "0.00") & " / " & Format(Castka * kDPH, "0.00")
    End Function
End Class
