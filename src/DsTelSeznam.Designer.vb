Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DsTelSeznam
    Inherits Global.System.Data.DataSet
    
    Private tableTelData As TelDataDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TelData() As TelDataDataTable
        Get
            Return Me.tableTelData
        End Get
    End Property
    
    Friend Overloads Sub InitVars()
        Me.tableTelData = CType(Me.Tables("TelData"),TelDataDataTable)
        If (Not (Me.tableTelData) Is Nothing) Then
            Me.tableTelData.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DsTelSeznam"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsTelSeznam.xsd"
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
        
        Private columnDIC As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnICO As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnKodSS As Global.System.Data.DataColumn
        
        Private columnMesto As Global.System.Data.DataColumn
        
        Private columnNazev As Global.System.Data.DataColumn
        
        Private columnPoznamky As Global.System.Data.DataColumn
        
        Private columnPSC As Global.System.Data.DataColumn
        
        Private columnTelefon1 As Global.System.Data.DataColumn
        
        Private columnTelefon2 As Global.System.Data.DataColumn
        
        Private columnTelefon3 As Global.System.Data.DataColumn
        
        Private columnTelefon4 As Global.System.Data.DataColumn
        
        Private columnTelefon5 As Global.System.Data.DataColumn
        
        Private columnTelefon6 As Global.System.Data.DataColumn
        
        Private columnText150 As Global.System.Data.DataColumn
        
        Private columnText30 As Global.System.Data.DataColumn
        
        Private columnText50 As Global.System.Data.DataColumn
        
        Private columnWWW As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TelData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend ReadOnly Property AdresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresa
            End Get
        End Property
        
        Friend ReadOnly Property DICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIC
            End Get
        End Property
        
        Friend ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        Friend ReadOnly Property ICOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICO
            End Get
        End Property
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property KodSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodSS
            End Get
        End Property
        
        Friend ReadOnly Property MestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesto
            End Get
        End Property
        
        Friend ReadOnly Property NazevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazev
            End Get
        End Property
        
        Friend ReadOnly Property PoznamkyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamky
            End Get
        End Property
        
        Friend ReadOnly Property PSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSC
            End Get
        End Property
        
        Friend ReadOnly Property Telefon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon1
            End Get
        End Property
        
        Friend ReadOnly Property Telefon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon2
            End Get
        End Property
        
        Friend ReadOnly Property Telefon3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon3
            End Get
        End Property
        
        Friend ReadOnly Property Telefon4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon4
            End Get
        End Property
        
        Friend ReadOnly Property Telefon5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon5
            End Get
        End Property
        
        Friend ReadOnly Property Telefon6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon6
            End Get
        End Property
        
        Friend ReadOnly Property Text150Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText150
            End Get
        End Property
        
        Friend ReadOnly Property Text30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText30
            End Get
        End Property
        
        Friend ReadOnly Property Text50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText50
            End Get
        End Property
        
        Friend ReadOnly Property WWWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWWW
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As TelDataRow
            Get
                Return CType(Me.Rows(index),TelDataRow)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnAdresa = MyBase.Columns("Adresa")
            Me.columnDIC = MyBase.Columns("DIC")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnICO = MyBase.Columns("ICO")
            Me.columnID = MyBase.Columns("ID")
            Me.columnKodSS = MyBase.Columns("KodSS")
            Me.columnMesto = MyBase.Columns("Mesto")
            Me.columnNazev = MyBase.Columns("Nazev")
            Me.columnPoznamky = MyBase.Columns("Poznamky")
            Me.columnPSC = MyBase.Columns("PSC")
            Me.columnTelefon1 = MyBase.Columns("Telefon1")
            Me.columnTelefon2 = MyBase.Columns("Telefon2")
            Me.columnTelefon3 = MyBase.Columns("Telefon3")
            Me.columnTelefon4 = MyBase.Columns("Telefon4")
            Me.columnTelefon5 = MyBase.Columns("Telefon5")
            Me.columnTelefon6 = MyBase.Columns("Telefon6")
            Me.columnText150 = MyBase.Columns("Text150")
            Me.columnText30 = MyBase.Columns("Text30")
            Me.columnText50 = MyBase.Columns("Text50")
            Me.columnWWW = MyBase.Columns("WWW")
        End Sub
        
        Private Sub InitClass()
            Me.columnAdresa = New Global.System.Data.DataColumn("Adresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresa)
            Me.columnDIC = New Global.System.Data.DataColumn("DIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIC)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnICO = New Global.System.Data.DataColumn("ICO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICO)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnKodSS = New Global.System.Data.DataColumn("KodSS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodSS)
            Me.columnMesto = New Global.System.Data.DataColumn("Mesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesto)
            Me.columnNazev = New Global.System.Data.DataColumn("Nazev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazev)
            Me.columnPoznamky = New Global.System.Data.DataColumn("Poznamky", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamky)
            Me.columnPSC = New Global.System.Data.DataColumn("PSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSC)
            Me.columnTelefon1 = New Global.System.Data.DataColumn("Telefon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon1)
            Me.columnTelefon2 = New Global.System.Data.DataColumn("Telefon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon2)
            Me.columnTelefon3 = New Global.System.Data.DataColumn("Telefon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon3)
            Me.columnTelefon4 = New Global.System.Data.DataColumn("Telefon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon4)
            Me.columnTelefon5 = New Global.System.Data.DataColumn("Telefon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon5)
            Me.columnTelefon6 = New Global.System.Data.DataColumn("Telefon6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon6)
            Me.columnText150 = New Global.System.Data.DataColumn("Text150", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText150)
            Me.columnText30 = New Global.System.Data.DataColumn("Text30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText30)
            Me.columnText50 = New Global.System.Data.DataColumn("Text50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText50)
            Me.columnWWW = New Global.System.Data.DataColumn("WWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWWW)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = 1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TelDataRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TelDataRow)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TelDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableTelData As TelDataDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTelData = CType(Me.Table,TelDataDataTable)
        End Sub
        
        Public Property Adresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.AdresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.AdresaColumn) = value
            End Set
        End Property
        
        Public Property DIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.DICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.DICColumn) = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.EmailColumn) = value
            End Set
        End Property
        
        Public Property ICO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.ICOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.ICOColumn) = value
            End Set
        End Property
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTelData.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTelData.IDColumn) = value
            End Set
        End Property
        
        Public Property KodSS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTelData.KodSSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.KodSSColumn) = value
            End Set
        End Property
        
        Public Property Mesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.MestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.MestoColumn) = value
            End Set
        End Property
        
        Public Property Nazev() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.NazevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.NazevColumn) = value
            End Set
        End Property
        
        Public Property Poznamky() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.PoznamkyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.PoznamkyColumn) = value
            End Set
        End Property
        
        Public Property PSC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.PSCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.PSCColumn) = value
            End Set
        End Property
        
        Public Property Telefon1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.Telefon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.Telefon1Column) = value
            End Set
        End Property
        
        Public Property Telefon2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.Telefon2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.Telefon2Column) = value
            End Set
        End Property
        
        Public Property Telefon3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.Telefon3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.Telefon3Column) = value
            End Set
        End Property
        
        Public Property Telefon4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.Telefon4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.Telefon4Column) = value
            End Set
        End Property
        
        Public Property Telefon5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.Telefon5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.Telefon5Column) = value
            End Set
        End Property
        
        Public Property Telefon6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.Telefon6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.Telefon6Column) = value
            End Set
        End Property
        
        Public Property Text150() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.Text150Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.Text150Column) = value
            End Set
        End Property
        
        Public Property Text30() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.Text30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.Text30Column) = value
            End Set
        End Property
        
        Public Property Text50() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.Text50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.Text50Column) = value
            End Set
        End Property
        
        Public Property WWW() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelData.WWWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelData.WWWColumn) = value
            End Set
        End Property
    End Class
End Class
