Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DsPrevod
    Inherits Global.System.Data.DataSet
    
    Private tableTelData As TelDataDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Friend Overloads Sub InitVars()
        Me.tableTelData = CType(Me.Tables("TelData"),TelDataDataTable)
        If (Not (Me.tableTelData) Is Nothing) Then
            Me.tableTelData.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DsPrevod"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsPrevod.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("cs-CZ")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableTelData = New TelDataDataTable()
        Me.Tables.Add(Me.tableTelData)
    End Sub
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TelDataDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnAdresa As Global.System.Data.DataColumn
        
        Private columnDIČ As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnIČO As Global.System.Data.DataColumn
        
        Private columnKódSS As Global.System.Data.DataColumn
        
        Private columnMěsto As Global.System.Data.DataColumn
        
        Private columnNázevFirmy As Global.System.Data.DataColumn
        
        Private columnPoznámky As Global.System.Data.DataColumn
        
        Private columnPSČ As Global.System.Data.DataColumn
        
        Private columnTelDataID As Global.System.Data.DataColumn
        
        Private columnTelefon1 As Global.System.Data.DataColumn
        
        Private columnTelefon2 As Global.System.Data.DataColumn
        
        Private columnTelefon3 As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TelData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub InitVars()
            Me.columnAdresa = MyBase.Columns("Adresa")
            Me.columnDIČ = MyBase.Columns("DIČ")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnIČO = MyBase.Columns("IČO")
            Me.columnKódSS = MyBase.Columns("KódSS")
            Me.columnMěsto = MyBase.Columns("Město")
            Me.columnNázevFirmy = MyBase.Columns("NázevFirmy")
            Me.columnPoznámky = MyBase.Columns("Poznámky")
            Me.columnPSČ = MyBase.Columns("PSČ")
            Me.columnTelDataID = MyBase.Columns("TelDataID")
            Me.columnTelefon1 = MyBase.Columns("Telefon1")
            Me.columnTelefon2 = MyBase.Columns("Telefon2")
            Me.columnTelefon3 = MyBase.Columns("Telefon3")
        End Sub
        
        Private Sub InitClass()
            Me.columnAdresa = New Global.System.Data.DataColumn("Adresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresa)
            Me.columnDIČ = New Global.System.Data.DataColumn("DIČ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIČ)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnIČO = New Global.System.Data.DataColumn("IČO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIČO)
            Me.columnKódSS = New Global.System.Data.DataColumn("KódSS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKódSS)
            Me.columnMěsto = New Global.System.Data.DataColumn("Město", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMěsto)
            Me.columnNázevFirmy = New Global.System.Data.DataColumn("NázevFirmy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNázevFirmy)
            Me.columnPoznámky = New Global.System.Data.DataColumn("Poznámky", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznámky)
            Me.columnPSČ = New Global.System.Data.DataColumn("PSČ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSČ)
            Me.columnTelDataID = New Global.System.Data.DataColumn("TelDataID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelDataID)
            Me.columnTelefon1 = New Global.System.Data.DataColumn("Telefon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon1)
            Me.columnTelefon2 = New Global.System.Data.DataColumn("Telefon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon2)
            Me.columnTelefon3 = New Global.System.Data.DataColumn("Telefon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTelDataID}, true))
            Me.columnTelDataID.AutoIncrement = true
            Me.columnTelDataID.AllowDBNull = false
            Me.columnTelDataID.Unique = true
        End Sub
    End Class
End Class
