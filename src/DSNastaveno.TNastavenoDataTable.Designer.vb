Partial Public Class DSNastaveno
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TNastavenoDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("TNastaveno")
            Me.InitClass
        End Sub
        
        Public Event TNastavenoRowChanging As TNastavenoRowChangeEventHandler
        
        Public Event TNastavenoRowChanged As TNastavenoRowChangeEventHandler
        
        Public Event TNastavenoRowDeleting As TNastavenoRowChangeEventHandler
        
        Public Event TNastavenoRowDeleted As TNastavenoRowChangeEventHandler
        
        Friend ReadOnly Property nC1IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnC1I
            End Get
        End Property
        
        Friend ReadOnly Property nC1TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnC1T
            End Get
        End Property
        
        Friend ReadOnly Property nCenaADSLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaADSL
            End Get
        End Property
        
        Friend ReadOnly Property nCenaINaDomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaINaDoma
            End Get
        End Property
        
        Friend ReadOnly Property nCenaInfolimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaInfolimit
            End Get
        End Property
        
        Friend ReadOnly Property nCenaMemoboxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaMemobox
            End Get
        End Property
        
        Friend ReadOnly Property nCenaMobilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaMobil
            End Get
        End Property
        
        Friend ReadOnly Property nCenaNajmuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaNajmu
            End Get
        End Property
        
        Friend ReadOnly Property nCenaOmezeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaOmezeni
            End Get
        End Property
        
        Friend ReadOnly Property nCenaPevnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaPevna
            End Get
        End Property
        
        Friend ReadOnly Property nCenaPoplatky1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaPoplatky1
            End Get
        End Property
        
        Friend ReadOnly Property nCenaPoplatky2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaPoplatky2
            End Get
        End Property
        
        Friend ReadOnly Property nCenaPoplatky3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaPoplatky3
            End Get
        End Property
        
        Friend ReadOnly Property nCenaPoplatky4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaPoplatky4
            End Get
        End Property
        
        Friend ReadOnly Property nCenaPrateleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaPratele
            End Get
        End Property
        
        Friend ReadOnly Property nCenaSmerovaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaSmerovani
            End Get
        End Property
        
        Friend ReadOnly Property nCenaZahraniciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaZahranici
            End Get
        End Property
        
        Friend ReadOnly Property nCisloCeleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloCele
            End Get
        End Property
        
        Friend ReadOnly Property nCisloDesetinneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloDesetinne
            End Get
        End Property
        
        Friend ReadOnly Property nCisloDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloDPH
            End Get
        End Property
        
        Friend ReadOnly Property nCisloEucetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloEucet
            End Get
        End Property
        
        Friend ReadOnly Property nCisloINaDomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloINaDoma
            End Get
        End Property
        
        Friend ReadOnly Property nCisloInfolimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloInfolimit
            End Get
        End Property
        
        Friend ReadOnly Property nCisloMemoboxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloMemobox
            End Get
        End Property
        
        Friend ReadOnly Property nCisloMobilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloMobil
            End Get
        End Property
        
        Friend ReadOnly Property nCisloNajemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloNajem
            End Get
        End Property
        
        Friend ReadOnly Property nCisloOmezeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloOmezeni
            End Get
        End Property
        
        Friend ReadOnly Property nCisloPevnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloPevna
            End Get
        End Property
        
        Friend ReadOnly Property nCisloPomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloPomer
            End Get
        End Property
        
        Friend ReadOnly Property nCisloPrateleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloPratele
            End Get
        End Property
        
        Friend ReadOnly Property nCisloSmerovaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloSmerovani
            End Get
        End Property
        
        Friend ReadOnly Property nCisloTInternetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloTInternet
            End Get
        End Property
        
        Friend ReadOnly Property nCisloTVolaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloTVolani
            End Get
        End Property
        
        Friend ReadOnly Property nCisloZahraniciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloZahranici
            End Get
        End Property
        
        Friend ReadOnly Property nDruhLinkyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDruhLinky
            End Get
        End Property
        
        Friend ReadOnly Property nDruhPrateleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDruhPratele
            End Get
        End Property
        
        Friend ReadOnly Property nKDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnKDPH
            End Get
        End Property
        
        Friend ReadOnly Property nNazevADSLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevADSL
            End Get
        End Property
        
        Friend ReadOnly Property nNazevDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevDPH
            End Get
        End Property
        
        Friend ReadOnly Property nNazevEucetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevEucet
            End Get
        End Property
        
        Friend ReadOnly Property nNazevINaDomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevINaDoma
            End Get
        End Property
        
        Friend ReadOnly Property nNazevInfolimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevInfolimit
            End Get
        End Property
        
        Friend ReadOnly Property nNazevMemoboxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevMemobox
            End Get
        End Property
        
        Friend ReadOnly Property nNazevMobilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevMobil
            End Get
        End Property
        
        Friend ReadOnly Property nNazevNajmuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevNajmu
            End Get
        End Property
        
        Friend ReadOnly Property nNazevOmezeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevOmezeni
            End Get
        End Property
        
        Friend ReadOnly Property nNazevPevnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevPevna
            End Get
        End Property
        
        Friend ReadOnly Property nNazevPomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevPomer
            End Get
        End Property
        
        Friend ReadOnly Property nNazevPoplatky1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevPoplatky1
            End Get
        End Property
        
        Friend ReadOnly Property nNazevPoplatky2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevPoplatky2
            End Get
        End Property
        
        Friend ReadOnly Property nNazevPoplatky3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevPoplatky3
            End Get
        End Property
        
        Friend ReadOnly Property nNazevPoplatky4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevPoplatky4
            End Get
        End Property
        
        Friend ReadOnly Property nNazevPrateleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevPratele
            End Get
        End Property
        
        Friend ReadOnly Property nNazevSmerovanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevSmerovana
            End Get
        End Property
        
        Friend ReadOnly Property nNazevZahraniciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevZahranici
            End Get
        End Property
        
        Friend ReadOnly Property nPausalEucetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPausalEucet
            End Get
        End Property
        
        Friend ReadOnly Property nPausalInternetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPausalInternet
            End Get
        End Property
        
        Friend ReadOnly Property nPausalVolaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPausalVolani
            End Get
        End Property
        
        Friend ReadOnly Property nPDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPDPH
            End Get
        End Property
        
        Friend ReadOnly Property nPomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPomer
            End Get
        End Property
        
        Friend ReadOnly Property nPopisADSLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisADSL
            End Get
        End Property
        
        Friend ReadOnly Property nPopisEucetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisEucet
            End Get
        End Property
        
        Friend ReadOnly Property nPopisINaDomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisINaDoma
            End Get
        End Property
        
        Friend ReadOnly Property nPopisInfolimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisInfolimit
            End Get
        End Property
        
        Friend ReadOnly Property nPopisMemoboxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisMemobox
            End Get
        End Property
        
        Friend ReadOnly Property nPopisMobilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisMobil
            End Get
        End Property
        
        Friend ReadOnly Property nPopisNajmuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisNajmu
            End Get
        End Property
        
        Friend ReadOnly Property nPopisOmezeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisOmezeni
            End Get
        End Property
        
        Friend ReadOnly Property nPopisPevnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisPevna
            End Get
        End Property
        
        Friend ReadOnly Property nPopisPoplatky1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisPoplatky1
            End Get
        End Property
        
        Friend ReadOnly Property nPopisPoplatky2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisPoplatky2
            End Get
        End Property
        
        Friend ReadOnly Property nPopisPoplatky3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisPoplatky3
            End Get
        End Property
        
        Friend ReadOnly Property nPopisPoplatky4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisPoplatky4
            End Get
        End Property
        
        Friend ReadOnly Property nPopisPrateleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisPratele
            End Get
        End Property
        
        Friend ReadOnly Property nPopisSmerovaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisSmerovani
            End Get
        End Property
        
        Friend ReadOnly Property nPopisZahraniciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisZahranici
            End Get
        End Property
        
        Friend ReadOnly Property nSluzbyInternetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSluzbyInternet
            End Get
        End Property
        
        Friend ReadOnly Property nSluzbyVolaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSluzbyVolani
            End Get
        End Property
        
        Friend ReadOnly Property nT1IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnT1I
            End Get
        End Property
        
        Friend ReadOnly Property nT1TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnT1T
            End Get
        End Property
        
        Friend ReadOnly Property nText150Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnText150
            End Get
        End Property
        
        Friend ReadOnly Property nTextDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextDPH
            End Get
        End Property
        
        Friend ReadOnly Property nTextEucetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextEucet
            End Get
        End Property
        
        Friend ReadOnly Property nTextINaDomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextINaDoma
            End Get
        End Property
        
        Friend ReadOnly Property nTextInfolimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextInfolimit
            End Get
        End Property
        
        Friend ReadOnly Property nTextMemoboxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextMemobox
            End Get
        End Property
        
        Friend ReadOnly Property nTextMobilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextMobil
            End Get
        End Property
        
        Friend ReadOnly Property nTextNajemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextNajem
            End Get
        End Property
        
        Friend ReadOnly Property nTextPevnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextPevna
            End Get
        End Property
        
        Friend ReadOnly Property nTextOMezeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextOMezeni
            End Get
        End Property
        
        Friend ReadOnly Property nTextPomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextPomer
            End Get
        End Property
        
        Friend ReadOnly Property nTextPrateleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextPratele
            End Get
        End Property
        
        Friend ReadOnly Property nTextSmerovaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextSmerovani
            End Get
        End Property
        
        Friend ReadOnly Property nTextTInternetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextTInternet
            End Get
        End Property
        
        Friend ReadOnly Property nTextTVolaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextTVolani
            End Get
        End Property
        
        Friend ReadOnly Property nTextZahraniciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextZahranici
            End Get
        End Property
        
        Friend ReadOnly Property nTInternetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTInternet
            End Get
        End Property
        
        Friend ReadOnly Property nTVolaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTVolani
            End Get
        End Property
        
        Friend ReadOnly Property nVcetneUdrzbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnVcetneUdrzby
            End Get
        End Property
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TNastavenoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TNastavenoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TNastavenoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TNastavenoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
