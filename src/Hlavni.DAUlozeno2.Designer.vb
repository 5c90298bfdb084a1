Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nDruhSP", System.Data.OleDb.OleDbType.Boolean, 2, "nDruhSP"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nKDPH", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nKDPH", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevDPH", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevDPH"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPausalInternet", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPausalInternet", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPausalVolani", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPausalVolani", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPDPH", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPDPH", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nSluzbyInternet", System.Data.OleDb.OleDbType.VarWChar, 150, "nSluzbyInternet"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nSluzbyVolani", System.Data.OleDb.OleDbType.VarWChar, 150, "nSluzbyVolani"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nT1I", System.Data.OleDb.OleDbType.VarWChar, 50, "nT1I"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nT1T", System.Data.OleDb.OleDbType.VarWChar, 50, "nT1T"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTextDPH", System.Data.OleDb.OleDbType.VarWChar, 50, "nTextDPH"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTextTInternet", System.Data.OleDb.OleDbType.VarWChar, 50, "nTextTInternet"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTextTVolani", System.Data.OleDb.OleDbType.VarWChar, 50, "nTextTVolani"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTInternet", System.Data.OleDb.OleDbType.VarWChar, 50, "nTInternet"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTVolani", System.Data.OleDb.OleDbType.VarWChar, 50, "nTVolani"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT ID, nC1I, nC1T, nCisloDPH, nCisloTInternet, nCisloTVolani, nDruhLinky, nDr" & _
            "uhSP, nKDPH, nNazevDPH, nPausalInternet, nPausalVolani, nPDPH, nSluzbyInternet, " & _
            "nSluzbyVolani, nT1I, nT1T, nTextDPH, nTextTInternet, nTextTVolani, nTInternet, n" & _
            "TVolani FROM TUlozeni1"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection2
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE TUlozeni1 SET nC1I = ?, nC1T = ?, nCisloDPH = ?, nCisloTInternet = ?, nCis" & _
            "loTVolani = ?, nDruhLinky = ?, nDruhSP = ?, nKDPH = ?, nNazevDPH = ?, nPausalInt" & _
            "ernet = ?, nPausalVolani = ?, nPDPH = ?, nSluzbyInternet = ?, nSluzbyVolani = ?," & _
            " nT1I = ?, nT1T = ?, nTextDPH = ?, nTextTInternet = ?, nTextTVolani = ?, nTInter" & _
            "net = ?, nTVolani = ? WHERE (ID = ?) AND (nC1I = ? OR ? IS NULL AND nC1I IS NULL" & _
            ") AND (nC1T = ? OR ? IS NULL AND nC1T IS NULL) AND (nCisloDPH = ? OR ? IS NULL A" & _
            "ND nCisloDPH IS NULL) AND (nCisloTInternet = ? OR ? IS NULL AND nCisloTInternet " & _
            "IS NULL) AND (nCisloTVolani = ? OR ? IS NULL AND nCisloTVolani IS NULL) AND (nDr" & _
            "uhLinky = ? OR ? IS NULL AND nDruhLinky IS NULL) AND (nDruhSP = ?) AND (nKDPH = " & _
            "? OR ? IS NULL AND nKDPH IS NULL) AND (nNazevDPH = ? OR ? IS NULL AND nNazevDPH " & _
            "IS NULL) AND (nPDPH = ? OR ? IS NULL AND nPDPH IS NULL) AND (nPausalInternet = ?" & _
            " OR ? IS NULL AND nPausalInternet IS NULL) AND (nPausalVolani = ? OR ? IS NULL A" & _
            "ND nPausalVolani IS NULL) AND (nSluzbyInternet = ? OR ? IS NULL AND nSluzbyInter" & _
            "net IS NULL) AND (nSluzbyVolani = ? OR ? IS NULL AND nSluzbyVolani IS NULL) AND " & _
            "(nT1I = ? OR ? IS NULL AND nT1I IS NULL) AND (nT1T = ? OR ? IS NULL AND nT1T IS " & _
            "NULL) AND (nTInternet = ? OR ? IS NULL AND nTInternet IS NULL) AND (nTVolani = ?" & _
            " OR ? IS NULL AND nTVolani IS NULL) AND (nTextDPH = ? OR ? IS NULL AND nTextDPH I" & _
            "S NULL) AND (nTextTInternet = ? OR ? IS NULL AND nTextTInternet IS NULL) AND (nT" & _
            "extTVolani = ? OR ? IS NULL AND nTextTVolani IS NULL)"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection2
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nC1I", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nC1I", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nC1T", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nC1T", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloDPH", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloDPH", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloTInternet", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloTInternet", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloTVolani", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloTVolani", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nDruhLinky", System.Data.OleDb.OleDbType.VarWChar, 50, "nDruhLinky"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nDruhSP", System.Data.OleDb.OleDbType.Boolean, 2, "nDruhSP"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nKDPH", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nKDPH", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevDPH", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevDPH"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPausalInternet", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPausalInternet", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPausalVolani", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPausalVolani", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPDPH", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPDPH", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nSluzbyInternet", System.Data.OleDb.OleDbType.VarWChar, 150, "nSluzbyInternet"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nSluzbyVolani", System.Data.OleDb.OleDbType.VarWChar, 150, "nSluzbyVolani"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nT1I", System.Data.OleDb.OleDbType.VarWChar, 50, "nT1I"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nT1T", System.Data.OleDb.OleDbType.VarWChar, 50, "nT1T"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTextDPH", System.Data.OleDb.OleDbType.VarWChar, 50, "nTextDPH"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTextTInternet", System.Data.OleDb.OleDbType.VarWChar, 50, "nTextTInternet"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTextTVolani", System.Data.OleDb.OleDbType.VarWChar, 50, "nTextTVolani"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTInternet", System.Data.OleDb.OleDbType.VarWChar, 50, "nTInternet"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTVolani", System.Data.OleDb.OleDbType.VarWChar, 50, "nTVolani"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nC1I", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nC1I", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nC1I1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nC1I", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nC1T", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nC1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nC1T1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nC1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloDPH", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloDPH1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloTInternet", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloTInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloTInternet1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloTInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloTVolani", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloTVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloTVolani1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloTVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nDruhLinky", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nDruhLinky", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nDruhLinky1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nDruhLinky", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nDruhSP", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nDruhSP", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nKDPH", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nKDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nKDPH1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nKDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevDPH", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevDPH1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPDPH", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPDPH1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPausalInternet", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPausalInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPausalInternet1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPausalInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPausalVolani", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPausalVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPausalVolani1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPausalVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nSluzbyInternet", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nSluzbyInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nSluzbyInternet1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nSluzbyInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nSluzbyVolani", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nSluzbyVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nSluzbyVolani1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nSluzbyVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nT1I", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nT1I", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nT1I1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nT1I", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nT1T", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nT1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nT1T1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nT1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTInternet", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTInternet1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTVolani", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTVolani1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextDPH", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextDPH1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextTInternet", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextTInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextTInternet1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextTInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextTVolani", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextTVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextTVolani1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextTVolani", System.Data.DataRowVersion.Original, Nothing))
        '
        'DAUlozeno2
        '
        Me.DAUlozeno2.DeleteCommand = Me.OleDbDeleteCommand3
        Me.DAUlozeno2.InsertCommand = Me.OleDbInsertCommand3
        Me.DAUlozeno2.SelectCommand = Me.OleDbSelectCommand3
        Me.DAUlozeno2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TUlozeni2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("nNazevEucet", "nNazevEucet"), New System.Data.Common.DataColumnMapping("nPausalEucet", "nPausalEucet"), New System.Data.Common.DataColumnMapping("nPopisEucet", "nPopisEucet"), New System.Data.Common.DataColumnMapping("nTextEucet", "nTextEucet"), New System.Data.Common.DataColumnMapping("nCisloEucet", "nCisloEucet"), New System.Data.Common.DataColumnMapping("nNazevNajmu", "nNazevNajmu"), New System.Data.Common.DataColumnMapping("nCenaNajmu", "nCenaNajmu"), New System.Data.Common.DataColumnMapping("nPopisNajmu", "nPopisNajmu"), New System.Data.Common.DataColumnMapping("nVcetneUdrzby", "nVcetneUdrzby"), New System.Data.Common.DataColumnMapping("nTextNajem", "nTextNajem"), New System.Data.Common.DataColumnMapping("nCisloNajem", "nCisloNajem"), New System.Data.Common.DataColumnMapping("nNazevPevna", "nNazevPevna"), New System.Data.Common.DataColumnMapping("nCenaPevna", "nCenaPevna"), New System.Data.Common.DataColumnMapping("nPopisPevna", "nPopisPevna"), New System.Data.Common.DataColumnMapping("nTextPevna", "nTextPevna"), New System.Data.Common.DataColumnMapping("nCisloPevna", "nCisloPevna"), New System.Data.Common.DataColumnMapping("nNazevMobil", "nNazevMobil"), New System.Data.Common.DataColumnMapping("nCenaMobil", "nCenaMobil"), New System.Data.Common.DataColumnMapping("nPopisMobil", "nPopisMobil"), New System.Data.Common.DataColumnMapping("nTextMobil", "nTextMobil"), New System.Data.Common.DataColumnMapping("nCisloMobil", "nCisloMobil"), New System.Data.Common.DataColumnMapping("nNazevZahranici", "nNazevZahranici"), New System.Data.Common.DataColumnMapping("nCenaZahranici", "nCenaZahranici"), New System.Data.Common.DataColumnMapping("nPopisZahranici", "nPopisZahranici"), New System.Data.Common.DataColumnMapping("nTextZahranici", "nTextZahranici"), New System.Data.Common.DataColumnMapping("nCisloZahranici", "nCisloZahranici"), New System.Data.Common.DataColumnMapping("nNazevINaDoma", "nNazevINaDoma"), New System.Data.Common.DataColumnMapping("nCenaINaDoma", "nCenaINaDoma"), New System.Data.Common.DataColumnMapping("nPopisINaDoma", "nPopisINaDoma"), New System.Data.Common.DataColumnMapping("nTextINaDoma", "nTextINaDoma"), New System.Data.Common.DataColumnMapping("nCisloINaDoma", "nCisloINaDoma")})})
        Me.DAUlozeno2.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM TUlozeni2 WHERE (ID = ?) AND (nCenaINaDoma = ? OR ? IS NULL AND nCena" & _
            "INaDoma IS NULL) AND (nCenaMobil = ? OR ? IS NULL AND nCenaMobil IS NULL) AND (n" & _
            "CenaNajmu = ? OR ? IS NULL AND nCenaNajmu IS NULL) AND (nCenaPevna = ? OR ? IS N" & _
            "ULL AND nCenaPevna IS NULL) AND (nCenaZahranici = ? OR ? IS NULL AND nCenaZahran" & _
            "ici IS NULL) AND (nCisloEucet = ? OR ? IS NULL AND nCisloEucet IS NULL) AND (nCis" & _
            "loINaDoma = ? OR ? IS NULL AND nCisloINaDoma IS NULL) AND (nCisloMobil = ? OR ? I" & _
            "S NULL AND nCisloMobil IS NULL) AND (nCisloNajem = ? OR ? IS NULL AND nCisloNajem" & _
            " IS NULL) AND (nCisloPevna = ? OR ? IS NULL AND nCisloPevna IS NULL) AND (nCislo" & _
            "Zahranici = ? OR ? IS NULL AND nCisloZahranici IS NULL) AND (nNazevEucet = ? OR ?" & _
            " IS NULL AND nNazevEucet IS NULL) AND (nNazevINaDoma = ? OR ? IS NULL AND nNazevI" & _
            "NaDoma IS NULL) AND (nNazevMobil = ? OR ? IS NULL AND nNazevMobil IS NULL) AND (n" & _
            "NazevNajmu = ? OR ? IS NULL AND nNazevNajmu IS NULL) AND (nNazevPevna = ? OR ? I" & _
            "S NULL AND nNazevPevna IS NULL) AND (nNazevZahranici = ? OR ? IS NULL AND nNazevZ" & _
            "ahranici IS NULL) AND (nPausalEucet = ? OR ? IS NULL AND nPausalEucet IS NULL) AN" & _
            "D (nPopisEucet = ? OR ? IS NULL AND nPopisEucet IS NULL) AND (nPopisINaDoma = ? O" & _
            "R ? IS NULL AND nPopisINaDoma IS NULL) AND (nPopisMobil = ? OR ? IS NULL AND nPop" & _
            "isMobil IS NULL) AND (nPopisNajmu = ? OR ? IS NULL AND nPopisNajmu IS NULL) AND (" & _
            "nPopisPevna = ? OR ? IS NULL AND nPopisPevna IS NULL) AND (nPopisZahranici = ? OR" & _
            " ? IS NULL AND nPopisZahranici IS NULL) AND (nTextEucet = ? OR ? IS NULL AND nTex" & _
            "tEucet IS NULL) AND (nTextINaDoma = ? OR ? IS NULL AND nTextINaDoma IS NULL) AND " & _
            "(nTextMobil = ? OR ? IS NULL AND nTextMobil IS NULL) AND (nTextNajem = ? OR ? IS " & _
            "NULL AND nTextNajem IS NULL) AND (nTextPevna = ? OR ? IS NULL AND nTextPevna IS N" & _
            "ULL) AND (nTextZahranici = ? OR ? IS NULL AND nTextZahranici IS NULL) AND (nVcetn" & _
            "eUdrzby = ? OR ? IS NULL AND nVcetneUdrzby IS NULL)"
        Me.OleDbDeleteCommand3.Connection = Me.OleDbConnection2
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaINaDoma", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaINaDoma", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaINaDoma1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaINaDoma", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaMobil", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaMobil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaMobil1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaMobil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaNajmu", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaNajmu", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaNajmu1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaNajmu", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPevna", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPevna", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaPevna1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPevna", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaZahranici", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaZahranici", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCenaZahranici1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaZahranici", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloEucet", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloEucet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloEucet1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloEucet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloINaDoma", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloINaDoma", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloINaDoma1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloINaDoma", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloMobil", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloMobil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloMobil1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloMobil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloNajem", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloNajem", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloNajem1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloNajem", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloPevna", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloPevna", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloPevna1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloPevna", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloZahranici", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloZahranici", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloZahranici1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloZahranici", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevEucet", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevEucet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevEucet1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevEucet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevINaDoma", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevINaDoma", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevINaDoma1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevINaDoma", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevMobil", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevMobil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevMobil1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevMobil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevNajmu", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevNajmu", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevNajmu1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevNajmu", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPevna", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPevna", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevPevna1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevPevna", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevZahranici", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevZahranici", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevZahranici1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevZahranici", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPausalEucet", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPausalEucet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPausalEucet1", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPausalEucet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisEucet", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisEucet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisEucet1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisEucet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisINaDoma", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisINaDoma", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisINaDoma1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisINaDoma", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisMobil", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisMobil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisMobil1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisMobil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisNajmu", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisNajmu", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisNajmu1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisNajmu", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPevna", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPevna", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisPevna1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisPevna", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisZahranici", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisZahranici", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPopisZahranici1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nPopisZahranici", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextEucet", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextEucet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextEucet1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextEucet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextINaDoma", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextINaDoma", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextINaDoma1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextINaDoma", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextMobil", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextMobil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextMobil1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextMobil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextNajem", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextNajem", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextNajem1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextNajem", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextPevna", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextPevna", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextPevna1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextPevna", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextZahranici", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextZahranici", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextZahranici1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextZahranici", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nVcetneUdrzby", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nVcetneUdrzby", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nVcetneUdrzby1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nVcetneUdrzby", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO TUlozeni2(nCenaINaDoma, nCenaMobil, nCenaNajmu, nCenaPevna, nCenaZahr" & _
            "anici, nCisloEucet, nCisloINaDoma, nCisloMobil, nCisloNajem, nCisloPevna, nCislo" & _
            "Zahranici, nNazevEucet, nNazevINaDoma, nNazevMobil, nNazevNajmu, nNazevPevna, nN" & _
            "azevZahranici, nPausalEucet, nPopisEucet, nPopisINaDoma, nPopisMobil, nPopisNajm" & _
            "u, nPopisPevna, nPopisZahranici, nTextEucet, nTextINaDoma, nTextMobil, nTextNajem" & _
            ", nTextPevna, nTextZahranici, nVcetneUdrzby) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?)"
        Me.OleDbInsertCommand3.Connection = Me.OleDbConnection2
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaINaDoma", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaINaDoma", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaMobil", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaMobil", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaNajmu", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaNajmu", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaPevna", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPevna", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaZahranici", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaZahranici", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloEucet", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloEucet", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloINaDoma", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloINaDoma", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloMobil", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloMobil", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloNajem", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloNajem", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloPevna", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloPevna", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloZahranici", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloZahranici", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevEucet", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevEucet"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevINaDoma", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevINaDoma"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevMobil", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevMobil"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevNajmu", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevNajmu"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevPevna", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevPevna"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nNazevZahranici", System.Data.OleDb.OleDbType.VarWChar, 50, "nNazevZahranici"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPausalEucet", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPausalEucet", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisEucet", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisEucet"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisINaDoma", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisINaDoma"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisMobil", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisMobil"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisNajmu", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisNajmu"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisPevna", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisPevna"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nPopisZahranici", System.Data.OleDb.OleDbType.VarWChar, 150, "nPopisZahranici"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTextEucet", System.Data.OleDb.OleDbType.VarWChar, 50, "nTextEucet"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTextINaDoma", System.Data.OleDb.OleDbType.VarWChar, 50, "nTextINaDoma"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTextMobil", System.Data.OleDb.OleDbType.VarWChar, 50, "nTextMobil"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTextNajem", System.Data.OleDb.OleDbType.VarWChar, 50, "nTextNajem"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTextPevna", System.Data.OleDb.OleDbType.VarWChar, 50, "nTextPevna"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nTextZahranici", System.Data.OleDb.OleDbType.VarWChar, 50, "nTextZahranici"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nVcetneUdrzby", System.Data.OleDb.OleDbType.VarWChar, 50, "nVcetneUdrzby"))
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT ID, nCenaINaDoma, nCenaMobil, nCenaNajmu, nCenaPevna, nCenaZahranici, nCis" & _
            "loEucet, nCisloINaDoma, nCisloMobil, nCisloNajem, nCisloPevna, nCisloZahranici, " & _
            "nNazevEucet, nNazevINaDoma, nNazevMobil, nNazevNajmu, nNazevPevna, nNazevZahrani" & _
            "ci, nPausalEucet, nPopisEucet, nPopisINaDoma, nPopisMobil, nPopisNajmu, nPopisPe" & _
            "vna, nPopisZahranici, nTextEucet, nTextINaDoma, nTextMobil, nTextNajem, nTextPev" & _
            "na, nTextZahranici, nVcetneUdrzby FROM TUlozeni2"
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection2
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE TUlozeni2 SET nCenaINaDoma = ?, nCenaMobil = ?, nCenaNajmu = ?, nCenaPevna" & _
            " = ?, nCenaZahranici = ?, nCisloEucet = ?, nCisloINaDoma = ?, nCisloMobil = ?, nC" & _
            "isloNajem = ?, nCisloPevna = ?, nCisloZahranici = ?, nNazevEucet = ?, nNazevINaDo" & _
            "ma = ?, nNazevMobil = ?, nNazevNajmu = ?, nNazevPevna = ?, nNazevZahranici = ?, " & _
            "nPausalEucet = ?, nPopisEucet = ?, nPopisINaDoma = ?, nPopisMobil = ?, nPopisNajm" & _
            "u = ?, nPopisPevna = ?, nPopisZahranici = ?, nTextEucet = ?, nTextINaDoma = ?, n" & _
            "TextMobil = ?, nTextNajem = ?, nTextPevna = ?, nTextZahranici = ?, nVcetneUdrzby " & _
            "= ? WHERE (ID = ?) AND (nCenaINaDoma = ? OR ? IS NULL AND nCenaINaDoma IS NULL) " & _
            "AND (nCenaMobil = ? OR ? IS NULL AND nCenaMobil IS NULL) AND (nCenaNajmu = ? OR " & _
            "? IS NULL AND nCenaNajmu IS NULL) AND (nCenaPevna = ? OR ? IS NULL AND nCenaPevn" & _
            "a IS NULL) AND (nCenaZahranici = ? OR ? IS NULL AND nCenaZahranici IS NULL) AND " & _
            "(nCisloEucet = ? OR ? IS NULL AND nCisloEucet IS NULL) AND (nCisloINaDoma = ? OR" & _
            " ? IS NULL AND nCisloINaDoma IS NULL) AND (nCisloMobil = ? OR ? IS NULL AND nCisl" & _
            "oMobil IS NULL) AND (nCisloNajem = ? OR ? IS NULL AND nCisloNajem IS NULL) AND (n" & _
            "CisloPevna = ? OR ? IS NULL AND nCisloPevna IS NULL) AND (nCisloZahranici = ? OR " & _
            "? IS NULL AND nCisloZahranici IS NULL) AND (nNazevEucet = ? OR ? IS NULL AND nNaz" & _
            "evEucet IS NULL) AND (nNazevINaDoma = ? OR ? IS NULL AND nNazevINaDoma IS NULL) A" & _
            "ND (nNazevMobil = ? OR ? IS NULL AND nNazevMobil IS NULL) AND (nNazevNajmu = ? OR" & _
            " ? IS NULL AND nNazevNajmu IS NULL) AND (nNazevPevna = ? OR ? IS NULL AND nNazevP" & _
            "evna IS NULL) AND (nNazevZahranici = ? OR ? IS NULL AND nNazevZahranici IS NULL) " & _
            "AND (nPausalEucet = ? OR ? IS NULL AND nPausalEucet IS NULL) AND (nPopisEucet = ?" & _
            " OR ? IS NULL AND nPopisEucet IS NULL) AND (nPopisINaDoma = ? OR ? IS NULL AND nP" & _
            "opisINaDoma IS NULL) AND (nPopisMobil = ? OR ? IS NULL AND nPopisMobil IS NULL) A" & _
            "ND (nPopisNajmu = ? OR ? IS NULL AND nPopisNajmu IS NULL) AND (nPopisPevna = ? OR" & _
            " ? IS NULL AND nPopisPevna IS NULL) AND (nPopisZahranici = ? OR ? IS NULL AND nPo" & _
            "pisZahranici IS NULL) AND (nTextEucet = ? OR ? IS NULL AND nTextEucet IS NULL) AN" & _
            "D (nTextINaDoma = ? OR ? IS NULL AND nTextINaDoma IS NULL) AND (nTextMobil = ? OR" & _
            " ? IS NULL AND nTextMobil IS NULL) AND (nTextNajem = ? OR ? IS NULL AND nTextNaje" & _
            "m IS NULL) AND (nTextPevna = ? OR ? IS NULL AND nTextPevna IS NULL) AND (nTextZah" & _
            "ranici = ? OR ? IS NULL AND nTextZahranici IS NULL) AND (nVcetneUdrzby = ? OR ? I" & _
            "S NULL AND nVcetneUdrzby IS NULL)"
        Me.OleDbUpdateCommand3.Connection = Me.OleDbConnection2
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaINaDoma", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaINaDoma", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaMobil", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaMobil", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaNajmu", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaNajmu", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaPevna", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaPevna", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCenaZahranici", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCenaZahranici", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloEucet", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloEucet", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloINaDoma", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloINaDoma", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloMobil", System.Data.OleDb.OleDbType.Single, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloMobil", System.Data.DataRowVersion.Current, Nothing))
    End Sub

End Class
