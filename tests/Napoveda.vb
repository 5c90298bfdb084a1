' Tests for the Nápověda menu: one opens the help window and checks that its text names every
' main-menu item, and the other opens About with a registration number set only for that test.
' Both close their window in a step and use Program.Otevrene to confirm which window opened.
Imports Telefon_Detail

''' <summary>The help and the About window of the menu Nápověda.</summary>
Public Class NapovedaAOProgramu
    Public Sub New()
        Program.Spust()
    End Sub

    <Fact>
    Public Sub NapovedaPopiseKazdouPolozkuHlavnihoMenu()
        Program.Na(Sub() frmHlavni.mnNap.PerformClick(), Sub(f) frmNapoveda.btZavrit.PerformClick())
        ' Otevrene records the Name of each modal window, other than a message box, that received
        ' a step.
        Assert.Equal("Napoveda", Program.Otevrene.Last())
        Assert.False(frmNapoveda.Visible)
        For Each menu As MenuItem In frmHlavni.Menu.MenuItems
            For Each polozka As MenuItem In menu.MenuItems
                ' Items whose text starts with "-" are separators and are skipped; sub-items are
                ' all checked.
                If Not polozka.Text.StartsWith("-") Then Assert.Contains(polozka.Text, frmNapoveda.txtNapoveda.Text)
                For Each podpolozka As MenuItem In polozka.MenuItems
                    Assert.Contains(podpolozka.Text, frmNapoveda.txtNapoveda.Text)
                Next
            Next
        Next
    End Sub

    <Fact>
    Public Sub OProgramuUkazeObrazekVerziARegistracniKod()
        Dim puvodni = RegistrCislo
        RegistrCislo = 123456
        Try
            Program.Na(Sub() frmHlavni.Oprogramu.PerformClick(), Sub(f) frmOProgramu.btOK.PerformClick())
        Finally
            ' Restoring in Finally keeps the test number out of later tests even when Na throws.
            RegistrCislo = puvodni
        End Try
        Assert.Equal("OProgramu", Program.Otevrene.Last())
        Assert.NotNull(frmOProgramu.pBox.Image)
        Assert.Equal("Verze programu :  3.5.01", frmOProgramu.lblVerze.Text)
        Assert.Equal("Registrační kód :   123456", frmOProgramu.lblRegCislo.Text)
    End Sub
End Class
