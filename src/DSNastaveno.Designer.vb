Option Strict Off
Option Explicit On

Partial Public Class DSNastaveno
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TNastavenoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnC1I As Global.System.Data.DataColumn
        
        Private columnnC1T As Global.System.Data.DataColumn
        
        Private columnnCenaADSL As Global.System.Data.DataColumn
        
        Private columnnCenaINaDoma As Global.System.Data.DataColumn
        
        Private columnnCenaInfolimit As Global.System.Data.DataColumn
        
        Private columnnCenaMemobox As Global.System.Data.DataColumn
        
        Private columnnCenaMobil As Global.System.Data.DataColumn
        
        Private columnnCenaNajmu As Global.System.Data.DataColumn
        
        Private columnnCenaOmezeni As Global.System.Data.DataColumn
        
        Private columnnCenaPevna As Global.System.Data.DataColumn
        
        Private columnnCenaPoplatky1 As Global.System.Data.DataColumn
        
        Private columnnCenaPoplatky2 As Global.System.Data.DataColumn
        
        Private columnnCenaPoplatky3 As Global.System.Data.DataColumn
        
        Private columnnCenaPoplatky4 As Global.System.Data.DataColumn
        
        Private columnnCenaPratele As Global.System.Data.DataColumn
        
        Private columnnCenaSmerovani As Global.System.Data.DataColumn
        
        Private columnnCenaZahranici As Global.System.Data.DataColumn
        
        Private columnnCisloCele As Global.System.Data.DataColumn
        
        Private columnnCisloDesetinne As Global.System.Data.DataColumn
        
        Private columnnCisloDPH As Global.System.Data.DataColumn
        
        Private columnnCisloEucet As Global.System.Data.DataColumn
        
        Private columnnCisloINaDoma As Global.System.Data.DataColumn
        
        Private columnnCisloInfolimit As Global.System.Data.DataColumn
        
        Private columnnCisloMemobox As Global.System.Data.DataColumn
        
        Private columnnCisloMobil As Global.System.Data.DataColumn
        
        Private columnnCisloNajem As Global.System.Data.DataColumn
        
        Private columnnCisloOmezeni As Global.System.Data.DataColumn
        
        Private columnnCisloPevna As Global.System.Data.DataColumn
        
        Private columnnCisloPomer As Global.System.Data.DataColumn
        
        Private columnnCisloPratele As Global.System.Data.DataColumn
        
        Private columnnCisloSmerovani As Global.System.Data.DataColumn
        
        Private columnnCisloTInternet As Global.System.Data.DataColumn
        
        Private columnnCisloTVolani As Global.System.Data.DataColumn
        
        Private columnnCisloZahranici As Global.System.Data.DataColumn
        
        Private columnnDruhLinky As Global.System.Data.DataColumn
        
        Private columnnDruhPratele As Global.System.Data.DataColumn
        
        Private columnnKDPH As Global.System.Data.DataColumn
        
        Private columnnNazevADSL As Global.System.Data.DataColumn
        
        Private columnnNazevDPH As Global.System.Data.DataColumn
        
        Private columnnNazevEucet As Global.System.Data.DataColumn
        
        Private columnnNazevINaDoma As Global.System.Data.DataColumn
        
        Private columnnNazevInfolimit As Global.System.Data.DataColumn
        
        Private columnnNazevMemobox As Global.System.Data.DataColumn
        
        Private columnnNazevMobil As Global.System.Data.DataColumn
        
        Private columnnNazevNajmu As Global.System.Data.DataColumn
        
        Private columnnNazevOmezeni As Global.System.Data.DataColumn
        
        Private columnnNazevPevna As Global.System.Data.DataColumn
        
        Private columnnNazevPomer As Global.System.Data.DataColumn
        
        Private columnnNazevPoplatky1 As Global.System.Data.DataColumn
        
        Private columnnNazevPoplatky2 As Global.System.Data.DataColumn
        
        Private columnnNazevPoplatky3 As Global.System.Data.DataColumn
        
        Private columnnNazevPoplatky4 As Global.System.Data.DataColumn
        
        Private columnnNazevPratele As Global.System.Data.DataColumn
        
        Private columnnNazevSmerovana As Global.System.Data.DataColumn
        
        Private columnnNazevZahranici As Global.System.Data.DataColumn
        
        Private columnnPausalEucet As Global.System.Data.DataColumn
        
        Private columnnPausalInternet As Global.System.Data.DataColumn
        
        Private columnnPausalVolani As Global.System.Data.DataColumn
        
        Private columnnPDPH As Global.System.Data.DataColumn
        
        Private columnnPomer As Global.System.Data.DataColumn
        
        Private columnnPopisADSL As Global.System.Data.DataColumn
        
        Private columnnPopisEucet As Global.System.Data.DataColumn
        
        Private columnnPopisINaDoma As Global.System.Data.DataColumn
        
        Private columnnPopisInfolimit As Global.System.Data.DataColumn
        
        Private columnnPopisMemobox As Global.System.Data.DataColumn
        
        Private columnnPopisMobil As Global.System.Data.DataColumn
        
        Private columnnPopisNajmu As Global.System.Data.DataColumn
        
        Private columnnPopisOmezeni As Global.System.Data.DataColumn
        
        Private columnnPopisPevna As Global.System.Data.DataColumn
        
        Private columnnPopisPoplatky1 As Global.System.Data.DataColumn
        
        Private columnnPopisPoplatky2 As Global.System.Data.DataColumn
        
        Private columnnPopisPoplatky3 As Global.System.Data.DataColumn
        
        Private columnnPopisPoplatky4 As Global.System.Data.DataColumn
        
        Private columnnPopisPratele As Global.System.Data.DataColumn
        
        Private columnnPopisSmerovani As Global.System.Data.DataColumn
        
        Private columnnPopisZahranici As Global.System.Data.DataColumn
        
        Private columnnSluzbyInternet As Global.System.Data.DataColumn
        
        Private columnnSluzbyVolani As Global.System.Data.DataColumn
        
        Private columnnT1I As Global.System.Data.DataColumn
        
        Private columnnT1T As Global.System.Data.DataColumn
        
        Private columnnText150 As Global.System.Data.DataColumn
        
        Private columnnTextDPH As Global.System.Data.DataColumn
        
        Private columnnTextEucet As Global.System.Data.DataColumn
        
        Private columnnTextINaDoma As Global.System.Data.DataColumn
        
        Private columnnTextInfolimit As Global.System.Data.DataColumn
        
        Private columnnTextMemobox As Global.System.Data.DataColumn
        
        Private columnnTextMobil As Global.System.Data.DataColumn
        
        Private columnnTextNajem As Global.System.Data.DataColumn
        
        Private columnnTextPevna As Global.System.Data.DataColumn
        
        Private columnnTextOMezeni As Global.System.Data.DataColumn
        
        Private columnnTextPomer As Global.System.Data.DataColumn
        
        Private columnnTextPratele As Global.System.Data.DataColumn
        
        Private columnnTextSmerovani As Global.System.Data.DataColumn
        
        Private columnnTextTInternet As Global.System.Data.DataColumn
        
        Private columnnTextTVolani As Global.System.Data.DataColumn
        
        Private columnnTextZahranici As Global.System.Data.DataColumn
        
        Private columnnTInternet As Global.System.Data.DataColumn
        
        Private columnnTVolani As Global.System.Data.DataColumn
        
        Private columnnVcetneUdrzby As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Public Overloads Function AddTNastavenoRow( _
                    ByVal nC1I As Single,  _
                    ByVal nC1T As Single,  _
                    ByVal nCenaADSL As Single,  _
                    ByVal nCenaINaDoma As Single,  _
                    ByVal nCenaInfolimit As Single,  _
                    ByVal nCenaMemobox As Single,  _
                    ByVal nCenaMobil As Single,  _
                    ByVal nCenaNajmu As Single,  _
                    ByVal nCenaOmezeni As Single,  _
                    ByVal nCenaPevna As Single,  _
                    ByVal nCenaPoplatky1 As Single,  _
                    ByVal nCenaPoplatky2 As Single,  _
                    ByVal nCenaPoplatky3 As Single,  _
                    ByVal nCenaPoplatky4 As Single,  _
                    ByVal nCenaPratele As Single,  _
                    ByVal nCenaSmerovani As Single,  _
                    ByVal nCenaZahranici As Single,  _
                    ByVal nCisloCele As Short,  _
                    ByVal nCisloDesetinne As Single,  _
                    ByVal nCisloDPH As Single,  _
                    ByVal nCisloEucet As Single,  _
                    ByVal nCisloINaDoma As Single,  _
                    ByVal nCisloInfolimit As Single,  _
                    ByVal nCisloMemobox As Single,  _
                    ByVal nCisloMobil As Single,  _
                    ByVal nCisloNajem As Single,  _
                    ByVal nCisloOmezeni As Single,  _
                    ByVal nCisloPevna As Single,  _
                    ByVal nCisloPomer As Single,  _
                    ByVal nCisloPratele As Single,  _
                    ByVal nCisloSmerovani As Single,  _
                    ByVal nCisloTInternet As Single,  _
                    ByVal nCisloTVolani As Single,  _
                    ByVal nCisloZahranici As Single,  _
                    ByVal nDruhLinky As String,  _
                    ByVal nDruhPratele As String,  _
                    ByVal nKDPH As Single,  _
                    ByVal nNazevADSL As String,  _
                    ByVal nNazevDPH As String,  _
                    ByVal nNazevEucet As String,  _
                    ByVal nNazevINaDoma As String,  _
                    ByVal nNazevInfolimit As String,  _
                    ByVal nNazevMemobox As String,  _
                    ByVal nNazevMobil As String,  _
                    ByVal nNazevNajmu As String,  _
                    ByVal nNazevOmezeni As String,  _
                    ByVal nNazevPevna As String,  _
                    ByVal nNazevPomer As String,  _
                    ByVal nNazevPoplatky1 As String,  _
                    ByVal nNazevPoplatky2 As String,  _
                    ByVal nNazevPoplatky3 As String,  _
                    ByVal nNazevPoplatky4 As String,  _
                    ByVal nNazevPratele As String,  _
                    ByVal nNazevSmerovana As String,  _
                    ByVal nNazevZahranici As String,  _
                    ByVal nPausalEucet As Single,  _
                    ByVal nPausalInternet As Single,  _
                    ByVal nPausalVolani As Single,  _
                    ByVal nPDPH As Single,  _
                    ByVal nPomer As Short,  _
                    ByVal nPopisADSL As String,  _
                    ByVal nPopisEucet As String,  _
                    ByVal nPopisINaDoma As String,  _
                    ByVal nPopisInfolimit As String,  _
                    ByVal nPopisMemobox As String,  _
                    ByVal nPopisMobil As String,  _
                    ByVal nPopisNajmu As String,  _
                    ByVal nPopisOmezeni As String,  _
                    ByVal nPopisPevna As String,  _
                    ByVal nPopisPoplatky1 As String,  _
                    ByVal nPopisPoplatky2 As String,  _
                    ByVal nPopisPoplatky3 As String,  _
                    ByVal nPopisPoplatky4 As String,  _
                    ByVal nPopisPratele As String,  _
                    ByVal nPopisSmerovani As String,  _
                    ByVal nPopisZahranici As String,  _
                    ByVal nSluzbyInternet As String,  _
                    ByVal nSluzbyVolani As String,  _
                    ByVal nT1I As String,  _
                    ByVal nT1T As String,  _
                    ByVal nText150 As String,  _
                    ByVal nTextDPH As String,  _
                    ByVal nTextEucet As String,  _
                    ByVal nTextINaDoma As String,  _
                    ByVal nTextInfolimit As String,  _
                    ByVal nTextMemobox As String,  _
                    ByVal nTextMobil As String,  _
                    ByVal nTextNajem As String,  _
                    ByVal nTextPevna As String,  _
                    ByVal nTextOMezeni As String,  _
                    ByVal nTextPomer As String,  _
                    ByVal nTextPratele As String,  _
                    ByVal nTextSmerovani As String,  _
                    ByVal nTextTInternet As String,  _
                    ByVal nTextTVolani As String,  _
                    ByVal nTextZahranici As String,  _
                    ByVal nTInternet As String,  _
                    ByVal nTVolani As String,  _
                    ByVal nVcetneUdrzby As String) As TNastavenoRow
            Dim rowTNastavenoRow As TNastavenoRow = CType(Me.NewRow,TNastavenoRow)
            Dim columnValuesArray() As Object = New Object() {nC1I, nC1T, nCenaADSL, nCenaINaDoma, nCenaInfolimit, nCenaMemobox, nCenaMobil, nCenaNajmu, nCenaOmezeni, nCenaPevna, nCenaPoplatky1, nCenaPoplatky2, nCenaPoplatky3, nCenaPoplatky4, nCenaPratele, nCenaSmerovani, nCenaZahranici, nCisloCele, nCisloDesetinne, nCisloDPH, nCisloEucet, nCisloINaDoma, nCisloInfolimit, nCisloMemobox, nCisloMobil, nCisloNajem, nCisloOmezeni, nCisloPevna, nCisloPomer, nCisloPratele, nCisloSmerovani, nCisloTInternet, nCisloTVolani, nCisloZahranici, nDruhLinky, nDruhPratele, nKDPH, nNazevADSL, nNazevDPH, nNazevEucet, nNazevINaDoma, nNazevInfolimit, nNazevMemobox, nNazevMobil, nNazevNajmu, nNazevOmezeni, nNazevPevna, nNazevPomer, nNazevPoplatky1, nNazevPoplatky2, nNazevPoplatky3, nNazevPoplatky4, nNazevPratele, nNazevSmerovana, nNazevZahranici, nPausalEucet, nPausalInternet, nPausalVolani, nPDPH, nPomer, nPopisADSL, nPopisEucet, nPopisINaDoma, nPopisInfolimit, nPopisMemobox, nPopisMobil, nPopisNajmu, nPopisOmezeni, nPopisPevna, nPopisPoplatky1, nPopisPoplatky2, nPopisPoplatky3, nPopisPoplatky4, nPopisPratele, nPopisSmerovani, nPopisZahranici, nSluzbyInternet, nSluzbyVolani, nT1I, nT1T, nText150, nTextDPH, nTextEucet, nTextINaDoma, nTextInfolimit, nTextMemobox, nTextMobil, nTextNajem, nTextPevna, nTextOMezeni, nTextPomer, nTextPratele, nTextSmerovani, nTextTInternet, nTextTVolani, nTextZahranici, nTInternet, nTVolani, nVcetneUdrzby, Nothing}
            rowTNastavenoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTNastavenoRow)
            Return rowTNastavenoRow
        End Function
        
        Public Function FindByID(ByVal ID As Integer) As TNastavenoRow
            Return CType(Me.Rows.Find(New Object() {ID}),TNastavenoRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TNastavenoDataTable = CType(MyBase.Clone,TNastavenoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TNastavenoDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnnC1I = MyBase.Columns("nC1I")
            Me.columnnC1T = MyBase.Columns("nC1T")
            Me.columnnCenaADSL = MyBase.Columns("nCenaADSL")
            Me.columnnCenaINaDoma = MyBase.Columns("nCenaINaDoma")
            Me.columnnCenaInfolimit = MyBase.Columns("nCenaInfolimit")
            Me.columnnCenaMemobox = MyBase.Columns("nCenaMemobox")
            Me.columnnCenaMobil = MyBase.Columns("nCenaMobil")
            Me.columnnCenaNajmu = MyBase.Columns("nCenaNajmu")
            Me.columnnCenaOmezeni = MyBase.Columns("nCenaOmezeni")
            Me.columnnCenaPevna = MyBase.Columns("nCenaPevna")
            Me.columnnCenaPoplatky1 = MyBase.Columns("nCenaPoplatky1")
            Me.columnnCenaPoplatky2 = MyBase.Columns("nCenaPoplatky2")
            Me.columnnCenaPoplatky3 = MyBase.Columns("nCenaPoplatky3")
            Me.columnnCenaPoplatky4 = MyBase.Columns("nCenaPoplatky4")
            Me.columnnCenaPratele = MyBase.Columns("nCenaPratele")
            Me.columnnCenaSmerovani = MyBase.Columns("nCenaSmerovani")
            Me.columnnCenaZahranici = MyBase.Columns("nCenaZahranici")
            Me.columnnCisloCele = MyBase.Columns("nCisloCele")
            Me.columnnCisloDesetinne = MyBase.Columns("nCisloDesetinne")
            Me.columnnCisloDPH = MyBase.Columns("nCisloDPH")
            Me.columnnCisloEucet = MyBase.Columns("nCisloEucet")
            Me.columnnCisloINaDoma = MyBase.Columns("nCisloINaDoma")
            Me.columnnCisloInfolimit = MyBase.Columns("nCisloInfolimit")
            Me.columnnCisloMemobox = MyBase.Columns("nCisloMemobox")
            Me.columnnCisloMobil = MyBase.Columns("nCisloMobil")
            Me.columnnCisloNajem = MyBase.Columns("nCisloNajem")
            Me.columnnCisloOmezeni = MyBase.Columns("nCisloOmezeni")
            Me.columnnCisloPevna = MyBase.Columns("nCisloPevna")
            Me.columnnCisloPomer = MyBase.Columns("nCisloPomer")
            Me.columnnCisloPratele = MyBase.Columns("nCisloPratele")
            Me.columnnCisloSmerovani = MyBase.Columns("nCisloSmerovani")
            Me.columnnCisloTInternet = MyBase.Columns("nCisloTInternet")
            Me.columnnCisloTVolani = MyBase.Columns("nCisloTVolani")
            Me.columnnCisloZahranici = MyBase.Columns("nCisloZahranici")
            Me.columnnDruhLinky = MyBase.Columns("nDruhLinky")
            Me.columnnDruhPratele = MyBase.Columns("nDruhPratele")
            Me.columnnKDPH = MyBase.Columns("nKDPH")
            Me.columnnNazevADSL = MyBase.Columns("nNazevADSL")
            Me.columnnNazevDPH = MyBase.Columns("nNazevDPH")
            Me.columnnNazevEucet = MyBase.Columns("nNazevEucet")
            Me.columnnNazevINaDoma = MyBase.Columns("nNazevINaDoma")
            Me.columnnNazevInfolimit = MyBase.Columns("nNazevInfolimit")
            Me.columnnNazevMemobox = MyBase.Columns("nNazevMemobox")
            Me.columnnNazevMobil = MyBase.Columns("nNazevMobil")
            Me.columnnNazevNajmu = MyBase.Columns("nNazevNajmu")
            Me.columnnNazevOmezeni = MyBase.Columns("nNazevOmezeni")
            Me.columnnNazevPevna = MyBase.Columns("nNazevPevna")
            Me.columnnNazevPomer = MyBase.Columns("nNazevPomer")
            Me.columnnNazevPoplatky1 = MyBase.Columns("nNazevPoplatky1")
            Me.columnnNazevPoplatky2 = MyBase.Columns("nNazevPoplatky2")
            Me.columnnNazevPoplatky3 = MyBase.Columns("nNazevPoplatky3")
            Me.columnnNazevPoplatky4 = MyBase.Columns("nNazevPoplatky4")
            Me.columnnNazevPratele = MyBase.Columns("nNazevPratele")
            Me.columnnNazevSmerovana = MyBase.Columns("nNazevSmerovana")
            Me.columnnNazevZahranici = MyBase.Columns("nNazevZahranici")
            Me.columnnPausalEucet = MyBase.Columns("nPausalEucet")
            Me.columnnPausalInternet = MyBase.Columns("nPausalInternet")
            Me.columnnPausalVolani = MyBase.Columns("nPausalVolani")
            Me.columnnPDPH = MyBase.Columns("nPDPH")
            Me.columnnPomer = MyBase.Columns("nPomer")
            Me.columnnPopisADSL = MyBase.Columns("nPopisADSL")
            Me.columnnPopisEucet = MyBase.Columns("nPopisEucet")
            Me.columnnPopisINaDoma = MyBase.Columns("nPopisINaDoma")
            Me.columnnPopisInfolimit = MyBase.Columns("nPopisInfolimit")
            Me.columnnPopisMemobox = MyBase.Columns("nPopisMemobox")
            Me.columnnPopisMobil = MyBase.Columns("nPopisMobil")
            Me.columnnPopisNajmu = MyBase.Columns("nPopisNajmu")
            Me.columnnPopisOmezeni = MyBase.Columns("nPopisOmezeni")
            Me.columnnPopisPevna = MyBase.Columns("nPopisPevna")
            Me.columnnPopisPoplatky1 = MyBase.Columns("nPopisPoplatky1")
            Me.columnnPopisPoplatky2 = MyBase.Columns("nPopisPoplatky2")
            Me.columnnPopisPoplatky3 = MyBase.Columns("nPopisPoplatky3")
            Me.columnnPopisPoplatky4 = MyBase.Columns("nPopisPoplatky4")
            Me.columnnPopisPratele = MyBase.Columns("nPopisPratele")
            Me.columnnPopisSmerovani = MyBase.Columns("nPopisSmerovani")
            Me.columnnPopisZahranici = MyBase.Columns("nPopisZahranici")
            Me.columnnSluzbyInternet = MyBase.Columns("nSluzbyInternet")
            Me.columnnSluzbyVolani = MyBase.Columns("nSluzbyVolani")
            Me.columnnT1I = MyBase.Columns("nT1I")
            Me.columnnT1T = MyBase.Columns("nT1T")
            Me.columnnText150 = MyBase.Columns("nText150")
            Me.columnnTextDPH = MyBase.Columns("nTextDPH")
            Me.columnnTextEucet = MyBase.Columns("nTextEucet")
            Me.columnnTextINaDoma = MyBase.Columns("nTextINaDoma")
            Me.columnnTextInfolimit = MyBase.Columns("nTextInfolimit")
            Me.columnnTextMemobox = MyBase.Columns("nTextMemobox")
            Me.columnnTextMobil = MyBase.Columns("nTextMobil")
            Me.columnnTextNajem = MyBase.Columns("nTextNajem")
            Me.columnnTextPevna = MyBase.Columns("nTextPevna")
            Me.columnnTextOMezeni = MyBase.Columns("nTextOMezeni")
            Me.columnnTextPomer = MyBase.Columns("nTextPomer")
            Me.columnnTextPratele = MyBase.Columns("nTextPratele")
            Me.columnnTextSmerovani = MyBase.Columns("nTextSmerovani")
            Me.columnnTextTInternet = MyBase.Columns("nTextTInternet")
            Me.columnnTextTVolani = MyBase.Columns("nTextTVolani")
            Me.columnnTextZahranici = MyBase.Columns("nTextZahranici")
            Me.columnnTInternet = MyBase.Columns("nTInternet")
            Me.columnnTVolani = MyBase.Columns("nTVolani")
            Me.columnnVcetneUdrzby = MyBase.Columns("nVcetneUdrzby")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
    End Class
    
End Class
