Partial Public Class DSNastaveno
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TUlozeni1DataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("TUlozeni1")
            Me.InitClass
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
        
        Friend ReadOnly Property nCisloDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloDPH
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
        
        Friend ReadOnly Property nDruhLinkyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDruhLinky
            End Get
        End Property
        
        Friend ReadOnly Property nDruhSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDruhSP
            End Get
        End Property
        
        Friend ReadOnly Property nKDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnKDPH
            End Get
        End Property
        
        Friend ReadOnly Property nNazevDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevDPH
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
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TUlozeni1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TUlozeni1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TUlozeni1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TUlozeni1Row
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
    Partial Public Class TUlozeni3DataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("TUlozeni3")
            Me.InitClass
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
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
        
        Friend ReadOnly Property nCenaOmezeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaOmezeni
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
        
        Friend ReadOnly Property nCisloOmezeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloOmezeni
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
        
        Friend ReadOnly Property nDruhPrateleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDruhPratele
            End Get
        End Property
        
        Friend ReadOnly Property nNazevInfolimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevInfolimit
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TUlozeni3RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TUlozeni3Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TUlozeni3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TUlozeni3Row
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
    Partial Public Class TUlozeni4DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnnARPomer As Global.System.Data.DataColumn
        
        Private columnnCenaADSL As Global.System.Data.DataColumn
        
        Private columnnCenaPoplatky1 As Global.System.Data.DataColumn
        
        Private columnnCenaPoplatky2 As Global.System.Data.DataColumn
        
        Private columnnCenaPoplatky3 As Global.System.Data.DataColumn
        
        Private columnnCenaPoplatky4 As Global.System.Data.DataColumn
        
        Private columnnCisloCele As Global.System.Data.DataColumn
        
        Private columnnCisloDesetinne As Global.System.Data.DataColumn
        
        Private columnnCisloPomer As Global.System.Data.DataColumn
        
        Private columnnNazevADSL As Global.System.Data.DataColumn
        
        Private columnnNazevPomer As Global.System.Data.DataColumn
        
        Private columnnNazevPoplatky1 As Global.System.Data.DataColumn
        
        Private columnnNazevPoplatky2 As Global.System.Data.DataColumn
        
        Private columnnNazevPoplatky3 As Global.System.Data.DataColumn
        
        Private columnnNazevPoplatky4 As Global.System.Data.DataColumn
        
        Private columnnNenalezene As Global.System.Data.DataColumn
        
        Private columnnNezpoplatnene As Global.System.Data.DataColumn
        
        Private columnnPomer As Global.System.Data.DataColumn
        
        Private columnnPopisADSL As Global.System.Data.DataColumn
        
        Private columnnPopisPomer As Global.System.Data.DataColumn
        
        Private columnnPopisPoplatky1 As Global.System.Data.DataColumn
        
        Private columnnPopisPoplatky2 As Global.System.Data.DataColumn
        
        Private columnnPopisPoplatky3 As Global.System.Data.DataColumn
        
        Private columnnPopisPoplatky4 As Global.System.Data.DataColumn
        
        Private columnnText150 As Global.System.Data.DataColumn
        
        Private columnnText50 As Global.System.Data.DataColumn
        
        Private columnnTextPomer As Global.System.Data.DataColumn
        
        Private columnnUrceniPomer As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("TUlozeni4")
            Me.InitClass
        End Sub
        
        Friend ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Friend ReadOnly Property nARPomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnARPomer
            End Get
        End Property
        
        Friend ReadOnly Property nCenaADSLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCenaADSL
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
        
        Friend ReadOnly Property nCisloPomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCisloPomer
            End Get
        End Property
        
        Friend ReadOnly Property nNazevADSLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNazevADSL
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
        
        Friend ReadOnly Property nNenalezeneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNenalezene
            End Get
        End Property
        
        Friend ReadOnly Property nNezpoplatneneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNezpoplatnene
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
        
        Friend ReadOnly Property nPopisPomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPopisPomer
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
        
        Friend ReadOnly Property nText150Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnText150
            End Get
        End Property
        
        Friend ReadOnly Property nText50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnText50
            End Get
        End Property
        
        Friend ReadOnly Property nTextPomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTextPomer
            End Get
        End Property
        
        Friend ReadOnly Property nUrceniPomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUrceniPomer
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnnARPomer = MyBase.Columns("nARPomer")
            Me.columnnCenaADSL = MyBase.Columns("nCenaADSL")
            Me.columnnCenaPoplatky1 = MyBase.Columns("nCenaPoplatky1")
            Me.columnnCenaPoplatky2 = MyBase.Columns("nCenaPoplatky2")
            Me.columnnCenaPoplatky3 = MyBase.Columns("nCenaPoplatky3")
            Me.columnnCenaPoplatky4 = MyBase.Columns("nCenaPoplatky4")
            Me.columnnCisloCele = MyBase.Columns("nCisloCele")
            Me.columnnCisloDesetinne = MyBase.Columns("nCisloDesetinne")
            Me.columnnCisloPomer = MyBase.Columns("nCisloPomer")
            Me.columnnNazevADSL = MyBase.Columns("nNazevADSL")
            Me.columnnNazevPomer = MyBase.Columns("nNazevPomer")
            Me.columnnNazevPoplatky1 = MyBase.Columns("nNazevPoplatky1")
            Me.columnnNazevPoplatky2 = MyBase.Columns("nNazevPoplatky2")
            Me.columnnNazevPoplatky3 = MyBase.Columns("nNazevPoplatky3")
            Me.columnnNazevPoplatky4 = MyBase.Columns("nNazevPoplatky4")
            Me.columnnNenalezene = MyBase.Columns("nNenalezene")
            Me.columnnNezpoplatnene = MyBase.Columns("nNezpoplatnene")
            Me.columnnPomer = MyBase.Columns("nPomer")
            Me.columnnPopisADSL = MyBase.Columns("nPopisADSL")
            Me.columnnPopisPomer = MyBase.Columns("nPopisPomer")
            Me.columnnPopisPoplatky1 = MyBase.Columns("nPopisPoplatky1")
            Me.columnnPopisPoplatky2 = MyBase.Columns("nPopisPoplatky2")
            Me.columnnPopisPoplatky3 = MyBase.Columns("nPopisPoplatky3")
            Me.columnnPopisPoplatky4 = MyBase.Columns("nPopisPoplatky4")
            Me.columnnText150 = MyBase.Columns("nText150")
            Me.columnnText50 = MyBase.Columns("nText50")
            Me.columnnTextPomer = MyBase.Columns("nTextPomer")
            Me.columnnUrceniPomer = MyBase.Columns("nUrceniPomer")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnnARPomer = New Global.System.Data.DataColumn("nARPomer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnARPomer)
            Me.columnnCenaADSL = New Global.System.Data.DataColumn("nCenaADSL", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaADSL)
            Me.columnnCenaPoplatky1 = New Global.System.Data.DataColumn("nCenaPoplatky1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaPoplatky1)
            Me.columnnCenaPoplatky2 = New Global.System.Data.DataColumn("nCenaPoplatky2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaPoplatky2)
            Me.columnnCenaPoplatky3 = New Global.System.Data.DataColumn("nCenaPoplatky3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaPoplatky3)
            Me.columnnCenaPoplatky4 = New Global.System.Data.DataColumn("nCenaPoplatky4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaPoplatky4)
            Me.columnnCisloCele = New Global.System.Data.DataColumn("nCisloCele", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloCele)
            Me.columnnCisloDesetinne = New Global.System.Data.DataColumn("nCisloDesetinne", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloDesetinne)
            Me.columnnCisloPomer = New Global.System.Data.DataColumn("nCisloPomer", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloPomer)
            Me.columnnNazevADSL = New Global.System.Data.DataColumn("nNazevADSL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevADSL)
            Me.columnnNazevPomer = New Global.System.Data.DataColumn("nNazevPomer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevPomer)
            Me.columnnNazevPoplatky1 = New Global.System.Data.DataColumn("nNazevPoplatky1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevPoplatky1)
            Me.columnnNazevPoplatky2 = New Global.System.Data.DataColumn("nNazevPoplatky2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevPoplatky2)
            Me.columnnNazevPoplatky3 = New Global.System.Data.DataColumn("nNazevPoplatky3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevPoplatky3)
            Me.columnnNazevPoplatky4 = New Global.System.Data.DataColumn("nNazevPoplatky4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevPoplatky4)
            Me.columnnNenalezene = New Global.System.Data.DataColumn("nNenalezene", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNenalezene)
            Me.columnnNezpoplatnene = New Global.System.Data.DataColumn("nNezpoplatnene", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNezpoplatnene)
            Me.columnnPomer = New Global.System.Data.DataColumn("nPomer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPomer)
            Me.columnnPopisADSL = New Global.System.Data.DataColumn("nPopisADSL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisADSL)
            Me.columnnPopisPomer = New Global.System.Data.DataColumn("nPopisPomer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisPomer)
            Me.columnnPopisPoplatky1 = New Global.System.Data.DataColumn("nPopisPoplatky1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisPoplatky1)
            Me.columnnPopisPoplatky2 = New Global.System.Data.DataColumn("nPopisPoplatky2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisPoplatky2)
            Me.columnnPopisPoplatky3 = New Global.System.Data.DataColumn("nPopisPoplatky3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisPoplatky3)
            Me.columnnPopisPoplatky4 = New Global.System.Data.DataColumn("nPopisPoplatky4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisPoplatky4)
            Me.columnnText150 = New Global.System.Data.DataColumn("nText150", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnText150)
            Me.columnnText50 = New Global.System.Data.DataColumn("nText50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnText50)
            Me.columnnTextPomer = New Global.System.Data.DataColumn("nTextPomer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextPomer)
            Me.columnnUrceniPomer = New Global.System.Data.DataColumn("nUrceniPomer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUrceniPomer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TUlozeni4Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TUlozeni4Row)
        End Function
    End Class
    
End Class
