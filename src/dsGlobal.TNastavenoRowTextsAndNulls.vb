' Gives a TNastaveno row string properties that read and write single columns, plus paired
' functions that test a column for DBNull and subs that store DBNull into it. Each member reaches
' its column through the row's tableTNastaveno reference and keeps its value in the row itself.
' All of them therefore share the row's values, its RowState and its change events. Each getter
' casts the stored object to String and turns the InvalidCastException raised for DBNull into a
' StrongTypingException. For the columns that have Is...Null and Set...Null helpers, callers test
' emptiness before casting and clear a value by calling the Set...Null sub rather than by
' assigning a string.
Partial Public Class dsGlobal
    Inherits DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TNastavenoRow
        Inherits DataRow

        ''' <summary>
        ''' Reads and writes one column through its DataColumn object from tableTNastaveno rather
        ''' than by name or ordinal, so the lookup does not depend on column order and does no name
        ''' matching on each access.
        ''' </summary>
        Public Property nPopisMemobox() As String
            Get
                ' Only InvalidCastException is caught; anything else the indexer raises, such as
                ' reading a deleted row, reaches the caller unchanged.
                Try 
                    ' Worked example: when the column holds "abc" this returns "abc"; when it
                    ' holds DBNull.Value, CType(DBNull.Value, String) raises InvalidCastException,
                    ' which the handler below converts.
                    Return CType(Me(Me.tableTNastaveno.nPopisMemoboxColumn),String)
                Catch e As InvalidCastException
                    ' Wrapping keeps the cast failure as InnerException and gives every property
                    ' in the class the same exception type and message for an empty column, so one
                    ' Catch StrongTypingException covers all of them.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter goes through the DataRow indexer, so the column's own rules, such as
                ' AllowDBNull or MaxLength for strings, are checked at this assignment, and the
                ' table's column and row changing and changed events are raised.
                Me(Me.tableTNastaveno.nPopisMemoboxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' None of these getters has a path that returns a null or empty value, so code that must
        ''' cope with an empty column either compares the raw row value with DBNull first or catches
        ''' StrongTypingException.
        ''' </summary>
        Public Property nPopisMobil() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisMobilColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' On an attached row, assigning outside BeginEdit/EndEdit writes straight to the
                ' current version and moves an Unchanged row to Modified; inside an edit the value
                ' stays in the proposed version until EndEdit, and CancelEdit discards it.
                Me(Me.tableTNastaveno.nPopisMobilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like its neighbours, this property keeps no field of its own: the row's storage is its
        ''' only state, so two references to the same row always see the same value.
        ''' </summary>
        Public Property nPopisNajmu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisNajmuColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisNajmuColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each nPopis property maps to a column of its own, and setting one never touches another,
        ''' so several of them must be assigned one by one.
        ''' </summary>
        Public Property nPopisOmezeni() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisOmezeniColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisOmezeniColumn) = value
            End Set
        End Property

        Public Property nPopisPevna() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisPevnaColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisPevnaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The numbered Poplatky properties 1 to 4 are separate columns with identical access code;
        ''' adding another would need its own column member on tableTNastaveno as well as a new
        ''' property.
        ''' </summary>
        Public Property nPopisPoplatky1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisPoplatky1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisPoplatky1Column) = value
            End Set
        End Property

        Public Property nPopisPoplatky2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisPoplatky2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisPoplatky2Column) = value
            End Set
        End Property

        Public Property nPopisPoplatky3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisPoplatky3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisPoplatky3Column) = value
            End Set
        End Property

        Public Property nPopisPoplatky4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisPoplatky4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisPoplatky4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading an empty column costs a thrown and caught exception, so repeated reads over many
        ''' rows are cheaper when DBNull is tested first.
        ''' </summary>
        Public Property nPopisPratele() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisPrateleColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisPrateleColumn) = value
            End Set
        End Property

        Public Property nPopisSmerovani() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisSmerovaniColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisSmerovaniColumn) = value
            End Set
        End Property

        Public Property nPopisZahranici() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisZahraniciColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisZahraniciColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The nSluzby, nT and nText properties below use the same read, cast and wrap getter and
        ''' the same direct-write setter; only the target column differs.
        ''' </summary>
        Public Property nSluzbyInternet() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nSluzbyInternetColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nSluzbyInternetColumn) = value
            End Set
        End Property

        Public Property nSluzbyVolani() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nSluzbyVolaniColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nSluzbyVolaniColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' nT1I and nT1T are distinct columns, and the getter of one never falls back to the other
        ''' when its own column is empty.
        ''' </summary>
        Public Property nT1I() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nT1IColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nT1IColumn) = value
            End Set
        End Property

        Public Property nT1T() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nT1TColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nT1TColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The setter checks no length itself; any limit on this value comes from the column's
        ''' MaxLength when the indexer stores it.
        ''' </summary>
        Public Property nText150() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nText150Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nText150Column) = value
            End Set
        End Property

        Public Property nTextDPH() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextDPHColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextDPHColumn) = value
            End Set
        End Property

        Public Property nTextEucet() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextEucetColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextEucetColumn) = value
            End Set
        End Property

        Public Property nTextINaDoma() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextINaDomaColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextINaDomaColumn) = value
            End Set
        End Property

        Public Property nTextInfolimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextInfolimitColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextInfolimitColumn) = value
            End Set
        End Property

        Public Property nTextMemobox() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextMemoboxColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextMemoboxColumn) = value
            End Set
        End Property

        Public Property nTextMobil() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextMobilColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextMobilColumn) = value
            End Set
        End Property

        Public Property nTextNajem() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextNajemColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextNajemColumn) = value
            End Set
        End Property

        Public Property nTextOMezeni() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextOMezeniColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextOMezeniColumn) = value
            End Set
        End Property

        Public Property nTextPevna() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextPevnaColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextPevnaColumn) = value
            End Set
        End Property

        Public Property nTextPomer() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextPomerColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextPomerColumn) = value
            End Set
        End Property

        Public Property nTextPratele() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextPrateleColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextPrateleColumn) = value
            End Set
        End Property

        Public Property nTextSmerovani() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextSmerovaniColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextSmerovaniColumn) = value
            End Set
        End Property

        Public Property nTextTInternet() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextTInternetColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextTInternetColumn) = value
            End Set
        End Property

        Public Property nTextTVolani() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextTVolaniColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextTVolaniColumn) = value
            End Set
        End Property

        Public Property nTextZahranici() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextZahraniciColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextZahraniciColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' nTInternet and nTextTInternet address different columns, so writing one leaves the other
        ''' as it was.
        ''' </summary>
        Public Property nTInternet() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTInternetColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTInternetColumn) = value
            End Set
        End Property

        Public Property nTVolani() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTVolaniColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTVolaniColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A row made by NewRow holds the column's DefaultValue, which is DBNull unless the column
        ''' sets one, so reading this property on a fresh row with no default throws
        ''' StrongTypingException until a string is stored.
        ''' </summary>
        Public Property nVcetneUdrzby() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nVcetneUdrzbyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nVcetneUdrzbyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull compares the row's value for the column with DBNull without casting it, so this
        ''' call never raises StrongTypingException and is the check to run before casting the
        ''' column's value.
        ''' </summary>
        Public Function IsnC1INull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nC1IColumn)
        End Function

        ''' <summary>
        ''' Worked example: after SetnC1INull, IsnC1INull returns True and a String cast of the
        ''' column would fail; storing any non-null value makes IsnC1INull return False again.
        ''' </summary>
        Public Sub SetnC1INull()
            ' Convert.DBNull is the same object as DBNull.Value; because the write goes through
            ' the indexer, a column whose AllowDBNull is False rejects it with an exception.
            Me(Me.tableTNastaveno.nC1IColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Each test and clear pair addresses only its own column, so clearing nC1T leaves nC1I
        ''' unchanged.
        ''' </summary>
        Public Function IsnC1TNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nC1TColumn)
        End Function

        Public Sub SetnC1TNull()
            Me(Me.tableTNastaveno.nC1TColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Only DBNull counts as null here: a stored empty string or zero is a real value, so
        ''' either one makes this return False.
        ''' </summary>
        Public Function IsnCenaADSLNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaADSLColumn)
        End Function

        ''' <summary>
        ''' Clearing is an ordinary write through the indexer, so it marks an attached Unchanged row
        ''' as Modified just as a value assignment does.
        ''' </summary>
        Public Sub SetnCenaADSLNull()
            Me(Me.tableTNastaveno.nCenaADSLColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCenaINaDomaNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaINaDomaColumn)
        End Function

        Public Sub SetnCenaINaDomaNull()
            Me(Me.tableTNastaveno.nCenaINaDomaColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Between BeginEdit and EndEdit the default version is the proposed one, so a clear made
        ''' during the edit is already visible here before EndEdit.
        ''' </summary>
        Public Function IsnCenaInfolimitNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaInfolimitColumn)
        End Function

        Public Sub SetnCenaInfolimitNull()
            Me(Me.tableTNastaveno.nCenaInfolimitColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCenaMemoboxNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaMemoboxColumn)
        End Function

        Public Sub SetnCenaMemoboxNull()
            Me(Me.tableTNastaveno.nCenaMemoboxColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCenaMobilNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaMobilColumn)
        End Function

        Public Sub SetnCenaMobilNull()
            Me(Me.tableTNastaveno.nCenaMobilColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCenaNajmuNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaNajmuColumn)
        End Function

        Public Sub SetnCenaNajmuNull()
            Me(Me.tableTNastaveno.nCenaNajmuColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCenaOmezeniNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaOmezeniColumn)
        End Function

        Public Sub SetnCenaOmezeniNull()
            Me(Me.tableTNastaveno.nCenaOmezeniColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCenaPevnaNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaPevnaColumn)
        End Function

        Public Sub SetnCenaPevnaNull()
            Me(Me.tableTNastaveno.nCenaPevnaColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The four numbered Poplatky test and clear pairs are independent, and clearing all of
        ''' them takes one call per column.
        ''' </summary>
        Public Function IsnCenaPoplatky1Null() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaPoplatky1Column)
        End Function

        Public Sub SetnCenaPoplatky1Null()
            Me(Me.tableTNastaveno.nCenaPoplatky1Column) = System.Convert.DBNull
        End Sub

        Public Function IsnCenaPoplatky2Null() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaPoplatky2Column)
        End Function

        Public Sub SetnCenaPoplatky2Null()
            Me(Me.tableTNastaveno.nCenaPoplatky2Column) = System.Convert.DBNull
        End Sub

        Public Function IsnCenaPoplatky3Null() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaPoplatky3Column)
        End Function

        Public Sub SetnCenaPoplatky3Null()
            Me(Me.tableTNastaveno.nCenaPoplatky3Column) = System.Convert.DBNull
        End Sub

        Public Function IsnCenaPoplatky4Null() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaPoplatky4Column)
        End Function

        Public Sub SetnCenaPoplatky4Null()
            Me(Me.tableTNastaveno.nCenaPoplatky4Column) = System.Convert.DBNull
        End Sub

        Public Function IsnCenaPrateleNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaPrateleColumn)
        End Function

        Public Sub SetnCenaPrateleNull()
            Me(Me.tableTNastaveno.nCenaPrateleColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCenaSmerovaniNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaSmerovaniColumn)
        End Function

        Public Sub SetnCenaSmerovaniNull()
            Me(Me.tableTNastaveno.nCenaSmerovaniColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCenaZahraniciNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaZahraniciColumn)
        End Function

        Public Sub SetnCenaZahraniciNull()
            Me(Me.tableTNastaveno.nCenaZahraniciColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The nCislo helpers follow the same pattern as the nCena helpers above: none of them
        ''' validates or converts a value, they only compare with DBNull or store it.
        ''' </summary>
        Public Function IsnCisloCeleNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloCeleColumn)
        End Function

        Public Sub SetnCisloCeleNull()
            Me(Me.tableTNastaveno.nCisloCeleColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCisloDesetinneNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloDesetinneColumn)
        End Function

        Public Sub SetnCisloDesetinneNull()
            Me(Me.tableTNastaveno.nCisloDesetinneColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Called on a row that is deleted but not yet accepted, this raises
        ''' DeletedRowInaccessibleException, since such a row has no current data to test.
        ''' </summary>
        Public Function IsnCisloDPHNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloDPHColumn)
        End Function

        Public Sub SetnCisloDPHNull()
            Me(Me.tableTNastaveno.nCisloDPHColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCisloEucetNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloEucetColumn)
        End Function

        Public Sub SetnCisloEucetNull()
            Me(Me.tableTNastaveno.nCisloEucetColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCisloINaDomaNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloINaDomaColumn)
        End Function

        Public Sub SetnCisloINaDomaNull()
            Me(Me.tableTNastaveno.nCisloINaDomaColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCisloInfolimitNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloInfolimitColumn)
        End Function

        Public Sub SetnCisloInfolimitNull()
            Me(Me.tableTNastaveno.nCisloInfolimitColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCisloMemoboxNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloMemoboxColumn)
        End Function

        ''' <summary>
        ''' For an attached row, AcceptChanges makes the cleared value permanent, and RejectChanges
        ''' undoes it by restoring the original version.
        ''' </summary>
        Public Sub SetnCisloMemoboxNull()
            Me(Me.tableTNastaveno.nCisloMemoboxColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCisloMobilNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloMobilColumn)
        End Function

        Public Sub SetnCisloMobilNull()
            Me(Me.tableTNastaveno.nCisloMobilColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCisloNajemNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloNajemColumn)
        End Function

        Public Sub SetnCisloNajemNull()
            Me(Me.tableTNastaveno.nCisloNajemColumn) = System.Convert.DBNull
        End Sub

        Public Function IsnCisloOmezeniNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloOmezeniColumn)
        End Function

        Public Sub SetnCisloOmezeniNull()
            Me(Me.tableTNastaveno.nCisloOmezeniColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Like the other tests, this is a pure read: it changes neither the value nor RowState, so
        ''' it can be called any number of times before deciding whether to clear the column.
        ''' </summary>
        Public Function IsnCisloPevnaNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloPevnaColumn)
        End Function

    End Class

End Class
