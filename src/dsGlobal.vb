' A strongly typed DataTable nested in the dsGlobal DataSet holds the rows of the TNastaveno
' table. It has an ID key column that FindByID searches with an Integer, plus value columns whose
' values arrive as Single, Short or String. Each column reference is cached in a private
' DataColumn field that InitVars fills by looking the column up by name, and the Friend ...Column
' properties hand those cached references back. Rows go in either as finished TNastavenoRow
' objects or through the long AddTNastavenoRow overload, which lays its arguments into ItemArray
' by position. They come back out through the Item indexer, FindByID or For Each, while Clone and
' CreateInstance keep copies typed and rebound. Option Strict Off lets late binding and silent
' narrowing conversions compile anywhere in this file, including the argument conversions into the
' Short parameters below.
Option Strict Off
Option Explicit On

Partial Public Class dsGlobal
    Inherits Global.System.Data.DataSet

    Partial Public Class TNastavenoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Key column of the table: FindByID searches it through Rows.Find, and AddTNastavenoRow
        ''' leaves its slot empty so a new row keeps the value NewRow gave it rather than one
        ''' supplied by the caller.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn

        ''' <summary>
        ''' Each column field, this one and all those below, stays Nothing until InitVars sets it by
        ''' looking the column up by name; code that reads a field before InitVars has run on this
        ''' instance gets Nothing rather than an error.
        ''' </summary>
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

        ''' <summary>
        ''' AddTNastavenoRow takes this column's value as a Short, unlike the Single values around
        ''' it; with Option Strict Off a Double argument is narrowed silently using banker's
        ''' rounding, so 2.5 arrives as 2 and 3.5 as 4, and a value outside -32768 to 32767 throws
        ''' OverflowException at the call.
        ''' </summary>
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

        ''' <summary>
        ''' The fields, the lookups in InitVars and the array in AddTNastavenoRow all list the
        ''' columns in the same order, sorted by name ignoring case; keeping the three lists in step
        ''' makes it easy to check that each value lands in the intended column.
        ''' </summary>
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

        ''' <summary>
        ''' nPomer is also passed in as a Short, while nCisloPomer is passed in as a Single; they
        ''' are separate columns filled from different arguments, so a value meant for one is not
        ''' copied into the other.
        ''' </summary>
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

        Private columnnTextOMezeni As Global.System.Data.DataColumn

        Private columnnTextPevna As Global.System.Data.DataColumn

        Private columnnTextPomer As Global.System.Data.DataColumn

        Private columnnTextPratele As Global.System.Data.DataColumn

        Private columnnTextSmerovani As Global.System.Data.DataColumn

        Private columnnTextTInternet As Global.System.Data.DataColumn

        Private columnnTextTVolani As Global.System.Data.DataColumn

        Private columnnTextZahranici As Global.System.Data.DataColumn

        Private columnnTInternet As Global.System.Data.DataColumn

        Private columnnTVolani As Global.System.Data.DataColumn

        ''' <summary>
        ''' Last column in the ordering, matching the final slot of the array built in
        ''' AddTNastavenoRow.
        ''' </summary>
        Private columnnVcetneUdrzby As Global.System.Data.DataColumn

        ''' <summary>
        ''' Column properties like this one return the cached field without any name lookup, so they
        ''' cost nothing to call inside loops, but they return Nothing until InitVars has run on
        ''' this instance; being Friend, they are reachable only from code in the same assembly.
        ''' </summary>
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

        ''' <summary>
        ''' VB identifiers ignore case, so nTextOmezeniColumn in calling code binds to this same
        ''' property; only the string passed to Columns in InitVars has to match the schema's column
        ''' name.
        ''' </summary>
        Friend ReadOnly Property nTextOMezeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextOMezeni
            End Get
        End Property

        Friend ReadOnly Property nTextPevnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextPevna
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

        ''' <summary>
        ''' A column reference from these properties can be passed to DataRow.Item(DataColumn) to
        ''' read or write that column in rows of this table, but not in rows of a clone, whose
        ''' columns are distinct objects, and using it there throws ArgumentException.
        ''' </summary>
        Friend ReadOnly Property nVcetneUdrzbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnVcetneUdrzby
            End Get
        End Property

        ''' <summary>
        ''' Positional access in the current Rows order, which still includes rows marked deleted
        ''' until AcceptChanges removes them; for a table holding 3 rows, Item(2) is the last one
        ''' and Item(3) throws IndexOutOfRangeException, as does any negative index.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As TNastavenoRow
            Get
                ' The cast throws InvalidCastException if the row stored at that position is not a
                ' TNastavenoRow.
                Return CType(Me.Rows(index), TNastavenoRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row the caller has already created and filled, normally obtained from NewRow on
        ''' this table and cast to TNastavenoRow.
        ''' </summary>
        Public Overloads Sub AddTNastavenoRow(ByVal row As TNastavenoRow)
            ' Rows.Add throws ArgumentException if the row already belongs to a table, including
            ' this one, so the same row cannot be added twice; if ID is the primary key, a
            ' duplicate ID raises ConstraintException and the row stays detached.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call, then returns it so the caller can read values
        ''' the table assigned, such as ID; arguments are matched to columns only by their position
        ''' in the array below, not by name, so swapping two String arguments silently stores each
        ''' in the other's column.
        ''' </summary>
        Public Overloads Function AddTNastavenoRow(ByVal nC1I As Single, ByVal nC1T As Single, ByVal nCenaADSL As Single, ByVal nCenaINaDoma As Single, ByVal nCenaInfolimit As Single, ByVal nCenaMemobox As Single, ByVal nCenaMobil As Single, ByVal nCenaNajmu As Single, ByVal nCenaOmezeni As Single, ByVal nCenaPevna As Single, ByVal nCenaPoplatky1 As Single, ByVal nCenaPoplatky2 As Single, ByVal nCenaPoplatky3 As Single, ByVal nCenaPoplatky4 As Single, ByVal nCenaPratele As Single, ByVal nCenaSmerovani As Single, ByVal nCenaZahranici As Single, ByVal nCisloCele As Short, ByVal nCisloDesetinne As Single, ByVal nCisloDPH As Single, ByVal nCisloEucet As Single, ByVal nCisloINaDoma As Single, ByVal nCisloInfolimit As Single, ByVal nCisloMemobox As Single, ByVal nCisloMobil As Single, ByVal nCisloNajem As Single, ByVal nCisloOmezeni As Single, ByVal nCisloPevna As Single, ByVal nCisloPomer As Single, ByVal nCisloPratele As Single, ByVal nCisloSmerovani As Single, ByVal nCisloTInternet As Single, ByVal nCisloTVolani As Single, ByVal nCisloZahranici As Single, ByVal nDruhLinky As String, ByVal nDruhPratele As String, ByVal nKDPH As Single, ByVal nNazevADSL As String, ByVal nNazevDPH As String, ByVal nNazevEucet As String, ByVal nNazevINaDoma As String, ByVal nNazevInfolimit As String, ByVal nNazevMemobox As String, ByVal nNazevMobil As String, ByVal nNazevNajmu As String, ByVal nNazevOmezeni As String, ByVal nNazevPevna As String, ByVal nNazevPomer As String, ByVal nNazevPoplatky1 As String, ByVal nNazevPoplatky2 As String, ByVal nNazevPoplatky3 As String, ByVal nNazevPoplatky4 As String, ByVal nNazevPratele As String, ByVal nNazevSmerovana As String, ByVal nNazevZahranici As String, ByVal nPausalEucet As Single, ByVal nPausalInternet As Single, ByVal nPausalVolani As Single, ByVal nPDPH As Single, ByVal nPomer As Short, ByVal nPopisADSL As String, ByVal nPopisEucet As String, ByVal nPopisINaDoma As String, ByVal nPopisInfolimit As String, ByVal nPopisMemobox As String, ByVal nPopisMobil As String, ByVal nPopisNajmu As String, ByVal nPopisOmezeni As String, ByVal nPopisPevna As String, ByVal nPopisPoplatky1 As String, ByVal nPopisPoplatky2 As String, ByVal nPopisPoplatky3 As String, ByVal nPopisPoplatky4 As String, ByVal nPopisPratele As String, ByVal nPopisSmerovani As String, ByVal nPopisZahranici As String, ByVal nSluzbyInternet As String, ByVal nSluzbyVolani As String, ByVal nT1I As String, ByVal nT1T As String, ByVal nText150 As String, ByVal nTextDPH As String, ByVal nTextEucet As String, ByVal nTextINaDoma As String, ByVal nTextInfolimit As String, ByVal nTextMemobox As String, ByVal nTextMobil As String, ByVal nTextNajem As String, ByVal nTextOMezeni As String, ByVal nTextPevna As String, ByVal nTextPomer As String, ByVal nTextPratele As String, ByVal nTextSmerovani As String, ByVal nTextTInternet As String, ByVal nTextTVolani As String, ByVal nTextZahranici As String, ByVal nTInternet As String, ByVal nTVolani As String, ByVal nVcetneUdrzby As String) As TNastavenoRow
            ' NewRow gives a row with this table's schema and column defaults but does not attach
            ' it; the row stays detached until Rows.Add below.
            Dim rowTNastavenoRow As TNastavenoRow = CType(Me.NewRow, TNastavenoRow)
            ' Slot 0 is Nothing for ID, and a Nothing entry in ItemArray means no value was given,
            ' so that column keeps what NewRow set; the same applies to any String argument passed
            ' as Nothing, which leaves its column at the default rather than storing DBNull. The
            ' Singles and Shorts are boxed here and converted to each column's DataType only when
            ' ItemArray is assigned.
            Dim columnValuesArray() As Object = New Object() {Nothing, nC1I, nC1T, nCenaADSL, nCenaINaDoma, nCenaInfolimit, nCenaMemobox, nCenaMobil, nCenaNajmu, nCenaOmezeni, nCenaPevna, nCenaPoplatky1, nCenaPoplatky2, nCenaPoplatky3, nCenaPoplatky4, nCenaPratele, nCenaSmerovani, nCenaZahranici, nCisloCele, nCisloDesetinne, nCisloDPH, nCisloEucet, nCisloINaDoma, nCisloInfolimit, nCisloMemobox, nCisloMobil, nCisloNajem, nCisloOmezeni, nCisloPevna, nCisloPomer, nCisloPratele, nCisloSmerovani, nCisloTInternet, nCisloTVolani, nCisloZahranici, nDruhLinky, nDruhPratele, nKDPH, nNazevADSL, nNazevDPH, nNazevEucet, nNazevINaDoma, nNazevInfolimit, nNazevMemobox, nNazevMobil, nNazevNajmu, nNazevOmezeni, nNazevPevna, nNazevPomer, nNazevPoplatky1, nNazevPoplatky2, nNazevPoplatky3, nNazevPoplatky4, nNazevPratele, nNazevSmerovana, nNazevZahranici, nPausalEucet, nPausalInternet, nPausalVolani, nPDPH, nPomer, nPopisADSL, nPopisEucet, nPopisINaDoma, nPopisInfolimit, nPopisMemobox, nPopisMobil, nPopisNajmu, nPopisOmezeni, nPopisPevna, nPopisPoplatky1, nPopisPoplatky2, nPopisPoplatky3, nPopisPoplatky4, nPopisPratele, nPopisSmerovani, nPopisZahranici, nSluzbyInternet, nSluzbyVolani, nT1I, nT1T, nText150, nTextDPH, nTextEucet, nTextINaDoma, nTextInfolimit, nTextMemobox, nTextMobil, nTextNajem, nTextOMezeni, nTextPevna, nTextPomer, nTextPratele, nTextSmerovani, nTextTInternet, nTextTVolani, nTextZahranici, nTInternet, nTVolani, nVcetneUdrzby}
            ' Assigning ItemArray writes all slots in one step; an array longer than the column
            ' collection throws, and a value the column's type cannot hold throws as well, in both
            ' cases before Rows.Add, so nothing is added to the table.
            rowTNastavenoRow.ItemArray = columnValuesArray
            ' Adding runs the table's constraint checks, such as uniqueness of the key, and raises
            ' its row-changing events; if a check fails the exception propagates out of this
            ' method and no row is returned.
            Me.Rows.Add(rowTNastavenoRow)
            ' The returned row is the same object now held in Rows, so later edits made through it
            ' change the stored row directly.
            Return rowTNastavenoRow
        End Function

        ''' <summary>
        ''' Looks a row up by key value. When no row matches, Rows.Find returns Nothing and the cast
        ''' passes it through, so callers must test for Nothing; for example, FindByID(7) on a table
        ''' whose IDs are 1 to 5 returns Nothing.
        ''' </summary>
        Public Function FindByID(ByVal ID As Integer) As TNastavenoRow
            ' Rows.Find needs the table's PrimaryKey to be set to exactly one column, here
            ' expected to be ID; with no primary key it throws MissingPrimaryKeyException, and
            ' with a key of two or more columns the single-value array throws ArgumentException.
            Return CType(Me.Rows.Find(New Object() {ID}), TNastavenoRow)
        End Function

        ''' <summary>
        ''' Lets For Each run directly over the table, yielding rows as Object in Rows order; with
        ''' Option Strict Off, a loop variable declared as TNastavenoRow is converted implicitly on
        ''' each pass.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The enumerator comes from the row collection itself, so adding or removing rows
            ' while a For Each is in progress makes the next step throw InvalidOperationException;
            ' collect the changes first and apply them after the loop.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Produces an empty table with the same schema, meaning columns and constraints but no
        ''' rows, typed as TNastavenoDataTable so the typed members keep working on the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone creates the new table through CreateInstance below, which is why this
            ' cast to TNastavenoDataTable succeeds.
            Dim cln As TNastavenoDataTable = CType(MyBase.Clone, TNastavenoDataTable)
            ' The copy's cached column fields are still Nothing at this point because only its
            ' Columns collection was filled; without this call every ...Column property of the
            ' clone would return Nothing.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' DataTable.Clone, and Copy, which starts from Clone, build new tables through this
        ''' method, so overriding it makes them produce a TNastavenoDataTable rather than a plain
        ''' DataTable; without it, the CType in Clone above would throw InvalidCastException.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TNastavenoDataTable
        End Function

        ''' <summary>
        ''' Rebinds every cached column field from the current Columns collection by name;
        ''' Columns(name) returns Nothing when no column has that name, so a misspelled or renamed
        ''' column shows up later as Nothing in the matching property instead of failing here. It
        ''' only reads, adding no columns, so the schema must already be in place, and it may run
        ''' again after the schema changes to refresh the fields.
        ''' </summary>
        Friend Sub InitVars()
            ' ID is bound first, matching slot 0 of the array in AddTNastavenoRow.
            Me.columnID = Me.Columns("ID")
            Me.columnnC1I = Me.Columns("nC1I")
            Me.columnnC1T = Me.Columns("nC1T")
            Me.columnnCenaADSL = Me.Columns("nCenaADSL")
            Me.columnnCenaINaDoma = Me.Columns("nCenaINaDoma")
            Me.columnnCenaInfolimit = Me.Columns("nCenaInfolimit")
            Me.columnnCenaMemobox = Me.Columns("nCenaMemobox")
            Me.columnnCenaMobil = Me.Columns("nCenaMobil")
            Me.columnnCenaNajmu = Me.Columns("nCenaNajmu")
            Me.columnnCenaOmezeni = Me.Columns("nCenaOmezeni")
            Me.columnnCenaPevna = Me.Columns("nCenaPevna")
            Me.columnnCenaPoplatky1 = Me.Columns("nCenaPoplatky1")
            Me.columnnCenaPoplatky2 = Me.Columns("nCenaPoplatky2")
            Me.columnnCenaPoplatky3 = Me.Columns("nCenaPoplatky3")
            Me.columnnCenaPoplatky4 = Me.Columns("nCenaPoplatky4")
            Me.columnnCenaPratele = Me.Columns("nCenaPratele")
            Me.columnnCenaSmerovani = Me.Columns("nCenaSmerovani")
            Me.columnnCenaZahranici = Me.Columns("nCenaZahranici")
            ' Only the column reference is stored here; the column's DataType comes from the
            ' schema, so the Short conversion done for this column's argument in AddTNastavenoRow
            ' is separate from the type checked on assignment.
            Me.columnnCisloCele = Me.Columns("nCisloCele")
            Me.columnnCisloDesetinne = Me.Columns("nCisloDesetinne")
            Me.columnnCisloDPH = Me.Columns("nCisloDPH")
            Me.columnnCisloEucet = Me.Columns("nCisloEucet")
            Me.columnnCisloINaDoma = Me.Columns("nCisloINaDoma")
            Me.columnnCisloInfolimit = Me.Columns("nCisloInfolimit")
            Me.columnnCisloMemobox = Me.Columns("nCisloMemobox")
            Me.columnnCisloMobil = Me.Columns("nCisloMobil")
            Me.columnnCisloNajem = Me.Columns("nCisloNajem")
            Me.columnnCisloOmezeni = Me.Columns("nCisloOmezeni")
            Me.columnnCisloPevna = Me.Columns("nCisloPevna")
            Me.columnnCisloPomer = Me.Columns("nCisloPomer")
            Me.columnnCisloPratele = Me.Columns("nCisloPratele")
            Me.columnnCisloSmerovani = Me.Columns("nCisloSmerovani")
            Me.columnnCisloTInternet = Me.Columns("nCisloTInternet")
            Me.columnnCisloTVolani = Me.Columns("nCisloTVolani")
            Me.columnnCisloZahranici = Me.Columns("nCisloZahranici")
            Me.columnnDruhLinky = Me.Columns("nDruhLinky")
            Me.columnnDruhPratele = Me.Columns("nDruhPratele")
            Me.columnnKDPH = Me.Columns("nKDPH")
            Me.columnnNazevADSL = Me.Columns("nNazevADSL")
            Me.columnnNazevDPH = Me.Columns("nNazevDPH")
            Me.columnnNazevEucet = Me.Columns("nNazevEucet")
            Me.columnnNazevINaDoma = Me.Columns("nNazevINaDoma")
            Me.columnnNazevInfolimit = Me.Columns("nNazevInfolimit")
            Me.columnnNazevMemobox = Me.Columns("nNazevMemobox")
            Me.columnnNazevMobil = Me.Columns("nNazevMobil")
            Me.columnnNazevNajmu = Me.Columns("nNazevNajmu")
            Me.columnnNazevOmezeni = Me.Columns("nNazevOmezeni")
            Me.columnnNazevPevna = Me.Columns("nNazevPevna")
            Me.columnnNazevPomer = Me.Columns("nNazevPomer")
            Me.columnnNazevPoplatky1 = Me.Columns("nNazevPoplatky1")
            Me.columnnNazevPoplatky2 = Me.Columns("nNazevPoplatky2")
            Me.columnnNazevPoplatky3 = Me.Columns("nNazevPoplatky3")
            Me.columnnNazevPoplatky4 = Me.Columns("nNazevPoplatky4")
            Me.columnnNazevPratele = Me.Columns("nNazevPratele")
            Me.columnnNazevSmerovana = Me.Columns("nNazevSmerovana")
            Me.columnnNazevZahranici = Me.Columns("nNazevZahranici")
            Me.columnnPausalEucet = Me.Columns("nPausalEucet")
            Me.columnnPausalInternet = Me.Columns("nPausalInternet")
            Me.columnnPausalVolani = Me.Columns("nPausalVolani")
            Me.columnnPDPH = Me.Columns("nPDPH")
            Me.columnnPomer = Me.Columns("nPomer")
            Me.columnnPopisADSL = Me.Columns("nPopisADSL")
            Me.columnnPopisEucet = Me.Columns("nPopisEucet")
            Me.columnnPopisINaDoma = Me.Columns("nPopisINaDoma")
            Me.columnnPopisInfolimit = Me.Columns("nPopisInfolimit")
            Me.columnnPopisMemobox = Me.Columns("nPopisMemobox")
            Me.columnnPopisMobil = Me.Columns("nPopisMobil")
            Me.columnnPopisNajmu = Me.Columns("nPopisNajmu")
            Me.columnnPopisOmezeni = Me.Columns("nPopisOmezeni")
            Me.columnnPopisPevna = Me.Columns("nPopisPevna")
            Me.columnnPopisPoplatky1 = Me.Columns("nPopisPoplatky1")
            Me.columnnPopisPoplatky2 = Me.Columns("nPopisPoplatky2")
            Me.columnnPopisPoplatky3 = Me.Columns("nPopisPoplatky3")
            Me.columnnPopisPoplatky4 = Me.Columns("nPopisPoplatky4")
            Me.columnnPopisPratele = Me.Columns("nPopisPratele")
            Me.columnnPopisSmerovani = Me.Columns("nPopisSmerovani")
            Me.columnnPopisZahranici = Me.Columns("nPopisZahranici")
            Me.columnnSluzbyInternet = Me.Columns("nSluzbyInternet")
            Me.columnnSluzbyVolani = Me.Columns("nSluzbyVolani")
            Me.columnnT1I = Me.Columns("nT1I")
            Me.columnnT1T = Me.Columns("nT1T")
            Me.columnnText150 = Me.Columns("nText150")
            Me.columnnTextDPH = Me.Columns("nTextDPH")
            Me.columnnTextEucet = Me.Columns("nTextEucet")
            Me.columnnTextINaDoma = Me.Columns("nTextINaDoma")
            Me.columnnTextInfolimit = Me.Columns("nTextInfolimit")
            Me.columnnTextMemobox = Me.Columns("nTextMemobox")
            Me.columnnTextMobil = Me.Columns("nTextMobil")
            Me.columnnTextNajem = Me.Columns("nTextNajem")
            Me.columnnTextOMezeni = Me.Columns("nTextOMezeni")
            Me.columnnTextPevna = Me.Columns("nTextPevna")
            Me.columnnTextPomer = Me.Columns("nTextPomer")
            Me.columnnTextPratele = Me.Columns("nTextPratele")
            Me.columnnTextSmerovani = Me.Columns("nTextSmerovani")
            Me.columnnTextTInternet = Me.Columns("nTextTInternet")
            Me.columnnTextTVolani = Me.Columns("nTextTVolani")
            Me.columnnTextZahranici = Me.Columns("nTextZahranici")
            Me.columnnTInternet = Me.Columns("nTInternet")
            Me.columnnTVolani = Me.Columns("nTVolani")
            ' Last lookup. A new column needs a field, a lookup here, a property and a slot in the
            ' AddTNastavenoRow array, each placed at the same position in the ordering; otherwise
            ' every later value in the array shifts into the wrong column.
            Me.columnnVcetneUdrzby = Me.Columns("nVcetneUdrzby")
        End Sub

    End Class

End Class
