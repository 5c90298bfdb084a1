Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaInfolimit", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaInfolimit1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaMemobox", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaMemobox", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaMemobox1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaMemobox", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaOmezeni", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaOmezeni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaOmezeni1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaOmezeni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPratele", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPratele1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaSmerovani", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaSmerovani1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloInfolimit", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloInfolimit1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloMemobox", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloMemobox", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloMemobox1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloMemobox", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloOmezeni", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloOmezeni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloOmezeni1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloOmezeni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloPratele", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloPratele1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloSmerovani", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloSmerovani1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nDruhPratele", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nDruhPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nDruhPratele1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nDruhPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevInfolimit", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevInfolimit1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevMemobox", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevMemobox", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevMemobox1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevMemobox", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevOmezeni", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevOmezeni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevOmezeni1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevOmezeni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPratele", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPratele1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevSmerovana", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevSmerovana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevSmerovana1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevSmerovana", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisInfolimit", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisInfolimit1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisMemobox", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisMemobox", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisMemobox1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisMemobox", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisOmezeni", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisOmezeni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisOmezeni1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisOmezeni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPratele", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPratele1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisSmerovani", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisSmerovani1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextInfolimit", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextInfolimit1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextMemobox", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextMemobox", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextMemobox1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextMemobox", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextOMezeni", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextOMezeni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextOMezeni1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextOMezeni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextPratele", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextPratele1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextSmerovani", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextSmerovani1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextSmerovani", System.Data.DataRowVersion.Original, Nothing))
        '
        'DAUlozeno4
        '
        Me.DAUlozeno4.DeleteCommand = Me.OleDbDeleteCommand5
        Me.DAUlozeno4.InsertCommand = Me.OleDbInsertCommand5
        Me.DAUlozeno4.SelectCommand = Me.OleDbSelectCommand5
        Me.DAUlozeno4.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TUlozeni4", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("nNazevPomer", "nNazevPomer"), New System.Data.Common.DataColumnMapping("nPomer", "nPomer"), New System.Data.Common.DataColumnMapping("nTextPomer", "nTextPomer"), New System.Data.Common.DataColumnMapping("nCisloPomer", "nCisloPomer"), New System.Data.Common.DataColumnMapping("nNazevPoplatky1", "nNazevPoplatky1"), New System.Data.Common.DataColumnMapping("nCenaPoplatky1", "nCenaPoplatky1"), New System.Data.Common.DataColumnMapping("nPopisPoplatky1", "nPopisPoplatky1"), New System.Data.Common.DataColumnMapping("nNazevPoplatky2", "nNazevPoplatky2"), New System.Data.Common.DataColumnMapping("nCenaPoplatky2", "nCenaPoplatky2"), New System.Data.Common.DataColumnMapping("nPopisPoplatky2", "nPopisPoplatky2"), New System.Data.Common.DataColumnMapping("nNazevPoplatky3", "nNazevPoplatky3"), New System.Data.Common.DataColumnMapping("nCenaPoplatky3", "nCenaPoplatky3"), New System.Data.Common.DataColumnMapping("nPopisPoplatky3", "nPopisPoplatky3"), New System.Data.Common.DataColumnMapping("nNazevPoplatky4", "nNazevPoplatky4"), New System.Data.Common.DataColumnMapping("nCenaPoplatky4", "nCenaPoplatky4"), New System.Data.Common.DataColumnMapping("nPopisPoplatky4", "nPopisPoplatky4"), New System.Data.Common.DataColumnMapping("nNazevADSL", "nNazevADSL"), New System.Data.Common.DataColumnMapping("nCenaADSL", "nCenaADSL"), New System.Data.Common.DataColumnMapping("nPopisADSL", "nPopisADSL"), New System.Data.Common.DataColumnMapping("nText50", "nText50"), New System.Data.Common.DataColumnMapping("nText150", "nText150"), New System.Data.Common.DataColumnMapping("nCisloCele", "nCisloCele"), New System.Data.Common.DataColumnMapping("nCisloDesetinne", "nCisloDesetinne"), New System.Data.Common.DataColumnMapping("nPopisPomer", "nPopisPomer"), New System.Data.Common.DataColumnMapping("nUrceniPomer", "nUrceniPomer"), New System.Data.Common.DataColumnMapping("nARPomer", "nARPomer"), New System.Data.Common.DataColumnMapping("nNenalezene", "nNenalezene"), New System.Data.Common.DataColumnMapping("nNezpoplatnene", "nNezpoplatnene")})})
        Me.DAUlozeno4.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'OleDbDeleteCommand5
        '
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM TUlozeni4 WHERE (ID = ?) AND (nARPomer = ?) AND " & _
        "(nCenaADSL = ? OR ? IS NULL AND nCenaADSL IS NULL) AND " & _
        "(nCenaPoplatky1 = ? OR ? IS NULL AND nCenaPoplatky1 IS NULL) AND " & _
        "(nCenaPoplatky2 = ? OR ? IS NULL AND nCenaPoplatky2 IS NULL) AND " & _
        "(nCenaPoplatky3 = ? OR ? IS NULL AND nCenaPoplatky3 IS NULL) AND " & _
        "(nCenaPoplatky4 = ? OR ? IS NULL AND nCenaPoplatky4 IS NULL) AND " & _
        "(nCisloCele = ? OR ? IS NULL AND nCisloCele IS NULL) AND " & _
        "(nCisloDesetinne = ? OR ? IS NULL AND nCisloDesetinne IS NULL) AND " & _
        "(nCisloPomer = ? OR ? IS NULL AND nCisloPomer IS NULL) AND " & _
        "(nNazevADSL = ? OR ? IS NULL AND nNazevADSL IS NULL) AND " & _
        "(nNazevPomer = ? OR ? IS NULL AND nNazevPomer IS NULL) AND " & _
        "(nNazevPoplatky1 = ? OR ? IS NULL AND nNazevPoplatky1 IS NULL) AND " & _
        "(nNazevPoplatky2 = ? OR ? IS NULL AND nNazevPoplatky2 IS NULL) AND " & _
        "(nNazevPoplatky3 = ? OR ? IS NULL AND nNazevPoplatky3 IS NULL) AND " & _
        "(nNazevPoplatky4 = ? OR ? IS NULL AND nNazevPoplatky4 IS NULL) AND " & _
        "(nNenalezene = ?) AND (nNezpoplatnene = ?) AND " & _
        "(nPomer = ? OR ? IS NULL AND nPomer IS NULL) AND " & _
        "(nPopisADSL = ? OR ? IS NULL AND nPopisADSL IS NULL) AND " & _
        "(nPopisPomer = ? OR ? IS NULL AND nPopisPomer IS NULL) AND " & _
        "(nPopisPoplatky1 = ? OR ? IS NULL AND nPopisPoplatky1 IS NULL) AND " & _
        "(nPopisPoplatky2 = ? OR ? IS NULL AND nPopisPoplatky2 IS NULL) AND " & _
        "(nPopisPoplatky3 = ? OR ? IS NULL AND nPopisPoplatky3 IS NULL) AND " & _
        "(nPopisPoplatky4 = ? OR ? IS NULL AND nPopisPoplatky4 IS NULL) AND " & _
        "(nText150 = ? OR ? IS NULL AND nText150 IS NULL) AND " & _
        "(nText50 = ? OR ? IS NULL AND nText50 IS NULL) AND " & _
        "(nTextPomer = ? OR ? IS NULL AND nTextPomer IS NULL) AND " & _
        "(nUrceniPomer = ? OR ? IS NULL AND nUrceniPomer IS NULL)"
        Me.OleDbDeleteCommand5.Connection = Me.OleDbConnection2
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nARPomer", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nARPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaADSL", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaADSL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaADSL1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaADSL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky11", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky2", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky21", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky3", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky31", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky4", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky41", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloCele", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "nCisloCele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloCele1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "nCisloCele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloDesetinne", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloDesetinne1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloPomer", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloPomer1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevADSL", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevADSL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevADSL1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevADSL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPomer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPomer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky3", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky31", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky4", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky41", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNenalezene", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNenalezene", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNezpoplatnene", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNezpoplatnene", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPomer", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "nPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPomer1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "nPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisADSL", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisADSL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisADSL1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisADSL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPomer", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPomer1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky11", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky2", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky21", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky3", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky31", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky4", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPoplatky41", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPoplatky4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nText150", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nText150", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nText1501", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nText150", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nText50", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nText50", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nText501", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nText50", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextPomer", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextPomer1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nUrceniPomer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nUrceniPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nUrceniPomer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nUrceniPomer", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand5
        '
        Me.OleDbInsertCommand5.CommandText = "INSERT INTO TUlozeni4(nARPomer, nCenaADSL, nCenaPoplatky1, nCenaPoplatky2, " & _
        "nCenaPoplatky3, nCenaPoplatky4, nCisloCele, nCisloDesetinne, nCisloPomer, nNazevADSL, " & _
        "nNazevPomer, nNazevPoplatky1, nNazevPoplatky2, nNazevPoplatky3, nNazevPoplatky4, " & _
        "nNenalezene, nNezpoplatnene, nPomer, nPopisADSL, nPopisPomer, nPopisPoplatky1, " & _
        "nPopisPoplatky2, nPopisPoplatky3, nPopisPoplatky4, nText150, nText50, nTextPomer, " & _
        "nUrceniPomer) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand5.Connection = Me.OleDbConnection2
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nARPomer", System.Data.OleDb.OleDbType.Boolean, 2, "nARPomer"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaADSL", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaADSL", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaPoplatky1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky1", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaPoplatky2", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky2", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaPoplatky3", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky3", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaPoplatky4", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky4", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloCele", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "nCisloCele", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloDesetinne", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloDesetinne", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloPomer", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloPomer", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevADSL", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevADSL"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevPomer", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevPomer"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevPoplatky1", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevPoplatky1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevPoplatky2", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevPoplatky2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevPoplatky3", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevPoplatky3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevPoplatky4", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevPoplatky4"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNenalezene", System.Data.OleDb.OleDbType.Boolean, 2, "nNenalezene"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNezpoplatnene", System.Data.OleDb.OleDbType.Boolean, 2, "nNezpoplatnene"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPomer", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "nPomer", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisADSL", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisADSL"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisPomer", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisPomer"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisPoplatky1", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisPoplatky1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisPoplatky2", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisPoplatky2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisPoplatky3", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisPoplatky3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisPoplatky4", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisPoplatky4"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nText150", System.Data.OleDb.OleDbType.VarWChar, 50, "nText150"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nText50", System.Data.OleDb.OleDbType.VarWChar, 50, "nText50"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTextPomer", System.Data.OleDb.OleDbType.VarWChar, 150, "nTextPomer"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nUrceniPomer", System.Data.OleDb.OleDbType.VarWChar, 50, "nUrceniPomer"))
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT ID, nARPomer, nCenaADSL, nCenaPoplatky1, nCenaPoplatky2, nCenaPoplatky3, " & _
        "nCenaPoplatky4, nCisloCele, nCisloDesetinne, nCisloPomer, nNazevADSL, nNazevPomer, " & _
        "nNazevPoplatky1, nNazevPoplatky2, nNazevPoplatky3, nNazevPoplatky4, nNenalezene, " & _
        "nNezpoplatnene, nPomer, nPopisADSL, nPopisPomer, nPopisPoplatky1, nPopisPoplatky2, " & _
        "nPopisPoplatky3, nPopisPoplatky4, nText150, nText50, nTextPomer, nUrceniPomer " & _
        "FROM TUlozeni4"
        Me.OleDbSelectCommand5.Connection = Me.OleDbConnection2
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = "UPDATE TUlozeni4 SET nARPomer = ?, nCenaADSL = ?, nCenaPoplatky1 = ?, " & _
        "nCenaPoplatky2 = ?, nCenaPoplatky3 = ?, nCenaPoplatky4 = ?, nCisloCele = ?, " & _
        "nCisloDesetinne = ?, nCisloPomer = ?, nNazevADSL = ?, nNazevPomer = ?, " & _
        "nNazevPoplatky1 = ?, nNazevPoplatky2 = ?, nNazevPoplatky3 = ?, nNazevPoplatky4 = ?, " & _
        "nNenalezene = ?, nNezpoplatnene = ?, nPomer = ?, nPopisADSL = ?, nPopisPomer = ?, " & _
        "nPopisPoplatky1 = ?, nPopisPoplatky2 = ?, nPopisPoplatky3 = ?, nPopisPoplatky4 = ?, " & _
        "nText150 = ?, nText50 = ?, nTextPomer = ?, nUrceniPomer = ? " & _
        "WHERE (ID = ?) AND (nARPomer = ?) AND " & _
        "(nCenaADSL = ? OR ? IS NULL AND nCenaADSL IS NULL) AND " & _
        "(nCenaPoplatky1 = ? OR ? IS NULL AND nCenaPoplatky1 IS NULL) AND " & _
        "(nCenaPoplatky2 = ? OR ? IS NULL AND nCenaPoplatky2 IS NULL) AND " & _
        "(nCenaPoplatky3 = ? OR ? IS NULL AND nCenaPoplatky3 IS NULL) AND " & _
        "(nCenaPoplatky4 = ? OR ? IS NULL AND nCenaPoplatky4 IS NULL) AND " & _
        "(nCisloCele = ? OR ? IS NULL AND nCisloCele IS NULL) AND " & _
        "(nCisloDesetinne = ? OR ? IS NULL AND nCisloDesetinne IS NULL) AND " & _
        "(nCisloPomer = ? OR ? IS NULL AND nCisloPomer IS NULL) AND " & _
        "(nNazevADSL = ? OR ? IS NULL AND nNazevADSL IS NULL) AND " & _
        "(nNazevPomer = ? OR ? IS NULL AND nNazevPomer IS NULL) AND " & _
        "(nNazevPoplatky1 = ? OR ? IS NULL AND nNazevPoplatky1 IS NULL) AND " & _
        "(nNazevPoplatky2 = ? OR ? IS NULL AND nNazevPoplatky2 IS NULL) AND " & _
        "(nNazevPoplatky3 = ? OR ? IS NULL AND nNazevPoplatky3 IS NULL) AND " & _
        "(nNazevPoplatky4 = ? OR ? IS NULL AND nNazevPoplatky4 IS NULL) AND " & _
        "(nNenalezene = ?) AND (nNezpoplatnene = ?) AND " & _
        "(nPomer = ? OR ? IS NULL AND nPomer IS NULL) AND " & _
        "(nPopisADSL = ? OR ? IS NULL AND nPopisADSL IS NULL) AND " & _
        "(nPopisPomer = ? OR ? IS NULL AND nPopisPomer IS NULL) AND " & _
        "(nPopisPoplatky1 = ? OR ? IS NULL AND nPopisPoplatky1 IS NULL) AND " & _
        "(nPopisPoplatky2 = ? OR ? IS NULL AND nPopisPoplatky2 IS NULL) AND " & _
        "(nPopisPoplatky3 = ? OR ? IS NULL AND nPopisPoplatky3 IS NULL) AND " & _
        "(nPopisPoplatky4 = ? OR ? IS NULL AND nPopisPoplatky4 IS NULL) AND " & _
        "(nText150 = ? OR ? IS NULL AND nText150 IS NULL) AND " & _
        "(nText50 = ? OR ? IS NULL AND nText50 IS NULL) AND " & _
        "(nTextPomer = ? OR ? IS NULL AND nTextPomer IS NULL) AND " & _
        "(nUrceniPomer = ? OR ? IS NULL AND nUrceniPomer IS NULL)"
        Me.OleDbUpdateCommand5.Connection = Me.OleDbConnection2
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nARPomer", System.Data.OleDb.OleDbType.Boolean, 2, "nARPomer"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaADSL", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaADSL", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaPoplatky1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky1", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaPoplatky2", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky2", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaPoplatky3", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky3", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaPoplatky4", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky4", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloCele", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "nCisloCele", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloDesetinne", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloDesetinne", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloPomer", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloPomer", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevADSL", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevADSL"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevPomer", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevPomer"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevPoplatky1", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevPoplatky1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevPoplatky2", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevPoplatky2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevPoplatky3", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevPoplatky3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevPoplatky4", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevPoplatky4"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNenalezene", System.Data.OleDb.OleDbType.Boolean, 2, "nNenalezene"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNezpoplatnene", System.Data.OleDb.OleDbType.Boolean, 2, "nNezpoplatnene"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPomer", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "nPomer", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisADSL", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisADSL"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisPomer", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisPomer"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisPoplatky1", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisPoplatky1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisPoplatky2", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisPoplatky2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisPoplatky3", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisPoplatky3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisPoplatky4", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisPoplatky4"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nText150", System.Data.OleDb.OleDbType.VarWChar, 50, "nText150"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nText50", System.Data.OleDb.OleDbType.VarWChar, 50, "nText50"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTextPomer", System.Data.OleDb.OleDbType.VarWChar, 150, "nTextPomer"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("nUrceniPomer", System.Data.OleDb.OleDbType.VarWChar, 50, "nUrceniPomer"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nARPomer", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nARPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaADSL", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaADSL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaADSL1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaADSL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky11", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky2", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky21", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky3", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky31", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky4", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPoplatky41", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPoplatky4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloCele", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "nCisloCele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloCele1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "nCisloCele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloDesetinne", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloDesetinne1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloPomer", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloPomer1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevADSL", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevADSL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevADSL1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevADSL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPomer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPomer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPomer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPoplatky11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPoplatky1", System.Data.DataRowVersion.Original, Nothing))
    End Sub

#End Region

End Class
