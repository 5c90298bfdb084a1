Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Friend WithEvents OleDbConnection5 As System.Data.OleDb.OleDbConnection
	Friend WithEvents DATelSeznam As System.Data.OleDb.OleDbDataAdapter
	Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents mnPrevod As System.Windows.Forms.MenuItem
    Friend WithEvents mnPrevod10 As System.Windows.Forms.MenuItem
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
	Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents DAPrevod As System.Data.OleDb.OleDbDataAdapter
	Friend WithEvents DsPrevod1 As DsPrevod
	Friend WithEvents DsStart1 As dsStart
    Friend WithEvents mnObnovaP As System.Windows.Forms.MenuItem
    Friend WithEvents mnZaloha As System.Windows.Forms.MenuItem
    Friend WithEvents mnObnova As System.Windows.Forms.MenuItem
	Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblPracuji As System.Windows.Forms.Label
	Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
	Friend WithEvents mnOstatni As System.Windows.Forms.MenuItem
	Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
	Friend WithEvents mnNap As System.Windows.Forms.MenuItem
    Friend WithEvents mnActualCenik As System.Windows.Forms.MenuItem
    Friend WithEvents mnActualProgram As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents mnHledej As System.Windows.Forms.MenuItem
    Friend WithEvents mnOdkazy As System.Windows.Forms.MenuItem
    Friend WithEvents mnNactiNew As System.Windows.Forms.MenuItem
	Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
	Friend WithEvents mnNactiKVN As System.Windows.Forms.MenuItem
	Friend WithEvents mnNactiKVS As System.Windows.Forms.MenuItem
    Friend WithEvents mnNactiNV As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents mnNactiKarneval As System.Windows.Forms.MenuItem
    Friend WithEvents mnDuplicita As System.Windows.Forms.MenuItem
    Friend WithEvents txtDupl As System.Windows.Forms.TextBox
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents btZavri As System.Windows.Forms.Button
    Friend WithEvents lblPrace As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents mnZmeny As System.Windows.Forms.MenuItem
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents mnNactiUPC As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents mnUPCjdn As System.Windows.Forms.MenuItem
    Friend WithEvents mnUPCbjdn As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbDeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents txtCelyText As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
#End Region
End Class
