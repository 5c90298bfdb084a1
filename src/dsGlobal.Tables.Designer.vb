Option Strict Off
Option Explicit On

Partial Public Class dsGlobal
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TabStart1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("TabStart1")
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
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabStart1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabStart1Row)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TabStart1Row
        Inherits Global.System.Data.DataRow
        
        Private tableTabStart1 As TabStart1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabStart1 = CType(Me.Table,TabStart1DataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TabStart1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TabStart1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TabStart1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TabStart1Row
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TInfolimitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("TInfolimit")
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
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TInfolimitRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TInfolimitRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TInfolimitRow
        Inherits Global.System.Data.DataRow
        
        Private tableTInfolimit As TInfolimitDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTInfolimit = CType(Me.Table,TInfolimitDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TInfolimitRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TInfolimitRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TInfolimitRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TInfolimitRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TPrateleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("TPratele")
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
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TPrateleRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TPrateleRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TPrateleRow
        Inherits Global.System.Data.DataRow
        
        Private tableTPratele As TPrateleDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTPratele = CType(Me.Table,TPrateleDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TPrateleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TPrateleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TPrateleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TPrateleRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TOmezeniVolaniDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("TOmezeniVolani")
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
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TOmezeniVolaniRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TOmezeniVolaniRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TOmezeniVolaniRow
        Inherits Global.System.Data.DataRow
        
        Private tableTOmezeniVolani As TOmezeniVolaniDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTOmezeniVolani = CType(Me.Table,TOmezeniVolaniDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TOmezeniVolaniRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TOmezeniVolaniRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TOmezeniVolaniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TOmezeniVolaniRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TBalicek_INaDomaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCenaB As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNazevB As Global.System.Data.DataColumn
        
        Private columnPopisB As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("TBalicek INaDoma")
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
            Me.columnCenaB = Me.Columns("CenaB")
            Me.columnID = Me.Columns("ID")
            Me.columnNazevB = Me.Columns("NazevB")
            Me.columnPopisB = Me.Columns("PopisB")
        End Sub
        
        Private Sub InitClass()
            Me.columnCenaB = New Global.System.Data.DataColumn("CenaB", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCenaB)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnNazevB = New Global.System.Data.DataColumn("NazevB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNazevB)
            Me.columnPopisB = New Global.System.Data.DataColumn("PopisB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopisB)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBalicek_INaDomaRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBalicek_INaDomaRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TBalicek_INaDomaRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBalicek_INaDoma As TBalicek_INaDomaDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBalicek_INaDoma = CType(Me.Table,TBalicek_INaDomaDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TBalicek_INaDomaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBalicek_INaDomaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TBalicek_INaDomaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TBalicek_INaDomaRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TBalicekMobilDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCenaB As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNazevB As Global.System.Data.DataColumn
        
        Private columnPopisB As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("TBalicekMobil")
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
            Me.columnCenaB = Me.Columns("CenaB")
            Me.columnID = Me.Columns("ID")
            Me.columnNazevB = Me.Columns("NazevB")
            Me.columnPopisB = Me.Columns("PopisB")
        End Sub
        
        Private Sub InitClass()
            Me.columnCenaB = New Global.System.Data.DataColumn("CenaB", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCenaB)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnNazevB = New Global.System.Data.DataColumn("NazevB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNazevB)
            Me.columnPopisB = New Global.System.Data.DataColumn("PopisB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopisB)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBalicekMobilRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBalicekMobilRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TBalicekMobilRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBalicekMobil As TBalicekMobilDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBalicekMobil = CType(Me.Table,TBalicekMobilDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TBalicekMobilRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBalicekMobilRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TBalicekMobilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TBalicekMobilRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TBalicekPevnaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCenaB As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNazevB As Global.System.Data.DataColumn
        
        Private columnPopisB As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("TBalicekPevna")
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
            Me.columnCenaB = Me.Columns("CenaB")
            Me.columnID = Me.Columns("ID")
            Me.columnNazevB = Me.Columns("NazevB")
            Me.columnPopisB = Me.Columns("PopisB")
        End Sub
        
        Private Sub InitClass()
            Me.columnCenaB = New Global.System.Data.DataColumn("CenaB", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCenaB)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnNazevB = New Global.System.Data.DataColumn("NazevB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNazevB)
            Me.columnPopisB = New Global.System.Data.DataColumn("PopisB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopisB)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBalicekPevnaRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBalicekPevnaRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TBalicekPevnaRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBalicekPevna As TBalicekPevnaDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBalicekPevna = CType(Me.Table,TBalicekPevnaDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TBalicekPevnaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBalicekPevnaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TBalicekPevnaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TBalicekPevnaRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TBalicekZahrDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCenaB As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNazevB As Global.System.Data.DataColumn
        
        Private columnPopisB As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("TBalicekZahr")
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
            Me.columnCenaB = Me.Columns("CenaB")
            Me.columnID = Me.Columns("ID")
            Me.columnNazevB = Me.Columns("NazevB")
            Me.columnPopisB = Me.Columns("PopisB")
        End Sub
        
        Private Sub InitClass()
            Me.columnCenaB = New Global.System.Data.DataColumn("CenaB", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCenaB)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnNazevB = New Global.System.Data.DataColumn("NazevB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNazevB)
            Me.columnPopisB = New Global.System.Data.DataColumn("PopisB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopisB)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBalicekZahrRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBalicekZahrRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TBalicekZahrRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBalicekZahr As TBalicekZahrDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBalicekZahr = CType(Me.Table,TBalicekZahrDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TBalicekZahrRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBalicekZahrRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TBalicekZahrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TBalicekZahrRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TDPHDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnC1 As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnKoeficient As Global.System.Data.DataColumn
        
        Private columnNazev As Global.System.Data.DataColumn
        
        Private columnT1 As Global.System.Data.DataColumn
        
        Private columnVelikost As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("TDPH")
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
            Me.columnC1 = Me.Columns("C1")
            Me.columnID = Me.Columns("ID")
            Me.columnKoeficient = Me.Columns("Koeficient")
            Me.columnNazev = Me.Columns("Nazev")
            Me.columnT1 = Me.Columns("T1")
            Me.columnVelikost = Me.Columns("Velikost")
        End Sub
        
        Private Sub InitClass()
            Me.columnC1 = New Global.System.Data.DataColumn("C1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnC1)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnKoeficient = New Global.System.Data.DataColumn("Koeficient", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKoeficient)
            Me.columnNazev = New Global.System.Data.DataColumn("Nazev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNazev)
            Me.columnT1 = New Global.System.Data.DataColumn("T1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnT1)
            Me.columnVelikost = New Global.System.Data.DataColumn("Velikost", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVelikost)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDPHRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDPHRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TDPHRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDPH As TDPHDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDPH = CType(Me.Table,TDPHDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TDPHRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TDPHRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TDPHRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TDPHRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TEucetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnC1 As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNazev As Global.System.Data.DataColumn
        
        Private columnPlatba As Global.System.Data.DataColumn
        
        Private columnPopis As Global.System.Data.DataColumn
        
        Private columnT1 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("TEucet")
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
            Me.columnC1 = Me.Columns("C1")
            Me.columnID = Me.Columns("ID")
            Me.columnNazev = Me.Columns("Nazev")
            Me.columnPlatba = Me.Columns("Platba")
            Me.columnPopis = Me.Columns("Popis")
            Me.columnT1 = Me.Columns("T1")
        End Sub
        
        Private Sub InitClass()
            Me.columnC1 = New Global.System.Data.DataColumn("C1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnC1)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnNazev = New Global.System.Data.DataColumn("Nazev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNazev)
            Me.columnPlatba = New Global.System.Data.DataColumn("Platba", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPlatba)
            Me.columnPopis = New Global.System.Data.DataColumn("Popis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopis)
            Me.columnT1 = New Global.System.Data.DataColumn("T1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnT1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TEucetRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TEucetRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TEucetRow
        Inherits Global.System.Data.DataRow
        
        Private tableTEucet As TEucetDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTEucet = CType(Me.Table,TEucetDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TEucetRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TEucetRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TEucetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TEucetRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TInternetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCenaI As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNazevI As Global.System.Data.DataColumn
        
        Private columnPopisI As Global.System.Data.DataColumn
        
        Private columnT1I As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("TInternet")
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
            Me.columnCenaI = Me.Columns("CenaI")
            Me.columnID = Me.Columns("ID")
            Me.columnNazevI = Me.Columns("NazevI")
            Me.columnPopisI = Me.Columns("PopisI")
            Me.columnT1I = Me.Columns("T1I")
        End Sub
        
        Private Sub InitClass()
            Me.columnCenaI = New Global.System.Data.DataColumn("CenaI", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCenaI)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnNazevI = New Global.System.Data.DataColumn("NazevI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNazevI)
            Me.columnPopisI = New Global.System.Data.DataColumn("PopisI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopisI)
            Me.columnT1I = New Global.System.Data.DataColumn("T1I", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnT1I)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TInternetRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TInternetRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TInternetRow
        Inherits Global.System.Data.DataRow
        
        Private tableTInternet As TInternetDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTInternet = CType(Me.Table,TInternetDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TInternetRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TInternetRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TInternetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TInternetRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TMemoboxDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnC1 As Global.System.Data.DataColumn
        
        Private columnC2 As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNazev As Global.System.Data.DataColumn
        
        Private columnPopis As Global.System.Data.DataColumn
        
        Private columnPoplatek As Global.System.Data.DataColumn
        
        Private columnRozliseni As Global.System.Data.DataColumn
        
        Private columnT1 As Global.System.Data.DataColumn
        
        Private columnT2 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("TMemobox")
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
            Me.columnC1 = Me.Columns("C1")
            Me.columnC2 = Me.Columns("C2")
            Me.columnID = Me.Columns("ID")
            Me.columnNazev = Me.Columns("Nazev")
            Me.columnPopis = Me.Columns("Popis")
            Me.columnPoplatek = Me.Columns("Poplatek")
            Me.columnRozliseni = Me.Columns("Rozliseni")
            Me.columnT1 = Me.Columns("T1")
            Me.columnT2 = Me.Columns("T2")
        End Sub
        
        Private Sub InitClass()
            Me.columnC1 = New Global.System.Data.DataColumn("C1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnC1)
            Me.columnC2 = New Global.System.Data.DataColumn("C2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnC2)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnNazev = New Global.System.Data.DataColumn("Nazev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNazev)
            Me.columnPopis = New Global.System.Data.DataColumn("Popis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopis)
            Me.columnPoplatek = New Global.System.Data.DataColumn("Poplatek", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPoplatek)
            Me.columnRozliseni = New Global.System.Data.DataColumn("Rozliseni", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRozliseni)
            Me.columnT1 = New Global.System.Data.DataColumn("T1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnT1)
            Me.columnT2 = New Global.System.Data.DataColumn("T2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnT2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TMemoboxRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMemoboxRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TMemoboxRow
        Inherits Global.System.Data.DataRow
        
        Private tableTMemobox As TMemoboxDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMemobox = CType(Me.Table,TMemoboxDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TMemoboxRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TMemoboxRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TMemoboxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TMemoboxRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TOmezeniDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCisloC As Global.System.Data.DataColumn
        
        Private columnCisloD As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNazev As Global.System.Data.DataColumn
        
        Private columnPopis As Global.System.Data.DataColumn
        
        Private columnPoplatek As Global.System.Data.DataColumn
        
        Private columnRozlišení As Global.System.Data.DataColumn
        
        Private columnText150 As Global.System.Data.DataColumn
        
        Private columnText50 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("TOmezeni")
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
            Me.columnCisloC = Me.Columns("CisloC")
            Me.columnCisloD = Me.Columns("CisloD")
            Me.columnID = Me.Columns("ID")
            Me.columnNazev = Me.Columns("Nazev")
            Me.columnPopis = Me.Columns("Popis")
            Me.columnPoplatek = Me.Columns("Poplatek")
            Me.columnRozlišení = Me.Columns("Rozlišení")
            Me.columnText150 = Me.Columns("Text150")
            Me.columnText50 = Me.Columns("Text50")
        End Sub
        
        Private Sub InitClass()
            Me.columnCisloC = New Global.System.Data.DataColumn("CisloC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCisloC)
            Me.columnCisloD = New Global.System.Data.DataColumn("CisloD", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCisloD)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnNazev = New Global.System.Data.DataColumn("Nazev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNazev)
            Me.columnPopis = New Global.System.Data.DataColumn("Popis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopis)
            Me.columnPoplatek = New Global.System.Data.DataColumn("Poplatek", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPoplatek)
            Me.columnRozlišení = New Global.System.Data.DataColumn("Rozlišení", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRozlišení)
            Me.columnText150 = New Global.System.Data.DataColumn("Text150", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnText150)
            Me.columnText50 = New Global.System.Data.DataColumn("Text50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnText50)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TOmezeniRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TOmezeniRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TOmezeniRow
        Inherits Global.System.Data.DataRow
        
        Private tableTOmezeni As TOmezeniDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTOmezeni = CType(Me.Table,TOmezeniDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TOmezeniRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TOmezeniRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TOmezeniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TOmezeniRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TPristrojDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnC1 As Global.System.Data.DataColumn
        
        Private columnCas As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNazev As Global.System.Data.DataColumn
        
        Private columnPlatba As Global.System.Data.DataColumn
        
        Private columnPopis As Global.System.Data.DataColumn
        
        Private columnT1 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("TPristroj")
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
            Me.columnC1 = Me.Columns("C1")
            Me.columnCas = Me.Columns("Cas")
            Me.columnID = Me.Columns("ID")
            Me.columnNazev = Me.Columns("Nazev")
            Me.columnPlatba = Me.Columns("Platba")
            Me.columnPopis = Me.Columns("Popis")
            Me.columnT1 = Me.Columns("T1")
        End Sub
        
        Private Sub InitClass()
            Me.columnC1 = New Global.System.Data.DataColumn("C1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnC1)
            Me.columnCas = New Global.System.Data.DataColumn("Cas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCas)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnNazev = New Global.System.Data.DataColumn("Nazev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNazev)
            Me.columnPlatba = New Global.System.Data.DataColumn("Platba", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPlatba)
            Me.columnPopis = New Global.System.Data.DataColumn("Popis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopis)
            Me.columnT1 = New Global.System.Data.DataColumn("T1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnT1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TPristrojRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TPristrojRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TPristrojRow
        Inherits Global.System.Data.DataRow
        
        Private tableTPristroj As TPristrojDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTPristroj = CType(Me.Table,TPristrojDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TPristrojRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TPristrojRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TPristrojRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TPristrojRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TTelefonIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAktivniInfolimit As Global.System.Data.DataColumn
        
        Private columnAktivniPratele As Global.System.Data.DataColumn
        
        Private columnAktivniSmerovani As Global.System.Data.DataColumn
        
        Private columnC1T As Global.System.Data.DataColumn
        
        Private columnCenaInfolimit As Global.System.Data.DataColumn
        
        Private columnCenaPratele As Global.System.Data.DataColumn
        
        Private columnCenaSmerovani As Global.System.Data.DataColumn
        
        Private columnCenaT As Global.System.Data.DataColumn
        
        Private columnCisloCele As Global.System.Data.DataColumn
        
        Private columnCisloDesetinne As Global.System.Data.DataColumn
        
        Private columnDruhPratele As Global.System.Data.DataColumn
        
        Private columnDruhSoukrPodnik As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnLinkaISDN As Global.System.Data.DataColumn
        
        Private columnLinkaTelefon As Global.System.Data.DataColumn
        
        Private columnNazevT As Global.System.Data.DataColumn
        
        Private columnPopisInfolimit As Global.System.Data.DataColumn
        
        Private columnPopisPratele As Global.System.Data.DataColumn
        
        Private columnPopisSmerovani As Global.System.Data.DataColumn
        
        Private columnPopisT As Global.System.Data.DataColumn
        
        Private columnT1T As Global.System.Data.DataColumn
        
        Private columnText150 As Global.System.Data.DataColumn
        
        Private columnText50 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("TTelefonI")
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
            Me.columnAktivniInfolimit = Me.Columns("AktivniInfolimit")
            Me.columnAktivniPratele = Me.Columns("AktivniPratele")
            Me.columnAktivniSmerovani = Me.Columns("AktivniSmerovani")
            Me.columnC1T = Me.Columns("C1T")
            Me.columnCenaInfolimit = Me.Columns("CenaInfolimit")
            Me.columnCenaPratele = Me.Columns("CenaPratele")
            Me.columnCenaSmerovani = Me.Columns("CenaSmerovani")
            Me.columnCenaT = Me.Columns("CenaT")
            Me.columnCisloCele = Me.Columns("CisloCele")
            Me.columnCisloDesetinne = Me.Columns("CisloDesetinne")
            Me.columnDruhPratele = Me.Columns("DruhPratele")
            Me.columnDruhSoukrPodnik = Me.Columns("DruhSoukrPodnik")
            Me.columnID = Me.Columns("ID")
            Me.columnLinkaISDN = Me.Columns("LinkaISDN")
            Me.columnLinkaTelefon = Me.Columns("LinkaTelefon")
            Me.columnNazevT = Me.Columns("NazevT")
            Me.columnPopisInfolimit = Me.Columns("PopisInfolimit")
            Me.columnPopisPratele = Me.Columns("PopisPratele")
            Me.columnPopisSmerovani = Me.Columns("PopisSmerovani")
            Me.columnPopisT = Me.Columns("PopisT")
            Me.columnT1T = Me.Columns("T1T")
            Me.columnText150 = Me.Columns("Text150")
            Me.columnText50 = Me.Columns("Text50")
        End Sub
        
        Private Sub InitClass()
            Me.columnAktivniInfolimit = New Global.System.Data.DataColumn("AktivniInfolimit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAktivniInfolimit)
            Me.columnAktivniPratele = New Global.System.Data.DataColumn("AktivniPratele", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAktivniPratele)
            Me.columnAktivniSmerovani = New Global.System.Data.DataColumn("AktivniSmerovani", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAktivniSmerovani)
            Me.columnC1T = New Global.System.Data.DataColumn("C1T", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnC1T)
            Me.columnCenaInfolimit = New Global.System.Data.DataColumn("CenaInfolimit", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCenaInfolimit)
            Me.columnCenaPratele = New Global.System.Data.DataColumn("CenaPratele", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCenaPratele)
            Me.columnCenaSmerovani = New Global.System.Data.DataColumn("CenaSmerovani", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCenaSmerovani)
            Me.columnCenaT = New Global.System.Data.DataColumn("CenaT", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCenaT)
            Me.columnCisloCele = New Global.System.Data.DataColumn("CisloCele", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCisloCele)
            Me.columnCisloDesetinne = New Global.System.Data.DataColumn("CisloDesetinne", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCisloDesetinne)
            Me.columnDruhPratele = New Global.System.Data.DataColumn("DruhPratele", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDruhPratele)
            Me.columnDruhSoukrPodnik = New Global.System.Data.DataColumn("DruhSoukrPodnik", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDruhSoukrPodnik)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnLinkaISDN = New Global.System.Data.DataColumn("LinkaISDN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLinkaISDN)
            Me.columnLinkaTelefon = New Global.System.Data.DataColumn("LinkaTelefon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLinkaTelefon)
            Me.columnNazevT = New Global.System.Data.DataColumn("NazevT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNazevT)
            Me.columnPopisInfolimit = New Global.System.Data.DataColumn("PopisInfolimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopisInfolimit)
            Me.columnPopisPratele = New Global.System.Data.DataColumn("PopisPratele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopisPratele)
            Me.columnPopisSmerovani = New Global.System.Data.DataColumn("PopisSmerovani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopisSmerovani)
            Me.columnPopisT = New Global.System.Data.DataColumn("PopisT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopisT)
            Me.columnT1T = New Global.System.Data.DataColumn("T1T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnT1T)
            Me.columnText150 = New Global.System.Data.DataColumn("Text150", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnText150)
            Me.columnText50 = New Global.System.Data.DataColumn("Text50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnText50)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TTelefonIRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TTelefonIRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TTelefonIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTTelefonI As TTelefonIDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTTelefonI = CType(Me.Table,TTelefonIDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TTelefonIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TTelefonIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TTelefonIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TTelefonIRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TTelefonKDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnC1T As Global.System.Data.DataColumn
        
        Private columnCenaT As Global.System.Data.DataColumn
        
        Private columnCisloCele As Global.System.Data.DataColumn
        
        Private columnCisloDesetinne As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNazevT As Global.System.Data.DataColumn
        
        Private columnPopisT As Global.System.Data.DataColumn
        
        Private columnT1T As Global.System.Data.DataColumn
        
        Private columnText150 As Global.System.Data.DataColumn
        
        Private columnText50 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("TTelefonK")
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
            Me.columnCisloCele = Me.Columns("CisloCele")
            Me.columnCisloDesetinne = Me.Columns("CisloDesetinne")
            Me.columnID = Me.Columns("ID")
            Me.columnNazevT = Me.Columns("NazevT")
            Me.columnPopisT = Me.Columns("PopisT")
            Me.columnT1T = Me.Columns("T1T")
            Me.columnText150 = Me.Columns("Text150")
            Me.columnText50 = Me.Columns("Text50")
        End Sub
        
        Private Sub InitClass()
            Me.columnC1T = New Global.System.Data.DataColumn("C1T", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnC1T)
            Me.columnCenaT = New Global.System.Data.DataColumn("CenaT", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCenaT)
            Me.columnCisloCele = New Global.System.Data.DataColumn("CisloCele", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCisloCele)
            Me.columnCisloDesetinne = New Global.System.Data.DataColumn("CisloDesetinne", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCisloDesetinne)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnNazevT = New Global.System.Data.DataColumn("NazevT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNazevT)
            Me.columnPopisT = New Global.System.Data.DataColumn("PopisT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopisT)
            Me.columnT1T = New Global.System.Data.DataColumn("T1T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnT1T)
            Me.columnText150 = New Global.System.Data.DataColumn("Text150", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnText150)
            Me.columnText50 = New Global.System.Data.DataColumn("Text50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnText50)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TTelefonKRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TTelefonKRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TTelefonKRow
        Inherits Global.System.Data.DataRow
        
        Private tableTTelefonK As TTelefonKDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTTelefonK = CType(Me.Table,TTelefonKDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TTelefonKRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TTelefonKRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TTelefonKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TTelefonKRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TTelefonLDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAktivniInfolimit As Global.System.Data.DataColumn
        
        Private columnAktivniPratele As Global.System.Data.DataColumn
        
        Private columnAktivniSmerovani As Global.System.Data.DataColumn
        
        Private columnC1T As Global.System.Data.DataColumn
        
        Private columnCenaInfolimit As Global.System.Data.DataColumn
        
        Private columnCenaPratele As Global.System.Data.DataColumn
        
        Private columnCenaSmerovani As Global.System.Data.DataColumn
        
        Private columnCenaT As Global.System.Data.DataColumn
        
        Private columnCisloCele As Global.System.Data.DataColumn
        
        Private columnCisloDesetinne As Global.System.Data.DataColumn
        
        Private columnDruhPratele As Global.System.Data.DataColumn
        
        Private columnDruhSoukPodnik As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnLinkaISDN As Global.System.Data.DataColumn
        
        Private columnLinkaTelefon As Global.System.Data.DataColumn
        
        Private columnNazevT As Global.System.Data.DataColumn
        
        Private columnPopisInfolimit As Global.System.Data.DataColumn
        
        Private columnPopisPratele As Global.System.Data.DataColumn
        
        Private columnPopisSmerovani As Global.System.Data.DataColumn
        
        Private columnPopisT As Global.System.Data.DataColumn
        
        Private columnT1T As Global.System.Data.DataColumn
        
        Private columnText150 As Global.System.Data.DataColumn
        
        Private columnText50 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("TTelefonL")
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
        
        Friend ReadOnly Property CisloCeleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCisloCele
            End Get
        End Property
        
        Friend ReadOnly Property CisloDesetinneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCisloDesetinne
            End Get
        End Property
        
        Friend ReadOnly Property DruhPrateleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDruhPratele
            End Get
        End Property
        
        Friend ReadOnly Property DruhSoukPodnikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDruhSoukPodnik
            End Get
        End Property
        
        Friend ReadOnly Property LinkaISDNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkaISDN
            End Get
        End Property
        
        Friend ReadOnly Property LinkaTelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkaTelefon
            End Get
        End Property
        
        Friend ReadOnly Property NazevTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazevT
            End Get
        End Property
        
        Friend ReadOnly Property PopisInfolimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPopisInfolimit
            End Get
        End Property
        
        Friend ReadOnly Property PopisPrateleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPopisPratele
            End Get
        End Property
        
        Friend ReadOnly Property PopisSmerovaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPopisSmerovani
            End Get
        End Property
        
        Friend ReadOnly Property PopisTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPopisT
            End Get
        End Property
        
        Friend ReadOnly Property T1TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1T
            End Get
        End Property
        
        Friend ReadOnly Property Text150Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText150
            End Get
        End Property
        
        Friend ReadOnly Property Text50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText50
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnAktivniInfolimit = Me.Columns("AktivniInfolimit")
            Me.columnAktivniPratele = Me.Columns("AktivniPratele")
            Me.columnAktivniSmerovani = Me.Columns("AktivniSmerovani")
            Me.columnC1T = Me.Columns("C1T")
            Me.columnCenaInfolimit = Me.Columns("CenaInfolimit")
            Me.columnCenaPratele = Me.Columns("CenaPratele")
            Me.columnCenaSmerovani = Me.Columns("CenaSmerovani")
            Me.columnCenaT = Me.Columns("CenaT")
            Me.columnCisloCele = Me.Columns("CisloCele")
            Me.columnCisloDesetinne = Me.Columns("CisloDesetinne")
            Me.columnDruhPratele = Me.Columns("DruhPratele")
            Me.columnDruhSoukPodnik = Me.Columns("DruhSoukPodnik")
            Me.columnID = Me.Columns("ID")
            Me.columnLinkaISDN = Me.Columns("LinkaISDN")
            Me.columnLinkaTelefon = Me.Columns("LinkaTelefon")
            Me.columnNazevT = Me.Columns("NazevT")
            Me.columnPopisInfolimit = Me.Columns("PopisInfolimit")
            Me.columnPopisPratele = Me.Columns("PopisPratele")
            Me.columnPopisSmerovani = Me.Columns("PopisSmerovani")
            Me.columnPopisT = Me.Columns("PopisT")
            Me.columnT1T = Me.Columns("T1T")
            Me.columnText150 = Me.Columns("Text150")
            Me.columnText50 = Me.Columns("Text50")
        End Sub
        
        Private Sub InitClass()
            Me.columnAktivniInfolimit = New Global.System.Data.DataColumn("AktivniInfolimit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAktivniInfolimit)
            Me.columnAktivniPratele = New Global.System.Data.DataColumn("AktivniPratele", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAktivniPratele)
            Me.columnAktivniSmerovani = New Global.System.Data.DataColumn("AktivniSmerovani", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAktivniSmerovani)
            Me.columnC1T = New Global.System.Data.DataColumn("C1T", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnC1T)
            Me.columnCenaInfolimit = New Global.System.Data.DataColumn("CenaInfolimit", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCenaInfolimit)
            Me.columnCenaPratele = New Global.System.Data.DataColumn("CenaPratele", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCenaPratele)
            Me.columnCenaSmerovani = New Global.System.Data.DataColumn("CenaSmerovani", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCenaSmerovani)
            Me.columnCenaT = New Global.System.Data.DataColumn("CenaT", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCenaT)
            Me.columnCisloCele = New Global.System.Data.DataColumn("CisloCele", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCisloCele)
            Me.columnCisloDesetinne = New Global.System.Data.DataColumn("CisloDesetinne", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCisloDesetinne)
            Me.columnDruhPratele = New Global.System.Data.DataColumn("DruhPratele", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDruhPratele)
            Me.columnDruhSoukPodnik = New Global.System.Data.DataColumn("DruhSoukPodnik", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDruhSoukPodnik)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnLinkaISDN = New Global.System.Data.DataColumn("LinkaISDN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLinkaISDN)
            Me.columnLinkaTelefon = New Global.System.Data.DataColumn("LinkaTelefon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLinkaTelefon)
            Me.columnNazevT = New Global.System.Data.DataColumn("NazevT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNazevT)
            Me.columnPopisInfolimit = New Global.System.Data.DataColumn("PopisInfolimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopisInfolimit)
            Me.columnPopisPratele = New Global.System.Data.DataColumn("PopisPratele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopisPratele)
            Me.columnPopisSmerovani = New Global.System.Data.DataColumn("PopisSmerovani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopisSmerovani)
            Me.columnPopisT = New Global.System.Data.DataColumn("PopisT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPopisT)
            Me.columnT1T = New Global.System.Data.DataColumn("T1T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnT1T)
            Me.columnText150 = New Global.System.Data.DataColumn("Text150", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnText150)
            Me.columnText50 = New Global.System.Data.DataColumn("Text50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnText50)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TTelefonLRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TTelefonLRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TTelefonLRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTTelefonL = CType(Me.Table,TTelefonLDataTable)
        End Sub
    End Class
End Class
