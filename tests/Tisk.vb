Imports System.Diagnostics
Imports System.Drawing.Printing
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Telefon_Detail

''' <summary>
''' Printing the split report (frmTisk) and the call list (frmVypis's Tisk menu), only
''' when registered, on CUPS's PDF printer (stubs/services), for a Karneval statement loaded by
''' the program. Contacts of one business and one private number are put in the loaded directory
''' for the test's time; the third number is unmatched.
''' </summary>
Public Class Tisk
    Private Const Odmitnuti = "Nelze tisknout !: V neregistrované verzi programu nelze vytvářet tiskové výstupy !"

    Public Sub New()
        Program.Spust()
    End Sub

    ''' <summary>
    ''' Unregistered, every print item of both windows stops at the message, no dialog opens.
    ''' </summary>
    <Fact>
    Public Sub NeregistrovanyProgramNetiskne()
        Dim pred = Program.Zpravy.Count
        Registrovano = False
        NactiVypis(Sub(f)
                       frmVypis.mnVzhled.PerformClick()
                       frmVypis.mnNahled.PerformClick()
                       frmVypis.mnTiskni.PerformClick()
                       frmVypis.mnRozuctovani.PerformClick()
                       frmVypis.Close()
                   End Sub,
                   Sub(f)
                       For Each odkaz In {frmRozuctovani.LinkTisk1, frmRozuctovani.LinkTisk2, frmRozuctovani.LinkTisk3, frmRozuctovani.LinkTisk4}
                           Klikni(odkaz)
                       Next
                       f.Close()
                   End Sub)
        Assert.Equal(Enumerable.Repeat(Odmitnuti, 7), Program.Zpravy.Skip(pred))
    End Sub

    ''' <summary>
    ''' The split report opens behind the check; the page setup's landscape reaches the
    ''' preview (the lists break at 80% of the short side: 3 pages), and back in portrait a print
    ''' after the preview reaches the printer (2 pages: the lists, the summary).
    ''' </summary>
    <Fact>
    Public Sub SestavaRozuctovaniSeNahledneAVytiskne()
        Dim strany = 0
        Dim od = Date.Now
        Registrovano = True
        Try
            NactiVypis(Sub(f)
                           frmVypis.mnRozuctovani.PerformClick()
                           frmVypis.Close()
                       End Sub,
                       Sub(f)
                           Klikni(frmRozuctovani.LinkTisk2)
                           f.Close()
                       End Sub,
                       Sub(f)
                           Klikni(frmTisk.LLVzhled)
                           Klikni(frmTisk.LLNahled)
                           Klikni(frmTisk.LLVzhled)
                           Klikni(frmTisk.LLTisk)
                           f.Close()
                       End Sub,
                       NaVysku(False),
                       Sub(f) strany = StranyNahledu(f),
                       NaVysku(True),
                       Sub(f) f.AcceptButton.PerformClick())
        Finally
            Registrovano = False
        End Try
        Assert.Equal(3, strany)
        Dim text = Vytisknuto(od, 2)
        For Each s In {"Hovory soukromé", "222333444", "Firma Beta s.r.o.", "777111222", "Firma Alfa s.r.o.", "Hovory nenalezené", "604999888",
                       "Rekapitulace náhrad za období"}
            Assert.Contains(s, text)
        Next
    End Sub

    ''' <summary>
    ''' Printed in landscape, the unmatched calls run on to a second page with their own heading
    ''' again, while the business calls (before the empty free list) stay on the first.
    ''' </summary>
    <Fact>
    Public Sub SestavaNaSirkuNeopakujeHotoveNadpisy()
        Dim od = Date.Now
        Registrovano = True
        Try
            NactiVypis(Sub(f)
                           frmVypis.mnRozuctovani.PerformClick()
                           frmVypis.Close()
                       End Sub,
                       Sub(f)
                           Klikni(frmRozuctovani.LinkTisk2)
                           f.Close()
                       End Sub,
                       Sub(f)
                           Klikni(frmTisk.LLVzhled)
                           Klikni(frmTisk.LLTisk)
                           f.Close()
                       End Sub,
                       NaVysku(False),
                       Sub(f) f.AcceptButton.PerformClick())
        Finally
            Registrovano = False
        End Try
        Dim text = Vytisknuto(od, 3)
        Assert.Equal({1, 2}, {"Hovory služební", "Hovory nenalezené"}.Select(Function(s) Split(text, s).Length - 1))
    End Sub

    ''' <summary>
    ''' The call list prints on the printer, its right columns (Cena, Skuteč. délka) and
    ''' totals too, and a preview after the print still renders its page.
    ''' </summary>
    <Fact>
    Public Sub VypisHovoruSeVytiskneANahledne()
        Dim strany = 0
        Dim od = Date.Now
        Registrovano = True
        Try
            NactiVypis(Sub(f)
                           frmVypis.mnTiskni.PerformClick()
                           frmVypis.mnNahled.PerformClick()
                           frmVypis.Close()
                       End Sub,
                       Sub(f) f.AcceptButton.PerformClick(),
                       Sub(f) strany = StranyNahledu(f))
        Finally
            Registrovano = False
        End Try
        Assert.Equal(1, strany)
        Dim text = Vytisknuto(od, 1)
        For Each s In {"Detailní výpis", "15.03.2006", "777111222", "222333444", "604999888", "3,50", "0:03:25", "Provolané minuty celkem", "s DPH"}
            Assert.Contains(s, text)
        Next
    End Sub

    ''' <summary>
    ''' Loads a Karneval statement of three calls through the main menu, its windows answered by
    ''' the steps, with a business and a private contact in the loaded directory meanwhile.
    ''' </summary>
    Private Sub NactiVypis(ParamArray kroky As Action(Of Form)())
        Dim cesta = Path.Combine(Program.Slozka, "tisk-karneval.txt")
        File.WriteAllText(cesta, "15.03.2006 10:15:00 1 777111222 0:03:25 3.50 Místní volání" & vbCrLf &
                          "16.03.2006 11:00:00 1 222333444 0:01:10 2.00 Meziměstské volání" & vbCrLf &
                          "17.03.2006 12:00:00 1 604999888 0:02:00 4.00 Ostatní volání" & vbCrLf)
        Dim kontakty = frmHlavni.DsTelSeznam1.Tables("TelData")
        Dim radky As New List(Of DataRow)
        Program.Na(Sub()
                       For Each k In {("Firma Alfa s.r.o.", "777111222", True), ("Firma Beta s.r.o.", "222333444", False)}
                           Dim r = kontakty.NewRow()
                           r("Nazev") = k.Item1 : r("Telefon1") = k.Item2 : r("KodSS") = k.Item3
                           kontakty.Rows.Add(r)
                           radky.Add(r)
                       Next
                   End Sub)
        Try
            Program.Na(Sub() frmHlavni.mnNactiKarneval.PerformClick(), {Program.Soubor(cesta)}.Concat(kroky).ToArray())
        Finally
            Program.Na(Sub() radky.ForEach(Sub(r) r.Delete()))
        End Try
    End Sub

    ''' <summary>A step for the page setup dialog: portrait or landscape, then OK.</summary>
    Private Shared Function NaVysku(vyska As Boolean) As Action(Of Form)
        Return Sub(f)
                   Pole(Of RadioButton)(frmTisk.PageSetupDialog1, If(vyska, "radio_portrait", "radio_landscape")).Checked = True
                   f.AcceptButton.PerformClick()
               End Sub
    End Function

    ''' <summary>Clicks a link label as the user does: with the mouse, amid its caption as drawn.</summary>
    Private Shared Sub Klikni(odkaz As LinkLabel)
        If TypeOf odkaz.Parent Is TabPage Then CType(odkaz.Parent.Parent, TabControl).SelectedTab = CType(odkaz.Parent, TabPage)
        Dim sloupce = Program.Popisek(odkaz, 0)
        Assert.True(sloupce.Count > 0, odkaz.Name & ": popisek není vidět")
        Dim bod As New MouseEventArgs(MouseButtons.Left, 1, sloupce(sloupce.Count \ 2), odkaz.Height \ 2, 0)
        For Each udalost In {"OnMouseDown", "OnMouseUp"}
            GetType(LinkLabel).GetMethod(udalost, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(odkaz, {bod})
        Next
    End Sub

    Private Shared Function Pole(Of T)(o As Object, nazev As String) As T
        Return CType(o.GetType().GetField(nazev, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o), T)
    End Function

    ''' <summary>The pages that a print preview window rendered; closes the window.</summary>
    Private Shared Function StranyNahledu(f As Form) As Integer
        CType(f, PrintPreviewDialog).PrintPreviewControl.Refresh() ' renders the pages, if not yet
        Dim strany = Pole(Of PreviewPageInfo())(CType(f, PrintPreviewDialog).PrintPreviewControl, "page_infos")
        f.Close()
        Return strany.Count(Function(s) s.Image IsNot Nothing)
    End Function

    ''' <summary>
    ''' Waits for the PDF that CUPS's PDF printer writes (cups-pdf's Out, ~/PDF) after the time
    ''' given, checks its page count and returns its text.
    ''' </summary>
    Private Shared Function Vytisknuto(od As Date, strany As Integer) As String
        Dim slozka = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim konec = Date.Now.AddSeconds(60)
        Do
            Dim pdf = If(Directory.Exists(slozka), New DirectoryInfo(slozka).GetFiles("*.pdf"), {}).
                Where(Function(s) s.LastWriteTime >= od).OrderBy(Function(s) s.LastWriteTime).LastOrDefault()
            If pdf IsNot Nothing Then
                Dim info = Spust("pdfinfo", """" & pdf.FullName & """")
                If info.Contains("Pages:") Then
                    Assert.Matches("Pages: +" & strany & "\n", info)
                    Return Spust("pdftotext", "-q """ & pdf.FullName & """ -")
                End If
            End If
            If Date.Now > konec Then Throw New TimeoutException("Tiskárna PDF nevytvořila soubor v " & slozka)
            Thread.Sleep(500)
        Loop
    End Function

    Private Shared Function Spust(prikaz As String, argumenty As String) As String
        Dim psi As New ProcessStartInfo(prikaz, argumenty) With {.UseShellExecute = False, .RedirectStandardOutput = True,
                                                                 .StandardOutputEncoding = Text.Encoding.UTF8}
        Using p = Process.Start(psi)
            Dim vystup = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return vystup
        End Using
    End Function
End Class
