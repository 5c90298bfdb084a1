'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DSNastaveno
    Inherits Global.System.Data.DataSet
    
    Private tableTUlozeni1 As TUlozeni1DataTable
    
    Private tableTUlozeni2 As TUlozeni2DataTable
    
    Private tableTUlozeni3 As TUlozeni3DataTable
    
    Private tableTUlozeni4 As TUlozeni4DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TUlozeni1() As TUlozeni1DataTable
        Get
            Return Me.tableTUlozeni1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TUlozeni2() As TUlozeni2DataTable
        Get
            Return Me.tableTUlozeni2
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TUlozeni3() As TUlozeni3DataTable
        Get
            Return Me.tableTUlozeni3
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TUlozeni4() As TUlozeni4DataTable
        Get
            Return Me.tableTUlozeni4
        End Get
    End Property
    
    Friend Overloads Sub InitVars()
        Me.tableTUlozeni1 = CType(Me.Tables("TUlozeni1"),TUlozeni1DataTable)
        If (Not (Me.tableTUlozeni1) Is Nothing) Then
            Me.tableTUlozeni1.InitVars
        End If
        Me.tableTUlozeni2 = CType(Me.Tables("TUlozeni2"),TUlozeni2DataTable)
        If (Not (Me.tableTUlozeni2) Is Nothing) Then
            Me.tableTUlozeni2.InitVars
        End If
        Me.tableTUlozeni3 = CType(Me.Tables("TUlozeni3"),TUlozeni3DataTable)
        If (Not (Me.tableTUlozeni3) Is Nothing) Then
            Me.tableTUlozeni3.InitVars
        End If
        Me.tableTUlozeni4 = CType(Me.Tables("TUlozeni4"),TUlozeni4DataTable)
        If (Not (Me.tableTUlozeni4) Is Nothing) Then
            Me.tableTUlozeni4.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DSNastaveno"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DSNastaveno.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("cs-CZ")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableTUlozeni1 = New TUlozeni1DataTable()
        Me.Tables.Add(Me.tableTUlozeni1)
        Me.tableTUlozeni2 = New TUlozeni2DataTable()
        Me.Tables.Add(Me.tableTUlozeni2)
        Me.tableTUlozeni3 = New TUlozeni3DataTable()
        Me.Tables.Add(Me.tableTUlozeni3)
        Me.tableTUlozeni4 = New TUlozeni4DataTable()
        Me.Tables.Add(Me.tableTUlozeni4)
    End Sub
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
