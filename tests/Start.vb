' Checks the first start made by Program.Spust and the Ostatni settings window. In Konec, it
' checks that the exit saves the settings for the next start. Konec disposes the program's
' windows, so the orderer in Poradi runs it after every other class.
Imports Telefon_Detail

''' <summary>Jobs 1 and 19: the start of a new install and the billing days.</summary>
Public Class Start
    Public Sub New()
        Program.Spust()
    End Sub

    <Fact>
    Public Sub PrvniSpusteniProvedeNastaveniAOtevreHlavniOkno()
        Assert.Contains(Program.Zpravy, Function(z) z.StartsWith("První spuštení programu"))
        ' Spust queues steps that answer Ostatni and then close Global, so these two open first.
        Assert.Equal({"Ostatni", "Global"}, Program.Otevrene.Take(2))
        Assert.Equal(8, frmHlavni.Menu.MenuItems.Count)
        Using u As New Uvod()
            u.StartAplikace()
            Assert.Equal("3.5.01", u.lbVerze.Text)
            Assert.Equal(CStr(Date.Today), u.lblDatum.Text)
            ' A new Uvod reads the stored start count, which is 1 after the first run.
            Assert.Equal("1", u.lblPocetSpusteni.Text)
            Assert.NotNull(u.pBox.Image)
        End Using
    End Sub

    <Fact>
    Public Sub OstatniUloziDnyVynulujePocitadloAZavre()
        Program.Na(Sub() frmHlavni.mnOstatni.PerformClick(),
                   Sub(f)
                       frmOstatni.nmUP.Value = 12
                       frmOstatni.nmUPK.Value = 20
                       frmOstatni.btUlozDen.PerformClick()
                   End Sub)
        Assert.Equal("12", Obdobi)
        Assert.Equal("20", ObdobiK)
        Program.Na(Sub() frmHlavni.mnOstatni.PerformClick(), Sub(f) frmOstatni.btVynuluj.PerformClick())
        Assert.Contains("Vynulování počitadla: Počitadlo spuštění programu bylo vynulováno.", Program.Zpravy)
        Using u As New Uvod()
            u.StartAplikace()
            Assert.Equal("0", u.lblPocetSpusteni.Text)
        End Using
        ' Button1 closes the window, and the day stays 12.
        Program.Na(Sub() frmHlavni.mnOstatni.PerformClick(), Sub(f) frmOstatni.Button1.PerformClick())
        Assert.False(frmOstatni.Visible)
        Assert.Equal("12", Obdobi)
    End Sub
End Class

''' <summary>Job 24: the exit saves the settings, and the next start reads them.</summary>
Public Class Konec
    Public Sub New()
        Program.Spust()
    End Sub

    <Fact>
    Public Sub KonecUloziNastaveniProDalsiStart()
        Dim dny = Obdobi
        Program.Na(Sub() NazevPoplatky1 = "Poplatek za zkoušku")
        ' Ukonci exits through the menu and waits until no window is open.
        Program.Ukonci()
        ' Cleared, so only the stored settings can bring them back.
        NazevPoplatky1 = "" : Obdobi = ""
        Dim pocet As Integer
        Using u As New Uvod()
            u.StartAplikace()
            pocet = CInt(u.lblPocetSpusteni.Text)
            Assert.False(PS)
            ' Calls the splash's OnDeactivate, as the live run does once the next window opens.
            Program.Predej(u)
        End Using
        Using u As New Uvod()
            u.StartAplikace()
            ' Each StartAplikace counts one more start.
            Assert.Equal(pocet + 1, CInt(u.lblPocetSpusteni.Text))
        End Using
        Assert.Equal(dny, Obdobi)
        Using h As New Hlavni()
            ' StartHlavni is private, so it is called by reflection to load the fee name.
            GetType(Hlavni).GetMethod("StartHlavni", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(h, Nothing)
        End Using
        Assert.Equal("Poplatek za zkoušku", NazevPoplatky1)
    End Sub
End Class
