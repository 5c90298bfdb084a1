Option Strict Off
Option Explicit On

Imports System
Imports System.IO
Imports System.String
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Color
Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.Diagnostics
Imports FreeSMTP.Net


Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnDetail = New System.Windows.Forms.MenuItem
        Me.mnNactiNew = New System.Windows.Forms.MenuItem
        Me.mnNactiKVN = New System.Windows.Forms.MenuItem
        Me.mnNactiKVS = New System.Windows.Forms.MenuItem
        Me.mnNactiNV = New System.Windows.Forms.MenuItem
        Me.mnNactiKarneval = New System.Windows.Forms.MenuItem
        Me.mnNactiUPC = New System.Windows.Forms.MenuItem
        Me.mnUPCjdn = New System.Windows.Forms.MenuItem
        Me.mnUPCbjdn = New System.Windows.Forms.MenuItem
        Me.mnDatabaze = New System.Windows.Forms.MenuItem
        Me.mnPridej = New System.Windows.Forms.MenuItem
        Me.mnSeznam = New System.Windows.Forms.MenuItem
        Me.mnGlobal = New System.Windows.Forms.MenuItem
        Me.mnTarify = New System.Windows.Forms.MenuItem
        Me.mnOstatni = New System.Windows.Forms.MenuItem
        Me.mnRegistrace = New System.Windows.Forms.MenuItem
        Me.mnZadost = New System.Windows.Forms.MenuItem
        Me.MnVlozeni = New System.Windows.Forms.MenuItem
        Me.mnPrevod = New System.Windows.Forms.MenuItem
        Me.mnZaloha = New System.Windows.Forms.MenuItem
        Me.mnObnova = New System.Windows.Forms.MenuItem
        Me.mnDuplicita = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnPrevod10 = New System.Windows.Forms.MenuItem
        Me.mnObnovaP = New System.Windows.Forms.MenuItem
        Me.mnOdkazy = New System.Windows.Forms.MenuItem
        Me.mnActualCenik = New System.Windows.Forms.MenuItem
        Me.mnActualProgram = New System.Windows.Forms.MenuItem
        Me.mnHledej = New System.Windows.Forms.MenuItem
        Me.mnNapoveda = New System.Windows.Forms.MenuItem
        Me.Oprogramu = New System.Windows.Forms.MenuItem
        Me.mnNap = New System.Windows.Forms.MenuItem
        Me.mnZmeny = New System.Windows.Forms.MenuItem
        Me.mnKonec = New System.Windows.Forms.MenuItem
        Me.KonecP = New System.Windows.Forms.MenuItem
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.DsStart1 = New Telefon_Detail.dsStart
        Me.DAUlozeno1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection2 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.DAUlozeno2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.DAUlozeno3 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.DAUlozeno4 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.DsNastaveno1 = New Telefon_Detail.DSNastaveno
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.DAPocetSlov = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection3 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.DsPocetSlov1 = New Telefon_Detail.DsPocetSlov
        Me.txtCelyText = New System.Windows.Forms.TextBox
        Me.DATelSeznam = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection5 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection4 = New System.Data.OleDb.OleDbConnection
        Me.DsTelSeznam1 = New Telefon_Detail.DsTelSeznam
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.DAPrevod = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.DsPrevod1 = New Telefon_Detail.DsPrevod
        Me.lblPracuji = New System.Windows.Forms.Label
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog
        Me.txtDupl = New System.Windows.Forms.TextBox
        Me.btZavri = New System.Windows.Forms.Button
        Me.lblPrace = New System.Windows.Forms.Label
        Me.Process1 = New System.Diagnostics.Process
        CType(Me.DsStart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNastaveno1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPocetSlov1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTelSeznam1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPrevod1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnDetail, Me.mnDatabaze, Me.mnGlobal, Me.mnRegistrace, Me.mnPrevod, Me.mnOdkazy, Me.mnNapoveda, Me.mnKonec})
        '
        'mnDetail
        '
        Me.mnDetail.Index = 0
        Me.mnDetail.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnNactiNew, Me.mnNactiKarneval, Me.mnNactiUPC})
        Me.mnDetail.Text = "Detailní výpisy"
        '
        'mnNactiNew
        '
        Me.mnNactiNew.Index = 0
        Me.mnNactiNew.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnNactiKVN, Me.mnNactiKVS, Me.mnNactiNV})
        Me.mnNactiNew.Text = "Výpisy Telefónica O2"
        '
        'mnNactiKVN
        '
        Me.mnNactiKVN.Index = 0
        Me.mnNactiKVN.Text = "Komletní výpis od 01.11.2005"
        '
        'mnNactiKVS
        '
        Me.mnNactiKVS.Index = 1
        Me.mnNactiKVS.Text = "Kompletní výpis do 30.10.2005"
        '
        'mnNactiNV
        '
        Me.mnNactiNV.Index = 2
        Me.mnNactiNV.Text = "Neúplný měsíční výpis"
        '
        'mnNactiKarneval
        '
        Me.mnNactiKarneval.Index = 1
        Me.mnNactiKarneval.Text = "Výpis Karneval"
        '
        'mnNactiUPC
        '
        Me.mnNactiUPC.Index = 2
        Me.mnNactiUPC.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnUPCjdn, Me.mnUPCbjdn})
        Me.mnNactiUPC.Text = "Výpis UPC"
        '
        'mnUPCjdn
        '
        Me.mnUPCjdn.Index = 0
        Me.mnUPCjdn.Text = "Výpis UPC s počtem provol.jednotek"
        '
        'mnUPCbjdn
        '
        Me.mnUPCbjdn.Index = 1
        Me.mnUPCbjdn.Text = "Výpis UPC bez počtu provol.jednotek"
        '
        'mnDatabaze
        '
        Me.mnDatabaze.Index = 1
        Me.mnDatabaze.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnPridej, Me.mnSeznam})
        Me.mnDatabaze.Text = "Databáze kontaktů"
        '
        'mnPridej
        '
        Me.mnPridej.Index = 0
        Me.mnPridej.Text = "Přidat nový záznam"
        '
        'mnSeznam
        '
        Me.mnSeznam.Index = 1
        Me.mnSeznam.Text = "Seznam kontaktů"
        '
        'mnGlobal
        '
        Me.mnGlobal.Index = 2
        Me.mnGlobal.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnTarify, Me.mnOstatni})
        Me.mnGlobal.Text = "Globální nastavení"
        '
        'mnTarify
        '
        Me.mnTarify.Index = 0
        Me.mnTarify.Text = "Nastavení tarifů"
        '
        'mnOstatni
        '
        Me.mnOstatni.Index = 1
        Me.mnOstatni.Text = "Ostatní"
        '
        'mnRegistrace
        '
        Me.mnRegistrace.Index = 3
        Me.mnRegistrace.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnZadost, Me.MnVlozeni})
        Me.mnRegistrace.Text = "Registrance"
        '
        'mnZadost
        '
        Me.mnZadost.Index = 0
        Me.mnZadost.Text = "Žádost o registrační číslo"
        '
        'MnVlozeni
        '
        Me.MnVlozeni.Index = 1
        Me.MnVlozeni.Text = "Vložení registračního čísla"
        '
        'mnPrevod
        '
        Me.mnPrevod.Index = 4
        Me.mnPrevod.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnZaloha, Me.mnObnova, Me.mnDuplicita, Me.MenuItem1, Me.mnPrevod10, Me.mnObnovaP})
        Me.mnPrevod.Text = "Práce s daty"
        '
        'mnZaloha
        '
        Me.mnZaloha.Index = 0
        Me.mnZaloha.Text = "Záloha dat"
        '
        'mnObnova
        '
        Me.mnObnova.Index = 1
        Me.mnObnova.Text = "Obnova dat ze zálohy"
        '
        'mnDuplicita
        '
        Me.mnDuplicita.Index = 2
        Me.mnDuplicita.Text = "Kontrola duplicity čísel"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 3
        Me.MenuItem1.Text = "-----------------------------------"
        '
        'mnPrevod10
        '
        Me.mnPrevod10.Index = 4
        Me.mnPrevod10.Text = "Převod dat z verze 10"
        '
        'mnObnovaP
        '
        Me.mnObnovaP.Index = 5
        Me.mnObnovaP.Text = "Obnova dat před převodem"
        '
        'mnOdkazy
        '
        Me.mnOdkazy.Index = 5
        Me.mnOdkazy.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnActualCenik, Me.mnActualProgram, Me.mnHledej})
        Me.mnOdkazy.Text = "Důležité odkazy"
        '
        'mnActualCenik
        '
        Me.mnActualCenik.Index = 0
        Me.mnActualCenik.Text = "Aktualizace ceníku Telefónica O2"
        '
        'mnActualProgram
        '
        Me.mnActualProgram.Index = 1
        Me.mnActualProgram.Text = "Aktualizace programu"
        '
        'mnHledej
        '
        Me.mnHledej.Index = 2
        Me.mnHledej.Text = "Vyhledavač telefonních čísel"
        '
        'mnNapoveda
        '
        Me.mnNapoveda.Index = 6
        Me.mnNapoveda.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Oprogramu, Me.mnNap, Me.mnZmeny})
        Me.mnNapoveda.Text = "Nápověda"
        '
        'Oprogramu
        '
        Me.Oprogramu.Index = 0
        Me.Oprogramu.Text = "O programu"
        '
        'mnNap
        '
        Me.mnNap.Index = 1
        Me.mnNap.Text = "Nápověda"
        '
        'mnZmeny
        '
        Me.mnZmeny.Index = 2
        Me.mnZmeny.Text = "Změny ve verzi"
        '
        'mnKonec
        '
        Me.mnKonec.Index = 7
        Me.mnKonec.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.KonecP})
        Me.mnKonec.Text = "Konec   "
        '
        'KonecP
        '
        Me.KonecP.Index = 0
        Me.KonecP.Text = "Konec progarmu"
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TabStart1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("PrvniSpusteni", "PrvniSpusteni"), New System.Data.Common.DataColumnMapping("RegJmeno", "RegJmeno"), New System.Data.Common.DataColumnMapping("RegKod", "RegKod"), New System.Data.Common.DataColumnMapping("RegCislo", "RegCislo"), New System.Data.Common.DataColumnMapping("Verze", "Verze"), New System.Data.Common.DataColumnMapping("PocetSpusteni", "PocetSpusteni"), New System.Data.Common.DataColumnMapping("DatumSpusteni", "DatumSpusteni"), New System.Data.Common.DataColumnMapping("T20", "T20"), New System.Data.Common.DataColumnMapping("T30", "T30"), New System.Data.Common.DataColumnMapping("T40", "T40"), New System.Data.Common.DataColumnMapping("T50", "T50"), New System.Data.Common.DataColumnMapping("CCele", "CCele"), New System.Data.Common.DataColumnMapping("CDesetinne", "CDesetinne")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM TabStart1 WHERE (ID = ?) AND (CCele = ? OR ? IS NULL AND CCele IS NU" & _
            "LL) AND (CDesetinne = ? OR ? IS NULL AND CDesetinne IS NULL) AND (DatumSpusteni " & _
            "= ? OR ? IS NULL AND DatumSpusteni IS NULL) AND (PocetSpusteni = ? OR ? IS NULL " & _
            "AND PocetSpusteni IS NULL) AND (PrvniSpusteni = ? OR ? IS NULL AND PrvniSpusteni" & _
            " IS NULL) AND (RegCislo = ? OR ? IS NULL AND RegCislo IS NULL) AND (RegJmeno = ?" & _
            " OR ? IS NULL AND RegJmeno IS NULL) AND (RegKod = ? OR ? IS NULL AND RegKod IS N" & _
            "ULL) AND (T20 = ? OR ? IS NULL AND T20 IS NULL) AND (T30 = ? OR ? IS NULL AND T3" & _
            "0 IS NULL) AND (T40 = ? OR ? IS NULL AND T40 IS NULL) AND (T50 = ? OR ? IS NULL " & _
            "AND T50 IS NULL) AND (Verze = ? OR ? IS NULL AND Verze IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CCele", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "CCele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CCele1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "CCele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CDesetinne", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CDesetinne1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DatumSpusteni", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DatumSpusteni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DatumSpusteni1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DatumSpusteni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PocetSpusteni", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PocetSpusteni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PocetSpusteni1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PocetSpusteni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PrvniSpusteni", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PrvniSpusteni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PrvniSpusteni1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PrvniSpusteni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegCislo", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "RegCislo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegCislo1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "RegCislo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegJmeno", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegJmeno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegJmeno1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegJmeno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegKod", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "RegKod", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegKod1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "RegKod", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T20", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T201", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T30", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T30", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T301", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T30", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T40", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T40", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T401", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T40", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T50", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T50", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T501", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T50", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Verze", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Verze", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Verze1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Verze", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password="""";User ID=Admin;Data Source=StartTD.mdb;" & _
            "Mode=Share Deny None;Extended Properties="""";Jet OLEDB:System database="""";Jet OLEDB:Registry Path="""";" & _
            "Jet OLEDB:Database Password="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1;" & _
            "Jet OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Jet OLEDB:New Database Password="""";" & _
            "Jet OLEDB:Create System Database=False;Jet OLEDB:Encrypt Database=False;Jet OLEDB:Don't Copy Locale on Compact=False;" & _
            "Jet OLEDB:Compact Without Replica Repair=False;Jet OLEDB:SFP=False"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO TabStart1(CCele, CDesetinne, DatumSpusteni, PocetSpusteni, PrvniSpust" & _
            "eni, RegCislo, RegJmeno, RegKod, T20, T30, T40, T50, Verze) VALUES (?, ?, ?, ?, " & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CCele", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "CCele", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CDesetinne", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CDesetinne", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DatumSpusteni", System.Data.OleDb.OleDbType.DBDate, 0, "DatumSpusteni"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PocetSpusteni", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PocetSpusteni", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PrvniSpusteni", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PrvniSpusteni", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegCislo", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "RegCislo", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegJmeno", System.Data.OleDb.OleDbType.VarWChar, 50, "RegJmeno"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegKod", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "RegKod", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("T20", System.Data.OleDb.OleDbType.VarWChar, 20, "T20"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("T30", System.Data.OleDb.OleDbType.VarWChar, 30, "T30"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("T40", System.Data.OleDb.OleDbType.VarWChar, 40, "T40"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("T50", System.Data.OleDb.OleDbType.VarWChar, 50, "T50"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Verze", System.Data.OleDb.OleDbType.VarWChar, 20, "Verze"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT CCele, CDesetinne, DatumSpusteni, ID, PocetSpusteni, PrvniSpusteni, RegCis" & _
            "lo, RegJmeno, RegKod, T20, T30, T40, T50, Verze FROM TabStart1"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE TabStart1 SET CCele = ?, CDesetinne = ?, DatumSpusteni = ?, PocetSpusteni " & _
            "= ?, PrvniSpusteni = ?, RegCislo = ?, RegJmeno = ?, RegKod = ?, T20 = ?, T30 = ?" & _
            ", T40 = ?, T50 = ?, Verze = ? WHERE (ID = ?) AND (CCele = ? OR ? IS NULL AND CCe" & _
            "le IS NULL) AND (CDesetinne = ? OR ? IS NULL AND CDesetinne IS NULL) AND (Datum" & _
            "Spusteni = ? OR ? IS NULL AND DatumSpusteni IS NULL) AND (PocetSpusteni = ? OR ?" & _
            " IS NULL AND PocetSpusteni IS NULL) AND (PrvniSpusteni = ? OR ? IS NULL AND Prvn" & _
            "iSpusteni IS NULL) AND (RegCislo = ? OR ? IS NULL AND RegCislo IS NULL) AND (Reg" & _
            "Jmeno = ? OR ? IS NULL AND RegJmeno IS NULL) AND (RegKod = ? OR ? IS NULL AND Re" & _
            "gKod IS NULL) AND (T20 = ? OR ? IS NULL AND T20 IS NULL) AND (T30 = ? OR ? IS NU" & _
            "LL AND T30 IS NULL) AND (T40 = ? OR ? IS NULL AND T40 IS NULL) AND (T50 = ? OR ?" & _
            " IS NULL AND T50 IS NULL) AND (Verze = ? OR ? IS NULL AND Verze IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CCele", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "CCele", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CDesetinne", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CDesetinne", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DatumSpusteni", System.Data.OleDb.OleDbType.DBDate, 0, "DatumSpusteni"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PocetSpusteni", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PocetSpusteni", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PrvniSpusteni", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PrvniSpusteni", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegCislo", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "RegCislo", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegJmeno", System.Data.OleDb.OleDbType.VarWChar, 50, "RegJmeno"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegKod", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "RegKod", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("T20", System.Data.OleDb.OleDbType.VarWChar, 20, "T20"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("T30", System.Data.OleDb.OleDbType.VarWChar, 30, "T30"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("T40", System.Data.OleDb.OleDbType.VarWChar, 40, "T40"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("T50", System.Data.OleDb.OleDbType.VarWChar, 50, "T50"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Verze", System.Data.OleDb.OleDbType.VarWChar, 20, "Verze"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CCele", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "CCele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CCele1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "CCele", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CDesetinne", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CDesetinne1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "CDesetinne", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DatumSpusteni", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DatumSpusteni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DatumSpusteni1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DatumSpusteni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PocetSpusteni", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PocetSpusteni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PocetSpusteni1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PocetSpusteni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PrvniSpusteni", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PrvniSpusteni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PrvniSpusteni1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "PrvniSpusteni", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegCislo", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "RegCislo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegCislo1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "RegCislo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegJmeno", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegJmeno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegJmeno1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegJmeno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegKod", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "RegKod", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegKod1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(0, Byte), "RegKod", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T20", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T201", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T20", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T30", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T30", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T301", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T30", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T40", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T40", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T401", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T40", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T50", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T50", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_T501", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "T50", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Verze", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Verze", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Verze1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Verze", System.Data.DataRowVersion.Original, Nothing))
        '
        'DsStart1
        '
        Me.DsStart1.DataSetName = "dsStart"
        Me.DsStart1.Locale = New System.Globalization.CultureInfo("cs-CZ")
        Me.DsStart1.Namespace = "http://www.tempuri.org/dsStart.xsd"
        '
        'DAUlozeno1
        '
        Me.DAUlozeno1.DeleteCommand = Me.OleDbDeleteCommand2
        Me.DAUlozeno1.InsertCommand = Me.OleDbInsertCommand2
        Me.DAUlozeno1.SelectCommand = Me.OleDbSelectCommand2
        Me.DAUlozeno1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TUlozeni1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("nNazevDPH", "nNazevDPH"), New System.Data.Common.DataColumnMapping("nPDPH", "nPDPH"), New System.Data.Common.DataColumnMapping("nKDPH", "nKDPH"), New System.Data.Common.DataColumnMapping("nTextDPH", "nTextDPH"), New System.Data.Common.DataColumnMapping("nCisloDPH", "nCisloDPH"), New System.Data.Common.DataColumnMapping("nTVolani", "nTVolani"), New System.Data.Common.DataColumnMapping("nDruhLinky", "nDruhLinky"), New System.Data.Common.DataColumnMapping("nPausalVolani", "nPausalVolani"), New System.Data.Common.DataColumnMapping("nSluzbyVolani", "nSluzbyVolani"), New System.Data.Common.DataColumnMapping("nT1T", "nT1T"), New System.Data.Common.DataColumnMapping("nC1T", "nC1T"), New System.Data.Common.DataColumnMapping("nTextTVolani", "nTextTVolani"), New System.Data.Common.DataColumnMapping("nCisloTVolani", "nCisloTVolani"), New System.Data.Common.DataColumnMapping("nTInternet", "nTInternet"), New System.Data.Common.DataColumnMapping("nPausalInternet", "nPausalInternet"), New System.Data.Common.DataColumnMapping("nSluzbyInternet", "nSluzbyInternet"), New System.Data.Common.DataColumnMapping("nT1I", "nT1I"), New System.Data.Common.DataColumnMapping("nC1I", "nC1I"), New System.Data.Common.DataColumnMapping("nTextTInternet", "nTextTInternet"), New System.Data.Common.DataColumnMapping("nCisloTInternet", "nCisloTInternet"), New System.Data.Common.DataColumnMapping("nDruhSP", "nDruhSP")})})
        Me.DAUlozeno1.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM TUlozeni1 WHERE (ID = ?) AND (nC1I = ? OR ? IS NULL AND nC1I IS NULL)" & _
            " AND (nC1T = ? OR ? IS NULL AND nC1T IS NULL) AND (nCisloDPH = ? OR ? IS NULL A" & _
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
            " OR ? IS NULL AND nTVolani IS NULL) AND (nTextDPH = ? OR ? IS NULL AND nTextDPH " & _
            "IS NULL) AND (nTextTInternet = ? OR ? IS NULL AND nTextTInternet IS NULL) AND (n" & _
            "TextTVolani = ? OR ? IS NULL AND nTextTVolani IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection2
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nC1I", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nC1I", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nC1I1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nC1I", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nC1T", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nC1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nC1T1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nC1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloDPH", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloDPH1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloTInternet", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloTInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloTInternet1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloTInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloTVolani", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloTVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nCisloTVolani1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloTVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nDruhLinky", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nDruhLinky", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nDruhLinky1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nDruhLinky", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nDruhSP", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nDruhSP", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nKDPH", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nKDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nKDPH1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nKDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevDPH", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nNazevDPH1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nNazevDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPDPH", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPDPH1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPausalInternet", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPausalInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPausalInternet1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPausalInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPausalVolani", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPausalVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nPausalVolani1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nPausalVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nSluzbyInternet", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nSluzbyInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nSluzbyInternet1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nSluzbyInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nSluzbyVolani", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nSluzbyVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nSluzbyVolani1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nSluzbyVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nT1I", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nT1I", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nT1I1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nT1I", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nT1T", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nT1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nT1T1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nT1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTInternet", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTInternet1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTVolani", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTVolani1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextDPH", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextDPH1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextDPH", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextTInternet", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextTInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextTInternet1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextTInternet", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextTVolani", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextTVolani", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_nTextTVolani1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nTextTVolani", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbConnection2
        '
        Me.OleDbConnection2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password="""";User ID=Admin;Data Source=NZaklad.mdb;" & _
            "Mode=Share Deny None;Extended Properties="""";Jet OLEDB:System database="""";Jet OLEDB:Registry Path="""";" & _
            "Jet OLEDB:Database Password="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1;" & _
            "Jet OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Jet OLEDB:New Database Password="""";" & _
            "Jet OLEDB:Create System Database=False;Jet OLEDB:Encrypt Database=False;Jet OLEDB:Don't Copy Locale on Compact=False;" & _
            "Jet OLEDB:Compact Without Replica Repair=False;Jet OLEDB:SFP=False"
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO TUlozeni1(nC1I, nC1T, nCisloDPH, nCisloTInternet, nCisloTVolani, nDru" & _
            "hLinky, nDruhSP, nKDPH, nNazevDPH, nPausalInternet, nPausalVolani, nPDPH, nSluzby" & _
            "Internet, nSluzbyVolani, nT1I, nT1T, nTextDPH, nTextTInternet, nTextTVolani, nTI" & _
            "nternet, nTVolani) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
            "?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection2
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nC1I", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nC1I", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nC1T", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nC1T", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloDPH", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloDPH", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloTInternet", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloTInternet", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nCisloTVolani", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(0, Byte), "nCisloTVolani", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("nDruhLinky", System.Data.OleDb.OleDbType.VarWChar, 50, "nDruhLinky"))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

#End Region
End Class
