Imports Telefon_Detail

''' <summary>Job 1 and 19: the start of a new install and the billing days.</summary>
Public Class Start
    Public Sub New()
        Program.Spust(Sub(f)
                          frmOstatni.nmUP.Value = 5
                          frmOstatni.nmUPK.Value = 7
                          frmOstatni.btUlozDen.PerformClick()
                      End Sub,
                      Program.Zavri)
    End Sub

    <Fact>
    Public Sub PrvniSpusteniProvedeNastaveni()
        Assert.Contains(Program.Zpravy, Function(z) z.StartsWith("První spuštení programu"))
        Assert.Equal({"Ostatni", "Global"}, Program.Otevrene.Take(2))
        Assert.Equal("5", Obdobi)
        Assert.Equal("7", ObdobiK)
        Assert.Equal(8, frmHlavni.Menu.MenuItems.Count)
    End Sub
End Class
