Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsStart
    Inherits Global.System.Data.DataSet
    
    Private tableTabStart1 As TabStart1DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabStart1() As TabStart1DataTable
        Get
            Return Me.tableTabStart1
        End Get
    End Property
    
    Friend Overloads Sub InitVars()
        Me.tableTabStart1 = CType(Me.Tables("TabStart1"),TabStart1DataTable)
        If (Not (Me.tableTabStart1) Is Nothing) Then
            Me.tableTabStart1.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "dsStart"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/dsStart.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("cs-CZ")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableTabStart1 = New TabStart1DataTable()
        Me.Tables.Add(Me.tableTabStart1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TabStart1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnCCele As Global.System.Data.DataColumn
        
        Private columnCDesetinne As Global.System.Data.DataColumn
        
        Private columnDatumSpusteni As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPocetSpusteni As Global.System.Data.DataColumn
        
        Private columnPrvniSpusteni As Global.System.Data.DataColumn
        
        Private columnRegCislo As Global.System.Data.DataColumn
        
        Private columnRegJmeno As Global.System.Data.DataColumn
        
        Private columnRegKod As Global.System.Data.DataColumn
        
        Private columnT20 As Global.System.Data.DataColumn
        
        Private columnT30 As Global.System.Data.DataColumn
        
        Private columnT40 As Global.System.Data.DataColumn
        
        Private columnT50 As Global.System.Data.DataColumn
        
        Private columnVerze As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TabStart1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend ReadOnly Property CCeleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCele
            End Get
        End Property
        
        Friend ReadOnly Property CDesetinneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCDesetinne
            End Get
        End Property
        
        Friend ReadOnly Property DatumSpusteniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumSpusteni
            End Get
        End Property
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property PocetSpusteniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocetSpusteni
            End Get
        End Property
        
        Friend ReadOnly Property PrvniSpusteniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrvniSpusteni
            End Get
        End Property
        
        Friend ReadOnly Property RegCisloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegCislo
            End Get
        End Property
        
        Friend ReadOnly Property RegJmenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegJmeno
            End Get
        End Property
        
        Friend ReadOnly Property RegKodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegKod
            End Get
        End Property
        
        Friend ReadOnly Property T20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnT20
            End Get
        End Property
        
        Friend ReadOnly Property T30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnT30
            End Get
        End Property
        
        Friend ReadOnly Property T40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnT40
            End Get
        End Property
        
        Friend ReadOnly Property T50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnT50
            End Get
        End Property
        
        Friend ReadOnly Property VerzeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerze
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabStart1Row
            Get
                Return CType(Me.Rows(index),TabStart1Row)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnCCele = MyBase.Columns("CCele")
            Me.columnCDesetinne = MyBase.Columns("CDesetinne")
            Me.columnDatumSpusteni = MyBase.Columns("DatumSpusteni")
            Me.columnID = MyBase.Columns("ID")
            Me.columnPocetSpusteni = MyBase.Columns("PocetSpusteni")
            Me.columnPrvniSpusteni = MyBase.Columns("PrvniSpusteni")
            Me.columnRegCislo = MyBase.Columns("RegCislo")
            Me.columnRegJmeno = MyBase.Columns("RegJmeno")
            Me.columnRegKod = MyBase.Columns("RegKod")
            Me.columnT20 = MyBase.Columns("T20")
            Me.columnT30 = MyBase.Columns("T30")
            Me.columnT40 = MyBase.Columns("T40")
            Me.columnT50 = MyBase.Columns("T50")
            Me.columnVerze = MyBase.Columns("Verze")
        End Sub
        
        Private Sub InitClass()
            Me.columnCCele = New Global.System.Data.DataColumn("CCele", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCele)
            Me.columnCDesetinne = New Global.System.Data.DataColumn("CDesetinne", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCDesetinne)
            Me.columnDatumSpusteni = New Global.System.Data.DataColumn("DatumSpusteni", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumSpusteni)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPocetSpusteni = New Global.System.Data.DataColumn("PocetSpusteni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetSpusteni)
            Me.columnPrvniSpusteni = New Global.System.Data.DataColumn("PrvniSpusteni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrvniSpusteni)
            Me.columnRegCislo = New Global.System.Data.DataColumn("RegCislo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCislo)
            Me.columnRegJmeno = New Global.System.Data.DataColumn("RegJmeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegJmeno)
            Me.columnRegKod = New Global.System.Data.DataColumn("RegKod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegKod)
            Me.columnT20 = New Global.System.Data.DataColumn("T20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT20)
            Me.columnT30 = New Global.System.Data.DataColumn("T30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT30)
            Me.columnT40 = New Global.System.Data.DataColumn("T40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT40)
            Me.columnT50 = New Global.System.Data.DataColumn("T50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT50)
            Me.columnVerze = New Global.System.Data.DataColumn("Verze", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerze)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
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
        
        Public Property CCele() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabStart1.CCeleColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStart1.CCeleColumn) = value
            End Set
        End Property
        
        Public Property CDesetinne() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabStart1.CDesetinneColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStart1.CDesetinneColumn) = value
            End Set
        End Property
        
        Public Property DatumSpusteni() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTabStart1.DatumSpusteniColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStart1.DatumSpusteniColumn) = value
            End Set
        End Property
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTabStart1.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTabStart1.IDColumn) = value
            End Set
        End Property
        
        Public Property PocetSpusteni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabStart1.PocetSpusteniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStart1.PocetSpusteniColumn) = value
            End Set
        End Property
        
        Public Property PrvniSpusteni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabStart1.PrvniSpusteniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStart1.PrvniSpusteniColumn) = value
            End Set
        End Property
        
        Public Property RegCislo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStart1.RegCisloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStart1.RegCisloColumn) = value
            End Set
        End Property
        
        Public Property RegJmeno() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStart1.RegJmenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStart1.RegJmenoColumn) = value
            End Set
        End Property
        
        Public Property RegKod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStart1.RegKodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStart1.RegKodColumn) = value
            End Set
        End Property
        
        Public Property T20() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStart1.T20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStart1.T20Column) = value
            End Set
        End Property
        
        Public Property T30() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStart1.T30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStart1.T30Column) = value
            End Set
        End Property
        
        Public Property T40() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStart1.T40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStart1.T40Column) = value
            End Set
        End Property
        
        Public Property T50() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStart1.T50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStart1.T50Column) = value
            End Set
        End Property
        
        Public Property Verze() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStart1.VerzeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStart1.VerzeColumn) = value
            End Set
        End Property
    End Class
End Class
