' Tests the tariff settings window and the settings view it opens: each test chooses values, saves
' them by link clicks, and then checks the window's labels, Module1's fields and Program.Zpravy.
' The constructor copies Module1's value-typed and string fields through reflection, and Dispose
' writes them back inside Program.Na, so one test's choices do not reach the next. VGlobal opens
' the window from the main menu and wraps the test's action, appending the click on Pokračovat.
' Any further steps answer the windows opened afterwards. Klikni stands in for a user's click on a
' link label, which has no PerformClick.
Imports System.Reflection
Imports Telefon_Detail

''' <summary>
''' The form Global (Globální nastavení > Nastavení tarifů) and the view Nastaveni.
''' Each test puts Module1's settings back afterwards, for the tests of other classes.
''' </summary>
Public Class Tarify
    Implements IDisposable

    ''' <summary>
    ''' Keyed by field; holds only fields of value types and strings.
    ''' </summary>
    Private ReadOnly puvodni As New Dictionary(Of FieldInfo, Object)

    Public Sub New()
        Program.Spust()
        For Each pole In GetType(Uvod).Assembly.GetType("Telefon_Detail.Module1").GetFields()
            ' GetFields without flags returns the public fields; Module1's are static, hence
            ' GetValue(Nothing). Fields of other reference types are neither saved nor restored.
            If pole.FieldType.IsValueType OrElse pole.FieldType Is GetType(String) Then puvodni(pole) = pole.GetValue(Nothing)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The restore runs inside Program.Na, the same way the tests elsewhere set Module1 values.
        Program.Na(Sub()
                       For Each p In puvodni
                           p.Key.SetValue(Nothing, p.Value)
                       Next
                   End Sub)
    End Sub

    ''' <summary>A user's click on a link (LinkLabel has no PerformClick).</summary>
    Private Shared Sub Klikni(odkaz As LinkLabel)
        ' Invokes the protected OnLinkClicked with the label's first link, so the label needs at
        ' least one link; only the click handlers run, no mouse events.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(odkaz, {New LinkLabelLinkClickedEventArgs(odkaz.Links(0))})
    End Sub

    ''' <summary>Opens the form from the main menu, runs the user's steps in it, and closes it by Pokračovat.</summary>
    Private Shared Sub VGlobal(akce As Action(Of [Global]), ParamArray dalsi As Action(Of Form)())
        ' The first step receives the window opened by the menu, casts it to Global, runs the
        ' test's action and then clicks Pokračovat; the steps in dalsi answer windows opened after
        ' it.
        Dim kroky As New List(Of Action(Of Form)) From {Sub(f)
                                                            akce(CType(f, [Global]))
                                                            frmGlobal.btPokracovat.PerformClick()
                                                        End Sub}
        kroky.AddRange(dalsi)
        Program.Na(Sub() frmHlavni.mnTarify.PerformClick(), kroky.ToArray())
    End Sub

    <Fact>
    Public Sub TarifBalicekAEucetSeUloziAZobrazi()
        Dim prehled As String = Nothing
        VGlobal(Sub(g)
                    ' Every combo box must offer more than two choices.
                    For Each cb In {g.cbInternet, g.cbEucet, g.cbPristroj, g.cbPevna, g.cbMobil, g.cbZahranici, g.cbINaDoma, g.cbOmezeni, g.cbMemobox, g.cbDPH}
                        Assert.True(cb.Items.Count > 2, cb.Name)
                    Next
                    g.rbTelLinkaT.PerformClick()
                    g.cbTelTarif.SelectedItem = "Komfort"
                    Klikni(g.UlozTelTarif)
                    g.TabControl1.SelectedTab = g.Balicky
                    g.cbMobil.SelectedItem = "Mobil 60"
                    Klikni(g.UlozBalicek)
                    g.TabControl1.SelectedTab = g.EUcet
                    g.cbEucet.SelectedItem = "E-účet s výpisem"
                    Klikni(g.UlozEucet)
                    ' The second figure is the first times the VAT factor: 290 × 1.19 = 345.10, as
                    ' for Mobil 280 × 1.19 = 333.20 below.
                    Assert.Equal({"Komfort", "290,00 / 345,10", "Mobil 60", "E-účet s výpisem"}, {g.lblNazevT.Text, g.lblPausalT.Text, g.lblMobil.Text, g.lblEucet.Text})
                    ' Opens the Nastaveni view, which the second step answers.
                    g.btZobraz.PerformClick()
                End Sub,
                Sub(f)
                    ' The text is copied before Zavřít closes the view.
                    prehled = frmNastaveni.txtNastaveni.Text
                    frmNastaveni.btZavrit.PerformClick()
                End Sub)
        Assert.Equal({"Komfort", "Telefonní linka", "Mobil 60", "E-účet s výpisem"}, {TVolani, DruhLinky, NazevMobil, NazevEUcet})
        Assert.Equal({290.0F, 280.0F, 25.0F}, {PausalVolani, CenaMobil, PausalEucet})
        Assert.Contains("Tarif: Komfort", prehled)
        Assert.Contains("Mobil: Mobil 60, 280,00 / 333,20", prehled)
        Assert.Contains("E-účet: E-účet s výpisem", prehled)
    End Sub

    <Fact>
    Public Sub DruhLinkyUrcujeSluzbyAVolneMinuty()
        VGlobal(Sub(g)
                    g.rbISDNT.PerformClick()
                    g.cbTelTarif.SelectedItem = "ISDN Business"
                    Klikni(g.UlozTelTarif)
                    g.TabControl1.SelectedTab = g.Memobox
                    ' On an ISDN line, Memobox offers only None and ISDN Box.
                    Assert.Equal({"None", "ISDN Box"}, g.cbMemobox.Items.Cast(Of String)())
                    g.cbMemobox.SelectedIndex = 1
                    Klikni(g.UlozMemobox)
                    Assert.Equal("Schránka ISDN Box", NazevMemobox)
                    g.TabControl1.SelectedTab = g.Infolimit
                    ' Saving Infolimit on a digital line is refused; the warning is asserted after
                    ' the window closes.
                    Klikni(g.UlozInfolimit)
                    Assert.Equal("Služba neaktivní", g.lblSluzbaI.Text)
                    g.TabControl1.SelectedTab = g.Pratele
                    Klikni(g.UlozPratele)
                    Assert.Equal({"Partneři", "50,00 / 59,50"}, {g.lblSluzbaP.Text, g.lblCenaPratele.Text})
                    ' The second save leaves CisloPratele at 0.
                    Klikni(g.UlozPratele)
                    Assert.Equal(0.0F, CisloPratele)
                    g.TabControl1.SelectedTab = g.Telefon
                    g.rbKarneval.PerformClick()
                    Assert.True(g.lblVM.Visible)
                    g.cbTelTarif.SelectedItem = "Karneval Plus"
                    Klikni(g.UlozTelTarif)
                    Assert.Equal("150", g.lblVolneMinuty.Text)
                    ' Switching back to a telephone line while ISDN Box is chosen gives a warning
                    ' and drops Memobox, as checked after the window closes.
                    g.rbTelLinkaT.PerformClick()
                    g.cbTelTarif.SelectedItem = "Standard"
                    Klikni(g.UlozTelTarif)
                End Sub)
        Assert.Contains("Upozornění: K digitální lince nelze službu ""Infolimit"" zřizovat", Program.Zpravy)
        Assert.Contains("Upozornění: K telefonní lince nelze službu ""ISDN BOX"" zřizovat, vyberte jiný druh schránky Memobox", Program.Zpravy)
        Assert.Equal({"Standard", "Telefonní linka", "Bez služby ""Memobox"""}, {TVolani, DruhLinky, NazevMemobox})
        ' The 150 free minutes of Karneval Plus stay in VolneMinutyK after the tariff is changed
        ' to Standard.
        Assert.Equal(150, VolneMinutyK)
    End Sub

    <Fact>
    Public Sub RozuctovaniRucneAutomatickyANenalezenaCisla()
        VGlobal(Sub(g)
                    g.TabControl1.SelectedTab = g.Pomer
                    g.rbRucni.PerformClick()
                    g.nmPomer.Value = 30
                    Klikni(g.UlozRozuctovani)
                    Assert.Equal({"Vlastní nastevení", "30", "30"}, {NazevPomer, PomerT, g.lblPomer.Text})
                    ' After the save, the manual choice is unchecked and its number field
                    ' disabled.
                    Assert.False(g.rbRucni.Checked OrElse g.nmPomer.Enabled)
                    g.rbAutomat.PerformClick()
                    g.cbPomer.SelectedIndex = 0
                    Klikni(g.UlozRozuctovani)
                    Assert.Equal({"Podle minut", "Automatické poměrování"}, {g.lblNazevRoz.Text, g.lblPomer.Text})
                    g.TabControl1.SelectedTab = g.Rozucto
                    g.rbNzSl.PerformClick()
                    g.rbNpSk.PerformClick()
                    Klikni(g.UlozRozucto2)
                    Assert.Equal({"Služebním", "Soukromým"}, {g.lblPrirazNz.Text, g.lblPrirazNp.Text})
                    Assert.False(g.rbNzSl.Checked OrElse g.rbNpSk.Checked)
                End Sub)
        ' These are the values that the saved selections leave in Module1.
        Assert.Equal(500, PomerX)
        Assert.False(NenalezeneP)
        Assert.True(NezpoplatneneP)
    End Sub

    <Fact>
    Public Sub OstatniPoplatkyADph()
        VGlobal(Sub(g)
                    g.TabControl1.SelectedTab = g.Ostatni
                    ' All four slots are emptied first, so the later adds fill them from slot 1.
                    For Each b In {g.btSmaz1, g.btSmaz2, g.btSmaz3, g.btSmaz4}
                        b.PerformClick()
                    Next
                    g.txtNazevP.Text = "Poplatek za zkoušku"
                    ' A non-numeric price is rejected with the number-format message, and slot 1
                    ' stays "(None)".
                    g.txtPoplatek.Text = "sto"
                    Klikni(g.UlozOstatni)
                    Assert.Equal("(None)", g.lblPoplatek1.Text)
                    ' Five fees go into four slots: fees 1 to 4 fill them, and the fifth produces
                    ' the occupied-positions message.
                    For i = 1 To 5
                        g.txtNazevP.Text = "Poplatek " & i
                        g.txtPoplatek.Text = CStr(100 * i)
                        Klikni(g.UlozOstatni)
                    Next
                    ' 400 × 1.19 = 476.00.
                    Assert.Equal({"Poplatek 1", "Poplatek 4", "400,00 / 476,00"}, {g.lblPoplatek1.Text, g.lblPoplatek4.Text, g.lblCP4.Text})
                    g.btSmaz2.PerformClick()
                    Assert.Equal("(None)", g.lblPoplatek2.Text)
                    g.TabControl1.SelectedTab = g.DPH
                    g.cbDPH.SelectedItem = "DPH 5 %"
                    Klikni(g.UlozDPH)
                    ' After DPH 5 % is chosen, slot 1 shows 100 × 1.05 = 105.00, and kDPH becomes
                    ' 1.05.
                    Assert.Equal({"DPH 5 %", "5", "100,00 / 105,00"}, {g.lblNazevDPH.Text, g.lblDPH.Text, g.lblCP1.Text})
                End Sub)
        Assert.Contains("Špatné číslo !!: Zadejte správný formát čísla !", Program.Zpravy)
        Assert.Contains(Program.Zpravy, Function(z) z.StartsWith("Obsazené pozice !!"))
        ' Deleting slot 2 resets its name to "(None)" and its price to 0.
        Assert.Equal({"Poplatek 1", "(None)", "Poplatek 3"}, {NazevPoplatky1, NazevPoplatky2, NazevPoplatky3})
        Assert.Equal({100.0F, 0.0F, 1.05F}, {CenaPoplatky1, CenaPoplatky2, kDPH})
    End Sub
End Class
