Partial Public Class DSNastaveno
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TUlozeni3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event TUlozeni3RowDeleting As TUlozeni3RowChangeEventHandler
        
        Public Event TUlozeni3RowDeleted As TUlozeni3RowChangeEventHandler
        
        Public Event TUlozeni3RowChanging As TUlozeni3RowChangeEventHandler
        
        Public Event TUlozeni3RowChanged As TUlozeni3RowChangeEventHandler
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnnCenaInfolimit As Global.System.Data.DataColumn
        
        Private columnnCenaMemobox As Global.System.Data.DataColumn
        
        Private columnnCenaOmezeni As Global.System.Data.DataColumn
        
        Private columnnCenaPratele As Global.System.Data.DataColumn
        
        Private columnnCenaSmerovani As Global.System.Data.DataColumn
        
        Private columnnCisloInfolimit As Global.System.Data.DataColumn
        
        Private columnnCisloMemobox As Global.System.Data.DataColumn
        
        Private columnnCisloOmezeni As Global.System.Data.DataColumn
        
        Private columnnCisloPratele As Global.System.Data.DataColumn
        
        Private columnnCisloSmerovani As Global.System.Data.DataColumn
        
        Private columnnDruhPratele As Global.System.Data.DataColumn
        
        Private columnnNazevInfolimit As Global.System.Data.DataColumn
        
        Private columnnNazevMemobox As Global.System.Data.DataColumn
        
        Private columnnNazevOmezeni As Global.System.Data.DataColumn
        
        Private columnnNazevPratele As Global.System.Data.DataColumn
        
        Private columnnNazevSmerovana As Global.System.Data.DataColumn
        
        Private columnnPopisInfolimit As Global.System.Data.DataColumn
        
        Private columnnPopisMemobox As Global.System.Data.DataColumn
        
        Private columnnPopisOmezeni As Global.System.Data.DataColumn
        
        Private columnnPopisPratele As Global.System.Data.DataColumn
        
        Private columnnPopisSmerovani As Global.System.Data.DataColumn
        
        Private columnnTextInfolimit As Global.System.Data.DataColumn
        
        Private columnnTextMemobox As Global.System.Data.DataColumn
        
        Private columnnTextOMezeni As Global.System.Data.DataColumn
        
        Private columnnTextPratele As Global.System.Data.DataColumn
        
        Private columnnTextSmerovani As Global.System.Data.DataColumn
        
        Friend ReadOnly Property nNazevMemoboxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevMemobox
            End Get
        End Property
        
        Friend ReadOnly Property nNazevOmezeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevOmezeni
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
        
        Friend ReadOnly Property nPopisOmezeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisOmezeni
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
        
        Friend ReadOnly Property nTextOMezeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextOMezeni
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As TUlozeni3Row
            Get
                Return CType(Me.Rows(index),TUlozeni3Row)
            End Get
        End Property
        
        Public Overloads Sub AddTUlozeni3Row(ByVal row As TUlozeni3Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddTUlozeni3Row( _
                    ByVal nCenaInfolimit As Single,  _
                    ByVal nCenaMemobox As Single,  _
                    ByVal nCenaOmezeni As Single,  _
                    ByVal nCenaPratele As Single,  _
                    ByVal nCenaSmerovani As Single,  _
                    ByVal nCisloInfolimit As Single,  _
                    ByVal nCisloMemobox As Single,  _
                    ByVal nCisloOmezeni As Single,  _
                    ByVal nCisloPratele As Single,  _
                    ByVal nCisloSmerovani As Single,  _
                    ByVal nDruhPratele As String,  _
                    ByVal nNazevInfolimit As String,  _
                    ByVal nNazevMemobox As String,  _
                    ByVal nNazevOmezeni As String,  _
                    ByVal nNazevPratele As String,  _
                    ByVal nNazevSmerovana As String,  _
                    ByVal nPopisInfolimit As String,  _
                    ByVal nPopisMemobox As String,  _
                    ByVal nPopisOmezeni As String,  _
                    ByVal nPopisPratele As String,  _
                    ByVal nPopisSmerovani As String,  _
                    ByVal nTextInfolimit As String,  _
                    ByVal nTextMemobox As String,  _
                    ByVal nTextOMezeni As String,  _
                    ByVal nTextPratele As String,  _
                    ByVal nTextSmerovani As String) As TUlozeni3Row
            Dim rowTUlozeni3Row As TUlozeni3Row = CType(Me.NewRow,TUlozeni3Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, nCenaInfolimit, nCenaMemobox, nCenaOmezeni, nCenaPratele, nCenaSmerovani, nCisloInfolimit, nCisloMemobox, nCisloOmezeni, nCisloPratele, nCisloSmerovani, nDruhPratele, nNazevInfolimit, nNazevMemobox, nNazevOmezeni, nNazevPratele, nNazevSmerovana, nPopisInfolimit, nPopisMemobox, nPopisOmezeni, nPopisPratele, nPopisSmerovani, nTextInfolimit, nTextMemobox, nTextOMezeni, nTextPratele, nTextSmerovani}
            rowTUlozeni3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTUlozeni3Row)
            Return rowTUlozeni3Row
        End Function
        
        Public Function FindByID(ByVal ID As Integer) As TUlozeni3Row
            Return CType(Me.Rows.Find(New Object() {ID}),TUlozeni3Row)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TUlozeni3DataTable = CType(MyBase.Clone,TUlozeni3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TUlozeni3DataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnnCenaInfolimit = MyBase.Columns("nCenaInfolimit")
            Me.columnnCenaMemobox = MyBase.Columns("nCenaMemobox")
            Me.columnnCenaOmezeni = MyBase.Columns("nCenaOmezeni")
            Me.columnnCenaPratele = MyBase.Columns("nCenaPratele")
            Me.columnnCenaSmerovani = MyBase.Columns("nCenaSmerovani")
            Me.columnnCisloInfolimit = MyBase.Columns("nCisloInfolimit")
            Me.columnnCisloMemobox = MyBase.Columns("nCisloMemobox")
            Me.columnnCisloOmezeni = MyBase.Columns("nCisloOmezeni")
            Me.columnnCisloPratele = MyBase.Columns("nCisloPratele")
            Me.columnnCisloSmerovani = MyBase.Columns("nCisloSmerovani")
            Me.columnnDruhPratele = MyBase.Columns("nDruhPratele")
            Me.columnnNazevInfolimit = MyBase.Columns("nNazevInfolimit")
            Me.columnnNazevMemobox = MyBase.Columns("nNazevMemobox")
            Me.columnnNazevOmezeni = MyBase.Columns("nNazevOmezeni")
            Me.columnnNazevPratele = MyBase.Columns("nNazevPratele")
            Me.columnnNazevSmerovana = MyBase.Columns("nNazevSmerovana")
            Me.columnnPopisInfolimit = MyBase.Columns("nPopisInfolimit")
            Me.columnnPopisMemobox = MyBase.Columns("nPopisMemobox")
            Me.columnnPopisOmezeni = MyBase.Columns("nPopisOmezeni")
            Me.columnnPopisPratele = MyBase.Columns("nPopisPratele")
            Me.columnnPopisSmerovani = MyBase.Columns("nPopisSmerovani")
            Me.columnnTextInfolimit = MyBase.Columns("nTextInfolimit")
            Me.columnnTextMemobox = MyBase.Columns("nTextMemobox")
            Me.columnnTextOMezeni = MyBase.Columns("nTextOMezeni")
            Me.columnnTextPratele = MyBase.Columns("nTextPratele")
            Me.columnnTextSmerovani = MyBase.Columns("nTextSmerovani")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnnCenaInfolimit = New Global.System.Data.DataColumn("nCenaInfolimit", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaInfolimit)
            Me.columnnCenaMemobox = New Global.System.Data.DataColumn("nCenaMemobox", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaMemobox)
            Me.columnnCenaOmezeni = New Global.System.Data.DataColumn("nCenaOmezeni", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaOmezeni)
            Me.columnnCenaPratele = New Global.System.Data.DataColumn("nCenaPratele", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaPratele)
            Me.columnnCenaSmerovani = New Global.System.Data.DataColumn("nCenaSmerovani", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaSmerovani)
            Me.columnnCisloInfolimit = New Global.System.Data.DataColumn("nCisloInfolimit", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloInfolimit)
            Me.columnnCisloMemobox = New Global.System.Data.DataColumn("nCisloMemobox", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloMemobox)
            Me.columnnCisloOmezeni = New Global.System.Data.DataColumn("nCisloOmezeni", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloOmezeni)
            Me.columnnCisloPratele = New Global.System.Data.DataColumn("nCisloPratele", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloPratele)
            Me.columnnCisloSmerovani = New Global.System.Data.DataColumn("nCisloSmerovani", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloSmerovani)
            Me.columnnDruhPratele = New Global.System.Data.DataColumn("nDruhPratele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDruhPratele)
            Me.columnnNazevInfolimit = New Global.System.Data.DataColumn("nNazevInfolimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevInfolimit)
            Me.columnnNazevMemobox = New Global.System.Data.DataColumn("nNazevMemobox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevMemobox)
            Me.columnnNazevOmezeni = New Global.System.Data.DataColumn("nNazevOmezeni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevOmezeni)
            Me.columnnNazevPratele = New Global.System.Data.DataColumn("nNazevPratele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevPratele)
            Me.columnnNazevSmerovana = New Global.System.Data.DataColumn("nNazevSmerovana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevSmerovana)
            Me.columnnPopisInfolimit = New Global.System.Data.DataColumn("nPopisInfolimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisInfolimit)
            Me.columnnPopisMemobox = New Global.System.Data.DataColumn("nPopisMemobox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisMemobox)
            Me.columnnPopisOmezeni = New Global.System.Data.DataColumn("nPopisOmezeni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisOmezeni)
            Me.columnnPopisPratele = New Global.System.Data.DataColumn("nPopisPratele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisPratele)
            Me.columnnPopisSmerovani = New Global.System.Data.DataColumn("nPopisSmerovani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisSmerovani)
            Me.columnnTextInfolimit = New Global.System.Data.DataColumn("nTextInfolimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextInfolimit)
            Me.columnnTextMemobox = New Global.System.Data.DataColumn("nTextMemobox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextMemobox)
            Me.columnnTextOMezeni = New Global.System.Data.DataColumn("nTextOMezeni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextOMezeni)
            Me.columnnTextPratele = New Global.System.Data.DataColumn("nTextPratele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextPratele)
            Me.columnnTextSmerovani = New Global.System.Data.DataColumn("nTextSmerovani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextSmerovani)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Public Function NewTUlozeni3Row() As TUlozeni3Row
            Return CType(Me.NewRow,TUlozeni3Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TUlozeni3Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TUlozeni3Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TUlozeni3RowChangedEvent) Is Nothing) Then
                RaiseEvent TUlozeni3RowChanged(Me, New TUlozeni3RowChangeEvent(CType(e.Row,TUlozeni3Row), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TUlozeni3RowChangingEvent) Is Nothing) Then
                RaiseEvent TUlozeni3RowChanging(Me, New TUlozeni3RowChangeEvent(CType(e.Row,TUlozeni3Row), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TUlozeni3RowDeletedEvent) Is Nothing) Then
                RaiseEvent TUlozeni3RowDeleted(Me, New TUlozeni3RowChangeEvent(CType(e.Row,TUlozeni3Row), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TUlozeni3RowDeletingEvent) Is Nothing) Then
                RaiseEvent TUlozeni3RowDeleting(Me, New TUlozeni3RowChangeEvent(CType(e.Row,TUlozeni3Row), e.Action))
            End If
        End Sub
        
        Public Sub RemoveTUlozeni3Row(ByVal row As TUlozeni3Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Partial Class TUlozeni3Row
        Inherits Global.System.Data.DataRow
        
        Private tableTUlozeni3 As TUlozeni3DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTUlozeni3 = CType(Me.Table,TUlozeni3DataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTUlozeni3.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTUlozeni3.IDColumn) = value
            End Set
        End Property
        
        Public Property nCenaInfolimit() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nCenaInfolimitColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nCenaInfolimitColumn) = value
            End Set
        End Property
        
        Public Property nCenaMemobox() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nCenaMemoboxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nCenaMemoboxColumn) = value
            End Set
        End Property
        
        Public Property nCenaOmezeni() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nCenaOmezeniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nCenaOmezeniColumn) = value
            End Set
        End Property
        
        Public Property nCenaPratele() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nCenaPrateleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nCenaPrateleColumn) = value
            End Set
        End Property
        
        Public Property nCenaSmerovani() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nCenaSmerovaniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nCenaSmerovaniColumn) = value
            End Set
        End Property
        
        Public Property nCisloInfolimit() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nCisloInfolimitColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nCisloInfolimitColumn) = value
            End Set
        End Property
        
        Public Property nCisloMemobox() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nCisloMemoboxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nCisloMemoboxColumn) = value
            End Set
        End Property
        
        Public Property nCisloOmezeni() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nCisloOmezeniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nCisloOmezeniColumn) = value
            End Set
        End Property
        
        Public Property nCisloPratele() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nCisloPrateleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nCisloPrateleColumn) = value
            End Set
        End Property
        
        Public Property nCisloSmerovani() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nCisloSmerovaniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nCisloSmerovaniColumn) = value
            End Set
        End Property
        
        Public Property nDruhPratele() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nDruhPrateleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nDruhPrateleColumn) = value
            End Set
        End Property
        
        Public Property nNazevInfolimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nNazevInfolimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nNazevInfolimitColumn) = value
            End Set
        End Property
        
        Public Property nNazevMemobox() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nNazevMemoboxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nNazevMemoboxColumn) = value
            End Set
        End Property
        
        Public Property nNazevOmezeni() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nNazevOmezeniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nNazevOmezeniColumn) = value
            End Set
        End Property
        
        Public Property nNazevPratele() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nNazevPrateleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nNazevPrateleColumn) = value
            End Set
        End Property
        
        Public Property nNazevSmerovana() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nNazevSmerovanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nNazevSmerovanaColumn) = value
            End Set
        End Property
        
        Public Property nPopisInfolimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nPopisInfolimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nPopisInfolimitColumn) = value
            End Set
        End Property
        
        Public Property nPopisMemobox() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nPopisMemoboxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nPopisMemoboxColumn) = value
            End Set
        End Property
        
        Public Property nPopisOmezeni() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nPopisOmezeniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nPopisOmezeniColumn) = value
            End Set
        End Property
        
        Public Property nPopisPratele() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nPopisPrateleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nPopisPrateleColumn) = value
            End Set
        End Property
        
        Public Property nPopisSmerovani() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nPopisSmerovaniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nPopisSmerovaniColumn) = value
            End Set
        End Property
        
        Public Property nTextInfolimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nTextInfolimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nTextInfolimitColumn) = value
            End Set
        End Property
        
        Public Property nTextMemobox() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nTextMemoboxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nTextMemoboxColumn) = value
            End Set
        End Property
        
        Public Property nTextOMezeni() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nTextOMezeniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nTextOMezeniColumn) = value
            End Set
        End Property
        
        Public Property nTextPratele() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni3.nTextPrateleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni3.nTextPrateleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
