' Gives typed access to the values of a TNastaveno row in the DSNastaveno data set. Every property
' pairs a getter and a setter with one column object taken from the row's tableTNastaveno member.
' Getters read through the DataRow indexer and convert the boxed value to Single, Short or String,
' turning the InvalidCastException that DBNull raises into StrongTypingException. Setters pass the
' typed value to the same indexer, so the DataRow's own validation, events and change tracking
' decide whether it is accepted. The properties share no state beyond the row itself and can be
' called in any order; only a column that may be unset needs a null check before its getter runs.
Partial Class DSNastaveno
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TNastavenoRow
        Inherits Global.System.Data.DataRow
        
        
        ''' <summary>
        ''' Each call reads the row again and nothing is cached in this class, so two reads taken
        ''' around a change made elsewhere return different results.
        ''' </summary>
        Public Property nCenaSmerovani() As Single
            Get
                ' Only InvalidCastException is caught here. Reading a row that has been deleted
                ' raises DeletedRowInaccessibleException from the DataRow indexer, and that passes
                ' through unchanged.
                Try 
                    ' The default DataRow indexer returns the Proposed value while an edit is open
                    ' and the Current value otherwise. A value assigned after BeginEdit is
                    ' therefore visible here before EndEdit or CancelEdit decides whether it
                    ' stays.
                    Return CType(Me(Me.tableTNastaveno.nCenaSmerovaniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    ' CType from DBNull.Value to Single raises InvalidCastException. That
                    ' exception is rethrown as StrongTypingException, with the original kept as
                    ' InnerException, so an empty column never reads back as 0. Callers that allow
                    ' an unset value must test the column for DBNull before reading the property.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment goes through the DataRow indexer. That indexer checks the value
                ' against the column's type and constraints and raises the table's ColumnChanging
                ' and ColumnChanged events. An exception thrown by a handler or by a constraint
                ' reaches the caller of this setter unchanged. A Single parameter cannot carry
                ' DBNull, so this setter can never clear the column back to null.
                Me(Me.tableTNastaveno.nCenaSmerovaniColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Widening this value exposes its binary form: CDbl of 19.99 stored here gives
        ''' 19.989999771118164. CDec gives 19.99, because the Single to Decimal conversion keeps
        ''' only seven significant digits. Convert to Decimal before doing exact decimal arithmetic.
        ''' </summary>
        Public Property nCenaZahranici() As Single
            Get
                Try 
                    ' Single keeps about seven significant digits. For example, 1234567.89 is
                    ' stored as 1234567.875, and 0.1 is stored as 0.100000001. Compare these
                    ' amounts with a tolerance rather than with equality.
                    Return CType(Me(Me.tableTNastaveno.nCenaZahraniciColumn),Single)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException, so a caller that already
                    ' catches DataException also catches this one. The message is fixed text and
                    ' does not name the column, so the stack trace, not the message, shows which
                    ' property failed. Any InvalidCastException from the conversion ends up here,
                    ' whatever its cause.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' When the row is attached and no edit is open, the assignment goes straight into
                ' the Current version and an Unchanged row becomes Modified. The previous value
                ' stays readable as DataRowVersion.Original until AcceptChanges or RejectChanges
                ' runs.
                Me(Me.tableTNastaveno.nCenaZahraniciColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The column is read and written as Short, so it only holds -32768 to 32767. A caller that
        ''' computes the value as Integer has to narrow it first. CShort(40000) throws
        ''' OverflowException before the setter is even reached.
        ''' </summary>
        Public Property nCisloCele() As Short
            Get
                ' Only InvalidCastException is caught. If the stored value is a wider number,
                ' CType to Short rounds it half to even and raises OverflowException outside
                ' -32768 to 32767, and that exception reaches the caller unwrapped.
                Try 
                    ' The boxed value is converted to Short. A DBNull is reported exactly as in
                    ' the Single getters, by rethrowing the InvalidCastException as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableTNastaveno.nCisloCeleColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Several setters can be grouped between BeginEdit and EndEdit on the row.
                ' Constraint checks then wait until EndEdit, and CancelEdit discards all the
                ' proposed values together instead of one column at a time.
                Me(Me.tableTNastaveno.nCisloCeleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A row fresh from NewRow holds each column's DefaultValue, which is DBNull unless one is
        ''' set on the column, so reading this property before assigning it throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property nCisloDesetinne() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCisloDesetinneColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column is marked ReadOnly, the indexer raises ReadOnlyException here;
                ' nothing in this setter checks for that first.
                Me(Me.tableTNastaveno.nCisloDesetinneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Comparing a Single with a Double literal widens the Single. After storing 0.1F here, the
        ''' test nCisloDPH = 0.1 is False, because the stored value widens to 0.10000000149011612.
        ''' Compare against a Single literal such as 0.1F, or use a tolerance.
        ''' </summary>
        Public Property nCisloDPH() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCisloDPHColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning to a Deleted row raises DeletedRowInaccessibleException from the
                ' indexer, just as reading it does; the setter adds no guard of its own.
                Me(Me.tableTNastaveno.nCisloDPHColumn) = value
            End Set
        End Property
        
        Public Property nCisloEucet() As Single
            Get
                Try 
                    ' The cast uses the Visual Basic runtime conversion, so a boxed number of
                    ' another numeric type is narrowed to Single on read rather than rejected;
                    ' only a value that cannot convert at all reaches the catch below.
                    Return CType(Me(Me.tableTNastaveno.nCisloEucetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter performs no range, sign or NaN check of its own. Any such rule can
                ' only come from the column definition or from a ColumnChanging handler on the
                ' table.
                Me(Me.tableTNastaveno.nCisloEucetColumn) = value
            End Set
        End Property
        
        Public Property nCisloINaDoma() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCisloINaDomaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' After this assignment, RejectChanges on the row restores the last accepted
                ' value, while AcceptChanges makes the new value the Original. DataSet.HasChanges
                ' reports True until one of them runs.
                Me(Me.tableTNastaveno.nCisloINaDomaColumn) = value
            End Set
        End Property
        
        Public Property nCisloInfolimit() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCisloInfolimitColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' A ColumnChanging handler can replace e.ProposedValue, so the stored value may
                ' differ from the one assigned here. Read the property back when the exact stored
                ' value matters.
                Me(Me.tableTNastaveno.nCisloInfolimitColumn) = value
            End Set
        End Property
        
        Public Property nCisloMemobox() As Single
            Get
                Try 
                    ' A boxed String such as "12" converts to 12 through the same runtime
                    ' conversion, using the current culture. Text that is not a number fails with
                    ' InvalidCastException and is reported with the DBNull message.
                    Return CType(Me(Me.tableTNastaveno.nCisloMemoboxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' If this column belongs to a primary key or UniqueConstraint and no edit is open,
                ' a duplicate value throws ConstraintException at this assignment; inside
                ' BeginEdit the check waits for EndEdit.
                Me(Me.tableTNastaveno.nCisloMemoboxColumn) = value
            End Set
        End Property
        
        Public Property nCisloMobil() As Single
            Get
                Try 
                    ' Single holds whole numbers exactly only up to 16,777,216. Between 2^26 and
                    ' 2^27 the spacing is 8, so 123456789 written here reads back as 123456792.
                    Return CType(Me(Me.tableTNastaveno.nCisloMobilColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Integer and Long values assign here without a cast even under Option Strict On,
                ' because VB treats those conversions to Single as widening. The rounding
                ' described above therefore happens silently, with no compiler warning.
                Me(Me.tableTNastaveno.nCisloMobilColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Arithmetic on the returned Single never throws on a zero divisor. 5F / 0F gives
        ''' Infinity, 0F / 0F gives NaN, and NaN compares unequal even to itself.
        ''' </summary>
        Public Property nCisloNajem() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCisloNajemColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' When a DataView sorts or filters on this column, the assignment can move the row
                ' within the view or drop it from the view straight away, and bound controls see
                ' that as a change of position.
                Me(Me.tableTNastaveno.nCisloNajemColumn) = value
            End Set
        End Property
        
        Public Property nCisloOmezeni() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCisloOmezeniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCisloOmezeniColumn) = value
            End Set
        End Property
        
        Public Property nCisloPevna() As Single
            Get
                Try 
                    ' ToString on the result uses the current culture, so 1.5 prints as "1,5"
                    ' where the decimal separator is a comma. Pass CultureInfo.InvariantCulture
                    ' when the text is stored or parsed elsewhere.
                    Return CType(Me(Me.tableTNastaveno.nCisloPevnaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCisloPevnaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This column is Single, while nPomer is Short. Copying a value from here into nPomer
        ''' needs CShort, which rounds halves to even: 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Public Property nCisloPomer() As Single
            Get
                Try 
                    ' Copying this value into nPomer needs CShort, which rounds half to even.
                    ' 32767.5 rounds to 32768 and throws OverflowException, so a value just under
                    ' the Short limit can still fail.
                    Return CType(Me(Me.tableTNastaveno.nCisloPomerColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCisloPomerColumn) = value
            End Set
        End Property
        
        Public Property nCisloPratele() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCisloPrateleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCisloPrateleColumn) = value
            End Set
        End Property
        
        Public Property nCisloSmerovani() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCisloSmerovaniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' ColumnChanging is raised before the value is stored and ColumnChanged after it,
                ' so a handler that throws in ColumnChanging leaves the old value in place.
                Me(Me.tableTNastaveno.nCisloSmerovaniColumn) = value
            End Set
        End Property
        
        Public Property nCisloTInternet() As Single
            Get
                Try 
                    ' The getter reports an unset value only by throwing. A loop that totals this
                    ' column over many rows should therefore skip rows where the column IsNull, or
                    ' one null row stops the whole loop.
                    Return CType(Me(Me.tableTNastaveno.nCisloTInternetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCisloTInternetColumn) = value
            End Set
        End Property
        
        Public Property nCisloTVolani() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCisloTVolaniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCisloTVolaniColumn) = value
            End Set
        End Property
        
        Public Property nCisloZahranici() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCisloZahraniciColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCisloZahraniciColumn) = value
            End Set
        End Property
        
        Public Property nDruhLinky() As String
            Get
                Try 
                    ' A String target does not absorb DBNull either. A missing text value throws
                    ' StrongTypingException, the same as the numeric columns, instead of returning
                    ' Nothing or an empty string. An empty string stored in the column is a real
                    ' value and comes back as it is.
                    Return CType(Me(Me.tableTNastaveno.nDruhLinkyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Code that compares this property with Nothing or String.Empty to detect a
                    ' missing value never reaches that comparison for a null column, because the
                    ' getter throws first; test the column with IsNull instead.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow rejects text longer than the column's MaxLength with
                ' ArgumentException when a limit is set, so a long name or description can fail
                ' here rather than later, when the data is saved.
                Me(Me.tableTNastaveno.nDruhLinkyColumn) = value
            End Set
        End Property
        
        Public Property nDruhPratele() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nDruhPrateleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does not trim or otherwise alter the string, so trailing spaces are
                ' kept as part of the value. Whether a unique constraint or a Select filter treats
                ' upper and lower case as different depends on the table's CaseSensitive setting,
                ' not on this property.
                Me(Me.tableTNastaveno.nDruhPrateleColumn) = value
            End Set
        End Property
        
        Public Property nKDPH() As Single
            Get
                Try 
                    ' With Option Strict On, the product of two of these Single values is still a
                    ' Single. Mixing in a Double literal promotes the result to Double, which
                    ' brings in the binary error shown at nCenaZahranici.
                    Return CType(Me(Me.tableTNastaveno.nKDPHColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nKDPHColumn) = value
            End Set
        End Property
        
        Public Property nNazevADSL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevADSLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevADSLColumn) = value
            End Set
        End Property
        
        Public Property nNazevDPH() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevDPHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' If another column's Expression refers to this column, assigning here recomputes
                ' that expression column as part of the same change.
                Me(Me.tableTNastaveno.nNazevDPHColumn) = value
            End Set
        End Property
        
        Public Property nNazevEucet() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevEucetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevEucetColumn) = value
            End Set
        End Property
        
        Public Property nNazevINaDoma() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevINaDomaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevINaDomaColumn) = value
            End Set
        End Property
        
        Public Property nNazevInfolimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevInfolimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevInfolimitColumn) = value
            End Set
        End Property
        
        Public Property nNazevMemobox() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevMemoboxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevMemoboxColumn) = value
            End Set
        End Property
        
        Public Property nNazevMobil() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevMobilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevMobilColumn) = value
            End Set
        End Property
        
        Public Property nNazevNajmu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevNajmuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevNajmuColumn) = value
            End Set
        End Property
        
        Public Property nNazevOmezeni() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevOmezeniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevOmezeniColumn) = value
            End Set
        End Property
        
        Public Property nNazevPevna() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevPevnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevPevnaColumn) = value
            End Set
        End Property
        
        Public Property nNazevPomer() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevPomerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevPomerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four nNazevPoplatky properties map to separate columns, and nothing in this class
        ''' links them. Filling one does not fill, clear or reorder the others.
        ''' </summary>
        Public Property nNazevPoplatky1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevPoplatky1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevPoplatky1Column) = value
            End Set
        End Property
        
        Public Property nNazevPoplatky2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevPoplatky2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevPoplatky2Column) = value
            End Set
        End Property
        
        Public Property nNazevPoplatky3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevPoplatky3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevPoplatky3Column) = value
            End Set
        End Property
        
        Public Property nNazevPoplatky4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevPoplatky4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevPoplatky4Column) = value
            End Set
        End Property
        
        Public Property nNazevPratele() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevPrateleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevPrateleColumn) = value
            End Set
        End Property
        
        Public Property nNazevSmerovana() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevSmerovanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevSmerovanaColumn) = value
            End Set
        End Property
        
        Public Property nNazevZahranici() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nNazevZahraniciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nNazevZahraniciColumn) = value
            End Set
        End Property
        
        Public Property nPausalEucet() As Single
            Get
                Try 
                    ' Totals built from these Single values accumulate rounding error. Adding 0.1
                    ' ten times in Single gives 1.0000001, not 1, so round the result before it is
                    ' displayed or compared.
                    Return CType(Me(Me.tableTNastaveno.nPausalEucetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' After the assignment, DataSet.GetChanges includes this row while it is Modified,
                ' so only rows changed since the last AcceptChanges are returned.
                Me(Me.tableTNastaveno.nPausalEucetColumn) = value
            End Set
        End Property
        
        Public Property nPausalInternet() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPausalInternetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPausalInternetColumn) = value
            End Set
        End Property
        
        Public Property nPausalVolani() As Single
            Get
                Try 
                    ' Math.Round on this value uses the Double overload and rounds halves to even
                    ' by default. 0.125, which Single stores exactly, rounds to 0.12 at two
                    ' places; pass MidpointRounding.AwayFromZero to get 0.13.
                    Return CType(Me(Me.tableTNastaveno.nPausalVolaniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPausalVolaniColumn) = value
            End Set
        End Property
        
        Public Property nPDPH() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPDPHColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPDPHColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property is typed Short while nCisloPomer is Single. A fractional value cannot be
        ''' stored here, and assigning a Single with Option Strict on requires an explicit narrowing
        ''' conversion.
        ''' </summary>
        Public Property nPomer() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPomerColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' In VB, nPomer + 1 is an Integer, because the literal is an Integer, so writing
                ' it back needs CShort. CShort(32767 + 1) throws OverflowException before this
                ' setter runs.
                Me(Me.tableTNastaveno.nPomerColumn) = value
            End Set
        End Property
        
        Public Property nPopisADSL() As String
            Get
                Try 
                    ' Like every other accessor here, this getter reads the Proposed value while
                    ' an edit is open and the Current value otherwise. A description typed into a
                    ' bound control can therefore show up here before the edit is committed.
                    Return CType(Me(Me.tableTNastaveno.nPopisADSLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisADSLColumn) = value
            End Set
        End Property
        
        Public Property nPopisEucet() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisEucetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisEucetColumn) = value
            End Set
        End Property
        
        Public Property nPopisINaDoma() As String
            Get
                Try 
                    ' This getter always reads the default row version. To see the value as it was
                    ' before the current change, read the row with the column and
                    ' DataRowVersion.Original, which this class does not wrap.
                    Return CType(Me(Me.tableTNastaveno.nPopisINaDomaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisINaDomaColumn) = value
            End Set
        End Property
        
        Public Property nPopisInfolimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisInfolimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Data binding through a DataView writes to the row's indexer through DataRowView
                ' and bypasses this property. Any rule that must cover both paths therefore
                ' belongs in the table's ColumnChanging handler, not in this setter.
                Me(Me.tableTNastaveno.nPopisInfolimitColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
