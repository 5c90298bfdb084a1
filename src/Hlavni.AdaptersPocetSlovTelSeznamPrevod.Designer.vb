Partial Public Class Hlavni
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky3", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky31", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky4", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky41", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNenalezene", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNenalezene", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNezpoplatnene", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNezpoplatnene", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPomer", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "nPomer", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPomer1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "nPomer", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisADSL", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisADSL", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisADSL1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisADSL", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPomer", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPomer", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPomer1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPomer", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky11", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky2", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky21", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky3", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky31", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky4", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky41", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nText150", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nText150", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nText1501", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nText150", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nText50", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nText50", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nText501", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nText50", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextPomer", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextPomer", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextPomer1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextPomer", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nUrceniPomer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nUrceniPomer", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nUrceniPomer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nUrceniPomer", System.Data.DataRowVersion.Original, Nothing))
		'
		'DsNastaveno1
		'
		Me.DsNastaveno1.DataSetName = "DSNastaveno"
		Me.DsNastaveno1.Locale = New System.Globalization.CultureInfo("cs-CZ")
		Me.DsNastaveno1.Namespace = "http://www.tempuri.org/DSNastaveno.xsd"
		'
		'DAPocetSlov
		'
		Me.DAPocetSlov.DeleteCommand = Me.OleDbDeleteCommand6
		Me.DAPocetSlov.InsertCommand = Me.OleDbInsertCommand6
		Me.DAPocetSlov.SelectCommand = Me.OleDbSelectCommand6
		Me.DAPocetSlov.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TPocetSlov", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("PocetSlovNaRadku", "PocetSlovNaRadku"), New System.Data.Common.DataColumnMapping("TelCisloNaRadku", "TelCisloNaRadku")})})
		Me.DAPocetSlov.UpdateCommand = Me.OleDbUpdateCommand6
		'
		'OleDbDeleteCommand6
		'
		Me.OleDbDeleteCommand6.CommandText = "DELETE FROM TPocetSlov WHERE (ID = ?) AND (PocetSlovNaRadku = ? OR ? IS NULL AND " & _
		"PocetSlovNaRadku IS NULL) AND (TelCisloNaRadku = ? OR ? IS NULL AND TelCisloNaRa" & _
		"dku IS NULL)"
		Me.OleDbDeleteCommand6.Connection = Me.OleDbConnection3
		Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PocetSlovNaRadku", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PocetSlovNaRadku", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PocetSlovNaRadku1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PocetSlovNaRadku", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TelCisloNaRadku", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "TelCisloNaRadku", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TelCisloNaRadku1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "TelCisloNaRadku", System.Data.DataRowVersion.Original, Nothing))
		'
		'OleDbConnection3
		'
		Me.OleDbConnection3.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password=""""" & _
		";User ID=Admin;Data Source=NewTelTarif.mdb;Mode=Share Deny None;Extended Proper" & _
		"ties="""";Jet OLEDB:System database="""";Jet OLEDB:Registry Path="""";Jet OLEDB:Databa" & _
		"se Password="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1;Jet OLEDB" & _
		":Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Jet OLEDB:New Data" & _
		"base Password="""";Jet OLEDB:Create System Database=False;Jet OLEDB:Encrypt Databas" & _
		"e=False;Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:Compact Without Re" & _
		"plica Repair=False;Jet OLEDB:SFP=False"
		'
		'OleDbInsertCommand6
		'
		Me.OleDbInsertCommand6.CommandText = "INSERT INTO TPocetSlov(PocetSlovNaRadku, TelCisloNaRadku) VALUES (?, ?)"
		Me.OleDbInsertCommand6.Connection = Me.OleDbConnection3
		Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("PocetSlovNaRadku", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PocetSlovNaRadku", System.Data.DataRowVersion.Current, Nothing))
		Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("TelCisloNaRadku", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "TelCisloNaRadku", System.Data.DataRowVersion.Current, Nothing))
		'
		'OleDbSelectCommand6
		'
		Me.OleDbSelectCommand6.CommandText = "SELECT ID, PocetSlovNaRadku, TelCisloNaRadku FROM TPocetSlov"
		Me.OleDbSelectCommand6.Connection = Me.OleDbConnection3
		'
		'OleDbUpdateCommand6
		'
		Me.OleDbUpdateCommand6.CommandText = "UPDATE TPocetSlov SET PocetSlovNaRadku = ?, TelCisloNaRadku = ? WHERE (ID = ?) AN" & _
		"D (PocetSlovNaRadku = ? OR ? IS NULL AND PocetSlovNaRadku IS NULL) AND (TelCisloN" & _
		"aRadku = ? OR ? IS NULL AND TelCisloNaRadku IS NULL)"
		Me.OleDbUpdateCommand6.Connection = Me.OleDbConnection3
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("PocetSlovNaRadku", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PocetSlovNaRadku", System.Data.DataRowVersion.Current, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("TelCisloNaRadku", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "TelCisloNaRadku", System.Data.DataRowVersion.Current, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PocetSlovNaRadku", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PocetSlovNaRadku", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PocetSlovNaRadku1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PocetSlovNaRadku", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TelCisloNaRadku", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "TelCisloNaRadku", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TelCisloNaRadku1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "TelCisloNaRadku", System.Data.DataRowVersion.Original, Nothing))
		'
		'DsPocetSlov1
		'
		Me.DsPocetSlov1.DataSetName = "DsPocetSlov"
		Me.DsPocetSlov1.Locale = New System.Globalization.CultureInfo("cs-CZ")
		Me.DsPocetSlov1.Namespace = "http://www.tempuri.org/DsPocetSlov.xsd"
		'
		'txtCelyText
		'
		Me.txtCelyText.Location = New System.Drawing.Point(8, 328)
		Me.txtCelyText.Name = "txtCelyText"
		Me.txtCelyText.TabIndex = 2
		Me.txtCelyText.Text = ""
		Me.txtCelyText.Visible = False
		'
		'DATelSeznam
		'
		Me.DATelSeznam.DeleteCommand = Me.OleDbDeleteCommand7
		Me.DATelSeznam.InsertCommand = Me.OleDbInsertCommand7
		Me.DATelSeznam.SelectCommand = Me.OleDbSelectCommand7
		Me.DATelSeznam.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TelData", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Nazev", "Nazev"), New System.Data.Common.DataColumnMapping("Adresa", "Adresa"), New System.Data.Common.DataColumnMapping("Mesto", "Mesto"), New System.Data.Common.DataColumnMapping("PSC", "PSC"), New System.Data.Common.DataColumnMapping("ICO", "ICO"), New System.Data.Common.DataColumnMapping("DIC", "DIC"), New System.Data.Common.DataColumnMapping("Telefon1", "Telefon1"), New System.Data.Common.DataColumnMapping("Telefon2", "Telefon2"), New System.Data.Common.DataColumnMapping("Telefon3", "Telefon3"), New System.Data.Common.DataColumnMapping("Telefon4", "Telefon4"), New System.Data.Common.DataColumnMapping("Telefon5", "Telefon5"), New System.Data.Common.DataColumnMapping("Telefon6", "Telefon6"), New System.Data.Common.DataColumnMapping("Email", "Email"), New System.Data.Common.DataColumnMapping("WWW", "WWW"), New System.Data.Common.DataColumnMapping("Poznamky", "Poznamky"), New System.Data.Common.DataColumnMapping("Text30", "Text30"), New System.Data.Common.DataColumnMapping("Text50", "Text50"), New System.Data.Common.DataColumnMapping("Text150", "Text150"), New System.Data.Common.DataColumnMapping("KodSS", "KodSS")})})
		Me.DATelSeznam.UpdateCommand = Me.OleDbUpdateCommand7
		'
		'OleDbDeleteCommand7
		'
		Me.OleDbDeleteCommand7.CommandText = "DELETE FROM TelData WHERE (ID = ?) AND (Adresa = ? OR ? IS NULL AND Adresa IS NUL" & _
		"L) AND (DIC = ? OR ? IS NULL AND DIC IS NULL) AND (Email = ? OR ? IS NULL AND Ema" & _
		"il IS NULL) AND (ICO = ? OR ? IS NULL AND ICO IS NULL) AND (KodSS = ?) AND (Mesto" & _
		" = ? OR ? IS NULL AND Mesto IS NULL) AND (Nazev = ? OR ? IS NULL AND Nazev IS NUL" & _
		"L) AND (PSC = ? OR ? IS NULL AND PSC IS NULL) AND (Poznamky = ? OR ? IS NULL AND " & _
		"Poznamky IS NULL) AND (Telefon1 = ? OR ? IS NULL AND Telefon1 IS NULL) AND (Telef" & _
		"on2 = ? OR ? IS NULL AND Telefon2 IS NULL) AND (Telefon3 = ? OR ? IS NULL AND Tel" & _
		"efon3 IS NULL) AND (Telefon4 = ? OR ? IS NULL AND Telefon4 IS NULL) AND (Telefon5" & _
		" = ? OR ? IS NULL AND Telefon5 IS NULL) AND (Telefon6 = ? OR ? IS NULL AND Telefo" & _
		"n6 IS NULL) AND (Text150 = ? OR ? IS NULL AND Text150 IS NULL) AND (Text30 = ? OR" & _
		" ? IS NULL AND Text30 IS NULL) AND (Text50 = ? OR ? IS NULL AND Text50 IS NULL) A" & _
		"ND (WWW = ? OR ? IS NULL AND WWW IS NULL)"
		Me.OleDbDeleteCommand7.Connection = Me.OleDbConnection5
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Adresa", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Adresa", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Adresa1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Adresa", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DIC", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DIC", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DIC1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DIC", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Email", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Email", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Email1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Email", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ICO", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ICO", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ICO1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ICO", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_KodSS", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KodSS", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mesto", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mesto", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mesto1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mesto", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Nazev", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Nazev", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Nazev1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Nazev", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PSC", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSC", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PSC1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSC", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Poznamky", System.Data.OleDb.OleDbType.VarWChar, 250, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Poznamky", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Poznamky1", System.Data.OleDb.OleDbType.VarWChar, 250, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Poznamky", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon11", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon2", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon21", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon3", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon31", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon4", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon41", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon5", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon5", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon51", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon5", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon6", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon6", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon61", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon6", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text150", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text150", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text1501", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text150", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text30", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text30", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text301", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text30", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text50", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text50", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text501", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text50", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WWW", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WWW", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WWW1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WWW", System.Data.DataRowVersion.Original, Nothing))
		'
		'OleDbConnection5
		'
		Me.OleDbConnection5.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password=""""" & _
		";User ID=Admin;Data Source=TelTabNew.mdb;Mode=Share Deny None;Extended Propertie" & _
		"s="""";Jet OLEDB:System database="""";Jet OLEDB:Registry Path="""";Jet OLEDB:Databas" & _
		"e Password="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1;Jet OLEDB:" & _
		"Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Jet OLEDB:New Data" & _
		"base Password="""";Jet OLEDB:Create System Database=False;Jet OLEDB:Encrypt Databas" & _
		"e=False;Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:Compact Without Re" & _
		"plica Repair=False;Jet OLEDB:SFP=False"
		'
		'OleDbInsertCommand7
		'
		Me.OleDbInsertCommand7.CommandText = "INSERT INTO TelData(Adresa, DIC, Email, ICO, KodSS, Mesto, Nazev, Poznamky, PSC, " & _
		"Telefon1, Telefon2, Telefon3, Telefon4, Telefon5, Telefon6, Text150, Text30, Tex" & _
		"t50, WWW) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
		Me.OleDbInsertCommand7.Connection = Me.OleDbConnection5
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Adresa", System.Data.OleDb.OleDbType.VarWChar, 50, "Adresa"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("DIC", System.Data.OleDb.OleDbType.VarWChar, 30, "DIC"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Email", System.Data.OleDb.OleDbType.VarWChar, 50, "Email"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ICO", System.Data.OleDb.OleDbType.VarWChar, 30, "ICO"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("KodSS", System.Data.OleDb.OleDbType.[Boolean], 2, "KodSS"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mesto", System.Data.OleDb.OleDbType.VarWChar, 50, "Mesto"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Nazev", System.Data.OleDb.OleDbType.VarWChar, 50, "Nazev"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Poznamky", System.Data.OleDb.OleDbType.VarWChar, 250, "Poznamky"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("PSC", System.Data.OleDb.OleDbType.VarWChar, 50, "PSC"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon1", System.Data.OleDb.OleDbType.VarWChar, 20, "Telefon1"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon2", System.Data.OleDb.OleDbType.VarWChar, 20, "Telefon2"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon3", System.Data.OleDb.OleDbType.VarWChar, 20, "Telefon3"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon4", System.Data.OleDb.OleDbType.VarWChar, 20, "Telefon4"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon5", System.Data.OleDb.OleDbType.VarWChar, 20, "Telefon5"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon6", System.Data.OleDb.OleDbType.VarWChar, 20, "Telefon6"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Text150", System.Data.OleDb.OleDbType.VarWChar, 150, "Text150"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Text30", System.Data.OleDb.OleDbType.VarWChar, 30, "Text30"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Text50", System.Data.OleDb.OleDbType.VarWChar, 50, "Text50"))
		Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("WWW", System.Data.OleDb.OleDbType.VarWChar, 50, "WWW"))
		'
		'OleDbSelectCommand7
		'
		Me.OleDbSelectCommand7.CommandText = "SELECT Adresa, DIC, Email, ICO, ID, KodSS, Mesto, Nazev, Poznamky, PSC, Telefon1," & _
		" Telefon2, Telefon3, Telefon4, Telefon5, Telefon6, Text150, Text30, Text50, WWW " & _
		"FROM TelData"
		Me.OleDbSelectCommand7.Connection = Me.OleDbConnection5
		'
		'OleDbUpdateCommand7
		'
		Me.OleDbUpdateCommand7.CommandText = "UPDATE TelData SET Adresa = ?, DIC = ?, Email = ?, ICO = ?, KodSS = ?, Mesto = ?," & _
		" Nazev = ?, Poznamky = ?, PSC = ?, Telefon1 = ?, Telefon2 = ?, Telefon3 = ?, Tel" & _
		"efon4 = ?, Telefon5 = ?, Telefon6 = ?, Text150 = ?, Text30 = ?, Text50 = ?, WWW " & _
		"= ? WHERE (ID = ?) AND (Adresa = ? OR ? IS NULL AND Adresa IS NULL) AND (DIC = ? " & _
		"OR ? IS NULL AND DIC IS NULL) AND (Email = ? OR ? IS NULL AND Email IS NULL) AND" & _
		" (ICO = ? OR ? IS NULL AND ICO IS NULL) AND (KodSS = ?) AND (Mesto = ? OR ? IS NU" & _
		"LL AND Mesto IS NULL) AND (Nazev = ? OR ? IS NULL AND Nazev IS NULL) AND (PSC = ?" & _
		" OR ? IS NULL AND PSC IS NULL) AND (Poznamky = ? OR ? IS NULL AND Poznamky IS NUL" & _
		"L) AND (Telefon1 = ? OR ? IS NULL AND Telefon1 IS NULL) AND (Telefon2 = ? OR ? IS" & _
		" NULL AND Telefon2 IS NULL) AND (Telefon3 = ? OR ? IS NULL AND Telefon3 IS NULL) " & _
		"AND (Telefon4 = ? OR ? IS NULL AND Telefon4 IS NULL) AND (Telefon5 = ? OR ? IS NU" & _
		"LL AND Telefon5 IS NULL) AND (Telefon6 = ? OR ? IS NULL AND Telefon6 IS NULL) AND" & _
		" (Text150 = ? OR ? IS NULL AND Text150 IS NULL) AND (Text30 = ? OR ? IS NULL AND " & _
		"Text30 IS NULL) AND (Text50 = ? OR ? IS NULL AND Text50 IS NULL) AND (WWW = ? OR " & _
		"? IS NULL AND WWW IS NULL)"
		Me.OleDbUpdateCommand7.Connection = Me.OleDbConnection5
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Adresa", System.Data.OleDb.OleDbType.VarWChar, 50, "Adresa"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("DIC", System.Data.OleDb.OleDbType.VarWChar, 30, "DIC"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Email", System.Data.OleDb.OleDbType.VarWChar, 50, "Email"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ICO", System.Data.OleDb.OleDbType.VarWChar, 30, "ICO"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("KodSS", System.Data.OleDb.OleDbType.[Boolean], 2, "KodSS"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mesto", System.Data.OleDb.OleDbType.VarWChar, 50, "Mesto"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Nazev", System.Data.OleDb.OleDbType.VarWChar, 50, "Nazev"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Poznamky", System.Data.OleDb.OleDbType.VarWChar, 250, "Poznamky"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("PSC", System.Data.OleDb.OleDbType.VarWChar, 50, "PSC"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon1", System.Data.OleDb.OleDbType.VarWChar, 20, "Telefon1"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon2", System.Data.OleDb.OleDbType.VarWChar, 20, "Telefon2"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon3", System.Data.OleDb.OleDbType.VarWChar, 20, "Telefon3"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon4", System.Data.OleDb.OleDbType.VarWChar, 20, "Telefon4"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon5", System.Data.OleDb.OleDbType.VarWChar, 20, "Telefon5"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon6", System.Data.OleDb.OleDbType.VarWChar, 20, "Telefon6"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Text150", System.Data.OleDb.OleDbType.VarWChar, 150, "Text150"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Text30", System.Data.OleDb.OleDbType.VarWChar, 30, "Text30"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Text50", System.Data.OleDb.OleDbType.VarWChar, 50, "Text50"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("WWW", System.Data.OleDb.OleDbType.VarWChar, 50, "WWW"))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Adresa", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Adresa", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Adresa1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Adresa", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DIC", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DIC", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DIC1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DIC", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Email", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Email", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Email1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Email", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ICO", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ICO", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ICO1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ICO", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_KodSS", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KodSS", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mesto", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mesto", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mesto1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mesto", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Nazev", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Nazev", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Nazev1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Nazev", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PSC", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSC", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PSC1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSC", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Poznamky", System.Data.OleDb.OleDbType.VarWChar, 250, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Poznamky", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Poznamky1", System.Data.OleDb.OleDbType.VarWChar, 250, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Poznamky", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon11", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon2", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon21", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon3", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon31", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon4", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon41", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon5", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon5", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon51", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon5", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon6", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon6", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon61", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon6", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text150", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text150", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text1501", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text150", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text30", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text30", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text301", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text30", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text50", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text50", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text501", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text50", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WWW", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WWW", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WWW1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WWW", System.Data.DataRowVersion.Original, Nothing))
		'
		'OleDbConnection4
		'
		Me.OleDbConnection4.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password=""""" & _
		";User ID=Admin;Data Source=TelTab.mdb;Mode=Share Deny None;Extended Properties=" & _
		"""""" & _
		";Jet OLEDB:System database="""";Jet OLEDB:Registry Path="""";Jet OLEDB:Database Passw" & _
		"ord="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1;Jet OLEDB:Global" & _
		" Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Jet OLEDB:New Database P" & _
		"assword="""";Jet OLEDB:Create System Database=False;Jet OLEDB:Encrypt Database=Fal" & _
		"se;Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:Compact Without Replica" & _
		" Repair=False;Jet OLEDB:SFP=False"
		'
		'DsTelSeznam1
		'
		Me.DsTelSeznam1.DataSetName = "DsTelSeznam"
		Me.DsTelSeznam1.Locale = New System.Globalization.CultureInfo("cs-CZ")
		Me.DsTelSeznam1.Namespace = "http://www.tempuri.org/DsTelSeznam.xsd"
		'
		'DAPrevod
		'
		Me.DAPrevod.DeleteCommand = Me.OleDbDeleteCommand8
		Me.DAPrevod.InsertCommand = Me.OleDbInsertCommand8
		Me.DAPrevod.SelectCommand = Me.OleDbSelectCommand8
		Me.DAPrevod.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TelData", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("TelDataID", "TelDataID"), New System.Data.Common.DataColumnMapping("NázevFirmy", "NázevFirmy"), New System.Data.Common.DataColumnMapping("Adresa", "Adresa"), New System.Data.Common.DataColumnMapping("Město", "Město"), New System.Data.Common.DataColumnMapping("PSČ", "PSČ"), New System.Data.Common.DataColumnMapping("Email", "Email"), New System.Data.Common.DataColumnMapping("Telefon1", "Telefon1"), New System.Data.Common.DataColumnMapping("Telefon2", "Telefon2"), New System.Data.Common.DataColumnMapping("Telefon3", "Telefon3"), New System.Data.Common.DataColumnMapping("KódSS", "KódSS"), New System.Data.Common.DataColumnMapping("DIČ", "DIČ"), New System.Data.Common.DataColumnMapping("Poznámky", "Poznámky"), New System.Data.Common.DataColumnMapping("IČO", "IČO")})})
		Me.DAPrevod.UpdateCommand = Me.OleDbUpdateCommand8
		'
		'OleDbDeleteCommand8
		'
		Me.OleDbDeleteCommand8.CommandText = "DELETE FROM TelData WHERE (TelDataID = ?) AND (Adresa = ? OR ? IS NULL AND Adresa" & _
		" IS NULL) AND (DIČ = ? OR ? IS NULL AND DIČ IS NULL) AND (Email = ? OR ? IS NULL " & _
		"AND Email IS NULL) AND (IČO = ? OR ? IS NULL AND IČO IS NULL) AND (KódSS = ? OR ?" & _
		" IS NULL AND KódSS IS NULL) AND (Město = ? OR ? IS NULL AND Město IS NULL) AND (N" & _
		"ázevFirmy = ? OR ? IS NULL AND NázevFirmy IS NULL) AND (PSČ = ? OR ? IS NULL AND " & _
		"PSČ IS NULL) AND (Poznámky = ? OR ? IS NULL AND Poznámky IS NULL) AND (Telefon1 =" & _
		" ? OR ? IS NULL AND Telefon1 IS NULL) AND (Telefon2 = ? OR ? IS NULL AND Telefon2" & _
		" IS NULL) AND (Telefon3 = ? OR ? IS NULL AND Telefon3 IS NULL)"
		Me.OleDbDeleteCommand8.Connection = Me.OleDbConnection4
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TelDataID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "TelDataID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Adresa", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Adresa", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Adresa1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Adresa", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DIČ", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DIČ", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DIČ1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DIČ", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Email", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Email", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Email1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Email", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IČO", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IČO", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IČO1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IČO", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_KódSS", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KódSS", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_KódSS1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KódSS", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Město", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Město", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Město1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Město", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NázevFirmy", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NázevFirmy", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NázevFirmy1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NázevFirmy", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PSČ", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSČ", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PSČ1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSČ", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Poznámky", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Poznámky", System.Data.DataRowVersion.Original, Nothing))
	End Sub

#End Region

End Class
