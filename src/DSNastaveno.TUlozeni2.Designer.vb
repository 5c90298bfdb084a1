Partial Public Class DSNastaveno
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TUlozeni2DataTable
        Inherits Global.System.Data.DataTable
        
        Public Event TUlozeni2RowChanging As TUlozeni2RowChangeEventHandler
        
        Public Event TUlozeni2RowChanged As TUlozeni2RowChangeEventHandler
        
        Public Event TUlozeni2RowDeleting As TUlozeni2RowChangeEventHandler
        
        Public Event TUlozeni2RowDeleted As TUlozeni2RowChangeEventHandler
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnnCenaINaDoma As Global.System.Data.DataColumn
        
        Private columnnCenaMobil As Global.System.Data.DataColumn
        
        Private columnnCenaNajmu As Global.System.Data.DataColumn
        
        Private columnnCenaPevna As Global.System.Data.DataColumn
        
        Private columnnCenaZahranici As Global.System.Data.DataColumn
        
        Private columnnCisloEucet As Global.System.Data.DataColumn
        
        Private columnnCisloINaDoma As Global.System.Data.DataColumn
        
        Private columnnCisloMobil As Global.System.Data.DataColumn
        
        Private columnnCisloNajem As Global.System.Data.DataColumn
        
        Private columnnCisloPevna As Global.System.Data.DataColumn
        
        Private columnnCisloZahranici As Global.System.Data.DataColumn
        
        Private columnnNazevEucet As Global.System.Data.DataColumn
        
        Private columnnNazevINaDoma As Global.System.Data.DataColumn
        
        Private columnnNazevMobil As Global.System.Data.DataColumn
        
        Private columnnNazevNajmu As Global.System.Data.DataColumn
        
        Private columnnNazevPevna As Global.System.Data.DataColumn
        
        Private columnnNazevZahranici As Global.System.Data.DataColumn
        
        Private columnnPausalEucet As Global.System.Data.DataColumn
        
        Private columnnPopisEucet As Global.System.Data.DataColumn
        
        Private columnnPopisINaDoma As Global.System.Data.DataColumn
        
        Private columnnPopisMobil As Global.System.Data.DataColumn
        
        Private columnnPopisNajmu As Global.System.Data.DataColumn
        
        Private columnnPopisPevna As Global.System.Data.DataColumn
        
        Private columnnPopisZahranici As Global.System.Data.DataColumn
        
        Private columnnTextEucet As Global.System.Data.DataColumn
        
        Private columnnTextINaDoma As Global.System.Data.DataColumn
        
        Private columnnTextMobil As Global.System.Data.DataColumn
        
        Private columnnTextNajem As Global.System.Data.DataColumn
        
        Private columnnTextPevna As Global.System.Data.DataColumn
        
        Private columnnTextZahranici As Global.System.Data.DataColumn
        
        Private columnnVcetneUdrzby As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("TUlozeni2")
            Me.InitClass
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property nCenaINaDomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaINaDoma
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
        
        Friend ReadOnly Property nCenaPevnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaPevna
            End Get
        End Property
        
        Friend ReadOnly Property nCenaZahraniciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaZahranici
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
        
        Friend ReadOnly Property nCisloPevnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloPevna
            End Get
        End Property
        
        Friend ReadOnly Property nCisloZahraniciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloZahranici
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
        
        Friend ReadOnly Property nNazevPevnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevPevna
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
        
        Friend ReadOnly Property nPopisPevnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisPevna
            End Get
        End Property
        
        Friend ReadOnly Property nPopisZahraniciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisZahranici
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
        
        Friend ReadOnly Property nTextZahraniciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextZahranici
            End Get
        End Property
        
        Friend ReadOnly Property nVcetneUdrzbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnVcetneUdrzby
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnnCenaINaDoma = MyBase.Columns("nCenaINaDoma")
            Me.columnnCenaMobil = MyBase.Columns("nCenaMobil")
            Me.columnnCenaNajmu = MyBase.Columns("nCenaNajmu")
            Me.columnnCenaPevna = MyBase.Columns("nCenaPevna")
            Me.columnnCenaZahranici = MyBase.Columns("nCenaZahranici")
            Me.columnnCisloEucet = MyBase.Columns("nCisloEucet")
            Me.columnnCisloINaDoma = MyBase.Columns("nCisloINaDoma")
            Me.columnnCisloMobil = MyBase.Columns("nCisloMobil")
            Me.columnnCisloNajem = MyBase.Columns("nCisloNajem")
            Me.columnnCisloPevna = MyBase.Columns("nCisloPevna")
            Me.columnnCisloZahranici = MyBase.Columns("nCisloZahranici")
            Me.columnnNazevEucet = MyBase.Columns("nNazevEucet")
            Me.columnnNazevINaDoma = MyBase.Columns("nNazevINaDoma")
            Me.columnnNazevMobil = MyBase.Columns("nNazevMobil")
            Me.columnnNazevNajmu = MyBase.Columns("nNazevNajmu")
            Me.columnnNazevPevna = MyBase.Columns("nNazevPevna")
            Me.columnnNazevZahranici = MyBase.Columns("nNazevZahranici")
            Me.columnnPausalEucet = MyBase.Columns("nPausalEucet")
            Me.columnnPopisEucet = MyBase.Columns("nPopisEucet")
            Me.columnnPopisINaDoma = MyBase.Columns("nPopisINaDoma")
            Me.columnnPopisMobil = MyBase.Columns("nPopisMobil")
            Me.columnnPopisNajmu = MyBase.Columns("nPopisNajmu")
            Me.columnnPopisPevna = MyBase.Columns("nPopisPevna")
            Me.columnnPopisZahranici = MyBase.Columns("nPopisZahranici")
            Me.columnnTextEucet = MyBase.Columns("nTextEucet")
            Me.columnnTextINaDoma = MyBase.Columns("nTextINaDoma")
            Me.columnnTextMobil = MyBase.Columns("nTextMobil")
            Me.columnnTextNajem = MyBase.Columns("nTextNajem")
            Me.columnnTextPevna = MyBase.Columns("nTextPevna")
            Me.columnnTextZahranici = MyBase.Columns("nTextZahranici")
            Me.columnnVcetneUdrzby = MyBase.Columns("nVcetneUdrzby")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnnCenaINaDoma = New Global.System.Data.DataColumn("nCenaINaDoma", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaINaDoma)
            Me.columnnCenaMobil = New Global.System.Data.DataColumn("nCenaMobil", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaMobil)
            Me.columnnCenaNajmu = New Global.System.Data.DataColumn("nCenaNajmu", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaNajmu)
            Me.columnnCenaPevna = New Global.System.Data.DataColumn("nCenaPevna", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaPevna)
            Me.columnnCenaZahranici = New Global.System.Data.DataColumn("nCenaZahranici", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaZahranici)
            Me.columnnCisloEucet = New Global.System.Data.DataColumn("nCisloEucet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloEucet)
            Me.columnnCisloINaDoma = New Global.System.Data.DataColumn("nCisloINaDoma", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloINaDoma)
            Me.columnnCisloMobil = New Global.System.Data.DataColumn("nCisloMobil", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloMobil)
            Me.columnnCisloNajem = New Global.System.Data.DataColumn("nCisloNajem", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloNajem)
            Me.columnnCisloPevna = New Global.System.Data.DataColumn("nCisloPevna", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloPevna)
            Me.columnnCisloZahranici = New Global.System.Data.DataColumn("nCisloZahranici", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloZahranici)
            Me.columnnNazevEucet = New Global.System.Data.DataColumn("nNazevEucet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevEucet)
            Me.columnnNazevINaDoma = New Global.System.Data.DataColumn("nNazevINaDoma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevINaDoma)
            Me.columnnNazevMobil = New Global.System.Data.DataColumn("nNazevMobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevMobil)
            Me.columnnNazevNajmu = New Global.System.Data.DataColumn("nNazevNajmu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevNajmu)
            Me.columnnNazevPevna = New Global.System.Data.DataColumn("nNazevPevna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevPevna)
            Me.columnnNazevZahranici = New Global.System.Data.DataColumn("nNazevZahranici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevZahranici)
            Me.columnnPausalEucet = New Global.System.Data.DataColumn("nPausalEucet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPausalEucet)
            Me.columnnPopisEucet = New Global.System.Data.DataColumn("nPopisEucet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisEucet)
            Me.columnnPopisINaDoma = New Global.System.Data.DataColumn("nPopisINaDoma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisINaDoma)
            Me.columnnPopisMobil = New Global.System.Data.DataColumn("nPopisMobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisMobil)
            Me.columnnPopisNajmu = New Global.System.Data.DataColumn("nPopisNajmu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisNajmu)
            Me.columnnPopisPevna = New Global.System.Data.DataColumn("nPopisPevna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisPevna)
            Me.columnnPopisZahranici = New Global.System.Data.DataColumn("nPopisZahranici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisZahranici)
            Me.columnnTextEucet = New Global.System.Data.DataColumn("nTextEucet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextEucet)
            Me.columnnTextINaDoma = New Global.System.Data.DataColumn("nTextINaDoma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextINaDoma)
            Me.columnnTextMobil = New Global.System.Data.DataColumn("nTextMobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextMobil)
            Me.columnnTextNajem = New Global.System.Data.DataColumn("nTextNajem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextNajem)
            Me.columnnTextPevna = New Global.System.Data.DataColumn("nTextPevna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextPevna)
            Me.columnnTextZahranici = New Global.System.Data.DataColumn("nTextZahranici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextZahranici)
            Me.columnnVcetneUdrzby = New Global.System.Data.DataColumn("nVcetneUdrzby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnVcetneUdrzby)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TUlozeni2Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TUlozeni2Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TUlozeni2RowChanged(Me, New TUlozeni2RowChangeEvent(CType(e.Row,TUlozeni2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TUlozeni2RowChanging(Me, New TUlozeni2RowChangeEvent(CType(e.Row,TUlozeni2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TUlozeni2RowDeleted(Me, New TUlozeni2RowChangeEvent(CType(e.Row,TUlozeni2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TUlozeni2RowDeleting(Me, New TUlozeni2RowChangeEvent(CType(e.Row,TUlozeni2Row), e.Action))
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TUlozeni2Row
        Inherits Global.System.Data.DataRow
        
        Private tableTUlozeni2 As TUlozeni2DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTUlozeni2 = CType(Me.Table,TUlozeni2DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTUlozeni2.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTUlozeni2.IDColumn) = value
            End Set
        End Property
        
        Public Property nCenaINaDoma() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nCenaINaDomaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nCenaINaDomaColumn) = value
            End Set
        End Property
        
        Public Property nCenaMobil() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nCenaMobilColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nCenaMobilColumn) = value
            End Set
        End Property
        
        Public Property nCenaNajmu() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nCenaNajmuColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nCenaNajmuColumn) = value
            End Set
        End Property
        
        Public Property nCenaPevna() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nCenaPevnaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nCenaPevnaColumn) = value
            End Set
        End Property
        
        Public Property nCenaZahranici() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nCenaZahraniciColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nCenaZahraniciColumn) = value
            End Set
        End Property
        
        Public Property nCisloEucet() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nCisloEucetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nCisloEucetColumn) = value
            End Set
        End Property
        
        Public Property nCisloINaDoma() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nCisloINaDomaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nCisloINaDomaColumn) = value
            End Set
        End Property
        
        Public Property nCisloMobil() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nCisloMobilColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nCisloMobilColumn) = value
            End Set
        End Property
        
        Public Property nCisloNajem() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nCisloNajemColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nCisloNajemColumn) = value
            End Set
        End Property
        
        Public Property nCisloPevna() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nCisloPevnaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nCisloPevnaColumn) = value
            End Set
        End Property
        
        Public Property nCisloZahranici() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nCisloZahraniciColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nCisloZahraniciColumn) = value
            End Set
        End Property
        
        Public Property nNazevEucet() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nNazevEucetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nNazevEucetColumn) = value
            End Set
        End Property
        
        Public Property nNazevINaDoma() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nNazevINaDomaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nNazevINaDomaColumn) = value
            End Set
        End Property
        
        Public Property nNazevMobil() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nNazevMobilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nNazevMobilColumn) = value
            End Set
        End Property
        
        Public Property nNazevNajmu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nNazevNajmuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nNazevNajmuColumn) = value
            End Set
        End Property
        
        Public Property nNazevPevna() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nNazevPevnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nNazevPevnaColumn) = value
            End Set
        End Property
        
        Public Property nNazevZahranici() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nNazevZahraniciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nNazevZahraniciColumn) = value
            End Set
        End Property
        
        Public Property nPausalEucet() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nPausalEucetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nPausalEucetColumn) = value
            End Set
        End Property
        
        Public Property nPopisEucet() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nPopisEucetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nPopisEucetColumn) = value
            End Set
        End Property
        
        Public Property nPopisINaDoma() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nPopisINaDomaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nPopisINaDomaColumn) = value
            End Set
        End Property
        
        Public Property nPopisMobil() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nPopisMobilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nPopisMobilColumn) = value
            End Set
        End Property
        
        Public Property nPopisNajmu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nPopisNajmuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nPopisNajmuColumn) = value
            End Set
        End Property
        
        Public Property nPopisPevna() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nPopisPevnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nPopisPevnaColumn) = value
            End Set
        End Property
        
        Public Property nPopisZahranici() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nPopisZahraniciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nPopisZahraniciColumn) = value
            End Set
        End Property
        
        Public Property nTextEucet() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nTextEucetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nTextEucetColumn) = value
            End Set
        End Property
        
        Public Property nTextINaDoma() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nTextINaDomaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nTextINaDomaColumn) = value
            End Set
        End Property
        
        Public Property nTextMobil() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nTextMobilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nTextMobilColumn) = value
            End Set
        End Property
        
        Public Property nTextNajem() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nTextNajemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nTextNajemColumn) = value
            End Set
        End Property
        
        Public Property nTextPevna() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nTextPevnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nTextPevnaColumn) = value
            End Set
        End Property
        
        Public Property nTextZahranici() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nTextZahraniciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nTextZahraniciColumn) = value
            End Set
        End Property
        
        Public Property nVcetneUdrzby() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni2.nVcetneUdrzbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni2.nVcetneUdrzbyColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TUlozeni2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TUlozeni2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TUlozeni2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TUlozeni2Row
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
