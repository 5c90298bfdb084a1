Partial Public Class [Global]
    Inherits System.Windows.Forms.Form

    'Poznámka: Následující postup je vyžadován programem Windows Form Designer
    'Lze jej upravit pomocí programu Windows Form Designer.  
    'Nepokoušejte se jej upravit v editoru zdrojového textu.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaPratele", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaPratele", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaSmerovani", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaSmerovani", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaT", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaT", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CisloCele", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "CisloCele", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CisloDesetinne", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CisloDesetinne", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DruhPratele", System.Data.OleDb.OleDbType.Boolean, 2, "DruhPratele"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DruhSoukrPodnik", System.Data.OleDb.OleDbType.Boolean, 2, "DruhSoukrPodnik"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("LinkaISDN", System.Data.OleDb.OleDbType.Boolean, 2, "LinkaISDN"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("LinkaTelefon", System.Data.OleDb.OleDbType.Boolean, 2, "LinkaTelefon"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("NazevT", System.Data.OleDb.OleDbType.VarWChar, 50, "NazevT"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisInfolimit", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisInfolimit"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisPratele", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisPratele"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisSmerovani", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisSmerovani"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisT", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisT"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("T1T", System.Data.OleDb.OleDbType.VarWChar, 50, "T1T"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Text150", System.Data.OleDb.OleDbType.VarWChar, 150, "Text150"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Text50", System.Data.OleDb.OleDbType.VarWChar, 50, "Text50"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT AktivniInfolimit, AktivniPratele, AktivniSmerovani, C1T, CenaInfolimit, C" & _
        "enaPratele, CenaSmerovani, CenaT, CisloCele, CisloDesetinne, DruhPratele, DruhSo" & _
        "ukrPodnik, ID, LinkaISDN, LinkaTelefon, NazevT, PopisInfolimit, PopisPratele, Po" & _
        "pisSmerovani, PopisT, T1T, Text150, Text50 FROM TTelefonI"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE TTelefonI SET AktivniInfolimit = ?, AktivniPratele = ?, AktivniSmerovani " & _
        "= ?, C1T = ?, CenaInfolimit = ?, CenaPratele = ?, CenaSmerovani = ?, CenaT = ?, " & _
        "CisloCele = ?, CisloDesetinne = ?, DruhPratele = ?, DruhSoukrPodnik = ?, LinkaIS" & _
        "DN = ?, LinkaTelefon = ?, NazevT = ?, PopisInfolimit = ?, PopisPratele = ?, Popi" & _
        "sSmerovani = ?, PopisT = ?, T1T = ?, Text150 = ?, Text50 = ? WHERE (ID = ?) AND " & _
        "(AktivniInfolimit = ?) AND (AktivniPratele = ?) AND (AktivniSmerovani = ?) AND " & _
        "(C1T = ? OR ? IS NULL AND C1T IS NULL) AND (CenaInfolimit = ? OR ? IS NULL AND C" & _
        "enaInfolimit IS NULL) AND (CenaPratele = ? OR ? IS NULL AND CenaPratele IS NULL)" & _
        " AND (CenaSmerovani = ? OR ? IS NULL AND CenaSmerovani IS NULL) AND (CenaT = ? " & _
        "OR ? IS NULL AND CenaT IS NULL) AND (CisloDesetinne = ? OR ? IS NULL AND CisloDe" & _
        "setinne IS NULL) AND (DruhPratele = ?) AND (DruhSoukrPodnik = ?) AND (LinkaISDN " & _
        "= ?) AND (LinkaTelefon = ?) AND (NazevT = ? OR ? IS NULL AND NazevT IS NULL) AND" & _
        " (PopisInfolimit = ? OR ? IS NULL AND PopisInfolimit IS NULL) AND (PopisPratele " & _
        "= ? OR ? IS NULL AND PopisPratele IS NULL) AND (PopisSmerovani = ? OR ? IS NULL A" & _
        "ND PopisSmerovani IS NULL) AND (PopisT = ? OR ? IS NULL AND PopisT IS NULL) AND " & _
        "(T1T = ? OR ? IS NULL AND T1T IS NULL) AND (Text150 = ? OR ? IS NULL AND Text150" & _
        " IS NULL) AND (Text50 = ? OR ? IS NULL AND Text50 IS NULL)"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AktivniInfolimit", System.Data.OleDb.OleDbType.Boolean, 2, "AktivniInfolimit"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AktivniPratele", System.Data.OleDb.OleDbType.Boolean, 2, "AktivniPratele"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AktivniSmerovani", System.Data.OleDb.OleDbType.Boolean, 2, "AktivniSmerovani"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("C1T", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1T", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaInfolimit", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaInfolimit", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaPratele", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaPratele", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaSmerovani", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaSmerovani", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaT", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaT", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CisloCele", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "CisloCele", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CisloDesetinne", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CisloDesetinne", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DruhPratele", System.Data.OleDb.OleDbType.Boolean, 2, "DruhPratele"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DruhSoukrPodnik", System.Data.OleDb.OleDbType.Boolean, 2, "DruhSoukrPodnik"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("LinkaISDN", System.Data.OleDb.OleDbType.Boolean, 2, "LinkaISDN"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("LinkaTelefon", System.Data.OleDb.OleDbType.Boolean, 2, "LinkaTelefon"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("NazevT", System.Data.OleDb.OleDbType.VarWChar, 50, "NazevT"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisInfolimit", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisInfolimit"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisPratele", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisPratele"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisSmerovani", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisSmerovani"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisT", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisT"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("T1T", System.Data.OleDb.OleDbType.VarWChar, 50, "T1T"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Text150", System.Data.OleDb.OleDbType.VarWChar, 150, "Text150"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Text50", System.Data.OleDb.OleDbType.VarWChar, 50, "Text50"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AktivniInfolimit", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AktivniInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AktivniPratele", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AktivniPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AktivniSmerovani", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AktivniSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_C1T", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_C1T1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaInfolimit", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaInfolimit1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaPratele", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaPratele1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaSmerovani", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaSmerovani1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaT", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaT1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CisloDesetinne", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CisloDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CisloDesetinne1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CisloDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DruhPratele", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DruhPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DruhSoukrPodnik", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DruhSoukrPodnik", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LinkaISDN", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LinkaISDN", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LinkaTelefon", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LinkaTelefon", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NazevT", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NazevT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NazevT1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NazevT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisInfolimit", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisInfolimit1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisPratele", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisPratele1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisSmerovani", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisSmerovani1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisT", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisT1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T1T", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T1T1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text150", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text150", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text1501", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text150", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text50", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text50", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text501", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text50", System.Data.DataRowVersion.Original, Nothing))
        '
        'DATelefonL
        '
        Me.DATelefonL.DeleteCommand = Me.OleDbDeleteCommand1
        Me.DATelefonL.InsertCommand = Me.OleDbInsertCommand1
        Me.DATelefonL.SelectCommand = Me.OleDbSelectCommand1
        Me.DATelefonL.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TTelefonL", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("NazevT", "NazevT"), New System.Data.Common.DataColumnMapping("CenaT", "CenaT"), New System.Data.Common.DataColumnMapping("PopisT", "PopisT"), New System.Data.Common.DataColumnMapping("T1T", "T1T"), New System.Data.Common.DataColumnMapping("C1T", "C1T"), New System.Data.Common.DataColumnMapping("LinkaTelefon", "LinkaTelefon"), New System.Data.Common.DataColumnMapping("LinkaISDN", "LinkaISDN"), New System.Data.Common.DataColumnMapping("DruhPratele", "DruhPratele"), New System.Data.Common.DataColumnMapping("PopisPratele", "PopisPratele"), New System.Data.Common.DataColumnMapping("CenaPratele", "CenaPratele"), New System.Data.Common.DataColumnMapping("AktivniPratele", "AktivniPratele"), New System.Data.Common.DataColumnMapping("PopisInfolimit", "PopisInfolimit"), New System.Data.Common.DataColumnMapping("CenaInfolimit", "CenaInfolimit"), New System.Data.Common.DataColumnMapping("AktivniInfolimit", "AktivniInfolimit"), New System.Data.Common.DataColumnMapping("PopisSmerovani", "PopisSmerovani"), New System.Data.Common.DataColumnMapping("CenaSmerovani", "CenaSmerovani"), New System.Data.Common.DataColumnMapping("AktivniSmerovani", "AktivniSmerovani"), New System.Data.Common.DataColumnMapping("Text150", "Text150"), New System.Data.Common.DataColumnMapping("Text50", "Text50"), New System.Data.Common.DataColumnMapping("CisloCele", "CisloCele"), New System.Data.Common.DataColumnMapping("CisloDesetinne", "CisloDesetinne"), New System.Data.Common.DataColumnMapping("DruhSoukPodnik", "DruhSoukPodnik")})})
        Me.DATelefonL.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM TTelefonL WHERE (ID = ?) AND (AktivniInfolimit = ?) AND (AktivniPrate" & _
        "le = ?) AND (AktivniSmerovani = ?) AND (C1T = ? OR ? IS NULL AND C1T IS NULL) AN" & _
        "D (CenaInfolimit = ? OR ? IS NULL AND CenaInfolimit IS NULL) AND (CenaPratele = " & _
        "? OR ? IS NULL AND CenaPratele IS NULL) AND (CenaSmerovani = ? OR ? IS NULL AND " & _
        "CenaSmerovani IS NULL) AND (CenaT = ? OR ? IS NULL AND CenaT IS NULL) AND (Cislo" & _
        "Desetinne = ? OR ? IS NULL AND CisloDesetinne IS NULL) AND (DruhPratele = ?) AND" & _
        " (DruhSoukPodnik = ?) AND (LinkaISDN = ?) AND (LinkaTelefon = ?) AND (NazevT = ?" & _
        " OR ? IS NULL AND NazevT IS NULL) AND (PopisInfolimit = ? OR ? IS NULL AND PopisI" & _
        "nfolimit IS NULL) AND (PopisPratele = ? OR ? IS NULL AND PopisPratele IS NULL) A" & _
        "ND (PopisSmerovani = ? OR ? IS NULL AND PopisSmerovani IS NULL) AND (PopisT = ? " & _
        "OR ? IS NULL AND PopisT IS NULL) AND (T1T = ? OR ? IS NULL AND T1T IS NULL) AND " & _
        "(Text150 = ? OR ? IS NULL AND Text150 IS NULL) AND (Text50 = ? OR ? IS NULL AND " & _
        "Text50 IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AktivniInfolimit", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AktivniInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AktivniPratele", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AktivniPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AktivniSmerovani", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AktivniSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_C1T", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_C1T1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaInfolimit", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaInfolimit1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaPratele", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaPratele1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaSmerovani", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaSmerovani1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaT", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaT1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CisloDesetinne", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CisloDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CisloDesetinne1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CisloDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DruhPratele", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DruhPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DruhSoukPodnik", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DruhSoukPodnik", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LinkaISDN", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LinkaISDN", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LinkaTelefon", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LinkaTelefon", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NazevT", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NazevT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NazevT1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NazevT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisInfolimit", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisInfolimit1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisPratele", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisPratele1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisSmerovani", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisSmerovani1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisT", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisT1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T1T", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T1T1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text150", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text150", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text1501", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text150", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text50", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text50", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text501", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text50", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO TTelefonL(AktivniInfolimit, AktivniPratele, AktivniSmerovani, C1T, Ce" & _
        "naInfolimit, CenaPratele, CenaSmerovani, CenaT, CisloCele, CisloDesetinne, DruhP" & _
        "ratele, DruhSoukPodnik, LinkaISDN, LinkaTelefon, NazevT, PopisInfolimit, PopisPr" & _
        "atele, PopisSmerovani, PopisT, T1T, Text150, Text50) VALUES (?, ?, ?, ?, ?, ?, ?" & _
        ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AktivniInfolimit", System.Data.OleDb.OleDbType.Boolean, 2, "AktivniInfolimit"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AktivniPratele", System.Data.OleDb.OleDbType.Boolean, 2, "AktivniPratele"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AktivniSmerovani", System.Data.OleDb.OleDbType.Boolean, 2, "AktivniSmerovani"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("C1T", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1T", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaInfolimit", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaInfolimit", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaPratele", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaPratele", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaSmerovani", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaSmerovani", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaT", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaT", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CisloCele", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "CisloCele", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CisloDesetinne", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CisloDesetinne", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DruhPratele", System.Data.OleDb.OleDbType.Boolean, 2, "DruhPratele"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DruhSoukPodnik", System.Data.OleDb.OleDbType.Boolean, 2, "DruhSoukPodnik"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LinkaISDN", System.Data.OleDb.OleDbType.Boolean, 2, "LinkaISDN"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LinkaTelefon", System.Data.OleDb.OleDbType.Boolean, 2, "LinkaTelefon"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("NazevT", System.Data.OleDb.OleDbType.VarWChar, 50, "NazevT"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisInfolimit", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisInfolimit"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisPratele", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisPratele"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisSmerovani", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisSmerovani"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisT", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisT"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("T1T", System.Data.OleDb.OleDbType.VarWChar, 50, "T1T"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Text150", System.Data.OleDb.OleDbType.VarWChar, 150, "Text150"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Text50", System.Data.OleDb.OleDbType.VarWChar, 50, "Text50"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT AktivniInfolimit, AktivniPratele, AktivniSmerovani, C1T, CenaInfolimit, C" & _
        "enaPratele, CenaSmerovani, CenaT, CisloCele, CisloDesetinne, DruhPratele, DruhSo" & _
        "ukPodnik, ID, LinkaISDN, LinkaTelefon, NazevT, PopisInfolimit, PopisPratele, Pop" & _
        "isSmerovani, PopisT, T1T, Text150, Text50 FROM TTelefonL"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE TTelefonL SET AktivniInfolimit = ?, AktivniPratele = ?, AktivniSmerovani " & _
        "= ?, C1T = ?, CenaInfolimit = ?, CenaPratele = ?, CenaSmerovani = ?, CenaT = ?, " & _
        "CisloCele = ?, CisloDesetinne = ?, DruhPratele = ?, DruhSoukPodnik = ?, LinkaIS" & _
        "DN = ?, LinkaTelefon = ?, NazevT = ?, PopisInfolimit = ?, PopisPratele = ?, Popi" & _
        "sSmerovani = ?, PopisT = ?, T1T = ?, Text150 = ?, Text50 = ? WHERE (ID = ?) AND " & _
        "(AktivniInfolimit = ?) AND (AktivniPratele = ?) AND (AktivniSmerovani = ?) AND " & _
        "(C1T = ? OR ? IS NULL AND C1T IS NULL) AND (CenaInfolimit = ? OR ? IS NULL AND C" & _
        "enaInfolimit IS NULL) AND (CenaPratele = ? OR ? IS NULL AND CenaPratele IS NULL)" & _
        " AND (CenaSmerovani = ? OR ? IS NULL AND CenaSmerovani IS NULL) AND (CenaT = ? " & _
        "OR ? IS NULL AND CenaT IS NULL) AND (CisloDesetinne = ? OR ? IS NULL AND CisloDe" & _
        "setinne IS NULL) AND (DruhPratele = ?) AND (DruhSoukPodnik = ?) AND (LinkaISDN " & _
        "= ?) AND (LinkaTelefon = ?) AND (NazevT = ? OR ? IS NULL AND NazevT IS NULL) AND" & _
        " (PopisInfolimit = ? OR ? IS NULL AND PopisInfolimit IS NULL) AND (PopisPratele " & _
        "= ? OR ? IS NULL AND PopisPratele IS NULL) AND (PopisSmerovani = ? OR ? IS NULL A" & _
        "ND PopisSmerovani IS NULL) AND (PopisT = ? OR ? IS NULL AND PopisT IS NULL) AND " & _
        "(T1T = ? OR ? IS NULL AND T1T IS NULL) AND (Text150 = ? OR ? IS NULL AND Text150" & _
        " IS NULL) AND (Text50 = ? OR ? IS NULL AND Text50 IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AktivniInfolimit", System.Data.OleDb.OleDbType.Boolean, 2, "AktivniInfolimit"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AktivniPratele", System.Data.OleDb.OleDbType.Boolean, 2, "AktivniPratele"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AktivniSmerovani", System.Data.OleDb.OleDbType.Boolean, 2, "AktivniSmerovani"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("C1T", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1T", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaInfolimit", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaInfolimit", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaPratele", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaPratele", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaSmerovani", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaSmerovani", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CenaT", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaT", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CisloCele", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "CisloCele", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CisloDesetinne", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CisloDesetinne", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DruhPratele", System.Data.OleDb.OleDbType.Boolean, 2, "DruhPratele"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DruhSoukPodnik", System.Data.OleDb.OleDbType.Boolean, 2, "DruhSoukPodnik"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LinkaISDN", System.Data.OleDb.OleDbType.Boolean, 2, "LinkaISDN"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LinkaTelefon", System.Data.OleDb.OleDbType.Boolean, 2, "LinkaTelefon"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("NazevT", System.Data.OleDb.OleDbType.VarWChar, 50, "NazevT"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisInfolimit", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisInfolimit"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisPratele", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisPratele"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisSmerovani", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisSmerovani"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PopisT", System.Data.OleDb.OleDbType.VarWChar, 150, "PopisT"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("T1T", System.Data.OleDb.OleDbType.VarWChar, 50, "T1T"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Text150", System.Data.OleDb.OleDbType.VarWChar, 150, "Text150"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Text50", System.Data.OleDb.OleDbType.VarWChar, 50, "Text50"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AktivniInfolimit", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AktivniInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AktivniPratele", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AktivniPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AktivniSmerovani", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AktivniSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_C1T", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_C1T1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaInfolimit", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaInfolimit1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaPratele", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaPratele1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaSmerovani", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaSmerovani1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaT", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CenaT1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CenaT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CisloDesetinne", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CisloDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CisloDesetinne1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CisloDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DruhPratele", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DruhPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DruhSoukPodnik", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DruhSoukPodnik", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LinkaISDN", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LinkaISDN", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LinkaTelefon", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LinkaTelefon", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NazevT", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NazevT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NazevT1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NazevT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisInfolimit", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisInfolimit1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisInfolimit", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisPratele", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisPratele1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisPratele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisSmerovani", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisSmerovani1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisSmerovani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisT", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PopisT1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PopisT", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T1T", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T1T1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text150", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text150", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text1501", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text150", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text50", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text50", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Text501", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Text50", System.Data.DataRowVersion.Original, Nothing))
        '
        'DADPH
        '
        Me.DADPH.DeleteCommand = Me.OleDbDeleteCommand10
        Me.DADPH.InsertCommand = Me.OleDbInsertCommand10
        Me.DADPH.SelectCommand = Me.OleDbSelectCommand10
        Me.DADPH.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TDPH", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Nazev", "Nazev"), New System.Data.Common.DataColumnMapping("Velikost", "Velikost"), New System.Data.Common.DataColumnMapping("Koeficient", "Koeficient"), New System.Data.Common.DataColumnMapping("T1", "T1"), New System.Data.Common.DataColumnMapping("C1", "C1")})})
        Me.DADPH.UpdateCommand = Me.OleDbUpdateCommand10
        '
        'OleDbDeleteCommand10
        '
        Me.OleDbDeleteCommand10.CommandText = "DELETE FROM TDPH WHERE (ID = ?) AND (C1 = ? OR ? IS NULL AND C1 IS NULL) AND (Ko" & _
        "eficient = ? OR ? IS NULL AND Koeficient IS NULL) AND (Nazev = ? OR ? IS NULL AND" & _
        " Nazev IS NULL) AND (T1 = ? OR ? IS NULL AND T1 IS NULL) AND (Velikost = ? OR ? " & _
        "IS NULL AND Velikost IS NULL)"
        Me.OleDbDeleteCommand10.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_C1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_C11", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Koeficient", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Koeficient", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Koeficient1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Koeficient", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Nazev", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Nazev", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Nazev1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Nazev", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Velikost", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "Velikost", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Velikost1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "Velikost", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand10
        '
        Me.OleDbInsertCommand10.CommandText = "INSERT INTO TDPH(C1, Koeficient, Nazev, T1, Velikost) VALUES (?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand10.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("C1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Koeficient", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Koeficient", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Nazev", System.Data.OleDb.OleDbType.VarWChar, 50, "Nazev"))
        Me.OleDbInsertCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("T1", System.Data.OleDb.OleDbType.VarWChar, 50, "T1"))
        Me.OleDbInsertCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Velikost", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "Velikost", System.Data.DataRowVersion.Current, Nothing))
        '
        'OleDbSelectCommand10
        '
        Me.OleDbSelectCommand10.CommandText = "SELECT C1, ID, Koeficient, Nazev, T1, Velikost FROM TDPH"
        Me.OleDbSelectCommand10.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand10
        '
        Me.OleDbUpdateCommand10.CommandText = "UPDATE TDPH SET C1 = ?, Koeficient = ?, Nazev = ?, T1 = ?, Velikost = ? WHERE (ID" & _
        " = ?) AND (C1 = ? OR ? IS NULL AND C1 IS NULL) AND (Koeficient = ? OR ? IS NULL " & _
        "AND Koeficient IS NULL) AND (Nazev = ? OR ? IS NULL AND Nazev IS NULL) AND (T1 =" & _
        " ? OR ? IS NULL AND T1 IS NULL) AND (Velikost = ? OR ? IS NULL AND Velikost IS N" & _
        "ULL)"
        Me.OleDbUpdateCommand10.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("C1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "C1", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Koeficient", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "Koeficient", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Nazev", System.Data.OleDb.OleDbType.VarWChar, 50, "Nazev"))
        Me.OleDbUpdateCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("T1", System.Data.OleDb.OleDbType.VarWChar, 50, "T1"))
        Me.OleDbUpdateCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Velikost", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "Velikost", System.Data.DataRowVersion.Current, Nothing))

    End Sub

End Class
