' Tests of contact handling drive the running program through Program.Na: a menu click opens a
' modal window, each queued step fills or presses its controls, and message boxes are answered
' automatically and logged in Program.Zpravy. Karta builds such a step for the card window,
' Tlacitko acts inside the open list window, and Ulozena rereads the database so that checks see
' what was actually saved. All tests share one running program, so each uses its own names and
' numbers, and message checks skip the messages logged before the action.
Imports Telefon_Detail

''' <summary>The contacts of TelTabNew.mdb (add, list, view, edit, delete, search, duplicates).</summary>
Public Class Kontakty
    Public Sub New()
        ' Spust returns at once after the first call, so every test shares one program and one
        ' database.
        Program.Spust()
    End Sub

    ''' <summary>A step for the card: fills its name and numbers and presses the given save button.</summary>
    Friend Shared Function Karta(nazev As String, t1 As String, t2 As String, Optional oprava As Boolean = False) As Action(Of Form)
        ' The step ignores its form argument and works through the default instance frmKarta, so
        ' it must run while the card is the open modal window.
        Return Sub(f)
                   frmKarta.txtNazev.Text = nazev
                   frmKarta.txtT1.Text = t1
                   frmKarta.txtT2.Text = t2
                   If oprava Then frmKarta.btUlozOpravu.PerformClick() Else frmKarta.btUloz.PerformClick()
               End Sub
    End Function

    ''' <summary>The contact as TelTabNew.mdb holds it, read anew through the program's adapter.</summary>
    Friend Shared Function Ulozena(nazev As String) As DsTelSeznam.TelDataRow
        Dim ds As New DsTelSeznam()
        Program.Na(Sub() frmHlavni.DATelSeznam.Fill(ds))
        ' FirstOrDefault gives Nothing when no row has the name, which is how tests prove a card
        ' was not saved or was deleted.
        Return ds.TelData.Rows.Cast(Of DsTelSeznam.TelDataRow)().FirstOrDefault(Function(r) r.Nazev = nazev)
    End Function

    ''' <summary>Marks the contact in the open list and presses one of its buttons.</summary>
    Friend Shared Sub Tlacitko(nazev As String, tlacitko As Button)
        ' The focused item is the one the list's buttons act on; First throws if no item has
        ' exactly this text.
        frmSeznam.LViewSeznam.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = nazev).Focused = True
        tlacitko.PerformClick()
    End Sub

    <Fact>
    Public Sub PridanaKartaSeUloziSVychozimiHodnotami()
        Program.Na(Sub() frmHlavni.mnPridej.PerformClick(),
                   Sub(f)
                       frmKarta.rbSluzebni.Checked = True
                       frmKarta.txtDIC.Text = "CZ25123456"
                       Karta("Firma Alfa s.r.o.", "910000001", "")(f)
                   End Sub)
        Dim r = Ulozena("Firma Alfa s.r.o.")
        ' Only Telefon1 and DIC were typed, so the other values are the ones the card stores for
        ' fields left empty.
        Assert.Equal({"910000001", "0", "-", "-", "CZ25123456", "Neuvedeno"}, {r.Telefon1, r.Telefon6, r.Mesto, r.Poznamky, r.DIC, r.Email})
        ' KodSS is True because rbSluzebni was checked before saving.
        Assert.True(r.KodSS)
    End Sub

    <Fact>
    Public Sub KartaBezNazvuNeboSNeciselnymCislemSeNeulozi()
        ' Counting first lets the assertion below compare only the messages this test produced.
        Dim pred = Program.Zpravy.Count
        Program.Na(Sub() frmHlavni.mnPridej.PerformClick(),
                   Sub(f)
                       Karta("", "910000002", "")(f)
                       ' Neither save closes the card, so both attempts run in the same window,
                       ' and each error box is answered with OK.
                       Karta("Firma Gama s.r.o.", "910000002", "91O")(f)
                       ' After the numeric check fails, the second number field is reset to "0".
                       Assert.Equal("0", frmKarta.txtT2.Text)
                       ' The menu action returns only when the card closes, and an unsaved card
                       ' stays open.
                       frmKarta.btZavri.PerformClick()
                   End Sub)
        Assert.Equal({"Nevyplněné údaje: Nemáte vyplněny všechny povinné údaje !",
                      "Chyba telefonního čísla: Do polí telefonního čísla zadávejte pouze číselné hodnoty !"}, Program.Zpravy.Skip(pred))
        Assert.Null(Ulozena("Firma Gama s.r.o."))
    End Sub

    <Fact>
    Public Sub SeznamZobraziOpraviASmazeKartu()
        ' Steps are taken in the order windows open: two cards from btNova, the view from
        ' btZobrat, then the edit card from btOprav; the delete confirmation is a message box and
        ' takes no step.
        Program.Na(Sub() frmHlavni.mnSeznam.PerformClick(),
                   Sub(f)
                       ' Added, deleted and added again: the card's ID must follow the database's.
                       frmSeznam.btNova.PerformClick()
                       Tlacitko("Firma Beta a.s.", frmSeznam.btSmaz)
                       frmSeznam.btNova.PerformClick()
                       Dim polozka = frmSeznam.LViewSeznam.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Firma Beta a.s.")
                       ' Skip(1) drops the name column; "Soukromý" appears because no business
                       ' option was chosen.
                       Assert.Equal({"910000003", "Soukromý", "-"}, polozka.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Skip(1).Select(Function(s) s.Text))
                       Assert.Equal(CStr(frmHlavni.DsTelSeznam1.TelData.Count), frmSeznam.lblCelkemK.Text)
                       Tlacitko("Firma Beta a.s.", frmSeznam.btZobrat)
                       Tlacitko("Firma Beta a.s.", frmSeznam.btOprav)
                       f.Close()
                   End Sub,
                   Karta("Firma Beta a.s.", "910000003", ""),
                   Karta("Firma Beta a.s.", "910000003", ""),
                   Sub(f)
                       Assert.True(frmKarta.txtNazev.ReadOnly)
                       ' Viewing hides both save buttons, so a view window cannot change the card.
                       Assert.False(frmKarta.btUloz.Visible Or frmKarta.btUlozOpravu.Visible)
                       Assert.Equal("Soukromý", frmKarta.lblSkSl.Text)
                       f.Close()
                   End Sub,
                   Karta("Firma Beta a.s.", "910000004", "910000005", True))
        Dim r = Ulozena("Firma Beta a.s.")
        Assert.Equal({"910000004", "910000005"}, {r.Telefon1, r.Telefon2})
        Program.Na(Sub() frmHlavni.mnSeznam.PerformClick(),
                   Sub(f)
                       Tlacitko("Firma Beta a.s.", frmSeznam.btSmaz)
                       f.Close()
                   End Sub)
        ' The confirmation was answered Yes, because Odpoved stays None and Yes is the default
        ' answer.
        Assert.Contains("Mazaný záznam: Opravdu chcete smazat kartu s názvem  ""Firma Beta a.s.""  ?", Program.Zpravy)
        Assert.Null(Ulozena("Firma Beta a.s."))
    End Sub

    <Fact>
    Public Sub HledejNajdeKartuPodleNazvuICisla()
        Program.Na(Sub() frmHlavni.mnPridej.PerformClick(), Karta("Firma Delta s.r.o.", "910000006", "910000007"))
        Dim pred = Program.Zpravy.Count
        ' zadej fills the first text box of an input window and presses its OK button.
        Dim zadej = Function(text As String) New Action(Of Form)(
            Sub(f)
                f.Controls.OfType(Of TextBox)().First().Text = text
                f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End Sub)
        Program.Na(Sub() frmHlavni.mnSeznam.PerformClick(),
                   Sub(f)
                       frmSeznam.btHledej.PerformClick()
                       ' Each press opens frmHledej, where the step picks the search type, and
                       ' then an input window; that makes four steps in all.
                       frmSeznam.btHledej.PerformClick()
                       f.Close()
                   End Sub,
                   Sub(f) frmHledej.ListBox1.SelectedIndex = 0, zadej("delta"),
                   Sub(f) frmHledej.ListBox1.SelectedIndex = 5, zadej("910000007"))
        Dim zpravy = String.Join("|", Program.Zpravy.Skip(pred))
        Assert.Contains("Nalezená karta: Byla nalezena karta osoby/firmy s názvem  :" & vbCrLf & "                  Firma Delta s.r.o.", zpravy)
        ' The number search was for the second number, 910000007, yet the message shows the card's
        ' first number, 910000006.
        Assert.Contains("Nalezená karta: Byla nalezena karta s telefonním čísle  :" & vbCrLf & "                  910000006" & vbCrLf & "Patřící osobě/firmě " & vbCrLf & "                  Firma Delta s.r.o.", zpravy)
        Assert.DoesNotContain("Politování", zpravy)
    End Sub

    <Fact>
    Public Sub KontrolaDuplicityNajdeCisloDvouKontaktu()
        Program.Na(Sub() frmHlavni.mnPridej.PerformClick(), Karta("Firma Epsilon s.r.o.", "910000008", ""))
        Program.Na(Sub() frmHlavni.mnPridej.PerformClick(), Karta("Firma Zeta a.s.", "910000009", "910000008"))
        Program.Na(Sub() frmHlavni.mnDuplicita.PerformClick())
        Assert.Contains("Firma Epsilon s.r.o. a Firma Zeta a.s." & vbCrLf & "           telefonní číslo: 910000008" & vbCrLf, frmHlavni.txtDupl.Text)
        ' Empty numbers, which are stored as "0", must not be reported as duplicates of each
        ' other.
        Assert.DoesNotContain("telefonní číslo: 0" & vbCrLf, frmHlavni.txtDupl.Text)
        Assert.Contains("TelefonDetail: Byla nalezena duplicitní čísla: 910000008 a 910000008" & vbCrLf & " u účastníka: Firma Epsilon s.r.o. a Firma Zeta a.s.", Program.Zpravy)
    End Sub
End Class
