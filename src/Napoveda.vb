''' <summary>
''' Shows the program's built-in help in a single text box and closes when the button is pressed.
''' The whole text is assembled once in the Load handler from string literals joined with vbCrLf. It
''' is grouped into capitalised sections that walk through the program's menus: statements,
''' contacts, global settings, registration, data work, links, help and exit. Nothing is read from
''' files or settings, so a change to any menu has to be mirrored here by editing the literal by
''' hand. After filling, the caret is moved to the very start so the help opens at its first line.
''' </summary>
Public Class Napoveda

    ''' <summary>
    ''' The text does not depend on any program state, so every load of the form produces the same
    ''' content.
    ''' </summary>
    Private Sub Napoveda_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each section is a heading line in capitals followed by one line per menu item, and a
        ' bare vbCrLf between sections leaves an empty line. The registration address quoted in
        ' the text is the same one post.vb sends to, so the two must be changed together.
        txtNapoveda.Text = _
            "Telefon Detail" & vbCrLf & _
            "Program načte detailní výpis hovorů z telefonního vyúčtování, rozdělí hovory na služební a soukromé podle databáze kontaktů a podle nastavených tarifů rozdělí i stálé měsíční platby." & vbCrLf & _
            vbCrLf & _
            "DETAILNÍ VÝPISY" & vbCrLf & _
            "Výpisy Telefónica O2 - Komletní výpis od 01.11.2005: načte kompletní měsíční výpis (*.csv) ve tvaru platném od 1. 11. 2005." & vbCrLf & _
            "Výpisy Telefónica O2 - Kompletní výpis do 30.10.2005: načte kompletní měsíční výpis (*.csv) ve tvaru platném do 30. 10. 2005." & vbCrLf & _
            "Výpisy Telefónica O2 - Neúplný měsíční výpis: načte výpis za část měsíce (*.csv)." & vbCrLf & _
            "Výpis Karneval: načte výpis služby Karneval (*.txt)." & vbCrLf & _
            "Výpis UPC - Výpis UPC s počtem provol.jednotek: načte výpis UPC s počtem provolaných jednotek (*.txt)." & vbCrLf & _
            "Výpis UPC - Výpis UPC bez počtu provol.jednotek: načte výpis UPC bez počtu provolaných jednotek (*.txt)." & vbCrLf & _
            "Načtené hovory se zobrazí v okně výpisu. V něm nabídka Rozúčtování - Rozúčtování hovorů ukáže hovory soukromé, služební, nezpoplatňované a nenalezené a rozdělení stálých plateb; sestavu lze vytisknout. Číslo z karty Nenalezené lze přidat do seznamu kontaktů nebo vyhledat na internetu. Nabídka Tisk vytiskne výpis hovorů. Tisk je možný jen v registrované verzi." & vbCrLf & _
            vbCrLf & _
            "DATABÁZE KONTAKTŮ" & vbCrLf & _
            "Přidat nový záznam: otevře prázdnou kartu volaného účastníka. Vyplňte název účastníka, telefonní číslo 1 (čísla 2 až 6 jsou nepovinná) a zvolte soukromý nebo služební kontakt. Hovory na čísla z karty se podle této volby počítají jako soukromé nebo služební." & vbCrLf & _
            "Seznam kontaktů: zobrazí seznam karet; karty lze zobrazit, opravit, smazat, přidat a hledat (podle názvu, ulice, města, IČ, DIČ nebo čísla)." & vbCrLf & _
            vbCrLf & _
            "GLOBÁLNÍ NASTAVENÍ" & vbCrLf & _
            "Nastavení tarifů: volba telefonního tarifu a druhu linky, přístupu k internetu, E-účtu, pronajatého přístroje, balíčků, služeb Omezení, Memobox, Přátelé/Partneři, Infolimit a Směrování, způsobu rozúčtování stálých plateb, přiřazení nenalezených a nezpoplatňovaných hovorů, ostatních poplatků a DPH. Tlačítko Zobrazit nastavení ukáže celé aktuální nastavení." & vbCrLf & _
            "Ostatní: první den zúčtovacího období (pro Telefónica O2 a pro Karneval nebo UPC) a vynulování počitadla spuštění programu." & vbCrLf & _
            vbCrLf & _
            "REGISTRACE" & vbCrLf & _
            "Žádost o registrační číslo: po vyplnění povinných údajů odešle tlačítko Registrovat On-line registrační soubor e-mailem autorovi; tlačítko Registrovat E-mailem uloží registrační soubor do zvolené složky a ten pak odešlete jako přílohu e-mailu na adresu registrace@vyvojar.example." & vbCrLf & _
            "Vložení registračního čísla: načte obdržený registrační soubor (*.rgk)." & vbCrLf & _
            vbCrLf & _
            "PRÁCE S DATY" & vbCrLf & _
            "Záloha dat: uloží data programu do zvolené složky (podsložka Zaloha Telefon Detail)." & vbCrLf & _
            "Obnova dat ze zálohy: nahradí stávající data daty ze zálohy." & vbCrLf & _
            "Kontrola duplicity čísel: vyhledá telefonní čísla uvedená na více kartách." & vbCrLf & _
            "Převod dat z verze 10: převezme kontakty ze starší verze programu (TelVyp 10)." & vbCrLf & _
            "Obnova dat před převodem: vrátí kontakty do stavu před převodem z verze 10." & vbCrLf & _
            vbCrLf & _
            "DŮLEŽITÉ ODKAZY" & vbCrLf & _
            "Aktualizace ceníku Telefónica O2, Aktualizace programu, Vyhledavač telefonních čísel: otevřou příslušné internetové stránky." & vbCrLf & _
            vbCrLf & _
            "NÁPOVĚDA" & vbCrLf & _
            "O programu: verze programu a registrační kód. Nápověda: tento text. Změny ve verzi: přehled změn v této verzi." & vbCrLf & _
            vbCrLf & _
            "KONEC" & vbCrLf & _
            "Konec progarmu: uloží nastavení a ukončí program."
        ' A selection start of 0 with length 0 puts the caret before the first character with
        ' nothing highlighted, so the box shows the top of the text rather than wherever assigning
        ' Text left the caret.
        txtNapoveda.SelectionStart = 0
        txtNapoveda.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' The form keeps no state, so closing it needs no saving step.
    ''' </summary>
    Private Sub btZavrit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btZavrit.Click
        Me.Close()
    End Sub
End Class
