' Defines the TUlozeni4 table of the DSNastaveno DataSet as typed classes: a DataTable subclass
' that re-raises delete notifications as typed events, a row class that reads and writes each
' column through its owning table's column objects, an EventArgs type carrying a row and its
' DataRowAction, and handler delegates. A deletion passes through OnRowDeleting and OnRowDeleted,
' which let the base DataTable raise its untyped event before raising the typed one. Each row
' caches its owning table when built. Every getter except ID turns DBNull into a
' StrongTypingException, so callers test the matching IsXxxNull function before reading.
Partial Public Class DSNastaveno
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TUlozeni4DataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Raised after a row has been deleted, when the row's current values can no longer be read
        ''' (DataRow throws DeletedRowInaccessibleException), so handlers should rely on the row
        ''' reference or its Original version, when it has one.
        ''' </summary>
        Public Event TUlozeni4RowDeleted As TUlozeni4RowChangeEventHandler
        
        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's current values are still
        ''' readable; events are invoked synchronously, so an exception thrown by a handler
        ''' propagates to the code that called Delete or Remove.
        ''' </summary>
        Public Event TUlozeni4RowDeleting As TUlozeni4RowChangeEventHandler
        
        ''' <summary>
        ''' DataTable calls this once a row is deleted; the base call runs first, so handlers of the
        ''' untyped RowDeleted event always run before TUlozeni4RowDeleted handlers.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Leaving out this base call would stop the untyped RowDeleted event, which generic
            ' DataTable subscribers listen to.
            MyBase.OnRowDeleted(e)
            ' The cast requires every row in this table to be a TUlozeni4Row; any other row class
            ' raises InvalidCastException here, after the deletion has already happened. e.Action
            ' is passed on unchanged, and RaiseEvent with no subscribers does nothing.
            RaiseEvent TUlozeni4RowDeleted(Me, New TUlozeni4RowChangeEvent(CType(e.Row,TUlozeni4Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a row is deleted, with the same order as OnRowDeleted: first the base class
        ''' raises the untyped RowDeleting event, then the typed event is raised.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Handlers of this event still see the row's current values, such as its ID, so this
            ' is the point at which to capture what is about to be removed.
            RaiseEvent TUlozeni4RowDeleting(Me, New TUlozeni4RowChangeEvent(CType(e.Row,TUlozeni4Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove acts like Delete followed by AcceptChanges: both typed delete events above
        ''' fire, but the row then leaves the table with no Deleted state, so a later adapter update
        ''' sends no delete for it. Use row.Delete when the removal must reach the data source.
        ''' </summary>
        Public Sub RemoveTUlozeni4Row(ByVal row As TUlozeni4Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TUlozeni4Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cast to its typed class once in the constructor. Every property reads
        ''' its column object from here instead of looking the column up by name on each access. It
        ''' is assigned only in the constructor.
        ''' </summary>
        Private tableTUlozeni4 As TUlozeni4DataTable
        
        ''' <summary>
        ''' Friend because a DataRowBuilder is only handed out by DataTable when it creates a row,
        ''' so other code gets rows through the table, for example NewRow, rather than with New.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires Me.Table to be a TUlozeni4DataTable; building this row for any
            ' other table fails here with InvalidCastException.
            Me.tableTUlozeni4 = CType(Me.Table,TUlozeni4DataTable)
        End Sub
        
        ''' <summary>
        ''' ID has no Try block and no IsIDNull or SetIDNull pair, so it is treated as always
        ''' holding a value; reading it while it is DBNull raises a bare InvalidCastException rather
        ''' than a StrongTypingException.
        ''' </summary>
        Public Property ID() As Integer
            Get
                ' CType from Object uses Visual Basic's runtime conversion, which turns a boxed
                ' integer into Integer but raises InvalidCastException for DBNull.
                Return CType(Me(Me.tableTUlozeni4.IDColumn),Integer)
            End Get
            Set
                ' Assigning through the DataRow indexer raises ColumnChanging and ColumnChanged
                ' and keeps the earlier value in the Original version until AcceptChanges.
                Me(Me.tableTUlozeni4.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull in this Boolean column is never read as False: the getter throws, so "unset"
        ''' and False stay distinct and IsnARPomerNull is how to tell them apart.
        ''' </summary>
        Public Property nARPomer() As Boolean
            Get
                ' Only InvalidCastException is caught, which is what converting DBNull to Boolean
                ' raises; the Catch throws it again as a StrongTypingException with the original
                ' kept as InnerException.
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nARPomerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a non-nullable Boolean, so it can never store DBNull; only
                ' SetnARPomerNull clears the column.
                Me(Me.tableTUlozeni4.nARPomerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Single keeps about seven significant digits: 0.1 is stored as about 0.100000001, and
        ''' 16777217 reads back as 16777216. Compare these amounts with a tolerance rather than with
        ''' =.
        ''' </summary>
        Public Property nCenaADSL() As Single
            Get
                Try 
                    ' For DBNull the runtime conversion to Single throws InvalidCastException,
                    ' which the Catch below wraps.
                    Return CType(Me(Me.tableTUlozeni4.nCenaADSLColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning 0 stores a real zero, which differs from DBNull: afterwards
                ' IsnCenaADSLNull returns False and the getter returns 0.
                Me(Me.tableTUlozeni4.nCenaADSLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' nCenaPoplatky1 to nCenaPoplatky4 are four Single columns with the same get and set
        ''' logic; they differ only in the column object passed to the indexer, and each has its own
        ''' IsNull and SetNull pair.
        ''' </summary>
        Public Property nCenaPoplatky1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nCenaPoplatky1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nCenaPoplatky1Column) = value
            End Set
        End Property
        
        Public Property nCenaPoplatky2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nCenaPoplatky2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nCenaPoplatky2Column) = value
            End Set
        End Property
        
        Public Property nCenaPoplatky3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nCenaPoplatky3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nCenaPoplatky3Column) = value
            End Set
        End Property
        
        Public Property nCenaPoplatky4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nCenaPoplatky4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nCenaPoplatky4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short covers -32768 to 32767; converting an Integer such as 40000 to Short for this
        ''' setter raises OverflowException before the setter runs, so the row is left unchanged.
        ''' </summary>
        Public Property nCisloCele() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nCisloCeleColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nCisloCeleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Single again: setting 3.14159265 stores about 3.14159274, which prints as 3.141593, so
        ''' digits past the seventh are lost on the round trip.
        ''' </summary>
        Public Property nCisloDesetinne() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nCisloDesetinneColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nCisloDesetinneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Single pattern: DBNull becomes StrongTypingException, and a value written to this
        ''' column may read back rounded.
        ''' </summary>
        Public Property nCisloPomer() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nCisloPomerColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nCisloPomerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Converting DBNull to String with CType throws InvalidCastException rather than returning
        ''' Nothing, so an unset text column cannot simply be read. Check IsnNazevADSLNull first, or
        ''' substitute a default when it returns True.
        ''' </summary>
        Public Property nNazevADSL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nNazevADSLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The string is stored as given; if a MaxLength is set on the column, the
                ' DataColumn rejects a longer value with ArgumentException and the row keeps its
                ' old value.
                Me(Me.tableTUlozeni4.nNazevADSLColumn) = value
            End Set
        End Property
        
        Public Property nNazevPomer() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nNazevPomerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nNazevPomerColumn) = value
            End Set
        End Property
        
        Public Property nNazevPoplatky1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nNazevPoplatky1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nNazevPoplatky1Column) = value
            End Set
        End Property
        
        Public Property nNazevPoplatky2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nNazevPoplatky2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nNazevPoplatky2Column) = value
            End Set
        End Property
        
        Public Property nNazevPoplatky3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nNazevPoplatky3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nNazevPoplatky3Column) = value
            End Set
        End Property
        
        Public Property nNazevPoplatky4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nNazevPoplatky4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nNazevPoplatky4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tri-state in practice: a row loaded with DBNull has IsnNenalezeneNull True and this
        ''' getter throws; after nNenalezene = False, IsnNenalezeneNull is False and the getter
        ''' returns False.
        ''' </summary>
        Public Property nNenalezene() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nNenalezeneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nNenalezeneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Boolean handling as nNenalezene; SetnNezpoplatneneNull is the only way back to the
        ''' unset state.
        ''' </summary>
        Public Property nNezpoplatnene() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nNezpoplatneneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nNezpoplatneneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column like nCisloCele: the getter wraps only the DBNull conversion failure; the
        ''' setter relies on the caller having produced a value in range.
        ''' </summary>
        Public Property nPomer() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nPomerColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nPomerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' From here to nUrceniPomer every property is a String column with the same pattern:
        ''' DBNull makes the getter throw StrongTypingException, and the setter passes the value to
        ''' the row unchanged.
        ''' </summary>
        Public Property nPopisADSL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nPopisADSLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nPopisADSLColumn) = value
            End Set
        End Property
        
        Public Property nPopisPomer() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nPopisPomerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nPopisPomerColumn) = value
            End Set
        End Property
        
        Public Property nPopisPoplatky1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nPopisPoplatky1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nPopisPoplatky1Column) = value
            End Set
        End Property
        
        Public Property nPopisPoplatky2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nPopisPoplatky2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nPopisPoplatky2Column) = value
            End Set
        End Property
        
        Public Property nPopisPoplatky3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nPopisPoplatky3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nPopisPoplatky3Column) = value
            End Set
        End Property
        
        Public Property nPopisPoplatky4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nPopisPoplatky4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nPopisPoplatky4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this column on a freshly created row whose value was never set throws unless the
        ''' column has a non-null default, so new rows should be filled or checked with
        ''' IsnText150Null first.
        ''' </summary>
        Public Property nText150() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nText150Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nText150Column) = value
            End Set
        End Property
        
        Public Property nText50() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nText50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nText50Column) = value
            End Set
        End Property
        
        Public Property nTextPomer() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nTextPomerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nTextPomerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the String columns; like the rest, a failed read leaves the row untouched,
        ''' because the getter only converts and never writes.
        ''' </summary>
        Public Property nUrceniPomer() As String
            Get
                Try 
                    Return CType(Me(Me.tableTUlozeni4.nUrceniPomerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTUlozeni4.nUrceniPomerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull returns True only for DBNull, so a stored False gives False here; call
        ''' this before the nARPomer getter to avoid its exception.
        ''' </summary>
        Public Function IsnARPomerNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nARPomerColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value. After this call IsnARPomerNull
        ''' returns True and the getter throws until a new value is set, and the change raises the
        ''' same column-change events as a normal assignment.
        ''' </summary>
        Public Sub SetnARPomerNull()
            Me(Me.tableTUlozeni4.nARPomerColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards the nCenaADSL getter: a stored 0 gives False here, and only DBNull gives True.
        ''' </summary>
        Public Function IsnCenaADSLNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nCenaADSLColumn)
        End Function
        
        Public Sub SetnCenaADSLNull()
            Me(Me.tableTUlozeni4.nCenaADSLColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaPoplatky1Null() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nCenaPoplatky1Column)
        End Function
        
        Public Sub SetnCenaPoplatky1Null()
            Me(Me.tableTUlozeni4.nCenaPoplatky1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaPoplatky2Null() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nCenaPoplatky2Column)
        End Function
        
        Public Sub SetnCenaPoplatky2Null()
            Me(Me.tableTUlozeni4.nCenaPoplatky2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaPoplatky3Null() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nCenaPoplatky3Column)
        End Function
        
        Public Sub SetnCenaPoplatky3Null()
            Me(Me.tableTUlozeni4.nCenaPoplatky3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaPoplatky4Null() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nCenaPoplatky4Column)
        End Function
        
        Public Sub SetnCenaPoplatky4Null()
            Me(Me.tableTUlozeni4.nCenaPoplatky4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each IsXxxNull function below reads the row's current value of one column, so after
        ''' SetnCisloCeleNull and before any new assignment this returns True.
        ''' </summary>
        Public Function IsnCisloCeleNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nCisloCeleColumn)
        End Function
        
        Public Sub SetnCisloCeleNull()
            Me(Me.tableTUlozeni4.nCisloCeleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCisloDesetinneNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nCisloDesetinneColumn)
        End Function
        
        Public Sub SetnCisloDesetinneNull()
            Me(Me.tableTUlozeni4.nCisloDesetinneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCisloPomerNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nCisloPomerColumn)
        End Function
        
        Public Sub SetnCisloPomerNull()
            Me(Me.tableTUlozeni4.nCisloPomerColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True for DBNull only, so a text column holding any string, including a very short one,
        ''' reports False here.
        ''' </summary>
        Public Function IsnNazevADSLNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nNazevADSLColumn)
        End Function
        
        Public Sub SetnNazevADSLNull()
            Me(Me.tableTUlozeni4.nNazevADSLColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnNazevPomerNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nNazevPomerColumn)
        End Function
        
        Public Sub SetnNazevPomerNull()
            Me(Me.tableTUlozeni4.nNazevPomerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnNazevPoplatky1Null() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nNazevPoplatky1Column)
        End Function
        
        Public Sub SetnNazevPoplatky1Null()
            Me(Me.tableTUlozeni4.nNazevPoplatky1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnNazevPoplatky2Null() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nNazevPoplatky2Column)
        End Function
        
        Public Sub SetnNazevPoplatky2Null()
            Me(Me.tableTUlozeni4.nNazevPoplatky2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnNazevPoplatky3Null() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nNazevPoplatky3Column)
        End Function
        
        Public Sub SetnNazevPoplatky3Null()
            Me(Me.tableTUlozeni4.nNazevPoplatky3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnNazevPoplatky4Null() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nNazevPoplatky4Column)
        End Function
        
        Public Sub SetnNazevPoplatky4Null()
            Me(Me.tableTUlozeni4.nNazevPoplatky4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with SetnNenalezeneNull below; together with the getter they give the three states
        ''' DBNull, True and False.
        ''' </summary>
        Public Function IsnNenalezeneNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nNenalezeneColumn)
        End Function
        
        Public Sub SetnNenalezeneNull()
            Me(Me.tableTUlozeni4.nNenalezeneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnNezpoplatneneNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nNezpoplatneneColumn)
        End Function
        
        Public Sub SetnNezpoplatneneNull()
            Me(Me.tableTUlozeni4.nNezpoplatneneColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading nPomer, whose getter turns DBNull into StrongTypingException.
        ''' </summary>
        Public Function IsnPomerNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nPomerColumn)
        End Function
        
        Public Sub SetnPomerNull()
            Me(Me.tableTUlozeni4.nPomerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnPopisADSLNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nPopisADSLColumn)
        End Function
        
        Public Sub SetnPopisADSLNull()
            Me(Me.tableTUlozeni4.nPopisADSLColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnPopisPomerNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nPopisPomerColumn)
        End Function
        
        Public Sub SetnPopisPomerNull()
            Me(Me.tableTUlozeni4.nPopisPomerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnPopisPoplatky1Null() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nPopisPoplatky1Column)
        End Function
        
        Public Sub SetnPopisPoplatky1Null()
            Me(Me.tableTUlozeni4.nPopisPoplatky1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnPopisPoplatky2Null() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nPopisPoplatky2Column)
        End Function
        
        Public Sub SetnPopisPoplatky2Null()
            Me(Me.tableTUlozeni4.nPopisPoplatky2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnPopisPoplatky3Null() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nPopisPoplatky3Column)
        End Function
        
        Public Sub SetnPopisPoplatky3Null()
            Me(Me.tableTUlozeni4.nPopisPoplatky3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnPopisPoplatky4Null() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nPopisPoplatky4Column)
        End Function
        
        Public Sub SetnPopisPoplatky4Null()
            Me(Me.tableTUlozeni4.nPopisPoplatky4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Text columns need this check as much as the value columns, because their getters throw
        ''' on DBNull as well.
        ''' </summary>
        Public Function IsnText150Null() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nText150Column)
        End Function
        
        Public Sub SetnText150Null()
            Me(Me.tableTUlozeni4.nText150Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnText50Null() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nText50Column)
        End Function
        
        Public Sub SetnText50Null()
            Me(Me.tableTUlozeni4.nText50Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnTextPomerNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nTextPomerColumn)
        End Function
        
        Public Sub SetnTextPomerNull()
            Me(Me.tableTUlozeni4.nTextPomerColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Last IsNull check; every nullable column above has exactly one such function and one
        ''' SetNull method, while ID has neither.
        ''' </summary>
        Public Function IsnUrceniPomerNull() As Boolean
            Return Me.IsNull(Me.tableTUlozeni4.nUrceniPomerColumn)
        End Function
        
        ''' <summary>
        ''' Clears nUrceniPomer to DBNull; afterwards the getter throws until a new string is
        ''' assigned.
        ''' </summary>
        Public Sub SetnUrceniPomerNull()
            Me(Me.tableTUlozeni4.nUrceniPomerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TUlozeni4RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set only in the constructor and exposed read-only. It refers to the live row, so changes
        ''' a handler makes through it go straight into the table.
        ''' </summary>
        Private eventRow As TUlozeni4Row
        
        ''' <summary>
        ''' Copied from the DataRowChangeEventArgs of the table's event; for the two delete events
        ''' it is the action DataTable reported for the deletion.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The row is accepted without a check, so passing Nothing gives an args object whose Row
        ''' property returns Nothing.
        ''' </summary>
        Public Sub New(ByVal row As TUlozeni4Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row instance the table passed in, not a snapshot; in a RowDeleted
        ''' handler its current values are already inaccessible.
        ''' </summary>
        Public ReadOnly Property Row() As TUlozeni4Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets one handler tell the kind of change apart when it serves more than one event.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Each delegate fixes the handler shape for one table: the sender first, then that table's
    ''' typed event arguments, and a subscribing method must match it exactly.
    ''' </summary>
    Public Delegate Sub TNastavenoRowChangeEventHandler(ByVal sender As Object, ByVal e As TNastavenoRowChangeEvent)
    
    Public Delegate Sub TUlozeni1RowChangeEventHandler(ByVal sender As Object, ByVal e As TUlozeni1RowChangeEvent)
    
    Public Delegate Sub TUlozeni2RowChangeEventHandler(ByVal sender As Object, ByVal e As TUlozeni2RowChangeEvent)
    
    Public Delegate Sub TUlozeni3RowChangeEventHandler(ByVal sender As Object, ByVal e As TUlozeni3RowChangeEvent)
    
    ''' <summary>
    ''' The type of both TUlozeni4RowDeleting and TUlozeni4RowDeleted; here sender is the
    ''' TUlozeni4DataTable that raised the event.
    ''' </summary>
    Public Delegate Sub TUlozeni4RowChangeEventHandler(ByVal sender As Object, ByVal e As TUlozeni4RowChangeEvent)
    
End Class
