Imports System.Data.OleDb
Imports System.Drawing.Printing


Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Hlavni))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Poznámky1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Poznámky", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon11", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon2", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon21", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon3", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon31", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbInsertCommand8.CommandText = "INSERT INTO TelData(Adresa, DIČ, Email, IČO, KódSS, Město, NázevFirmy, Poznámky, P" & _
            "SČ, Telefon1, Telefon2, Telefon3) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand8.Connection = Me.OleDbConnection4
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Adresa", System.Data.OleDb.OleDbType.VarWChar, 255, "Adresa"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("DIČ", System.Data.OleDb.OleDbType.VarWChar, 0, "DIČ"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Email", System.Data.OleDb.OleDbType.VarWChar, 50, "Email"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("IČO", System.Data.OleDb.OleDbType.VarWChar, 0, "IČO"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("KódSS", System.Data.OleDb.OleDbType.VarWChar, 50, "KódSS"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Město", System.Data.OleDb.OleDbType.VarWChar, 50, "Město"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("NázevFirmy", System.Data.OleDb.OleDbType.VarWChar, 50, "NázevFirmy"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Poznámky", System.Data.OleDb.OleDbType.VarWChar, 0, "Poznámky"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("PSČ", System.Data.OleDb.OleDbType.VarWChar, 20, "PSČ"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon1", System.Data.OleDb.OleDbType.VarWChar, 30, "Telefon1"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon2", System.Data.OleDb.OleDbType.VarWChar, 30, "Telefon2"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon3", System.Data.OleDb.OleDbType.VarWChar, 30, "Telefon3"))
        Me.OleDbSelectCommand8.CommandText = "SELECT Adresa, DIČ, Email, IČO, KódSS, Město, NázevFirmy, Poznámky, PSČ, TelDataI" & _
            "D, Telefon1, Telefon2, Telefon3 FROM TelData"
        Me.OleDbSelectCommand8.Connection = Me.OleDbConnection4
        Me.OleDbUpdateCommand8.CommandText = "UPDATE TelData SET Adresa = ?, DIČ = ?, Email = ?, IČO = ?, KódSS = ?, Město = ?, " & _
            "NázevFirmy = ?, Poznámky = ?, PSČ = ?, Telefon1 = ?, Telefon2 = ?, Telefon3 = ? " & _
            "WHERE (TelDataID = ?) AND (Adresa = ? OR ? IS NULL AND Adresa IS NULL) AND (DIČ " & _
            "= ? OR ? IS NULL AND DIČ IS NULL) AND (Email = ? OR ? IS NULL AND Email IS NULL) " & _
            "AND (IČO = ? OR ? IS NULL AND IČO IS NULL) AND (KódSS = ? OR ? IS NULL AND KódSS " & _
            "IS NULL) AND (Město = ? OR ? IS NULL AND Město IS NULL) AND (NázevFirmy = ? OR ? " & _
            "IS NULL AND NázevFirmy IS NULL) AND (PSČ = ? OR ? IS NULL AND PSČ IS NULL) AND (" & _
            "Poznámky = ? OR ? IS NULL AND Poznámky IS NULL) AND (Telefon1 = ? OR ? IS NULL A" & _
            "ND Telefon1 IS NULL) AND (Telefon2 = ? OR ? IS NULL AND Telefon2 IS NULL) AND (T" & _
            "elefon3 = ? OR ? IS NULL AND Telefon3 IS NULL)"
        Me.OleDbUpdateCommand8.Connection = Me.OleDbConnection4
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Adresa", System.Data.OleDb.OleDbType.VarWChar, 255, "Adresa"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("DIČ", System.Data.OleDb.OleDbType.VarWChar, 0, "DIČ"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Email", System.Data.OleDb.OleDbType.VarWChar, 50, "Email"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("IČO", System.Data.OleDb.OleDbType.VarWChar, 0, "IČO"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("KódSS", System.Data.OleDb.OleDbType.VarWChar, 50, "KódSS"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Město", System.Data.OleDb.OleDbType.VarWChar, 50, "Město"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("NázevFirmy", System.Data.OleDb.OleDbType.VarWChar, 50, "NázevFirmy"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Poznámky", System.Data.OleDb.OleDbType.VarWChar, 0, "Poznámky"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("PSČ", System.Data.OleDb.OleDbType.VarWChar, 20, "PSČ"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon1", System.Data.OleDb.OleDbType.VarWChar, 30, "Telefon1"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon2", System.Data.OleDb.OleDbType.VarWChar, 30, "Telefon2"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Telefon3", System.Data.OleDb.OleDbType.VarWChar, 30, "Telefon3"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TelDataID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "TelDataID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Adresa", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Adresa", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Adresa1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Adresa", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DIČ", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DIČ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DIČ1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DIČ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Email", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Email", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Email1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Email", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IČO", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IČO", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IČO1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IČO", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_KódSS", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KódSS", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_KódSS1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KódSS", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Město", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Město", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Město1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Město", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NázevFirmy", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NázevFirmy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_NázevFirmy1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NázevFirmy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PSČ", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSČ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PSČ1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSČ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Poznámky", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Poznámky", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Poznámky1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Poznámky", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon11", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon2", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon21", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon3", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Telefon31", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Telefon3", System.Data.DataRowVersion.Original, Nothing))
        '
        'DsPrevod1
        '
        Me.DsPrevod1.DataSetName = "DsPrevod"
        Me.DsPrevod1.Locale = New System.Globalization.CultureInfo("cs-CZ")
        Me.DsPrevod1.Namespace = "http://www.tempuri.org/DsPrevod.xsd"
        '
        'lblPracuji
        '
        Me.lblPracuji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPracuji.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPracuji.Location = New System.Drawing.Point(256, 128)
        Me.lblPracuji.Name = "lblPracuji"
        Me.lblPracuji.Size = New System.Drawing.Size(192, 48)
        Me.lblPracuji.TabIndex = 3
        Me.lblPracuji.Text = "Prosím čekejte, pracuji ."
        Me.lblPracuji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPracuji.Visible = False
        '
        'txtDupl
        '
        Me.txtDupl.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDupl.Location = New System.Drawing.Point(144, 40)
        Me.txtDupl.Multiline = True
        Me.txtDupl.Name = "txtDupl"
        Me.txtDupl.ReadOnly = True
        Me.txtDupl.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDupl.Size = New System.Drawing.Size(400, 224)
        Me.txtDupl.TabIndex = 4
        Me.txtDupl.Text = ""
        Me.txtDupl.Visible = False
        '
        'btZavri
        '
        Me.btZavri.ForeColor = System.Drawing.Color.Red
        Me.btZavri.Location = New System.Drawing.Point(491, 43)
        Me.btZavri.Name = "btZavri"
        Me.btZavri.Size = New System.Drawing.Size(32, 23)
        Me.btZavri.TabIndex = 5
        Me.btZavri.Text = "X"
        Me.btZavri.Visible = False
        '
        'lblPrace
        '
        Me.lblPrace.ForeColor = System.Drawing.Color.Green
        Me.lblPrace.Location = New System.Drawing.Point(7, 9)
        Me.lblPrace.Name = "lblPrace"
        Me.lblPrace.Size = New System.Drawing.Size(641, 24)
        Me.lblPrace.TabIndex = 6
        Me.lblPrace.Text = "Tato operace může trvat několik minut v závislosti na rychlosti Vašeho počítače"
        Me.lblPrace.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPrace.Visible = False
        '
        'Process1
        '
        Me.Process1.SynchronizingObject = Me
        '
        'Hlavni
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(656, 318)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblPrace, Me.btZavri, Me.txtDupl, Me.lblPracuji, Me.txtCelyText})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(664, 393)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = New System.Drawing.Size(664, 393)
        Me.Name = "Hlavni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Telefon Detail"
        CType(Me.DsStart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNastaveno1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPocetSlov1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTelSeznam1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPrevod1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
