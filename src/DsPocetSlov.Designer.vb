Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DsPocetSlov
    Inherits Global.System.Data.DataSet
    
    Private tableTPocetSlov As TPocetSlovDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TPocetSlov() As TPocetSlovDataTable
        Get
            Return Me.tableTPocetSlov
        End Get
    End Property
    
    Friend Overloads Sub InitVars()
        Me.tableTPocetSlov = CType(Me.Tables("TPocetSlov"),TPocetSlovDataTable)
        If (Not (Me.tableTPocetSlov) Is Nothing) Then
            Me.tableTPocetSlov.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DsPocetSlov"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsPocetSlov.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("cs-CZ")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableTPocetSlov = New TPocetSlovDataTable()
        Me.Tables.Add(Me.tableTPocetSlov)
    End Sub
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TPocetSlovDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPocetSlovNaRadku As Global.System.Data.DataColumn
        
        Private columnTelCisloNaRadku As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TPocetSlov"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property PocetSlovNaRadkuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocetSlovNaRadku
            End Get
        End Property
        
        Friend ReadOnly Property TelCisloNaRadkuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelCisloNaRadku
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As TPocetSlovRow
            Get
                Return CType(Me.Rows(index),TPocetSlovRow)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPocetSlovNaRadku = MyBase.Columns("PocetSlovNaRadku")
            Me.columnTelCisloNaRadku = MyBase.Columns("TelCisloNaRadku")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPocetSlovNaRadku = New Global.System.Data.DataColumn("PocetSlovNaRadku", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetSlovNaRadku)
            Me.columnTelCisloNaRadku = New Global.System.Data.DataColumn("TelCisloNaRadku", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelCisloNaRadku)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TPocetSlovRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TPocetSlovRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TPocetSlovRow
        Inherits Global.System.Data.DataRow
        
        Private tableTPocetSlov As TPocetSlovDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTPocetSlov = CType(Me.Table,TPocetSlovDataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTPocetSlov.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTPocetSlov.IDColumn) = value
            End Set
        End Property
        
        Public Property PocetSlovNaRadku() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTPocetSlov.PocetSlovNaRadkuColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPocetSlov.PocetSlovNaRadkuColumn) = value
            End Set
        End Property
        
        Public Property TelCisloNaRadku() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTPocetSlov.TelCisloNaRadkuColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTPocetSlov.TelCisloNaRadkuColumn) = value
            End Set
        End Property
    End Class
End Class
