''' <summary>
''' A settings form that loads one start-record row into DsUpravStart1 and lets the user edit the
''' billing period's first and last day (T20, T30) or zero the PocetSpusteni launch counter. Both
''' edit handlers change Rows(0) in memory and write it back through DaOpravStart, so they rely on
''' the row filled in Ostatni_Load. Saving also sets PrvniSpusteni to 2, reloads the row and copies
''' the stored days into Obdobi and ObdobiK as strings. A failed update shows the exception and
''' leaves the form open.
''' </summary>
Public Class Ostatni

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Ostatni_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ChDir(InstalAdr)
        ' Clearing before Fill keeps Rows(0) the freshly read record rather than an older copy.
        DsUpravStart1.Clear()
        DaOpravStart.Fill(DsUpravStart1)
        Try
            ' Rows(0) needs at least one row. A non-numeric value, or one outside 1 to 31, throws
            ' here; a bad T30 makes nmUPK fall back to 1.
            nmUP.Value = CDec(DsUpravStart1.TabStart1.Rows(0).Item("T20").ToString)
        Catch ex As Exception
        End Try
        Try
            nmUPK.Value = CDec(DsUpravStart1.TabStart1.Rows(0).Item("T30").ToString)
        Catch ex As Exception
            nmUPK.Value = 1
        End Try
    End Sub

    Private Sub btVynuluj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVynuluj.Click
        DsUpravStart1.TabStart1.Rows(0).Item("PocetSpusteni") = 0
        Try
            DaOpravStart.Update(DsUpravStart1)
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        MsgBox("Počitadlo spuštění programu bylo vynulováno.", , "Vynulování počitadla")
        Me.Close()
    End Sub

    Private Sub btUlozDen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUlozDen.Click
        ChDir(InstalAdr)
        PrvniSpusteni = 2
        DsUpravStart1.TabStart1.Rows(0).Item("T20") = nmUP.Value
        DsUpravStart1.TabStart1.Rows(0).Item("T30") = nmUPK.Value
        DsUpravStart1.TabStart1.Rows(0).Item("PrvniSpusteni") = PrvniSpusteni
        Try
            DaOpravStart.Update(DsUpravStart1)
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        ' The reload makes Obdobi match what was stored; for example, a saved T20 of 15 gives
        ' Obdobi "15".
        DsUpravStart1.Clear()
        DaOpravStart.Fill(DsUpravStart1)
        Obdobi = CStr(DsUpravStart1.TabStart1.Rows(0).Item("T20"))
        ObdobiK = CStr(DsUpravStart1.TabStart1.Rows(0).Item("T30"))
        MsgBox("První den zúčtovacího období byl uložen.", , "Zůčtovací den")
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
