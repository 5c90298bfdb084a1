'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsGlobal
    Inherits Global.System.Data.DataSet
    
    Private tableTTelefon As TTelefonDataTable
    
    Private tableTNastaveno As TNastavenoDataTable
    
    Private tableTabStart1 As TabStart1DataTable
    
    Private tableTInfolimit As TInfolimitDataTable
    
    Private tableTPratele As TPrateleDataTable
    
    Private tableTOmezeniVolani As TOmezeniVolaniDataTable
    
    Private tableTBalicek_INaDoma As TBalicek_INaDomaDataTable
    
    Private tableTBalicekMobil As TBalicekMobilDataTable
    
    Private tableTBalicekPevna As TBalicekPevnaDataTable
    
    Private tableTBalicekZahr As TBalicekZahrDataTable
    
    Private tableTDPH As TDPHDataTable
    
    Private tableTEucet As TEucetDataTable
    
    Private tableTInternet As TInternetDataTable
    
    Private tableTMemobox As TMemoboxDataTable
    
    Private tableTOmezeni As TOmezeniDataTable
    
    Private tableTPristroj As TPristrojDataTable
    
    Private tableTTelefonI As TTelefonIDataTable
    
    Private tableTTelefonK As TTelefonKDataTable
    
    Private tableTTelefonL As TTelefonLDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TTelefon")) Is Nothing) Then
                Me.Tables.Add(New TTelefonDataTable(ds.Tables("TTelefon")))
            End If
            If (Not (ds.Tables("TNastaveno")) Is Nothing) Then
                Me.Tables.Add(New TNastavenoDataTable(ds.Tables("TNastaveno")))
            End If
            If (Not (ds.Tables("TabStart1")) Is Nothing) Then
                Me.Tables.Add(New TabStart1DataTable(ds.Tables("TabStart1")))
            End If
            If (Not (ds.Tables("TInfolimit")) Is Nothing) Then
                Me.Tables.Add(New TInfolimitDataTable(ds.Tables("TInfolimit")))
            End If
            If (Not (ds.Tables("TPratele")) Is Nothing) Then
                Me.Tables.Add(New TPrateleDataTable(ds.Tables("TPratele")))
            End If
            If (Not (ds.Tables("TOmezeniVolani")) Is Nothing) Then
                Me.Tables.Add(New TOmezeniVolaniDataTable(ds.Tables("TOmezeniVolani")))
            End If
            If (Not (ds.Tables("TBalicek INaDoma")) Is Nothing) Then
                Me.Tables.Add(New TBalicek_INaDomaDataTable(ds.Tables("TBalicek INaDoma")))
            End If
            If (Not (ds.Tables("TBalicekMobil")) Is Nothing) Then
                Me.Tables.Add(New TBalicekMobilDataTable(ds.Tables("TBalicekMobil")))
            End If
            If (Not (ds.Tables("TBalicekPevna")) Is Nothing) Then
                Me.Tables.Add(New TBalicekPevnaDataTable(ds.Tables("TBalicekPevna")))
            End If
            If (Not (ds.Tables("TBalicekZahr")) Is Nothing) Then
                Me.Tables.Add(New TBalicekZahrDataTable(ds.Tables("TBalicekZahr")))
            End If
            If (Not (ds.Tables("TDPH")) Is Nothing) Then
                Me.Tables.Add(New TDPHDataTable(ds.Tables("TDPH")))
            End If
            If (Not (ds.Tables("TEucet")) Is Nothing) Then
                Me.Tables.Add(New TEucetDataTable(ds.Tables("TEucet")))
            End If
            If (Not (ds.Tables("TInternet")) Is Nothing) Then
                Me.Tables.Add(New TInternetDataTable(ds.Tables("TInternet")))
            End If
            If (Not (ds.Tables("TMemobox")) Is Nothing) Then
                Me.Tables.Add(New TMemoboxDataTable(ds.Tables("TMemobox")))
            End If
            If (Not (ds.Tables("TOmezeni")) Is Nothing) Then
                Me.Tables.Add(New TOmezeniDataTable(ds.Tables("TOmezeni")))
            End If
            If (Not (ds.Tables("TPristroj")) Is Nothing) Then
                Me.Tables.Add(New TPristrojDataTable(ds.Tables("TPristroj")))
            End If
            If (Not (ds.Tables("TTelefonI")) Is Nothing) Then
                Me.Tables.Add(New TTelefonIDataTable(ds.Tables("TTelefonI")))
            End If
            If (Not (ds.Tables("TTelefonK")) Is Nothing) Then
                Me.Tables.Add(New TTelefonKDataTable(ds.Tables("TTelefonK")))
            End If
            If (Not (ds.Tables("TTelefonL")) Is Nothing) Then
                Me.Tables.Add(New TTelefonLDataTable(ds.Tables("TTelefonL")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TTelefon() As TTelefonDataTable
        Get
            Return Me.tableTTelefon
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TNastaveno() As TNastavenoDataTable
        Get
            Return Me.tableTNastaveno
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabStart1() As TabStart1DataTable
        Get
            Return Me.tableTabStart1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TInfolimit() As TInfolimitDataTable
        Get
            Return Me.tableTInfolimit
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TPratele() As TPrateleDataTable
        Get
            Return Me.tableTPratele
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TOmezeniVolani() As TOmezeniVolaniDataTable
        Get
            Return Me.tableTOmezeniVolani
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBalicek_INaDoma() As TBalicek_INaDomaDataTable
        Get
            Return Me.tableTBalicek_INaDoma
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBalicekMobil() As TBalicekMobilDataTable
        Get
            Return Me.tableTBalicekMobil
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBalicekPevna() As TBalicekPevnaDataTable
        Get
            Return Me.tableTBalicekPevna
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBalicekZahr() As TBalicekZahrDataTable
        Get
            Return Me.tableTBalicekZahr
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDPH() As TDPHDataTable
        Get
            Return Me.tableTDPH
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TEucet() As TEucetDataTable
        Get
            Return Me.tableTEucet
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TInternet() As TInternetDataTable
        Get
            Return Me.tableTInternet
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMemobox() As TMemoboxDataTable
        Get
            Return Me.tableTMemobox
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TOmezeni() As TOmezeniDataTable
        Get
            Return Me.tableTOmezeni
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TPristroj() As TPristrojDataTable
        Get
            Return Me.tableTPristroj
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TTelefonI() As TTelefonIDataTable
        Get
            Return Me.tableTTelefonI
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TTelefonK() As TTelefonKDataTable
        Get
            Return Me.tableTTelefonK
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TTelefonL() As TTelefonLDataTable
        Get
            Return Me.tableTTelefonL
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsGlobal = CType(MyBase.Clone,dsGlobal)
        cln.InitVars
        Return cln
    End Function
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        Me.Reset
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXml(reader)
        If (Not (ds.Tables("TTelefon")) Is Nothing) Then
            Me.Tables.Add(New TTelefonDataTable(ds.Tables("TTelefon")))
        End If
        If (Not (ds.Tables("TNastaveno")) Is Nothing) Then
            Me.Tables.Add(New TNastavenoDataTable(ds.Tables("TNastaveno")))
        End If
        If (Not (ds.Tables("TabStart1")) Is Nothing) Then
            Me.Tables.Add(New TabStart1DataTable(ds.Tables("TabStart1")))
        End If
        If (Not (ds.Tables("TInfolimit")) Is Nothing) Then
            Me.Tables.Add(New TInfolimitDataTable(ds.Tables("TInfolimit")))
        End If
        If (Not (ds.Tables("TPratele")) Is Nothing) Then
            Me.Tables.Add(New TPrateleDataTable(ds.Tables("TPratele")))
        End If
        If (Not (ds.Tables("TOmezeniVolani")) Is Nothing) Then
            Me.Tables.Add(New TOmezeniVolaniDataTable(ds.Tables("TOmezeniVolani")))
        End If
        If (Not (ds.Tables("TBalicek INaDoma")) Is Nothing) Then
            Me.Tables.Add(New TBalicek_INaDomaDataTable(ds.Tables("TBalicek INaDoma")))
        End If
        If (Not (ds.Tables("TBalicekMobil")) Is Nothing) Then
            Me.Tables.Add(New TBalicekMobilDataTable(ds.Tables("TBalicekMobil")))
        End If
        If (Not (ds.Tables("TBalicekPevna")) Is Nothing) Then
            Me.Tables.Add(New TBalicekPevnaDataTable(ds.Tables("TBalicekPevna")))
        End If
        If (Not (ds.Tables("TBalicekZahr")) Is Nothing) Then
            Me.Tables.Add(New TBalicekZahrDataTable(ds.Tables("TBalicekZahr")))
        End If
        If (Not (ds.Tables("TDPH")) Is Nothing) Then
            Me.Tables.Add(New TDPHDataTable(ds.Tables("TDPH")))
        End If
        If (Not (ds.Tables("TEucet")) Is Nothing) Then
            Me.Tables.Add(New TEucetDataTable(ds.Tables("TEucet")))
        End If
        If (Not (ds.Tables("TInternet")) Is Nothing) Then
            Me.Tables.Add(New TInternetDataTable(ds.Tables("TInternet")))
        End If
        If (Not (ds.Tables("TMemobox")) Is Nothing) Then
            Me.Tables.Add(New TMemoboxDataTable(ds.Tables("TMemobox")))
        End If
        If (Not (ds.Tables("TOmezeni")) Is Nothing) Then
            Me.Tables.Add(New TOmezeniDataTable(ds.Tables("TOmezeni")))
        End If
        If (Not (ds.Tables("TPristroj")) Is Nothing) Then
            Me.Tables.Add(New TPristrojDataTable(ds.Tables("TPristroj")))
        End If
        If (Not (ds.Tables("TTelefonI")) Is Nothing) Then
            Me.Tables.Add(New TTelefonIDataTable(ds.Tables("TTelefonI")))
        End If
        If (Not (ds.Tables("TTelefonK")) Is Nothing) Then
            Me.Tables.Add(New TTelefonKDataTable(ds.Tables("TTelefonK")))
        End If
        If (Not (ds.Tables("TTelefonL")) Is Nothing) Then
            Me.Tables.Add(New TTelefonLDataTable(ds.Tables("TTelefonL")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars
    End Sub
    
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    Friend Overloads Sub InitVars()
        Me.tableTTelefon = CType(Me.Tables("TTelefon"),TTelefonDataTable)
        If (Not (Me.tableTTelefon) Is Nothing) Then
            Me.tableTTelefon.InitVars
        End If
        Me.tableTNastaveno = CType(Me.Tables("TNastaveno"),TNastavenoDataTable)
        If (Not (Me.tableTNastaveno) Is Nothing) Then
            Me.tableTNastaveno.InitVars
        End If
        Me.tableTabStart1 = CType(Me.Tables("TabStart1"),TabStart1DataTable)
        If (Not (Me.tableTabStart1) Is Nothing) Then
            Me.tableTabStart1.InitVars
        End If
        Me.tableTInfolimit = CType(Me.Tables("TInfolimit"),TInfolimitDataTable)
        If (Not (Me.tableTInfolimit) Is Nothing) Then
            Me.tableTInfolimit.InitVars
        End If
        Me.tableTPratele = CType(Me.Tables("TPratele"),TPrateleDataTable)
        If (Not (Me.tableTPratele) Is Nothing) Then
            Me.tableTPratele.InitVars
        End If
        Me.tableTOmezeniVolani = CType(Me.Tables("TOmezeniVolani"),TOmezeniVolaniDataTable)
        If (Not (Me.tableTOmezeniVolani) Is Nothing) Then
            Me.tableTOmezeniVolani.InitVars
        End If
        Me.tableTBalicek_INaDoma = CType(Me.Tables("TBalicek INaDoma"),TBalicek_INaDomaDataTable)
        If (Not (Me.tableTBalicek_INaDoma) Is Nothing) Then
            Me.tableTBalicek_INaDoma.InitVars
        End If
        Me.tableTBalicekMobil = CType(Me.Tables("TBalicekMobil"),TBalicekMobilDataTable)
        If (Not (Me.tableTBalicekMobil) Is Nothing) Then
            Me.tableTBalicekMobil.InitVars
        End If
        Me.tableTBalicekPevna = CType(Me.Tables("TBalicekPevna"),TBalicekPevnaDataTable)
        If (Not (Me.tableTBalicekPevna) Is Nothing) Then
            Me.tableTBalicekPevna.InitVars
        End If
        Me.tableTBalicekZahr = CType(Me.Tables("TBalicekZahr"),TBalicekZahrDataTable)
        If (Not (Me.tableTBalicekZahr) Is Nothing) Then
            Me.tableTBalicekZahr.InitVars
        End If
        Me.tableTDPH = CType(Me.Tables("TDPH"),TDPHDataTable)
        If (Not (Me.tableTDPH) Is Nothing) Then
            Me.tableTDPH.InitVars
        End If
        Me.tableTEucet = CType(Me.Tables("TEucet"),TEucetDataTable)
        If (Not (Me.tableTEucet) Is Nothing) Then
            Me.tableTEucet.InitVars
        End If
        Me.tableTInternet = CType(Me.Tables("TInternet"),TInternetDataTable)
        If (Not (Me.tableTInternet) Is Nothing) Then
            Me.tableTInternet.InitVars
        End If
        Me.tableTMemobox = CType(Me.Tables("TMemobox"),TMemoboxDataTable)
        If (Not (Me.tableTMemobox) Is Nothing) Then
            Me.tableTMemobox.InitVars
        End If
        Me.tableTOmezeni = CType(Me.Tables("TOmezeni"),TOmezeniDataTable)
        If (Not (Me.tableTOmezeni) Is Nothing) Then
            Me.tableTOmezeni.InitVars
        End If
        Me.tableTPristroj = CType(Me.Tables("TPristroj"),TPristrojDataTable)
        If (Not (Me.tableTPristroj) Is Nothing) Then
            Me.tableTPristroj.InitVars
        End If
        Me.tableTTelefonI = CType(Me.Tables("TTelefonI"),TTelefonIDataTable)
        If (Not (Me.tableTTelefonI) Is Nothing) Then
            Me.tableTTelefonI.InitVars
        End If
        Me.tableTTelefonK = CType(Me.Tables("TTelefonK"),TTelefonKDataTable)
        If (Not (Me.tableTTelefonK) Is Nothing) Then
            Me.tableTTelefonK.InitVars
        End If
        Me.tableTTelefonL = CType(Me.Tables("TTelefonL"),TTelefonLDataTable)
        If (Not (Me.tableTTelefonL) Is Nothing) Then
            Me.tableTTelefonL.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "dsGlobal"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/dsGlobal.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("cs-CZ")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableTTelefon = New TTelefonDataTable()
        Me.Tables.Add(Me.tableTTelefon)
        Me.tableTNastaveno = New TNastavenoDataTable()
        Me.Tables.Add(Me.tableTNastaveno)
        Me.tableTabStart1 = New TabStart1DataTable()
        Me.Tables.Add(Me.tableTabStart1)
        Me.tableTInfolimit = New TInfolimitDataTable()
        Me.Tables.Add(Me.tableTInfolimit)
        Me.tableTPratele = New TPrateleDataTable()
        Me.Tables.Add(Me.tableTPratele)
        Me.tableTOmezeniVolani = New TOmezeniVolaniDataTable()
        Me.Tables.Add(Me.tableTOmezeniVolani)
        Me.tableTBalicek_INaDoma = New TBalicek_INaDomaDataTable()
        Me.Tables.Add(Me.tableTBalicek_INaDoma)
        Me.tableTBalicekMobil = New TBalicekMobilDataTable()
        Me.Tables.Add(Me.tableTBalicekMobil)
        Me.tableTBalicekPevna = New TBalicekPevnaDataTable()
        Me.Tables.Add(Me.tableTBalicekPevna)
        Me.tableTBalicekZahr = New TBalicekZahrDataTable()
        Me.Tables.Add(Me.tableTBalicekZahr)
        Me.tableTDPH = New TDPHDataTable()
        Me.Tables.Add(Me.tableTDPH)
        Me.tableTEucet = New TEucetDataTable()
        Me.Tables.Add(Me.tableTEucet)
        Me.tableTInternet = New TInternetDataTable()
        Me.Tables.Add(Me.tableTInternet)
        Me.tableTMemobox = New TMemoboxDataTable()
        Me.Tables.Add(Me.tableTMemobox)
        Me.tableTOmezeni = New TOmezeniDataTable()
        Me.Tables.Add(Me.tableTOmezeni)
        Me.tableTPristroj = New TPristrojDataTable()
        Me.Tables.Add(Me.tableTPristroj)
        Me.tableTTelefonI = New TTelefonIDataTable()
        Me.Tables.Add(Me.tableTTelefonI)
        Me.tableTTelefonK = New TTelefonKDataTable()
        Me.Tables.Add(Me.tableTTelefonK)
        Me.tableTTelefonL = New TTelefonLDataTable()
        Me.Tables.Add(Me.tableTTelefonL)
    End Sub
    
    Private Function ShouldSerializeTTelefon() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTNastaveno() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTabStart1() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTInfolimit() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTPratele() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTOmezeniVolani() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTBalicek_INaDoma() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTBalicekMobil() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTBalicekPevna() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTBalicekZahr() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTDPH() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTEucet() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTInternet() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTMemobox() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTOmezeni() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTPristroj() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTTelefonI() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTTelefonK() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeTTelefonL() As Boolean
        Return false
    End Function
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TTelefonDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnC1T As Global.System.Data.DataColumn
        
        Private columnCenaT As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnLinkaISDN As Global.System.Data.DataColumn
        
        Private columnLinkaTelefon As Global.System.Data.DataColumn
        
        Private columnNazevT As Global.System.Data.DataColumn
        
        Private columnPopisT As Global.System.Data.DataColumn
        
        Private columnT1T As Global.System.Data.DataColumn
        
        Public Event TTelefonRowChanged As TTelefonRowChangeEventHandler
        
        Public Event TTelefonRowDeleted As TTelefonRowChangeEventHandler
        
    End Class
    
End Class
