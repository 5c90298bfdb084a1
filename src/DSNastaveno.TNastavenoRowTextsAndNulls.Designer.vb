Option Strict Off
Option Explicit On

Partial Public Class DSNastaveno
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TNastavenoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTNastaveno As TNastavenoDataTable
        
        Public Property nPopisMemobox() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisMemoboxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisMemoboxColumn) = value
            End Set
        End Property
        
        Public Property nPopisMobil() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisMobilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisMobilColumn) = value
            End Set
        End Property
        
        Public Property nPopisNajmu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisNajmuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisNajmuColumn) = value
            End Set
        End Property
        
        Public Property nPopisOmezeni() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisOmezeniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisOmezeniColumn) = value
            End Set
        End Property
        
        Public Property nPopisPevna() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisPevnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisPevnaColumn) = value
            End Set
        End Property
        
        Public Property nPopisPoplatky1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisPoplatky1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisPoplatky1Column) = value
            End Set
        End Property
        
        Public Property nPopisPoplatky2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisPoplatky2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisPoplatky2Column) = value
            End Set
        End Property
        
        Public Property nPopisPoplatky3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisPoplatky3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisPoplatky3Column) = value
            End Set
        End Property
        
        Public Property nPopisPoplatky4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisPoplatky4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisPoplatky4Column) = value
            End Set
        End Property
        
        Public Property nPopisPratele() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisPrateleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisPrateleColumn) = value
            End Set
        End Property
        
        Public Property nPopisSmerovani() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisSmerovaniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisSmerovaniColumn) = value
            End Set
        End Property
        
        Public Property nPopisZahranici() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nPopisZahraniciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nPopisZahraniciColumn) = value
            End Set
        End Property
        
        Public Property nSluzbyInternet() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nSluzbyInternetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nSluzbyInternetColumn) = value
            End Set
        End Property
        
        Public Property nSluzbyVolani() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nSluzbyVolaniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nSluzbyVolaniColumn) = value
            End Set
        End Property
        
        Public Property nT1I() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nT1IColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nT1IColumn) = value
            End Set
        End Property
        
        Public Property nT1T() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nT1TColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nT1TColumn) = value
            End Set
        End Property
        
        Public Property nText150() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nText150Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nText150Column) = value
            End Set
        End Property
        
        Public Property nTextDPH() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextDPHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextDPHColumn) = value
            End Set
        End Property
        
        Public Property nTextEucet() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextEucetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextEucetColumn) = value
            End Set
        End Property
        
        Public Property nTextINaDoma() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextINaDomaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextINaDomaColumn) = value
            End Set
        End Property
        
        Public Property nTextInfolimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextInfolimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextInfolimitColumn) = value
            End Set
        End Property
        
        Public Property nTextMemobox() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextMemoboxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextMemoboxColumn) = value
            End Set
        End Property
        
        Public Property nTextMobil() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextMobilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextMobilColumn) = value
            End Set
        End Property
        
        Public Property nTextNajem() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextNajemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextNajemColumn) = value
            End Set
        End Property
        
        Public Property nTextPevna() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextPevnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextPevnaColumn) = value
            End Set
        End Property
        
        Public Property nTextOMezeni() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextOMezeniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextOMezeniColumn) = value
            End Set
        End Property
        
        Public Property nTextPomer() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextPomerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextPomerColumn) = value
            End Set
        End Property
        
        Public Property nTextPratele() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextPrateleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextPrateleColumn) = value
            End Set
        End Property
        
        Public Property nTextSmerovani() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextSmerovaniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextSmerovaniColumn) = value
            End Set
        End Property
        
        Public Property nTextTInternet() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextTInternetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextTInternetColumn) = value
            End Set
        End Property
        
        Public Property nTextTVolani() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextTVolaniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextTVolaniColumn) = value
            End Set
        End Property
        
        Public Property nTextZahranici() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTextZahraniciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTextZahraniciColumn) = value
            End Set
        End Property
        
        Public Property nTInternet() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTInternetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTInternetColumn) = value
            End Set
        End Property
        
        Public Property nTVolani() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nTVolaniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nTVolaniColumn) = value
            End Set
        End Property
        
        Public Property nVcetneUdrzby() As String
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nVcetneUdrzbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nVcetneUdrzbyColumn) = value
            End Set
        End Property
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTNastaveno.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTNastaveno.IDColumn) = value
            End Set
        End Property
        
        Public Function IsnC1INull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nC1IColumn)
        End Function
        
        Public Sub SetnC1INull()
            Me(Me.tableTNastaveno.nC1IColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnC1TNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nC1TColumn)
        End Function
        
        Public Sub SetnC1TNull()
            Me(Me.tableTNastaveno.nC1TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaADSLNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaADSLColumn)
        End Function
        
        Public Sub SetnCenaADSLNull()
            Me(Me.tableTNastaveno.nCenaADSLColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaINaDomaNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaINaDomaColumn)
        End Function
        
        Public Sub SetnCenaINaDomaNull()
            Me(Me.tableTNastaveno.nCenaINaDomaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaInfolimitNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaInfolimitColumn)
        End Function
        
        Public Sub SetnCenaInfolimitNull()
            Me(Me.tableTNastaveno.nCenaInfolimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaMemoboxNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaMemoboxColumn)
        End Function
        
        Public Sub SetnCenaMemoboxNull()
            Me(Me.tableTNastaveno.nCenaMemoboxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaMobilNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaMobilColumn)
        End Function
        
        Public Sub SetnCenaMobilNull()
            Me(Me.tableTNastaveno.nCenaMobilColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaNajmuNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaNajmuColumn)
        End Function
        
        Public Sub SetnCenaNajmuNull()
            Me(Me.tableTNastaveno.nCenaNajmuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaOmezeniNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaOmezeniColumn)
        End Function
        
        Public Sub SetnCenaOmezeniNull()
            Me(Me.tableTNastaveno.nCenaOmezeniColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaPevnaNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaPevnaColumn)
        End Function
        
        Public Sub SetnCenaPevnaNull()
            Me(Me.tableTNastaveno.nCenaPevnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaPoplatky1Null() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaPoplatky1Column)
        End Function
        
        Public Sub SetnCenaPoplatky1Null()
            Me(Me.tableTNastaveno.nCenaPoplatky1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaPoplatky2Null() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaPoplatky2Column)
        End Function
        
        Public Sub SetnCenaPoplatky2Null()
            Me(Me.tableTNastaveno.nCenaPoplatky2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaPoplatky3Null() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaPoplatky3Column)
        End Function
        
        Public Sub SetnCenaPoplatky3Null()
            Me(Me.tableTNastaveno.nCenaPoplatky3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaPoplatky4Null() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaPoplatky4Column)
        End Function
        
        Public Sub SetnCenaPoplatky4Null()
            Me(Me.tableTNastaveno.nCenaPoplatky4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaPrateleNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaPrateleColumn)
        End Function
        
        Public Sub SetnCenaPrateleNull()
            Me(Me.tableTNastaveno.nCenaPrateleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaSmerovaniNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaSmerovaniColumn)
        End Function
        
        Public Sub SetnCenaSmerovaniNull()
            Me(Me.tableTNastaveno.nCenaSmerovaniColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCenaZahraniciNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCenaZahraniciColumn)
        End Function
        
        Public Sub SetnCenaZahraniciNull()
            Me(Me.tableTNastaveno.nCenaZahraniciColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCisloCeleNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloCeleColumn)
        End Function
        
        Public Sub SetnCisloCeleNull()
            Me(Me.tableTNastaveno.nCisloCeleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCisloDesetinneNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloDesetinneColumn)
        End Function
        
        Public Sub SetnCisloDesetinneNull()
            Me(Me.tableTNastaveno.nCisloDesetinneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCisloDPHNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloDPHColumn)
        End Function
        
        Public Sub SetnCisloDPHNull()
            Me(Me.tableTNastaveno.nCisloDPHColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCisloEucetNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloEucetColumn)
        End Function
        
        Public Sub SetnCisloEucetNull()
            Me(Me.tableTNastaveno.nCisloEucetColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCisloINaDomaNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloINaDomaColumn)
        End Function
        
        Public Sub SetnCisloINaDomaNull()
            Me(Me.tableTNastaveno.nCisloINaDomaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCisloInfolimitNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloInfolimitColumn)
        End Function
        
        Public Sub SetnCisloInfolimitNull()
            Me(Me.tableTNastaveno.nCisloInfolimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCisloMemoboxNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloMemoboxColumn)
        End Function
        
        Public Sub SetnCisloMemoboxNull()
            Me(Me.tableTNastaveno.nCisloMemoboxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCisloMobilNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloMobilColumn)
        End Function
        
        Public Sub SetnCisloMobilNull()
            Me(Me.tableTNastaveno.nCisloMobilColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCisloNajemNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloNajemColumn)
        End Function
        
        Public Sub SetnCisloNajemNull()
            Me(Me.tableTNastaveno.nCisloNajemColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsnCisloOmezeniNull() As Boolean
            Return Me.IsNull(Me.tableTNastaveno.nCisloOmezeniColumn)
        End Function
        
        Public Sub SetnCisloOmezeniNull()
            Me(Me.tableTNastaveno.nCisloOmezeniColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
