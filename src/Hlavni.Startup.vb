' Loads the main form's data and shows its first screen. On Load, the form changes the working
' directory to InstalAdr and clears four typed datasets. It refills those datasets from seven data
' adapters, then NactiPromenne copies row 0 of each settings table into shared variables, so it
' must run after the fills. The title bar then shows the version and the registration state. When
' PS is True, a first-run message is shown, followed by the modal dialogs frmOstatni and then
' frmGlobal; frmOstatni's controls are switched to a first-run layout and restored once it closes.
Option Strict On
Option Explicit On

Imports System.Data.OleDb

Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form

#Region " DS a DA "
#Region " Vyber Pomer "

#End Region

#Region " Ulozeno 1 "
#End Region

#Region " Ulozeno 2 "
#End Region

#Region " Ulozeno 3 "
#End Region

#Region " Ulozeno 4 "

#End Region

#Region " Dataset a dataadapter"
#End Region

#Region " Prevody "
#End Region
#End Region
 ''' <summary>
 ''' Clears every dataset before filling it. Fill adds rows to a table that already has rows instead
 ''' of replacing them, so without Clear a second call could leave old rows at index 0, where
 ''' NactiPromenne reads.
 ''' </summary>
 Private Sub StartHlavni()


    ' ChDir changes the current directory for the whole process, so any relative path used after
    ' this point resolves against InstalAdr.
    ChDir(InstalAdr)

    Me.DsNastaveno1.Clear()
    Me.DsPocetSlov1.Clear()
    Me.DsTelSeznam1.Clear()
    Me.DsPrevod1.Clear()
    ' All four settings adapters fill the same DsNastaveno1. NactiPromenne later reads Rows(0) of
    ' TUlozeni1 to TUlozeni4, so each of those tables must have at least one row or the read
    ' throws.
    Me.DAUlozeno1.Fill(Me.DsNastaveno1)
    Me.DAUlozeno2.Fill(Me.DsNastaveno1)
    Me.DAUlozeno3.Fill(Me.DsNastaveno1)
    Me.DAUlozeno4.Fill(Me.DsNastaveno1)
    Me.DAPocetSlov.Fill(Me.DsPocetSlov1)
    Me.DATelSeznam.Fill(Me.DsTelSeznam1)
    Me.DAPrevod.Fill(Me.DsPrevod1)

    ' Must come after the fills above, because every value it reads comes from the freshly loaded
    ' row 0.
    NactiPromenne()


  End Sub

#Region "menu"
  Private Sub Hlavni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    ChDir(InstalAdr)

    StartHlavni()

    ' Uses the default instance of frmVypis, so this setting stays in place for every later
    ' showing of that form in the session.
    frmVypis.GroupBox1.Visible = True
    ' For example, with VerzeProgramu "1.2" and Registrovano True with RegistrJmeno "ABC", the
    ' title becomes "Telefon Detail ;  Verze : 1.2 ;  (ABC)". When not registered, the fixed word
    ' Neregistrováno appears in the brackets instead.
    If Registrovano = True Then
      Me.Text = "Telefon Detail ;  Verze : " & VerzeProgramu & " ;  (" & RegistrJmeno & ")"
    Else
      Me.Text = "Telefon Detail ;  Verze : " & VerzeProgramu & " ;  (" & "Neregistrováno" & ")"
    End If
    ' PS selects the first-run path, which walks the user through frmOstatni first and then
    ' frmGlobal before the main form appears.
    If PS = True Then
      MsgBox("Proběhlo první spuštění nového programu," & vbCrLf & "nyní je třeba nakonfigurovat globální nastavení programu" & vbCrLf & "a naplnit databázy daty Vámi volaných kontaktů.", vbOKOnly Or vbInformation, "První spuštení programu")
      ' Load runs before the main form is visible, so the first-run dialogs are centred on the
      ' screen rather than on their parent.
      frmGlobal.StartPosition = FormStartPosition.CenterScreen
      ' Hides Label1 and btVynuluj and shows Label3 only while the first-run dialog is open. The
      ' lines after ShowDialog put them back, because the same default instance is reused later.
      frmOstatni.Label1.Visible = False
      frmOstatni.btVynuluj.Visible = False
      frmOstatni.Label3.Visible = True
      frmOstatni.StartPosition = FormStartPosition.CenterScreen
      frmOstatni.ShowDialog()
      frmOstatni.Label1.Visible = True
      frmOstatni.btVynuluj.Visible = True
      frmOstatni.Label3.Visible = False
      frmOstatni.StartPosition = FormStartPosition.CenterParent
      ' ShowDialog blocks, so frmGlobal opens only after frmOstatni has closed. Its StartPosition
      ' is switched back to CenterParent only after it closes, so the first-run showing stays
      ' centred on the screen.
      frmGlobal.ShowDialog()
      frmGlobal.StartPosition = FormStartPosition.CenterParent
    Else
      ' Sets frmOstatni to the same normal layout that the first-run branch restores, so both
      ' paths leave the form in the same state.
      frmOstatni.Label1.Visible = True
      frmOstatni.btVynuluj.Visible = True
      frmOstatni.Label3.Visible = False
      frmOstatni.StartPosition = FormStartPosition.CenterParent

    End If

  End Sub
#End Region

  ''' <summary>
  ''' Copies each setting from row 0 of its table into a shared variable. Every value passes through
  ''' ToString before CInt, CSng or CBool. A DBNull field therefore becomes an empty string, and
  ''' converting that string to a number or Boolean throws. The string-to-number conversions use the
  ''' current culture, so "21,5" parses as 21.5 under a comma-decimal culture.
  ''' </summary>
  Private Sub NactiPromenne()

    ' Both values come from row 0 of TPocetSlov and must be whole-number text.
    nPocetSlovNaRadku = CInt(Me.DsPocetSlov1.TPocetSlov.Rows(0)("PocetSlovNaRadku").ToString)
    nCisloSloupce = CInt(Me.DsPocetSlov1.TPocetSlov.Rows(0)("TelCisloNaRadku").ToString)


    NazevDPH = Me.DsNastaveno1.TUlozeni1.Rows(0)("nNazevDPH").ToString
    pDPH = CSng(Me.DsNastaveno1.TUlozeni1.Rows(0)("npDPH").ToString)
    kDPH = CSng(Me.DsNastaveno1.TUlozeni1.Rows(0)("nkDPH").ToString)
    TextDPH = Me.DsNastaveno1.TUlozeni1.Rows(0)("nTextDPH").ToString
    CisloDPH = CSng(Me.DsNastaveno1.TUlozeni1.Rows(0)("nCisloDPH").ToString)
    TVolani = Me.DsNastaveno1.TUlozeni1.Rows(0)("nTVolani").ToString
    DruhLinky = Me.DsNastaveno1.TUlozeni1.Rows(0)("nDruhLinky").ToString
    PausalVolani = CSng(Me.DsNastaveno1.TUlozeni1.Rows(0)("nPausalVolani").ToString)
    SluzbyVolani = Me.DsNastaveno1.TUlozeni1.Rows(0)("nSluzbyVolani").ToString
    T1T = Me.DsNastaveno1.TUlozeni1.Rows(0)("nT1T").ToString
    ' VolneMinutyK is filled from column nC1T through CInt, so that column must hold numeric text.
    ' T1T, by contrast, is kept as a string.
    VolneMinutyK = CInt(Me.DsNastaveno1.TUlozeni1.Rows(0)("nC1T").ToString)
    TextTVolani = Me.DsNastaveno1.TUlozeni1.Rows(0)("nTextTVolani").ToString
    CisloTVolani = CSng(Me.DsNastaveno1.TUlozeni1.Rows(0)("nCisloTVolani").ToString)
    ' CBool on a string accepts "True" or "False" as well as numeric text: "0" gives False and any
    ' other number gives True.
    DruhSP = CBool(Me.DsNastaveno1.TUlozeni1.Rows(0)("nDruhSP").ToString)
        
    TInternet = Me.DsNastaveno1.TUlozeni1.Rows(0)("nTInternet").ToString
    PausalInternet = CSng(Me.DsNastaveno1.TUlozeni1.Rows(0)("nPausalInternet").ToString)
    SluzbyInternet = Me.DsNastaveno1.TUlozeni1.Rows(0)("nSluzbyInternet").ToString
    T1I = Me.DsNastaveno1.TUlozeni1.Rows(0)("nT1I").ToString
    C1I = CSng(Me.DsNastaveno1.TUlozeni1.Rows(0)("nC1I").ToString)
    TextTInternet = Me.DsNastaveno1.TUlozeni1.Rows(0)("nTextTInternet").ToString
    CisloTInternet = CSng(Me.DsNastaveno1.TUlozeni1.Rows(0)("nCisloTInternet").ToString)


    ' The block from here to the next table reads only from TUlozeni2.
    NazevEUcet = Me.DsNastaveno1.TUlozeni2.Rows(0)("nNazevEUcet").ToString
    PausalEucet = CSng(Me.DsNastaveno1.TUlozeni2.Rows(0)("nPausalEucet").ToString)
    PopisEucet = Me.DsNastaveno1.TUlozeni2.Rows(0)("nPopisEUcet").ToString
    TextEucet = Me.DsNastaveno1.TUlozeni2.Rows(0)("nTextEUcet").ToString
    CisloEucet = CSng(Me.DsNastaveno1.TUlozeni2.Rows(0)("nCisloEUcet").ToString)

    NazevNajmu = Me.DsNastaveno1.TUlozeni2.Rows(0)("nNazevNajmu").ToString
    CenaNajmu = CSng(Me.DsNastaveno1.TUlozeni2.Rows(0)("nCenaNajmu").ToString)
    PopisNajmu = Me.DsNastaveno1.TUlozeni2.Rows(0)("nPopisNajmu").ToString
    VcetneUdrzby = Me.DsNastaveno1.TUlozeni2.Rows(0)("nVcetneUdrzby").ToString
    TextNajem = Me.DsNastaveno1.TUlozeni2.Rows(0)("nTextNajem").ToString
    CisloNajem = CSng(Me.DsNastaveno1.TUlozeni2.Rows(0)("nCisloNajem").ToString)

    NazevPevna = Me.DsNastaveno1.TUlozeni2.Rows(0)("nNazevPevna").ToString
    CenaPevna = CSng(Me.DsNastaveno1.TUlozeni2.Rows(0)("nCenaPevna").ToString)
    PopisPevna = Me.DsNastaveno1.TUlozeni2.Rows(0)("nPopisPevna").ToString
    TextPevna = Me.DsNastaveno1.TUlozeni2.Rows(0)("nTextPevna").ToString
    CisloPevna = CSng(Me.DsNastaveno1.TUlozeni2.Rows(0)("nCisloPevna").ToString)
    NazevMobil = Me.DsNastaveno1.TUlozeni2.Rows(0)("nNazevMobil").ToString
    CenaMobil = CSng(Me.DsNastaveno1.TUlozeni2.Rows(0)("nCenaMobil").ToString)
    PopisMobil = Me.DsNastaveno1.TUlozeni2.Rows(0)("nPopisMobil").ToString
    TextMobil = Me.DsNastaveno1.TUlozeni2.Rows(0)("nTextMobil").ToString
    CisloMobil = CSng(Me.DsNastaveno1.TUlozeni2.Rows(0)("nCisloMobil").ToString)
    NazevZahranici = Me.DsNastaveno1.TUlozeni2.Rows(0)("nNazevZahranici").ToString
    CenaZahranici = CSng(Me.DsNastaveno1.TUlozeni2.Rows(0)("nCenaZahranici").ToString)
    PopisZahranici = Me.DsNastaveno1.TUlozeni2.Rows(0)("nPopisZahranici").ToString
    TextZahranici = Me.DsNastaveno1.TUlozeni2.Rows(0)("nTextZahranici").ToString
    CisloZahranici = CSng(Me.DsNastaveno1.TUlozeni2.Rows(0)("nCisloZahranici").ToString)
    NazevINaDoma = Me.DsNastaveno1.TUlozeni2.Rows(0)("nNazevINaDoma").ToString
    CenaINaDoma = CSng(Me.DsNastaveno1.TUlozeni2.Rows(0)("nCenaINaDoma").ToString)
    PopisINaDoma = Me.DsNastaveno1.TUlozeni2.Rows(0)("nPopisINaDoma").ToString
    TextINaDoma = Me.DsNastaveno1.TUlozeni2.Rows(0)("nTextINaDoma").ToString
    CisloINaDoma = CSng(Me.DsNastaveno1.TUlozeni2.Rows(0)("nCisloINaDoma").ToString)

    ' The remaining blocks read TUlozeni3 and then TUlozeni4, again taking only row 0 of each.
    NazevPratele = Me.DsNastaveno1.TUlozeni3.Rows(0)("nNazevPratele").ToString
    CenaPratele = CSng(Me.DsNastaveno1.TUlozeni3.Rows(0)("nCenaPratele").ToString)
    PopisPratele = Me.DsNastaveno1.TUlozeni3.Rows(0)("nPopisPratele").ToString
    DruhPratele = Me.DsNastaveno1.TUlozeni3.Rows(0)("nDruhPratele").ToString
    TextPratele = Me.DsNastaveno1.TUlozeni3.Rows(0)("nTextPratele").ToString
    CisloPratele = CSng(Me.DsNastaveno1.TUlozeni3.Rows(0)("nCisloPratele").ToString)

    NazevInfolimit = Me.DsNastaveno1.TUlozeni3.Rows(0)("nNazevInfolimit").ToString
    CenaInfolimit = CSng(Me.DsNastaveno1.TUlozeni3.Rows(0)("nCenaInfolimit").ToString)
    PopisInfolimit = Me.DsNastaveno1.TUlozeni3.Rows(0)("nPopisInfolimit").ToString
    TextInfolimit = Me.DsNastaveno1.TUlozeni3.Rows(0)("nTextInfolimit").ToString
    CisloInfolimit = CSng(Me.DsNastaveno1.TUlozeni3.Rows(0)("nCisloInfolimit").ToString)
    NazevMemobox = Me.DsNastaveno1.TUlozeni3.Rows(0)("nNazevMemobox").ToString
    CenaMemobox = CSng(Me.DsNastaveno1.TUlozeni3.Rows(0)("nCenaMemobox").ToString)
    PopisMemobox = Me.DsNastaveno1.TUlozeni3.Rows(0)("nPopisMemobox").ToString
    TextMemobox = Me.DsNastaveno1.TUlozeni3.Rows(0)("nTextMemobox").ToString
    CisloMemobox = CSng(Me.DsNastaveno1.TUlozeni3.Rows(0)("nCisloMemobox").ToString)
    NazevSmerovani = Me.DsNastaveno1.TUlozeni3.Rows(0)("nNazevSmerovana").ToString
    CenaSmerovani = CSng(Me.DsNastaveno1.TUlozeni3.Rows(0)("nCenaSmerovani").ToString)
    PopisSmerovani = Me.DsNastaveno1.TUlozeni3.Rows(0)("nPopisSmerovani").ToString
    TextSmerovani = Me.DsNastaveno1.TUlozeni3.Rows(0)("nTextSmerovani").ToString
    CisloSmerovani = CSng(Me.DsNastaveno1.TUlozeni3.Rows(0)("nCisloSmerovani").ToString)
    NazevOmezeni = Me.DsNastaveno1.TUlozeni3.Rows(0)("nNazevOmezeni").ToString
    CenaOmezeni = CSng(Me.DsNastaveno1.TUlozeni3.Rows(0)("nCenaOmezeni").ToString)
    PopisOmezeni = Me.DsNastaveno1.TUlozeni3.Rows(0)("nPopisOmezeni").ToString
    TextOmezeni = Me.DsNastaveno1.TUlozeni3.Rows(0)("nTextOmezeni").ToString
    CisloOmezeni = CSng(Me.DsNastaveno1.TUlozeni3.Rows(0)("nCisloOmezeni").ToString)

    NazevPomer = Me.DsNastaveno1.TUlozeni4.Rows(0)("nNazevPomer").ToString
    UrceniPomer = Me.DsNastaveno1.TUlozeni4.Rows(0)("nUrceniPomer").ToString
    PopisPomer = Me.DsNastaveno1.TUlozeni4.Rows(0)("nPopisPomer").ToString
    ARPomer = CBool(Me.DsNastaveno1.TUlozeni4.Rows(0)("nARPomer").ToString)
    PomerX = CInt(Me.DsNastaveno1.TUlozeni4.Rows(0)("nPomer").ToString)
    ' Turns the stored number into display text. Values of 200 or less become their decimal text,
    ' so 150 gives "150". 500 and 600 both give the automatic-ratio text. Any other value above
    ' 200, such as 300, matches no inner case and leaves PomerT as it was.
    Select Case PomerX
      Case Is > 200
        Select Case PomerX
          Case 500
            PomerT = "Automatické poměrování"
          Case 600
            PomerT = "Automatické poměrování"
        End Select

      Case Else
        PomerT = CStr(PomerX)
    End Select

    TextPomer = Me.DsNastaveno1.TUlozeni4.Rows(0)("nTextPomer").ToString
    CisloPomer = CSng(Me.DsNastaveno1.TUlozeni4.Rows(0)("nCisloPomer").ToString)
    ' Both flags pass through the same CBool string rules as DruhSP.
    NenalezeneP = CBool(Me.DsNastaveno1.TUlozeni4.Rows(0)("nNenalezene").ToString)
    NezpoplatneneP = CBool(Me.DsNastaveno1.TUlozeni4.Rows(0)("nNezpoplatnene").ToString)
    NazevADSL = Me.DsNastaveno1.TUlozeni4.Rows(0)("nNazevADSL").ToString
    CenaADSL = CSng(Me.DsNastaveno1.TUlozeni4.Rows(0)("nCenaADSL").ToString)
    PopisADSL = Me.DsNastaveno1.TUlozeni4.Rows(0)("nPopisADSL").ToString
    NazevPoplatky1 = Me.DsNastaveno1.TUlozeni4.Rows(0)("nNazevPoplatky1").ToString
    CenaPoplatky1 = CSng(Me.DsNastaveno1.TUlozeni4.Rows(0)("nCenaPoplatky1").ToString)
    PopisPoplatky1 = Me.DsNastaveno1.TUlozeni4.Rows(0)("nPopisPoplatky1").ToString
    NazevPoplatky2 = Me.DsNastaveno1.TUlozeni4.Rows(0)("nNazevPoplatky2").ToString
    CenaPoplatky2 = CSng(Me.DsNastaveno1.TUlozeni4.Rows(0)("nCenaPoplatky2").ToString)
    PopisPoplatky2 = Me.DsNastaveno1.TUlozeni4.Rows(0)("nPopisPoplatky2").ToString
    NazevPoplatky3 = Me.DsNastaveno1.TUlozeni4.Rows(0)("nNazevPoplatky3").ToString
    CenaPoplatky3 = CSng(Me.DsNastaveno1.TUlozeni4.Rows(0)("nCenaPoplatky3").ToString)
    PopisPoplatky3 = Me.DsNastaveno1.TUlozeni4.Rows(0)("nPopisPoplatky3").ToString
    NazevPoplatky4 = Me.DsNastaveno1.TUlozeni4.Rows(0)("nNazevPoplatky4").ToString
    CenaPoplatky4 = CSng(Me.DsNastaveno1.TUlozeni4.Rows(0)("nCenaPoplatky4").ToString)
    PopisPoplatky4 = Me.DsNastaveno1.TUlozeni4.Rows(0)("nPopisPoplatky4").ToString
    Text150 = Me.DsNastaveno1.TUlozeni4.Rows(0)("nText150").ToString
    ' CisloCele1 must be whole-number text. CisloDesetinne1 is kept as raw text with no numeric
    ' conversion.
    CisloCele1 = CInt(Me.DsNastaveno1.TUlozeni4.Rows(0)("nCisloCele").ToString)
    CisloDesetinne1 = Me.DsNastaveno1.TUlozeni4.Rows(0)("nCisloDesetinne").ToString

  End Sub



End Class
