Option Strict Off
Option Explicit On

Partial Public Class dsGlobal
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub TBalicekMobilRowChangeEventHandler(ByVal sender As Object, ByVal e As TBalicekMobilRowChangeEvent)
    
    Public Delegate Sub TBalicekPevnaRowChangeEventHandler(ByVal sender As Object, ByVal e As TBalicekPevnaRowChangeEvent)
    
    Public Delegate Sub TBalicekZahrRowChangeEventHandler(ByVal sender As Object, ByVal e As TBalicekZahrRowChangeEvent)
    
    Public Delegate Sub TBalicek_INaDomaRowChangeEventHandler(ByVal sender As Object, ByVal e As TBalicek_INaDomaRowChangeEvent)
    
    Public Delegate Sub TDPHRowChangeEventHandler(ByVal sender As Object, ByVal e As TDPHRowChangeEvent)
    
    Public Delegate Sub TEucetRowChangeEventHandler(ByVal sender As Object, ByVal e As TEucetRowChangeEvent)
    
    Public Delegate Sub TInfolimitRowChangeEventHandler(ByVal sender As Object, ByVal e As TInfolimitRowChangeEvent)
    
    Public Delegate Sub TInternetRowChangeEventHandler(ByVal sender As Object, ByVal e As TInternetRowChangeEvent)
    
    Public Delegate Sub TMemoboxRowChangeEventHandler(ByVal sender As Object, ByVal e As TMemoboxRowChangeEvent)
    
    Public Delegate Sub TNastavenoRowChangeEventHandler(ByVal sender As Object, ByVal e As TNastavenoRowChangeEvent)
    
    Public Delegate Sub TOmezeniRowChangeEventHandler(ByVal sender As Object, ByVal e As TOmezeniRowChangeEvent)
    
    Public Delegate Sub TOmezeniVolaniRowChangeEventHandler(ByVal sender As Object, ByVal e As TOmezeniVolaniRowChangeEvent)
    
    Public Delegate Sub TPrateleRowChangeEventHandler(ByVal sender As Object, ByVal e As TPrateleRowChangeEvent)
    
    Public Delegate Sub TPristrojRowChangeEventHandler(ByVal sender As Object, ByVal e As TPristrojRowChangeEvent)
    
    Public Delegate Sub TTelefonIRowChangeEventHandler(ByVal sender As Object, ByVal e As TTelefonIRowChangeEvent)
    
    Public Delegate Sub TTelefonKRowChangeEventHandler(ByVal sender As Object, ByVal e As TTelefonKRowChangeEvent)
    
    Public Delegate Sub TTelefonLRowChangeEventHandler(ByVal sender As Object, ByVal e As TTelefonLRowChangeEvent)
    
    Public Delegate Sub TTelefonRowChangeEventHandler(ByVal sender As Object, ByVal e As TTelefonRowChangeEvent)
    
    Public Delegate Sub TabStart1RowChangeEventHandler(ByVal sender As Object, ByVal e As TabStart1RowChangeEvent)
    
    Partial Public Class TTelefonLRow
        Inherits Global.System.Data.DataRow
        
        Private tableTTelefonL As TTelefonLDataTable
        
        Public Sub SetCisloCeleNull()
            Me(Me.tableTTelefonL.CisloCeleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCisloDesetinneNull() As Boolean
            Return Me.IsNull(Me.tableTTelefonL.CisloDesetinneColumn)
        End Function
        
        Public Sub SetCisloDesetinneNull()
            Me(Me.tableTTelefonL.CisloDesetinneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDruhPrateleNull() As Boolean
            Return Me.IsNull(Me.tableTTelefonL.DruhPrateleColumn)
        End Function
        
        Public Sub SetDruhPrateleNull()
            Me(Me.tableTTelefonL.DruhPrateleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDruhSoukPodnikNull() As Boolean
            Return Me.IsNull(Me.tableTTelefonL.DruhSoukPodnikColumn)
        End Function
        
        Public Sub SetDruhSoukPodnikNull()
            Me(Me.tableTTelefonL.DruhSoukPodnikColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLinkaISDNNull() As Boolean
            Return Me.IsNull(Me.tableTTelefonL.LinkaISDNColumn)
        End Function
        
        Public Sub SetLinkaISDNNull()
            Me(Me.tableTTelefonL.LinkaISDNColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLinkaTelefonNull() As Boolean
            Return Me.IsNull(Me.tableTTelefonL.LinkaTelefonColumn)
        End Function
        
        Public Sub SetLinkaTelefonNull()
            Me(Me.tableTTelefonL.LinkaTelefonColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNazevTNull() As Boolean
            Return Me.IsNull(Me.tableTTelefonL.NazevTColumn)
        End Function
        
        Public Sub SetNazevTNull()
            Me(Me.tableTTelefonL.NazevTColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPopisInfolimitNull() As Boolean
            Return Me.IsNull(Me.tableTTelefonL.PopisInfolimitColumn)
        End Function
        
        Public Sub SetPopisInfolimitNull()
            Me(Me.tableTTelefonL.PopisInfolimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPopisPrateleNull() As Boolean
            Return Me.IsNull(Me.tableTTelefonL.PopisPrateleColumn)
        End Function
        
        Public Sub SetPopisPrateleNull()
            Me(Me.tableTTelefonL.PopisPrateleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPopisSmerovaniNull() As Boolean
            Return Me.IsNull(Me.tableTTelefonL.PopisSmerovaniColumn)
        End Function
        
        Public Sub SetPopisSmerovaniNull()
            Me(Me.tableTTelefonL.PopisSmerovaniColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPopisTNull() As Boolean
            Return Me.IsNull(Me.tableTTelefonL.PopisTColumn)
        End Function
        
        Public Sub SetPopisTNull()
            Me(Me.tableTTelefonL.PopisTColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsT1TNull() As Boolean
            Return Me.IsNull(Me.tableTTelefonL.T1TColumn)
        End Function
        
        Public Sub SetT1TNull()
            Me(Me.tableTTelefonL.T1TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsText150Null() As Boolean
            Return Me.IsNull(Me.tableTTelefonL.Text150Column)
        End Function
        
        Public Sub SetText150Null()
            Me(Me.tableTTelefonL.Text150Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsText50Null() As Boolean
            Return Me.IsNull(Me.tableTTelefonL.Text50Column)
        End Function
        
        Public Sub SetText50Null()
            Me(Me.tableTTelefonL.Text50Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TTelefonLRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TTelefonLRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TTelefonLRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TTelefonLRow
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
