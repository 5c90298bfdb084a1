Option Strict Off
Option Explicit On

Partial Public Class dsGlobal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TNastavenoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event TNastavenoRowChanged As TNastavenoRowChangeEventHandler
        
        Public Event TNastavenoRowChanging As TNastavenoRowChangeEventHandler
        
        Public Event TNastavenoRowDeleted As TNastavenoRowChangeEventHandler
        
        Public Event TNastavenoRowDeleting As TNastavenoRowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("TNastaveno")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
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
    End Class
    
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
    
    Partial Public Class TTelefonDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("TTelefon")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnC1T = Me.Columns("C1T")
            Me.columnCenaT = Me.Columns("CenaT")
            Me.columnID = Me.Columns("ID")
            Me.columnLinkaISDN = Me.Columns("LinkaISDN")
            Me.columnLinkaTelefon = Me.Columns("LinkaTelefon")
            Me.columnNazevT = Me.Columns("NazevT")
            Me.columnPopisT = Me.Columns("PopisT")
            Me.columnT1T = Me.Columns("T1T")
        End Sub
        
        Private Sub InitClass()
            Me.columnC1T = New Global.System.Data.DataColumn("C1T", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnC1T)
            Me.columnCenaT = New Global.System.Data.DataColumn("CenaT", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCenaT)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnLinkaISDN = New Global.System.Data.DataColumn("LinkaISDN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLinkaISDN)
            Me.columnLinkaTelefon = New Global.System.Data.DataColumn("LinkaTelefon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLinkaTelefon)
            Me.columnNazevT = New Global.System.Data.DataColumn("NazevT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNazevT)
            Me.columnPopisT = New Global.System.Data.DataColumn("PopisT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopisT)
            Me.columnT1T = New Global.System.Data.DataColumn("T1T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnT1T)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TTelefonRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TTelefonRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TTelefonRow
        Inherits Global.System.Data.DataRow
        
        Private tableTTelefon As TTelefonDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTTelefon = CType(Me.Table,TTelefonDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TTelefonRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TTelefonRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TTelefonRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TTelefonRow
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
