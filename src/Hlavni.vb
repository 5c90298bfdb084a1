' Declares the fields of the main form: a main menu with its items, OLE DB connections with data
' adapters and insert, update, select and delete commands, typed datasets, and a file-open dialog.
' Option Strict forbids implicit narrowing conversions and late binding, and Option Explicit
' requires every variable in this file to be declared.
Option Strict On
Option Explicit On 
Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets event handlers attach to these members through Handles clauses, and moves
    ''' that binding to a new object if the field is reassigned.
    ''' </summary>
    Friend WithEvents Oprogramu As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnGlobal As System.Windows.Forms.MenuItem
    Friend WithEvents mnKonec As System.Windows.Forms.MenuItem
    Friend WithEvents mnTarify As System.Windows.Forms.MenuItem
    Friend WithEvents KonecP As System.Windows.Forms.MenuItem
    Friend WithEvents mnNapoveda As System.Windows.Forms.MenuItem
    Friend WithEvents DsTelSeznam1 As Telefon_Detail.DsTelSeznam
    Friend WithEvents mnRegistrace As System.Windows.Forms.MenuItem
    Friend WithEvents mnZadost As System.Windows.Forms.MenuItem
    Friend WithEvents MnVlozeni As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents mnDetail As System.Windows.Forms.MenuItem
    Friend WithEvents mnDatabaze As System.Windows.Forms.MenuItem
    Friend WithEvents mnSeznam As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents mnPridej As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' An OleDbDataAdapter can fill a DataSet and write the DataSet's changes back through its
    ''' select, insert, update and delete commands.
    ''' </summary>
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DAUlozeno1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DAUlozeno2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DAUlozeno3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DAUlozeno4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection2 As System.Data.OleDb.OleDbConnection
    Friend WithEvents DsNastaveno1 As Telefon_Detail.DSNastaveno
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DAPocetSlov As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbConnection3 As System.Data.OleDb.OleDbConnection
    Friend WithEvents DsPocetSlov1 As Telefon_Detail.DsPocetSlov
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection4 As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Container for the form's non-visual components; disposing an IContainer disposes every
    ''' component added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
End Class
