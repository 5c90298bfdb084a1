Option Strict Off
Option Explicit On

Partial Public Class dsGlobal
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TNastavenoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnnC1I = New Global.System.Data.DataColumn("nC1I", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnC1I)
            Me.columnnC1T = New Global.System.Data.DataColumn("nC1T", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnC1T)
            Me.columnnCenaADSL = New Global.System.Data.DataColumn("nCenaADSL", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCenaADSL)
            Me.columnnCenaINaDoma = New Global.System.Data.DataColumn("nCenaINaDoma", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCenaINaDoma)
            Me.columnnCenaInfolimit = New Global.System.Data.DataColumn("nCenaInfolimit", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCenaInfolimit)
            Me.columnnCenaMemobox = New Global.System.Data.DataColumn("nCenaMemobox", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCenaMemobox)
            Me.columnnCenaMobil = New Global.System.Data.DataColumn("nCenaMobil", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCenaMobil)
            Me.columnnCenaNajmu = New Global.System.Data.DataColumn("nCenaNajmu", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCenaNajmu)
            Me.columnnCenaOmezeni = New Global.System.Data.DataColumn("nCenaOmezeni", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCenaOmezeni)
            Me.columnnCenaPevna = New Global.System.Data.DataColumn("nCenaPevna", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCenaPevna)
            Me.columnnCenaPoplatky1 = New Global.System.Data.DataColumn("nCenaPoplatky1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCenaPoplatky1)
            Me.columnnCenaPoplatky2 = New Global.System.Data.DataColumn("nCenaPoplatky2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCenaPoplatky2)
            Me.columnnCenaPoplatky3 = New Global.System.Data.DataColumn("nCenaPoplatky3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCenaPoplatky3)
            Me.columnnCenaPoplatky4 = New Global.System.Data.DataColumn("nCenaPoplatky4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCenaPoplatky4)
            Me.columnnCenaPratele = New Global.System.Data.DataColumn("nCenaPratele", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCenaPratele)
            Me.columnnCenaSmerovani = New Global.System.Data.DataColumn("nCenaSmerovani", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCenaSmerovani)
            Me.columnnCenaZahranici = New Global.System.Data.DataColumn("nCenaZahranici", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCenaZahranici)
            Me.columnnCisloCele = New Global.System.Data.DataColumn("nCisloCele", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloCele)
            Me.columnnCisloDesetinne = New Global.System.Data.DataColumn("nCisloDesetinne", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloDesetinne)
            Me.columnnCisloDPH = New Global.System.Data.DataColumn("nCisloDPH", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloDPH)
            Me.columnnCisloEucet = New Global.System.Data.DataColumn("nCisloEucet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloEucet)
            Me.columnnCisloINaDoma = New Global.System.Data.DataColumn("nCisloINaDoma", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloINaDoma)
            Me.columnnCisloInfolimit = New Global.System.Data.DataColumn("nCisloInfolimit", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloInfolimit)
            Me.columnnCisloMemobox = New Global.System.Data.DataColumn("nCisloMemobox", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloMemobox)
            Me.columnnCisloMobil = New Global.System.Data.DataColumn("nCisloMobil", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloMobil)
            Me.columnnCisloNajem = New Global.System.Data.DataColumn("nCisloNajem", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloNajem)
            Me.columnnCisloOmezeni = New Global.System.Data.DataColumn("nCisloOmezeni", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloOmezeni)
            Me.columnnCisloPevna = New Global.System.Data.DataColumn("nCisloPevna", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloPevna)
            Me.columnnCisloPomer = New Global.System.Data.DataColumn("nCisloPomer", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloPomer)
            Me.columnnCisloPratele = New Global.System.Data.DataColumn("nCisloPratele", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloPratele)
            Me.columnnCisloSmerovani = New Global.System.Data.DataColumn("nCisloSmerovani", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloSmerovani)
            Me.columnnCisloTInternet = New Global.System.Data.DataColumn("nCisloTInternet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloTInternet)
            Me.columnnCisloTVolani = New Global.System.Data.DataColumn("nCisloTVolani", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloTVolani)
            Me.columnnCisloZahranici = New Global.System.Data.DataColumn("nCisloZahranici", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloZahranici)
            Me.columnnDruhLinky = New Global.System.Data.DataColumn("nDruhLinky", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnDruhLinky)
            Me.columnnDruhPratele = New Global.System.Data.DataColumn("nDruhPratele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnDruhPratele)
            Me.columnnKDPH = New Global.System.Data.DataColumn("nKDPH", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnKDPH)
            Me.columnnNazevADSL = New Global.System.Data.DataColumn("nNazevADSL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevADSL)
            Me.columnnNazevDPH = New Global.System.Data.DataColumn("nNazevDPH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevDPH)
            Me.columnnNazevEucet = New Global.System.Data.DataColumn("nNazevEucet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevEucet)
            Me.columnnNazevINaDoma = New Global.System.Data.DataColumn("nNazevINaDoma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevINaDoma)
            Me.columnnNazevInfolimit = New Global.System.Data.DataColumn("nNazevInfolimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevInfolimit)
            Me.columnnNazevMemobox = New Global.System.Data.DataColumn("nNazevMemobox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevMemobox)
            Me.columnnNazevMobil = New Global.System.Data.DataColumn("nNazevMobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevMobil)
            Me.columnnNazevNajmu = New Global.System.Data.DataColumn("nNazevNajmu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevNajmu)
            Me.columnnNazevOmezeni = New Global.System.Data.DataColumn("nNazevOmezeni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevOmezeni)
            Me.columnnNazevPevna = New Global.System.Data.DataColumn("nNazevPevna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevPevna)
            Me.columnnNazevPomer = New Global.System.Data.DataColumn("nNazevPomer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevPomer)
            Me.columnnNazevPoplatky1 = New Global.System.Data.DataColumn("nNazevPoplatky1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevPoplatky1)
            Me.columnnNazevPoplatky2 = New Global.System.Data.DataColumn("nNazevPoplatky2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevPoplatky2)
            Me.columnnNazevPoplatky3 = New Global.System.Data.DataColumn("nNazevPoplatky3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevPoplatky3)
            Me.columnnNazevPoplatky4 = New Global.System.Data.DataColumn("nNazevPoplatky4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevPoplatky4)
            Me.columnnNazevPratele = New Global.System.Data.DataColumn("nNazevPratele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevPratele)
            Me.columnnNazevSmerovana = New Global.System.Data.DataColumn("nNazevSmerovana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevSmerovana)
            Me.columnnNazevZahranici = New Global.System.Data.DataColumn("nNazevZahranici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevZahranici)
            Me.columnnPausalEucet = New Global.System.Data.DataColumn("nPausalEucet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPausalEucet)
            Me.columnnPausalInternet = New Global.System.Data.DataColumn("nPausalInternet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPausalInternet)
            Me.columnnPausalVolani = New Global.System.Data.DataColumn("nPausalVolani", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPausalVolani)
            Me.columnnPDPH = New Global.System.Data.DataColumn("nPDPH", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPDPH)
            Me.columnnPomer = New Global.System.Data.DataColumn("nPomer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPomer)
            Me.columnnPopisADSL = New Global.System.Data.DataColumn("nPopisADSL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisADSL)
            Me.columnnPopisEucet = New Global.System.Data.DataColumn("nPopisEucet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisEucet)
            Me.columnnPopisINaDoma = New Global.System.Data.DataColumn("nPopisINaDoma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisINaDoma)
            Me.columnnPopisInfolimit = New Global.System.Data.DataColumn("nPopisInfolimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisInfolimit)
            Me.columnnPopisMemobox = New Global.System.Data.DataColumn("nPopisMemobox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisMemobox)
            Me.columnnPopisMobil = New Global.System.Data.DataColumn("nPopisMobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisMobil)
            Me.columnnPopisNajmu = New Global.System.Data.DataColumn("nPopisNajmu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisNajmu)
            Me.columnnPopisOmezeni = New Global.System.Data.DataColumn("nPopisOmezeni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisOmezeni)
            Me.columnnPopisPevna = New Global.System.Data.DataColumn("nPopisPevna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisPevna)
            Me.columnnPopisPoplatky1 = New Global.System.Data.DataColumn("nPopisPoplatky1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisPoplatky1)
            Me.columnnPopisPoplatky2 = New Global.System.Data.DataColumn("nPopisPoplatky2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisPoplatky2)
            Me.columnnPopisPoplatky3 = New Global.System.Data.DataColumn("nPopisPoplatky3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisPoplatky3)
            Me.columnnPopisPoplatky4 = New Global.System.Data.DataColumn("nPopisPoplatky4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisPoplatky4)
            Me.columnnPopisPratele = New Global.System.Data.DataColumn("nPopisPratele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisPratele)
            Me.columnnPopisSmerovani = New Global.System.Data.DataColumn("nPopisSmerovani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisSmerovani)
            Me.columnnPopisZahranici = New Global.System.Data.DataColumn("nPopisZahranici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPopisZahranici)
            Me.columnnSluzbyInternet = New Global.System.Data.DataColumn("nSluzbyInternet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnSluzbyInternet)
            Me.columnnSluzbyVolani = New Global.System.Data.DataColumn("nSluzbyVolani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnSluzbyVolani)
            Me.columnnT1I = New Global.System.Data.DataColumn("nT1I", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnT1I)
            Me.columnnT1T = New Global.System.Data.DataColumn("nT1T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnT1T)
            Me.columnnText150 = New Global.System.Data.DataColumn("nText150", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnText150)
            Me.columnnTextDPH = New Global.System.Data.DataColumn("nTextDPH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextDPH)
            Me.columnnTextEucet = New Global.System.Data.DataColumn("nTextEucet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextEucet)
            Me.columnnTextINaDoma = New Global.System.Data.DataColumn("nTextINaDoma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextINaDoma)
            Me.columnnTextInfolimit = New Global.System.Data.DataColumn("nTextInfolimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextInfolimit)
            Me.columnnTextMemobox = New Global.System.Data.DataColumn("nTextMemobox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextMemobox)
            Me.columnnTextMobil = New Global.System.Data.DataColumn("nTextMobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextMobil)
            Me.columnnTextNajem = New Global.System.Data.DataColumn("nTextNajem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextNajem)
            Me.columnnTextOMezeni = New Global.System.Data.DataColumn("nTextOMezeni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextOMezeni)
            Me.columnnTextPevna = New Global.System.Data.DataColumn("nTextPevna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextPevna)
            Me.columnnTextPomer = New Global.System.Data.DataColumn("nTextPomer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextPomer)
            Me.columnnTextPratele = New Global.System.Data.DataColumn("nTextPratele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextPratele)
            Me.columnnTextSmerovani = New Global.System.Data.DataColumn("nTextSmerovani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextSmerovani)
            Me.columnnTextTInternet = New Global.System.Data.DataColumn("nTextTInternet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextTInternet)
            Me.columnnTextTVolani = New Global.System.Data.DataColumn("nTextTVolani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextTVolani)
            Me.columnnTextZahranici = New Global.System.Data.DataColumn("nTextZahranici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextZahranici)
            Me.columnnTInternet = New Global.System.Data.DataColumn("nTInternet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTInternet)
            Me.columnnTVolani = New Global.System.Data.DataColumn("nTVolani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTVolani)
            Me.columnnVcetneUdrzby = New Global.System.Data.DataColumn("nVcetneUdrzby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnVcetneUdrzby)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        '''<summary>
        '''Creates a new TNastavenoRow object.
        '''</summary>
        Public Function NewTNastavenoRow() As TNastavenoRow
            Return CType(Me.NewRow,TNastavenoRow)
        End Function
        
        '''<summary>
        '''Required method for telling the table where to find the DataRow type.
        '''</summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TNastavenoRow(builder)
        End Function
        
        '''<summary>
        '''Required method for telling the table where to find the DataRow type.
        '''</summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TNastavenoRow)
        End Function
        
        '''<summary>
        '''Event raised when a TNastavenoRow row is changed.
        '''</summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TNastavenoRowChanged(Me, New TNastavenoRowChangeEvent(CType(e.Row,TNastavenoRow), e.Action))
        End Sub
        
        '''<summary>
        '''Event raised when a TNastavenoRow row is changing.
        '''</summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TNastavenoRowChanging(Me, New TNastavenoRowChangeEvent(CType(e.Row,TNastavenoRow), e.Action))
        End Sub
        
        '''<summary>
        '''Event raised when a TNastavenoRow row is deleted.
        '''</summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TNastavenoRowDeleted(Me, New TNastavenoRowChangeEvent(CType(e.Row,TNastavenoRow), e.Action))
        End Sub
        
        '''<summary>
        '''Event raised when a TNastavenoRow row is deleting.
        '''</summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TNastavenoRowDeleting(Me, New TNastavenoRowChangeEvent(CType(e.Row,TNastavenoRow), e.Action))
        End Sub
        
        '''<summary>
        '''Removes a TNastavenoRow row from the table.
        '''</summary>
        Public Sub RemoveTNastavenoRow(ByVal row As TNastavenoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TNastavenoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTNastaveno As TNastavenoDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTNastaveno = CType(Me.Table,TNastavenoDataTable)
        End Sub
        
        Public Property ID As Integer
            Get
                Return CType(Me(Me.tableTNastaveno.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTNastaveno.IDColumn) = value
            End Set
        End Property
        
        Public Property nC1I As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nC1IColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nC1IColumn) = value
            End Set
        End Property
        
        Public Property nC1T As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nC1TColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nC1TColumn) = value
            End Set
        End Property
        
        Public Property nCenaADSL As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaADSLColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaADSLColumn) = value
            End Set
        End Property
        
        Public Property nCenaINaDoma As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaINaDomaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaINaDomaColumn) = value
            End Set
        End Property
        
        Public Property nCenaInfolimit As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaInfolimitColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaInfolimitColumn) = value
            End Set
        End Property
        
        Public Property nCenaMemobox As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaMemoboxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaMemoboxColumn) = value
            End Set
        End Property
        
        Public Property nCenaMobil As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaMobilColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaMobilColumn) = value
            End Set
        End Property
        
        Public Property nCenaNajmu As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaNajmuColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaNajmuColumn) = value
            End Set
        End Property
        
        Public Property nCenaOmezeni As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaOmezeniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaOmezeniColumn) = value
            End Set
        End Property
        
        Public Property nCenaPevna As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaPevnaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaPevnaColumn) = value
            End Set
        End Property
        
        Public Property nCenaPoplatky1 As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaPoplatky1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaPoplatky1Column) = value
            End Set
        End Property
        
        Public Property nCenaPoplatky2 As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaPoplatky2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaPoplatky2Column) = value
            End Set
        End Property
        
        Public Property nCenaPoplatky3 As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaPoplatky3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaPoplatky3Column) = value
            End Set
        End Property
        
        Public Property nCenaPoplatky4 As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaPoplatky4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaPoplatky4Column) = value
            End Set
        End Property
        
        Public Property nCenaPratele As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaPrateleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaPrateleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
