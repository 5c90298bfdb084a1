Imports System.Environment
Imports System.Math
Imports System.Data.OleDb
Imports System.IO.File
Imports System.Drawing.Printing
Imports System.Windows.Forms

Partial Public Class [Global]
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        '
        'DAInternet
        '
        Me.DAInternet.SelectCommand = Me.OleDbSelectCommand3
        Me.DAInternet.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TInternet", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("NazevI", "NazevI"), New System.Data.Common.DataColumnMapping("CenaI", "CenaI"), New System.Data.Common.DataColumnMapping("PopisI", "PopisI"), New System.Data.Common.DataColumnMapping("T1I", "T1I")})})
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT CenaI, ID, NazevI, PopisI, T1I FROM TInternet"
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection1
        '
        'DAPevna
        '
        Me.DAPevna.SelectCommand = Me.OleDbSelectCommand6
        Me.DAPevna.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TBalicekPevna", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("NazevB", "NazevB"), New System.Data.Common.DataColumnMapping("CenaB", "CenaB"), New System.Data.Common.DataColumnMapping("PopisB", "PopisB")})})
        '
        'OleDbSelectCommand6
        '
        Me.OleDbSelectCommand6.CommandText = "SELECT CenaB, ID, NazevB, PopisB FROM TBalicekPevna"
        Me.OleDbSelectCommand6.Connection = Me.OleDbConnection1
        '
        'DAMobil
        '
        Me.DAMobil.SelectCommand = Me.OleDbSelectCommand7
        Me.DAMobil.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TBalicekMobil", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("NazevB", "NazevB"), New System.Data.Common.DataColumnMapping("CenaB", "CenaB"), New System.Data.Common.DataColumnMapping("PopisB", "PopisB")})})
        '
        'OleDbSelectCommand7
        '
        Me.OleDbSelectCommand7.CommandText = "SELECT CenaB, ID, NazevB, PopisB FROM TBalicekMobil"
        Me.OleDbSelectCommand7.Connection = Me.OleDbConnection1
        '
        'DAZahranici
        '
        Me.DAZahranici.SelectCommand = Me.OleDbSelectCommand8
        Me.DAZahranici.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TBalicekZahr", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("NazevB", "NazevB"), New System.Data.Common.DataColumnMapping("CenaB", "CenaB"), New System.Data.Common.DataColumnMapping("PopisB", "PopisB")})})
        '
        'OleDbSelectCommand8
        '
        Me.OleDbSelectCommand8.CommandText = "SELECT CenaB, ID, NazevB, PopisB FROM TBalicekZahr"
        Me.OleDbSelectCommand8.Connection = Me.OleDbConnection1
        '
        'DAINaDoma
        '
        Me.DAINaDoma.SelectCommand = Me.OleDbSelectCommand9
        Me.DAINaDoma.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TBalicek INaDoma", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("NazevB", "NazevB"), New System.Data.Common.DataColumnMapping("CenaB", "CenaB"), New System.Data.Common.DataColumnMapping("PopisB", "PopisB")})})
        '
        'OleDbSelectCommand9
        '
        Me.OleDbSelectCommand9.CommandText = "SELECT CenaB, ID, NazevB, PopisB FROM [TBalicek INaDoma]"
        Me.OleDbSelectCommand9.Connection = Me.OleDbConnection1
        '
        'DAEucet
        '
        Me.DAEucet.SelectCommand = Me.OleDbSelectCommand4
        Me.DAEucet.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TEucet", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Nazev", "Nazev"), New System.Data.Common.DataColumnMapping("Platba", "Platba"), New System.Data.Common.DataColumnMapping("T1", "T1"), New System.Data.Common.DataColumnMapping("C1", "C1"), New System.Data.Common.DataColumnMapping("Popis", "Popis")})})
        Me.DAEucet.UpdateCommand = Me.OleDbUpdateCommand4
    End Sub

End Class
