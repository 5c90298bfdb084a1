' Declares the fields of a Windows Forms form for working with an OLE DB data source. The
' data-access fields are a connection, data adapters, numbered select, insert, update and delete
' commands, and a typed dataset instance. The interface fields are tab pages, group boxes, labels,
' combo boxes, radio buttons, link labels, buttons, text boxes and a numeric spinner. Each field
' other than components is Friend WithEvents, so handlers in the class can bind to it with Handles
' clauses and code anywhere in the assembly can reach it. The fields hold only references and
' nothing is created or wired here, so each must be assigned before use or a
' NullReferenceException follows.
Imports System.Data.OleDb
Imports System.IO.StringWriter
Imports System.Net.Mail
Imports System.Drawing.Drawing2D

Partial Public Class [Global]
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' An OleDbDataAdapter runs its SelectCommand during Fill. During Update it runs InsertCommand,
    ''' UpdateCommand or DeleteCommand for each row whose RowState is Added, Modified or Deleted. If
    ''' a row needs a command the adapter has not been given, Update throws
    ''' InvalidOperationException.
    ''' </summary>
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' OLE DB commands bind parameters by position through ? placeholders and ignore parameter
    ''' names. The order of the Parameters collection must therefore match the order of the
    ''' placeholders in CommandText, or values land in the wrong columns.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Fill opens the adapter's connection if it is closed and restores the closed state
    ''' afterwards. It returns the number of rows added or refreshed, so 0 means the select matched
    ''' nothing rather than that the call failed.
    ''' </summary>
    Friend WithEvents DAOmezeni As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents lblDruhLO As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 and SelectedItem Nothing when no entry is chosen, so
    ''' code reading the choice has to test for that case. Setting SelectedIndex from code also
    ''' raises SelectedIndexChanged, which re-enters any handler bound to it.
    ''' </summary>
    Friend WithEvents cbOmezeni As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A LinkLabel raises LinkClicked with LinkLabelLinkClickedEventArgs when its link text is
    ''' clicked. It does not mark the link visited by itself, because LinkVisited stays False until
    ''' code sets it.
    ''' </summary>
    Friend WithEvents UlozOmezeni As System.Windows.Forms.LinkLabel
    Friend WithEvents lblNazevO As System.Windows.Forms.Label
    Friend WithEvents lblPopisO As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a number to Label.Text through ToString uses the current culture. For example,
    ''' 12.5 appears as "12,5" under a culture whose decimal separator is a comma.
    ''' </summary>
    Friend WithEvents lblCenaO As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox is a container, so controls placed in it move with it. Setting its Enabled to
    ''' False disables every child control as well.
    ''' </summary>
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPomer As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal limited to Minimum and Maximum, which default to 0 and 100.
    ''' Assigning a value outside that range from code throws ArgumentOutOfRangeException, so a
    ''' value read from data must be clamped before it is assigned.
    ''' </summary>
    Friend WithEvents nmPomer As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Radio buttons with AutoCheck set that share a parent container uncheck each other.
    ''' CheckedChanged fires for the button turning off as well as the one turning on, so a shared
    ''' handler has to test Checked.
    ''' </summary>
    Friend WithEvents rbRucni As System.Windows.Forms.RadioButton
    Friend WithEvents rbAutomat As System.Windows.Forms.RadioButton
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents UlozRozuctovani As System.Windows.Forms.LinkLabel
    Friend WithEvents lblNazevRoz As System.Windows.Forms.Label
    Friend WithEvents lblPomerRoz As System.Windows.Forms.Label
    Friend WithEvents lblPopisRoz As System.Windows.Forms.Label
    Friend WithEvents cbPomer As System.Windows.Forms.ComboBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPopisSmerovani As System.Windows.Forms.Label
    Friend WithEvents lblSluzbaS As System.Windows.Forms.Label
    Friend WithEvents UlozSmerovani As System.Windows.Forms.LinkLabel
    Friend WithEvents lblTarifS As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents lblCenaSmerovani As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSluzbaI As System.Windows.Forms.Label
    Friend WithEvents lblPopisInfolimit As System.Windows.Forms.Label
    ''' <summary>
    ''' DsGlobal1 is an instance of a typed DataSet whose tables data adapters can fill. After
    ''' Update writes a row successfully, the adapter by default calls AcceptChanges on it, so a
    ''' second Update without new edits sends nothing.
    ''' </summary>
    Friend WithEvents DsGlobal1 As Telefon_Detail.dsGlobal
    ''' <summary>
    ''' An adapter opens a closed connection for Fill or Update and closes it again, but it leaves
    ''' an already open connection open. Commands run directly through ExecuteNonQuery,
    ''' ExecuteReader or ExecuteScalar need the connection opened first and closed afterwards.
    ''' </summary>
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents UlozInfolimit As System.Windows.Forms.LinkLabel
    Friend WithEvents lblCenaInfolimit As System.Windows.Forms.Label
    Friend WithEvents lblTarifInfolimit As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblPopisPratele As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents UlozPratele As System.Windows.Forms.LinkLabel
    Friend WithEvents lblCenaPratele As System.Windows.Forms.Label
    Friend WithEvents lblSluzbaP As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' An OleDbCommand can execute only after both CommandText and Connection are set. Executing it
    ''' without them throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblTarifP As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblPevna As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblMobil As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblZahranici As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblINaDoma As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblCenaPevna As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblCenaMobil As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblCenaZahranici As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblCenaINaDoma As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblPopisPevna As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblPopisMobil As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents lblPopisZahranici As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents lblPopisINaDoma As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents UlozBalicek As System.Windows.Forms.LinkLabel
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents lblPopisM As System.Windows.Forms.Label
    Friend WithEvents lblCenaM As System.Windows.Forms.Label
    ''' <summary>
    ''' Fill(dataSet) with no table name writes into a table named Table unless TableMappings maps
    ''' that source name to another table. Without such a mapping, the rows do not reach a typed
    ''' table of a different name.
    ''' </summary>
    Friend WithEvents DAPristroj As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents lblNazevM As System.Windows.Forms.Label
    Friend WithEvents UlozMemobox As System.Windows.Forms.LinkLabel
    Friend WithEvents DAMemobox As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DAEucet As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' When an adapter's update or delete command reports zero affected rows, Update raises
    ''' DBConcurrencyException for that row. A WHERE clause that no longer matches the stored values
    ''' therefore stops the save.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DAINaDoma As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand12 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' When a ComboBox has its DataSource set, its Items collection cannot be changed directly, and
    ''' adding an item throws ArgumentException. The list must be changed through the bound data
    ''' instead.
    ''' </summary>
    Friend WithEvents cbMemobox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents DAMobil As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label97 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text is an empty string, never Nothing, when the box is blank. Turning it into a
    ''' number needs Decimal.TryParse, which follows the current culture's decimal separator.
    ''' </summary>
    Friend WithEvents txtNazevP As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A fee typed as "1.5" parses to 1.5 under a period-separator culture. Under a comma-separator
    ''' culture the same text fails or reads differently, so parsing should fix the culture used.
    ''' </summary>
    Friend WithEvents txtPoplatek As System.Windows.Forms.TextBox
    Friend WithEvents DAZahranici As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents DAPevna As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents lblCP1 As System.Windows.Forms.Label
    Friend WithEvents lblPoplatek4 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents DAInternet As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents lblPoplatek3 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    ''' <summary>
    ''' With the default ContinueUpdateOnError of False, Update stops at the first row that fails.
    ''' Rows written before it stay written unless the commands share a transaction.
    ''' </summary>
    Friend WithEvents DADPH As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents lblPoplatek2 As System.Windows.Forms.Label
    Friend WithEvents lblPoplatek1 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents DATelefonL As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents lblCP4 As System.Windows.Forms.Label
    Friend WithEvents DATelefonI As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents lblCP3 As System.Windows.Forms.Label
    Friend WithEvents lblCP2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button.Click is raised by a mouse click, by PerformClick from code, and by the Enter key
    ''' when the button is the form's AcceptButton.
    ''' </summary>
    Friend WithEvents btSmaz1 As System.Windows.Forms.Button
    Friend WithEvents lblNazevNajmu As System.Windows.Forms.Label
    Friend WithEvents btSmaz2 As System.Windows.Forms.Button
    Friend WithEvents btSmaz4 As System.Windows.Forms.Button
    Friend WithEvents btSmaz3 As System.Windows.Forms.Button
    Friend WithEvents lblCenaNajmu As System.Windows.Forms.Label
    Friend WithEvents UlozOstatni As System.Windows.Forms.LinkLabel
    Friend WithEvents btZobraz As System.Windows.Forms.Button
    Friend WithEvents btPokracovat As System.Windows.Forms.Button
    Friend WithEvents lblVU As System.Windows.Forms.Label
    ''' <summary>
    ''' A TabPage shows its controls only while it is the selected page of its TabControl. Its
    ''' fields still exist and can be read or set while it is hidden.
    ''' </summary>
    Friend WithEvents Rozucto As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents UlozPristroj As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPrirazNz As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblPrirazNp As System.Windows.Forms.Label
    Friend WithEvents UlozRozucto2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents rbNzSk As System.Windows.Forms.RadioButton
    Friend WithEvents rbNzSl As System.Windows.Forms.RadioButton
    Friend WithEvents UlozEucet As System.Windows.Forms.LinkLabel
    Friend WithEvents rbNpSk As System.Windows.Forms.RadioButton
    Friend WithEvents rbNpSl As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblEucet As System.Windows.Forms.Label
    Friend WithEvents rbKarneval As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Fill adds any missing tables and columns to the dataset, because MissingSchemaAction
    ''' defaults to Add. A select that returns an unexpected column therefore widens the table
    ''' instead of failing.
    ''' </summary>
    Friend WithEvents DATelefonK As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblPausalEucet As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblPopisEucet As System.Windows.Forms.Label
    Friend WithEvents lblVolneMinuty As System.Windows.Forms.Label
    Friend WithEvents lblVM As System.Windows.Forms.Label
    ''' <summary>
    ''' Calling Hide on a TabPage or setting its Visible does not remove its tab header. Only
    ''' removing the page from the TabControl's TabPages collection takes it off the control.
    ''' </summary>
    Friend WithEvents EUcet As System.Windows.Forms.TabPage
    Friend WithEvents UlozDPH As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' TabControl.Selecting fires before the page changes and can cancel the switch through
    ''' e.Cancel. SelectedIndexChanged fires after the change.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Telefon As System.Windows.Forms.TabPage
    Friend WithEvents Internet As System.Windows.Forms.TabPage
    Friend WithEvents lblDruhPristupu As System.Windows.Forms.Label
    Friend WithEvents Balicky As System.Windows.Forms.TabPage
    Friend WithEvents Najem As System.Windows.Forms.TabPage
    Friend WithEvents Omezeni As System.Windows.Forms.TabPage
    ''' <summary>
    ''' With the default DropDown style a user can type text that matches no item. Text then differs
    ''' from SelectedItem and SelectedIndex stays -1.
    ''' </summary>
    Friend WithEvents cbDPH As System.Windows.Forms.ComboBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Memobox As System.Windows.Forms.TabPage
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Infolimit As System.Windows.Forms.TabPage
    Friend WithEvents DPH As System.Windows.Forms.TabPage
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Pratele As System.Windows.Forms.TabPage
    Friend WithEvents Smerovani As System.Windows.Forms.TabPage
    Friend WithEvents Ostatni As System.Windows.Forms.TabPage
    Friend WithEvents lblNazevDPH As System.Windows.Forms.Label
    Friend WithEvents Pomer As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblDPH As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSDRoky As System.Windows.Forms.Label
    Friend WithEvents lblN As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents lblP As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents UlozTelTarif As System.Windows.Forms.LinkLabel
    Friend WithEvents lblDruhLinkyT As System.Windows.Forms.Label
    Friend WithEvents cbPristroj As System.Windows.Forms.ComboBox
    Friend WithEvents cbEucet As System.Windows.Forms.ComboBox
    Friend WithEvents cbTelTarif As System.Windows.Forms.ComboBox
    Friend WithEvents cbPevna As System.Windows.Forms.ComboBox
    Friend WithEvents cbMobil As System.Windows.Forms.ComboBox
    Friend WithEvents cbZahranici As System.Windows.Forms.ComboBox
    Friend WithEvents lblPausalT As System.Windows.Forms.Label
    Friend WithEvents cbINaDoma As System.Windows.Forms.ComboBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents lblNazevT As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSluzbyT As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblSluzbyI As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPausalI As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cbInternet As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblNazevI As System.Windows.Forms.Label
    Friend WithEvents UlozInternet As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' These two radio buttons toggle each other only if they share a parent container. Placing
    ''' them in different containers makes them independent.
    ''' </summary>
    Friend WithEvents rbTelLinkaT As System.Windows.Forms.RadioButton
    Friend WithEvents rbISDNT As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Where a field is declared has no effect on behaviour. This delete command is used only
    ''' through whatever object it is assigned to.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' An IContainer disposes every component added to it when it is itself disposed. Unlike the
    ''' other fields, this one is Private and not WithEvents, so no handler can bind to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
End Class
