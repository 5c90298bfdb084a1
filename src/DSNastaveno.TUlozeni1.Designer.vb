Partial Public Class DSNastaveno
    Inherits Global.System.Data.DataSet

    Partial Public Class TUlozeni1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Event TUlozeni1RowChanging As TUlozeni1RowChangeEventHandler

        Public Event TUlozeni1RowDeleting As TUlozeni1RowChangeEventHandler

        Public Event TUlozeni1RowDeleted As TUlozeni1RowChangeEventHandler

        Public Event TUlozeni1RowChanged As TUlozeni1RowChangeEventHandler

        Private columnID As Global.System.Data.DataColumn

        Private columnnC1I As Global.System.Data.DataColumn

        Private columnnC1T As Global.System.Data.DataColumn

        Private columnnCisloDPH As Global.System.Data.DataColumn

        Private columnnCisloTInternet As Global.System.Data.DataColumn

        Private columnnCisloTVolani As Global.System.Data.DataColumn

        Private columnnDruhLinky As Global.System.Data.DataColumn

        Private columnnDruhSP As Global.System.Data.DataColumn

        Private columnnKDPH As Global.System.Data.DataColumn

        Private columnnNazevDPH As Global.System.Data.DataColumn

        Private columnnPausalInternet As Global.System.Data.DataColumn

        Private columnnPausalVolani As Global.System.Data.DataColumn

        Private columnnPDPH As Global.System.Data.DataColumn

        Private columnnSluzbyInternet As Global.System.Data.DataColumn

        Private columnnSluzbyVolani As Global.System.Data.DataColumn

        Private columnnT1I As Global.System.Data.DataColumn

        Private columnnT1T As Global.System.Data.DataColumn

        Private columnnTextDPH As Global.System.Data.DataColumn

        Private columnnTextTInternet As Global.System.Data.DataColumn

        Private columnnTextTVolani As Global.System.Data.DataColumn

        Private columnnTInternet As Global.System.Data.DataColumn

        Private columnnTVolani As Global.System.Data.DataColumn

        Friend ReadOnly Property nT1TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnT1T
            End Get
        End Property

        Friend ReadOnly Property nTextDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextDPH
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As TUlozeni1Row
            Get
                Return CType(Me.Rows(index), TUlozeni1Row)
            End Get
        End Property

        Public Overloads Sub AddTUlozeni1Row(ByVal row As TUlozeni1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTUlozeni1Row( _
                    ByVal nC1I As Single, _
                    ByVal nC1T As Single, _
                    ByVal nCisloDPH As Single, _
                    ByVal nCisloTInternet As Single, _
                    ByVal nCisloTVolani As Single, _
                    ByVal nDruhLinky As String, _
                    ByVal nDruhSP As Boolean, _
                    ByVal nKDPH As Single, _
                    ByVal nNazevDPH As String, _
                    ByVal nPausalInternet As Single, _
                    ByVal nPausalVolani As Single, _
                    ByVal nPDPH As Single, _
                    ByVal nSluzbyInternet As String, _
                    ByVal nSluzbyVolani As String, _
                    ByVal nT1I As String, _
                    ByVal nT1T As String, _
                    ByVal nTextDPH As String, _
                    ByVal nTextTInternet As String, _
                    ByVal nTextTVolani As String, _
                    ByVal nTInternet As String, _
                    ByVal nTVolani As String) As TUlozeni1Row
            Dim rowTUlozeni1Row As TUlozeni1Row = CType(Me.NewRow, TUlozeni1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, nC1I, nC1T, nCisloDPH, nCisloTInternet, nCisloTVolani, nDruhLinky, nDruhSP, nKDPH, nNazevDPH, nPausalInternet, nPausalVolani, nPDPH, nSluzbyInternet, nSluzbyVolani, nT1I, nT1T, nTextDPH, nTextTInternet, nTextTVolani, nTInternet, nTVolani}
            rowTUlozeni1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTUlozeni1Row)
            Return rowTUlozeni1Row
        End Function

        Public Function FindByID(ByVal ID As Integer) As TUlozeni1Row
            Return CType(Me.Rows.Find(New Object() {ID}), TUlozeni1Row)
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TUlozeni1DataTable = CType(MyBase.Clone, TUlozeni1DataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TUlozeni1DataTable
        End Function

        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnnC1I = Me.Columns("nC1I")
            Me.columnnC1T = Me.Columns("nC1T")
            Me.columnnCisloDPH = Me.Columns("nCisloDPH")
            Me.columnnCisloTInternet = Me.Columns("nCisloTInternet")
            Me.columnnCisloTVolani = Me.Columns("nCisloTVolani")
            Me.columnnDruhLinky = Me.Columns("nDruhLinky")
            Me.columnnDruhSP = Me.Columns("nDruhSP")
            Me.columnnKDPH = Me.Columns("nKDPH")
            Me.columnnNazevDPH = Me.Columns("nNazevDPH")
            Me.columnnPausalInternet = Me.Columns("nPausalInternet")
            Me.columnnPausalVolani = Me.Columns("nPausalVolani")
            Me.columnnPDPH = Me.Columns("nPDPH")
            Me.columnnSluzbyInternet = Me.Columns("nSluzbyInternet")
            Me.columnnSluzbyVolani = Me.Columns("nSluzbyVolani")
            Me.columnnT1I = Me.Columns("nT1I")
            Me.columnnT1T = Me.Columns("nT1T")
            Me.columnnTextDPH = Me.Columns("nTextDPH")
            Me.columnnTextTInternet = Me.Columns("nTextTInternet")
            Me.columnnTextTVolani = Me.Columns("nTextTVolani")
            Me.columnnTInternet = Me.Columns("nTInternet")
            Me.columnnTVolani = Me.Columns("nTVolani")
        End Sub

        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnnC1I = New Global.System.Data.DataColumn("nC1I", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnC1I)
            Me.columnnC1T = New Global.System.Data.DataColumn("nC1T", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnC1T)
            Me.columnnCisloDPH = New Global.System.Data.DataColumn("nCisloDPH", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloDPH)
            Me.columnnCisloTInternet = New Global.System.Data.DataColumn("nCisloTInternet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloTInternet)
            Me.columnnCisloTVolani = New Global.System.Data.DataColumn("nCisloTVolani", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnCisloTVolani)
            Me.columnnDruhLinky = New Global.System.Data.DataColumn("nDruhLinky", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnDruhLinky)
            Me.columnnDruhSP = New Global.System.Data.DataColumn("nDruhSP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnDruhSP)
            Me.columnnKDPH = New Global.System.Data.DataColumn("nKDPH", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnKDPH)
            Me.columnnNazevDPH = New Global.System.Data.DataColumn("nNazevDPH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnNazevDPH)
            Me.columnnPausalInternet = New Global.System.Data.DataColumn("nPausalInternet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPausalInternet)
            Me.columnnPausalVolani = New Global.System.Data.DataColumn("nPausalVolani", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPausalVolani)
            Me.columnnPDPH = New Global.System.Data.DataColumn("nPDPH", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnPDPH)
            Me.columnnSluzbyInternet = New Global.System.Data.DataColumn("nSluzbyInternet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnSluzbyInternet)
            Me.columnnSluzbyVolani = New Global.System.Data.DataColumn("nSluzbyVolani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnSluzbyVolani)
            Me.columnnT1I = New Global.System.Data.DataColumn("nT1I", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnT1I)
            Me.columnnT1T = New Global.System.Data.DataColumn("nT1T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnT1T)
            Me.columnnTextDPH = New Global.System.Data.DataColumn("nTextDPH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextDPH)
            Me.columnnTextTInternet = New Global.System.Data.DataColumn("nTextTInternet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextTInternet)
            Me.columnnTextTVolani = New Global.System.Data.DataColumn("nTextTVolani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTextTVolani)
            Me.columnnTInternet = New Global.System.Data.DataColumn("nTInternet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTInternet)
            Me.columnnTVolani = New Global.System.Data.DataColumn("nTVolani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnTVolani)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewTUlozeni1Row() As TUlozeni1Row
            Return CType(Me.NewRow, TUlozeni1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TUlozeni1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TUlozeni1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TUlozeni1RowChanged(Me, New TUlozeni1RowChangeEvent(CType(e.Row, TUlozeni1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TUlozeni1RowChanging(Me, New TUlozeni1RowChangeEvent(CType(e.Row, TUlozeni1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TUlozeni1RowDeleted(Me, New TUlozeni1RowChangeEvent(CType(e.Row, TUlozeni1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TUlozeni1RowDeleting(Me, New TUlozeni1RowChangeEvent(CType(e.Row, TUlozeni1Row), e.Action))
        End Sub

        Public Sub RemoveTUlozeni1Row(ByVal row As TUlozeni1Row)
            Me.Rows.Remove(row)
        End Sub

    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class TUlozeni1Row
        Inherits Global.System.Data.DataRow

        Private tableTUlozeni1 As TUlozeni1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTUlozeni1 = CType(Me.Table, TUlozeni1DataTable)
        End Sub

        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTUlozeni1.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTUlozeni1.IDColumn) = value
            End Set
        End Property

        Public Property nC1I() As Single
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nC1IColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableTUlozeni1.nC1IColumn) = value
            End Set
        End Property

        Public Property nC1T() As Single
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nC1TColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableTUlozeni1.nC1TColumn) = value
            End Set
        End Property

        Public Property nCisloDPH() As Single
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nCisloDPHColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableTUlozeni1.nCisloDPHColumn) = value
            End Set
        End Property

        Public Property nCisloTInternet() As Single
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nCisloTInternetColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableTUlozeni1.nCisloTInternetColumn) = value
            End Set
        End Property

        Public Property nCisloTVolani() As Single
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nCisloTVolaniColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableTUlozeni1.nCisloTVolaniColumn) = value
            End Set
        End Property

        Public Property nDruhLinky() As String
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nDruhLinkyColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTUlozeni1.nDruhLinkyColumn) = value
            End Set
        End Property

        Public Property nDruhSP() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nDruhSPColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableTUlozeni1.nDruhSPColumn) = value
            End Set
        End Property

        Public Property nKDPH() As Single
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nKDPHColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableTUlozeni1.nKDPHColumn) = value
            End Set
        End Property

        Public Property nNazevDPH() As String
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nNazevDPHColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTUlozeni1.nNazevDPHColumn) = value
            End Set
        End Property

        Public Property nPausalInternet() As Single
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nPausalInternetColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableTUlozeni1.nPausalInternetColumn) = value
            End Set
        End Property

        Public Property nPausalVolani() As Single
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nPausalVolaniColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableTUlozeni1.nPausalVolaniColumn) = value
            End Set
        End Property

        Public Property nPDPH() As Single
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nPDPHColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableTUlozeni1.nPDPHColumn) = value
            End Set
        End Property

        Public Property nSluzbyInternet() As String
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nSluzbyInternetColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTUlozeni1.nSluzbyInternetColumn) = value
            End Set
        End Property

        Public Property nSluzbyVolani() As String
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nSluzbyVolaniColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTUlozeni1.nSluzbyVolaniColumn) = value
            End Set
        End Property

        Public Property nT1I() As String
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nT1IColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTUlozeni1.nT1IColumn) = value
            End Set
        End Property

        Public Property nT1T() As String
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nT1TColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTUlozeni1.nT1TColumn) = value
            End Set
        End Property

        Public Property nTextDPH() As String
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nTextDPHColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTUlozeni1.nTextDPHColumn) = value
            End Set
        End Property

        Public Property nTextTInternet() As String
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nTextTInternetColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTUlozeni1.nTextTInternetColumn) = value
            End Set
        End Property

        Public Property nTextTVolani() As String
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nTextTVolaniColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTUlozeni1.nTextTVolaniColumn) = value
            End Set
        End Property

        Public Property nTInternet() As String
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nTInternetColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTUlozeni1.nTInternetColumn) = value
            End Set
        End Property

        Public Property nTVolani() As String
            Get
                Try
                    Return CType(Me(Me.tableTUlozeni1.nTVolaniColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTUlozeni1.nTVolaniColumn) = value
            End Set
        End Property

        Public Function IsnC1INull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nC1IColumn)
        End Function

        Public Sub SetnC1INull()
            Me(Me.tableTUlozeni1.nC1IColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnC1TNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nC1TColumn)
        End Function

        Public Sub SetnC1TNull()
            Me(Me.tableTUlozeni1.nC1TColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnCisloDPHNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nCisloDPHColumn)
        End Function

        Public Sub SetnCisloDPHNull()
            Me(Me.tableTUlozeni1.nCisloDPHColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnCisloTInternetNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nCisloTInternetColumn)
        End Function

        Public Sub SetnCisloTInternetNull()
            Me(Me.tableTUlozeni1.nCisloTInternetColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnCisloTVolaniNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nCisloTVolaniColumn)
        End Function

        Public Sub SetnCisloTVolaniNull()
            Me(Me.tableTUlozeni1.nCisloTVolaniColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnDruhLinkyNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nDruhLinkyColumn)
        End Function

        Public Sub SetnDruhLinkyNull()
            Me(Me.tableTUlozeni1.nDruhLinkyColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnDruhSPNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nDruhSPColumn)
        End Function

        Public Sub SetnDruhSPNull()
            Me(Me.tableTUlozeni1.nDruhSPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnKDPHNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nKDPHColumn)
        End Function

        Public Sub SetnKDPHNull()
            Me(Me.tableTUlozeni1.nKDPHColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnNazevDPHNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nNazevDPHColumn)
        End Function

        Public Sub SetnNazevDPHNull()
            Me(Me.tableTUlozeni1.nNazevDPHColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnPausalInternetNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nPausalInternetColumn)
        End Function

        Public Sub SetnPausalInternetNull()
            Me(Me.tableTUlozeni1.nPausalInternetColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnPausalVolaniNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nPausalVolaniColumn)
        End Function

        Public Sub SetnPausalVolaniNull()
            Me(Me.tableTUlozeni1.nPausalVolaniColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnPDPHNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nPDPHColumn)
        End Function

        Public Sub SetnPDPHNull()
            Me(Me.tableTUlozeni1.nPDPHColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnSluzbyInternetNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nSluzbyInternetColumn)
        End Function

        Public Sub SetnSluzbyInternetNull()
            Me(Me.tableTUlozeni1.nSluzbyInternetColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnSluzbyVolaniNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nSluzbyVolaniColumn)
        End Function

        Public Sub SetnSluzbyVolaniNull()
            Me(Me.tableTUlozeni1.nSluzbyVolaniColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnT1INull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nT1IColumn)
        End Function

        Public Sub SetnT1INull()
            Me(Me.tableTUlozeni1.nT1IColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnT1TNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nT1TColumn)
        End Function

        Public Sub SetnT1TNull()
            Me(Me.tableTUlozeni1.nT1TColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnTextDPHNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nTextDPHColumn)
        End Function

        Public Sub SetnTextDPHNull()
            Me(Me.tableTUlozeni1.nTextDPHColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnTextTInternetNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nTextTInternetColumn)
        End Function

        Public Sub SetnTextTInternetNull()
            Me(Me.tableTUlozeni1.nTextTInternetColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnTextTVolaniNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nTextTVolaniColumn)
        End Function

        Public Sub SetnTextTVolaniNull()
            Me(Me.tableTUlozeni1.nTextTVolaniColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnTInternetNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni1.nTInternetColumn)
        End Function

    End Class

End Class
