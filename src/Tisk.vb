' Prints and previews a multi-page call-billing report. It has four call lists (private, business,
' free and unmatched), each followed by minute and cost totals, and then a recap page of flat
' fees, call charges, VAT and the final compensation. The three link handlers share one
' PageSettings object: the page setup link edits it, while the preview and print links reset the
' paging counters, attach those settings and hand PrintDocument1 to a dialog. The document then
' raises PrintPage once per page. PrintPage keeps its place between calls in class fields, reads
' rows from arrays in Module1 and totals from labels on Module1.frmRozuctovani, and ends the
' document only after the recap page.
Imports FreeSMTP.Net
Public Class Tisk

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' One PageSettings object lives as long as the form, so margins, paper and orientation chosen
    ''' in page setup carry over to every later preview and print.
    ''' </summary>
    Dim PrintPageSettings As New System.Drawing.Printing.PageSettings()
    Dim StringToPrint As String
    ''' <summary>
    ''' Inside PrintPage a local variable of the same name hides this field, so the report is not
    ''' drawn with this Arial font.
    ''' </summary>
    Dim PrintFont As New System.Drawing.Font("Arial", 9)

    Private Sub LLVzhled_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LLVzhled.LinkClicked
        Try
            ' The dialog is given the shared object itself, so whatever the user changes there is
            ' what the next preview or print uses.
            PageSetupDialog1.PageSettings = PrintPageSettings
            PageSetupDialog1.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' These fields keep their values between PrintPage calls. cA, cB, cD and cE hold the index of
    ''' the next private, business, free and unmatched row to print, so each new page resumes where
    ''' the last one stopped. cF is 1 once the private list runs on to another page, 2 after the
    ''' private totals and 3 after the business totals; a list's heading is drawn again on the
    ''' pages it runs on to, never after its totals.
    ''' </summary>
    Dim cA As Integer = 0
    Dim cB As Integer = 0
    Dim cC As Integer
    Dim cD As Integer = 0
    Dim cE As Integer = 0
    Dim cF As Integer = 0
    ''' <summary>
    ''' Vertical position, in page units, where the next line is drawn; every page that draws lists
    ''' or the recap sets it to 20 first.
    ''' </summary>
    Dim B As Integer
    ''' <summary>
    ''' False while the call lists are still being printed; True once they are finished, so the next
    ''' PrintPage call draws only the recap page.
    ''' </summary>
    Dim PosledniStrana As Boolean

    ''' <summary>Puts the counters back at the first row of the first list.</summary>
    Private Sub NaZacatek()
        cA = 0
        cB = 0
        cD = 0
        cE = 0
        cF = 0
        PosledniStrana = False
    End Sub

    Private Sub LLNahled_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LLNahled.LinkClicked
        Try
            ' The fields may still hold positions from an earlier preview or an aborted print, so
            ' they are set back to the first row before anything is rendered.
            NaZacatek()
            ' The document is given the same object the page setup dialog edits, so PrintPage
            ' reads the user's paper size and orientation.
            PrintDocument1.DefaultPageSettings = PrintPageSettings
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' Mono leaves the last preview's or print's controller on the document
            PrintPreviewDialog1.Document = PrintDocument1
            ' The preview dialog renders the whole document by calling PrintPage repeatedly until
            ' it sets HasMorePages to False.
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub LLTisk_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LLTisk.LinkClicked
        Try
            ' Reset here too, because a preview or an earlier print may have left the counters
            ' mid-document.
            NaZacatek()
            PrintDocument1.DefaultPageSettings = PrintPageSettings
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' Mono leaves the last preview's or print's controller on the document
            PrintDialog1.Document = PrintDocument1
            Dim myResult As DialogResult
            myResult = PrintDialog1.ShowDialog()
            ' Only OK starts printing; on Cancel the counters stay reset and nothing is sent to
            ' the printer.
            If myResult = DialogResult.OK Then
                ' Print raises PrintPage once per page; an exception thrown there comes back
                ' through this call and is shown by the Catch below.
                PrintDocument1.Print()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each call draws one page and sets HasMorePages to ask for another. The lists section runs on
    ''' pages while PosledniStrana is False and resumes from the counters. When a list row crosses
    ''' 80% of the page height, the counters are advanced by the rows drawn on this page and the
    ''' method leaves. Once all four lists are done, one more page is requested for the recap, and
    ''' that page ends the document.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' With a 0.72 scale in points, a coordinate of 100 becomes 72 points, which is one inch,
        ' so the 1/100-inch coordinates below land where they would under the default unit.
        ' Preview pages are left unscaled.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso Not PrintDocument1.PrintController.IsPreview Then e.Graphics.PageUnit = GraphicsUnit.Point : e.Graphics.ResetTransform() : e.Graphics.ScaleTransform(0.72F, 0.72F) ' libgdiplus places a printer page's text in points, its lines in 1/100 inch

        Dim Pokracovani As Boolean = True

        Dim ZaX As Integer
        Dim MinX As Integer
        Dim SoukromeKcX As Integer
        Dim SluzebniKcX As Integer
        Dim NezpoplatneX As Integer
        Dim NenalezeneX As Integer
        Dim PomerX As Integer
        Dim PomerX2 As Integer
        Dim KcX As Integer
        ' Top offset of the report title and of the private-list heading, which sit on the first
        ' rows of a page.
        Dim Posun As Integer = 30
        Dim Fg As Single
        Dim Fg1 As Single
        Dim X As Integer
        Dim FgX As Single
        Dim NahradaSk As Single
        Dim NahradaSl As Single
        Dim Margin As System.Drawing.Printing.Margins = PrintDocument1.DefaultPageSettings.Margins
        Dim MarginLeft As Integer = Margin.Left
        Dim MarginRight As Integer = Margin.Right
        Dim MarginTop As Integer = Margin.Top
        Dim MarginBottom As Integer = Margin.Bottom
        Margin = Nothing
        ' PaperSize and Margins are in hundredths of an inch; PageHeight is what the page-break
        ' test below compares against.
        Dim PaperSize As System.Drawing.Printing.PaperSize = PrintDocument1.DefaultPageSettings.PaperSize
        Dim TextWidth As Integer = PaperSize.Width - MarginLeft - MarginRight
        Dim TextHeight As Integer = PaperSize.Height - MarginTop - MarginBottom
        Dim PageWidth As Integer = PaperSize.Width
        Dim PageHeight As Integer = PaperSize.Height
        PaperSize = Nothing
        ' In landscape, the paper's width and height swap roles. For example, a 827 x 1169 sheet
        ' gives a PageHeight of 827, so rows break after about 661 units instead of about 935.
        If PrintDocument1.DefaultPageSettings.Landscape Then
            Dim PaperSizeLandscape As System.Drawing.Printing.PaperSize = PrintDocument1.DefaultPageSettings.PaperSize
            TextWidth = PaperSizeLandscape.Height - MarginTop - MarginBottom
            TextHeight = PaperSizeLandscape.Width - MarginRight - MarginLeft
            PageWidth = PaperSizeLandscape.Height
            PageHeight = PaperSizeLandscape.Width
            PaperSizeLandscape = Nothing
        End If

        ' New fonts and a new pen are made on every page and released in the Finally block at the
        ' end of each call.
        Dim PrintFont As New System.Drawing.Font("Comic Sans MS", 12)
        Dim NormalFont As New System.Drawing.Font("Comic Sans MS", 10)
        Dim NormalBoldFont As New System.Drawing.Font("Comic Sans MS", 11, FontStyle.Bold)
        Dim TitleFont As New System.Drawing.Font("Comic Sans MS", 12, FontStyle.Bold)
        Dim PrintColor As Color = Color.Black
        Dim MyPen As System.Drawing.Pen = New System.Drawing.Pen(PrintColor, 2)
        ' There is no Catch here, so an error while drawing still disposes the fonts and pen and
        ' then travels up to the caller. Each Exit Sub below also runs the Finally block.
        Try

        Dim Y As Integer
        Dim CenaCeleNazev As String
        Dim CenaCele As String
        Dim NazevSL As String
        Dim DelkaSL As String
        Dim VolanySL As String
        Dim Y1 As Integer = 0
        Dim Y5 As Integer = 0
        Dim Y6 As Integer = 0
        Dim Y7 As Integer = 0
        Dim Y8 As Integer = 0
        Dim CenaCeleX As Integer = 0

        If PosledniStrana = False Then
            ' With no heading drawn on this page, rows start right at the top.
            B = 20

            ' The report title appears only on the very first page, before any paging state has
            ' been set.
            If cF = 0 Then
                e.Graphics.DrawString("Rozúčtování hovorů", PrintFont, System.Drawing.Brushes.Black, 20, Posun)
            End If

            If cF < 2 Then
                e.Graphics.DrawString("Hovory soukromé", PrintFont, System.Drawing.Brushes.Black, 20, Posun + 30)
                e.Graphics.DrawString("Datum volání", NormalFont, System.Drawing.Brushes.Black, 20, Posun + 60)
                e.Graphics.DrawString("Volané číslo", NormalFont, System.Drawing.Brushes.Black, 120, Posun + 60)
                e.Graphics.DrawString("Cena volání", NormalFont, System.Drawing.Brushes.Black, 220, Posun + 60)
                e.Graphics.DrawString("Účtov délka", NormalFont, System.Drawing.Brushes.Black, 320, Posun + 60)
                e.Graphics.DrawString("Volaná osoba/firma", NormalFont, System.Drawing.Brushes.Black, 420, Posun + 60)
                e.Graphics.DrawLine(MyPen, 20, Posun + 80, 600, Posun + 80)
                ' The heading rule is at 110 (30 + 80), so the first row goes 10 units below it.
                B = 120
            End If

            'Soukromé hovory

            For X = cA To Module1.frmRozuctovani.LViewSk.Items.Count - 1
                ' Y1 counts the private rows drawn on this page, so that cA can be moved past them
                ' when the page breaks.
                Y1 = Y1 + 1
                Module1.frmRozuctovani.LViewSk.Items(X).Focused = True
                ' The row data comes from Module1 arrays indexed like the list view's items, so
                ' each array must have at least LViewSk.Items.Count entries.
                Dim StrDatum As String = Module1.PoleSkDatum(X)
                Dim StrCislo As String = Module1.PoleSkCislo(X)
                Dim StrCena As String = Module1.PoleSkCena(X)
                Dim StrDelka As String = Module1.PoleSkDelka(X)
                Dim StrVolany As String = Module1.PoleSkVolany(X)

                e.Graphics.DrawString(StrDatum, NormalFont, System.Drawing.Brushes.Black, 20, B)
                e.Graphics.DrawString(StrCislo, NormalFont, System.Drawing.Brushes.Black, 120, B)
                e.Graphics.DrawString(StrCena, NormalFont, System.Drawing.Brushes.Black, 240, B)
                e.Graphics.DrawString(StrDelka, NormalFont, System.Drawing.Brushes.Black, 320, B)
                e.Graphics.DrawString(StrVolany, NormalFont, System.Drawing.Brushes.Black, 420, B)

                B = B + 20
                ' For example, with a PageHeight of 1169 the limit is 935.2; starting at 120, the
                ' 41st row takes B to 940 and breaks the page. That row has already been drawn and
                ' counted, so the next page starts with the row after it.
                If B > (0.8 * PageHeight) Then
                    e.HasMorePages = True
                    ' cA becomes the index of the first private row not yet printed.
                    cA = cA + Y1
                    cF = 1
                    Exit Sub
                End If
            Next
            'Soukromé hovory - celkem jejich cena

            If cF < 2 Then
                ' Marking the private totals as drawn keeps them and the private heading off every
                ' later page.
                cF = 2
                e.Graphics.DrawString("Provolané minuty celkem :", PrintFont, System.Drawing.Brushes.Black, 20, B + 10)
                e.Graphics.DrawString(Module1.frmRozuctovani.lblMinSk.Text, PrintFont, System.Drawing.Brushes.Black, 320, B + 10)
                e.Graphics.DrawString("Cena za minuty celkem :", PrintFont, System.Drawing.Brushes.Black, 20, B + 30)
                e.Graphics.DrawString(Module1.frmRozuctovani.lblKcSk.Text, PrintFont, System.Drawing.Brushes.Black, 320, B + 30)
                e.Graphics.DrawString("- - - - - - - - - - - - - - - - - - -", PrintFont, System.Drawing.Brushes.Black, 20, B + 60)
                ' Moves B past the totals block: lines at +10 and +30 and the separator at +60.
                B = B + 80
            End If
            'Služební hovory
            If cF < 3 Then
                e.Graphics.DrawString("Hovory služební", PrintFont, System.Drawing.Brushes.Black, 20, B + 30)
                e.Graphics.DrawString("Datum volání", NormalFont, System.Drawing.Brushes.Black, 20, B + 60)
                e.Graphics.DrawString("Volané číslo", NormalFont, System.Drawing.Brushes.Black, 120, B + 60)
                e.Graphics.DrawString("Cena volání", NormalFont, System.Drawing.Brushes.Black, 220, B + 60)
                e.Graphics.DrawString("Účtov délka", NormalFont, System.Drawing.Brushes.Black, 320, B + 60)
                e.Graphics.DrawString("Volaná osoba/firma", NormalFont, System.Drawing.Brushes.Black, 420, B + 60)
                e.Graphics.DrawLine(MyPen, 20, B + 80, 600, B + 80)
                B = B + 90
            End If

            ' cB resumes the business list where the previous page stopped. Y5 counts this page's
            ' business rows.
            For X = cB To Module1.frmRozuctovani.LViewSl.Items.Count - 1
                Y5 = Y5 + 1
                Dim StrDatum As String = Module1.PoleSlDatum(X)
                Dim StrCislo As String = Module1.PoleSlCislo(X)
                Dim StrCena As String = Module1.PoleSlCena(X)
                Dim StrDelka As String = Module1.PoleSlDelka(X)
                Dim StrVolany As String = Module1.PoleSlVolany(X)
                e.Graphics.DrawString(StrDatum, NormalFont, System.Drawing.Brushes.Black, 20, B)
                e.Graphics.DrawString(StrCislo, NormalFont, System.Drawing.Brushes.Black, 120, B)
                e.Graphics.DrawString(StrCena, NormalFont, System.Drawing.Brushes.Black, 240, B)
                e.Graphics.DrawString(StrDelka, NormalFont, System.Drawing.Brushes.Black, 320, B)
                e.Graphics.DrawString(StrVolany, NormalFont, System.Drawing.Brushes.Black, 420, B)
                B = B + 20
                If B > (0.8 * PageHeight) Then
                    e.HasMorePages = True
                    ' The private rows drawn earlier on this page must also be counted. Otherwise
                    ' the next page would start the private list again from the old cA.
                    cA = cA + Y1
                    cB = cB + Y5
                    Exit Sub
                End If
            Next

            'Služební hovory - celkem jejich cena
            If cF < 3 Then
                ' Once set, the business heading and totals are skipped on every later page.
                cF = 3
                e.Graphics.DrawString("Provolané minuty celkem :", PrintFont, System.Drawing.Brushes.Black, 20, B + 10)
                e.Graphics.DrawString(Module1.frmRozuctovani.lblMinSl.Text, PrintFont, System.Drawing.Brushes.Black, 320, B + 10)
                e.Graphics.DrawString("Cena za minuty celkem :", PrintFont, System.Drawing.Brushes.Black, 20, B + 30)
                e.Graphics.DrawString(Module1.frmRozuctovani.lblKcSl.Text, PrintFont, System.Drawing.Brushes.Black, 320, B + 30)
                e.Graphics.DrawString("- - - - - - - - - - - - - - - - - - -", PrintFont, System.Drawing.Brushes.Black, 20, B + 60)
                B = B + 80
            End If

            'Nezpoplatněné hovory

            If cE = 0 Then
                e.Graphics.DrawString("Hovory nezpoplatňované", PrintFont, System.Drawing.Brushes.Black, 20, B + 30)
                e.Graphics.DrawString("Datum volání", NormalFont, System.Drawing.Brushes.Black, 20, B + 60)
                e.Graphics.DrawString("Volané číslo", NormalFont, System.Drawing.Brushes.Black, 120, B + 60)
                e.Graphics.DrawString("Cena volání", NormalFont, System.Drawing.Brushes.Black, 220, B + 60)
                e.Graphics.DrawString("Účtov délka", NormalFont, System.Drawing.Brushes.Black, 320, B + 60)
                e.Graphics.DrawString("Volaná osoba/firma", NormalFont, System.Drawing.Brushes.Black, 420, B + 60)
                e.Graphics.DrawLine(MyPen, 20, B + 80, 600, B + 80)
                B = B + 90
            End If

            ' The free-call list is indexed with Y, resuming at cD.
            For Y = cD To Module1.frmRozuctovani.LViewNp.Items.Count - 1

                Y6 = Y6 + 1

                Dim StrDatum As String = Module1.PoleNpDatum(Y)
                Dim StrCislo As String = Module1.PoleNpCislo(Y)
                Dim StrCena As String = Module1.PoleNpCena(Y)
                Dim StrDelka As String = Module1.PoleNpDelka(Y)
                Dim StrVolany As String = Module1.PoleNpVolany(Y)
                e.Graphics.DrawString(StrDatum, NormalFont, System.Drawing.Brushes.Black, 20, B)
                e.Graphics.DrawString(StrCislo, NormalFont, System.Drawing.Brushes.Black, 120, B)
                e.Graphics.DrawString(StrCena, NormalFont, System.Drawing.Brushes.Black, 240, B)
                e.Graphics.DrawString(StrDelka, NormalFont, System.Drawing.Brushes.Black, 320, B)
                e.Graphics.DrawString(StrVolany, NormalFont, System.Drawing.Brushes.Black, 420, B)
                B = B + 20
                If B > (0.8 * PageHeight) Then
                    e.HasMorePages = True
                    cA = cA + Y1
                    cB = cB + Y5
                    ' All four counters move forward by what this page drew, so each list loop on
                    ' the next page starts at its first unprinted row.
                    cD = cD + Y6
                    Exit Sub
                End If
            Next

            'Nezpoplatněné hovory - celkem jejich cena

            If cE = 0 Then
                e.Graphics.DrawString("Provolané minuty celkem :", PrintFont, System.Drawing.Brushes.Black, 20, B + 10)
                e.Graphics.DrawString(Module1.frmRozuctovani.lblMinNp.Text, PrintFont, System.Drawing.Brushes.Black, 320, B + 10)
                e.Graphics.DrawString("Cena za minuty celkem :", PrintFont, System.Drawing.Brushes.Black, 20, B + 30)
                e.Graphics.DrawString(Module1.frmRozuctovani.lblKcNp.Text, PrintFont, System.Drawing.Brushes.Black, 320, B + 30)
                e.Graphics.DrawString("- - - - - - - - - - - - - - - - - - -", PrintFont, System.Drawing.Brushes.Black, 20, B + 60)
                B = B + 80
            End If

            'Nenalezené hovory

            e.Graphics.DrawString("Hovory nenalezené", PrintFont, System.Drawing.Brushes.Black, 20, B + 30)
            e.Graphics.DrawString("Datum volání", NormalFont, System.Drawing.Brushes.Black, 20, B + 60)
            e.Graphics.DrawString("Volané číslo", NormalFont, System.Drawing.Brushes.Black, 120, B + 60)
            e.Graphics.DrawString("Cena volání", NormalFont, System.Drawing.Brushes.Black, 220, B + 60)
            e.Graphics.DrawString("Účtov délka", NormalFont, System.Drawing.Brushes.Black, 320, B + 60)
            e.Graphics.DrawString("Volaná osoba/firma", NormalFont, System.Drawing.Brushes.Black, 420, B + 60)
            e.Graphics.DrawLine(MyPen, 20, B + 80, 600, B + 80)
            B = B + 90

            ' Resumes the unmatched list at cE. Y7 counts this page's rows and is at least 1 when
            ' a break happens inside this loop.
            For Y = cE To Module1.frmRozuctovani.LViewNz.Items.Count - 1
                Y7 = Y7 + 1
                Dim StrDatum As String = Module1.PoleNzDatum(Y)
                Dim StrCislo As String = Module1.PoleNzCislo(Y)
                Dim StrCena As String = Module1.PoleNzCena(Y)
                Dim StrDelka As String = Module1.PoleNzDelka(Y)
                Dim StrVolany As String = Module1.PoleNzVolany(Y)
                e.Graphics.DrawString(StrDatum, NormalFont, System.Drawing.Brushes.Black, 20, B)
                e.Graphics.DrawString(StrCislo, NormalFont, System.Drawing.Brushes.Black, 120, B)
                e.Graphics.DrawString(StrCena, NormalFont, System.Drawing.Brushes.Black, 240, B)
                e.Graphics.DrawString(StrDelka, NormalFont, System.Drawing.Brushes.Black, 320, B)
                e.Graphics.DrawString(StrVolany, NormalFont, System.Drawing.Brushes.Black, 420, B)
                B = B + 20
                If B > (0.8 * PageHeight) Then
                    e.HasMorePages = True
                    cA = cA + Y1
                    cB = cB + Y5
                    cD = cD + Y6
                    ' After this, cE is above zero, which turns off the free list's heading and
                    ' totals on the following pages.
                    cE = cE + Y7

                    Exit Sub
                End If
            Next

            'Nenalezené hovory - celkem jejich cena

            e.Graphics.DrawString("Provolané minuty celkem :", PrintFont, System.Drawing.Brushes.Black, 20, B + 10)
            e.Graphics.DrawString(Module1.frmRozuctovani.lblMinNz.Text, PrintFont, System.Drawing.Brushes.Black, 320, B + 10)
            e.Graphics.DrawString("Cena za minuty celkem :", PrintFont, System.Drawing.Brushes.Black, 20, B + 30)
            e.Graphics.DrawString(Module1.frmRozuctovani.lblKcNz.Text, PrintFont, System.Drawing.Brushes.Black, 320, B + 30)
            e.Graphics.DrawString("- - - - - - - - - - - - - - - - - - -", PrintFont, System.Drawing.Brushes.Black, 20, B + 60)
            B = B + 80
        End If

        ' The recap always gets a page of its own. Finishing the lists asks for one more page, and
        ' the next call skips straight to the recap branch.
        If PosledniStrana = False Then
            PosledniStrana = True
            e.HasMorePages = True
            Exit Sub
        ElseIf PosledniStrana = True Then
            ' The recap is laid out from the top of the page, at fixed offsets from B.
            B = 20
            ' Each character less in the formatted amount moves its x position 8 units right, so
            ' the amounts roughly right-align. For example, "1234.56 Kč" has 10 characters and
            ' goes at 276, while "34.56 Kč" has 8 and goes at 292. Amounts shorter than 7
            ' characters stay at 300; longer than 10, at 276.
            If Format(Module1.PausalCelkem, "0.00 Kč").Length = 10 Then
                ZaX = 276
            End If
            If Format(Module1.PausalCelkem, "0.00 Kč").Length = 9 Then
                ZaX = 284
            End If
            If Format(Module1.PausalCelkem, "0.00 Kč").Length = 8 Then
                ZaX = 292
            End If
            If Format(Module1.PausalCelkem, "0.00 Kč").Length = 7 Then
                ZaX = 300
            End If
            If Format(Module1.PausalCelkem, "0.00 Kč").Length < 7 Then
                ZaX = 300
            End If
            If Format(Module1.PausalCelkem, "0.00 Kč").Length > 10 Then
                ZaX = 276
            End If
            ' This position follows the length of lblPomerCisloP's text, while the string drawn
            ' there is PomerCislo formatted as a percentage.
            If Module1.frmRozuctovani.lblPomerCisloP.Text.Length = 10 Then
                PomerX = 276
            End If
            If Module1.frmRozuctovani.lblPomerCisloP.Text.Length = 9 Then
                PomerX = 284
            End If
            If Module1.frmRozuctovani.lblPomerCisloP.Text.Length = 8 Then
                PomerX = 292
            End If
            If Module1.frmRozuctovani.lblPomerCisloP.Text.Length = 7 Then
                PomerX = 300
            End If
            If Module1.frmRozuctovani.lblPomerCisloP.Text.Length < 7 Then
                PomerX = 300
            End If
            If Module1.frmRozuctovani.lblPomerCisloP.Text.Length > 10 Then
                PomerX = 276
            End If
            If Format(Module1.PausalPomer, "0.00 Kč").Length = 10 Then
                PomerX2 = 276
            End If
            If Format(Module1.PausalPomer, "0.00 Kč").Length = 9 Then
                PomerX2 = 284
            End If
            If Format(Module1.PausalPomer, "0.00 Kč").Length = 8 Then
                PomerX2 = 292
            End If
            If Format(Module1.PausalPomer, "0.00 Kč").Length = 7 Then
                PomerX2 = 300
            End If
            If Format(Module1.PausalPomer, "0.00 Kč").Length < 7 Then
                PomerX2 = 300
            End If
            If Format(Module1.PausalPomer, "0.00 Kč").Length > 10 Then
                PomerX2 = 276
            End If
            If Format(Module1.PausalPomer2, "0.00 Kč").Length = 10 Then
                KcX = 276
            End If
            If Format(Module1.PausalPomer2, "0.00 Kč").Length = 9 Then
                KcX = 284
            End If
            If Format(Module1.PausalPomer2, "0.00 Kč").Length = 8 Then
                KcX = 292
            End If
            If Format(Module1.PausalPomer2, "0.00 Kč").Length = 7 Then
                KcX = 300
            End If
            If Format(Module1.PausalPomer2, "0.00 Kč").Length < 7 Then
                KcX = 300
            End If
            If Format(Module1.PausalPomer2, "0.00 Kč").Length > 10 Then
                KcX = 276
            End If
            ' TiskKc is already a string, so its own length picks the x position.
            If Module1.TiskKc.Length = 10 Then
                MinX = 276
            End If
            If Module1.TiskKc.Length = 9 Then
                MinX = 284
            End If
            If Module1.TiskKc.Length = 8 Then
                MinX = 292
            End If
            If Module1.TiskKc.Length = 7 Then
                MinX = 300
            End If
            If Module1.TiskKc.Length < 7 Then
                MinX = 300
            End If
            If Module1.TiskKc.Length > 10 Then
                MinX = 276
            End If
            If Module1.frmRozuctovani.lblKcSl.Text.Length = 10 Then
                SluzebniKcX = 276
            End If
            If Module1.frmRozuctovani.lblKcSl.Text.Length = 9 Then
                SluzebniKcX = 284
            End If
            If Module1.frmRozuctovani.lblKcSl.Text.Length = 8 Then
                SluzebniKcX = 292
            End If
            If Module1.frmRozuctovani.lblKcSl.Text.Length = 7 Then
                SluzebniKcX = 300
            End If
            If Module1.frmRozuctovani.lblKcSl.Text.Length < 7 Then
                SluzebniKcX = 300
            End If
            If Module1.frmRozuctovani.lblKcSl.Text.Length > 10 Then
                SluzebniKcX = 276
            End If
            If Module1.frmRozuctovani.lblKcSk.Text.Length = 10 Then
                SoukromeKcX = 276
            End If
            If Module1.frmRozuctovani.lblKcSk.Text.Length = 9 Then
                SoukromeKcX = 284
            End If
            If Module1.frmRozuctovani.lblKcSk.Text.Length = 8 Then
                SoukromeKcX = 292
            End If
            If Module1.frmRozuctovani.lblKcSk.Text.Length = 7 Then
                SoukromeKcX = 300
            End If
            If Module1.frmRozuctovani.lblKcSk.Text.Length < 7 Then
                SoukromeKcX = 300
            End If
            If Module1.frmRozuctovani.lblKcSk.Text.Length > 10 Then
                SoukromeKcX = 276
            End If
            If Module1.frmRozuctovani.lblKcNz.Text.Length = 10 Then
                NezpoplatneX = 276
            End If
            If Module1.frmRozuctovani.lblKcNz.Text.Length = 9 Then
                NezpoplatneX = 284
            End If
            If Module1.frmRozuctovani.lblKcNz.Text.Length = 8 Then
                NezpoplatneX = 292
            End If
            If Module1.frmRozuctovani.lblKcNz.Text.Length = 7 Then
                NezpoplatneX = 300
            End If
            If Module1.frmRozuctovani.lblKcNz.Text.Length < 7 Then
                NezpoplatneX = 300
            End If
            If Module1.frmRozuctovani.lblKcNz.Text.Length > 10 Then
                NezpoplatneX = 276
            End If
            ' The recap heading is followed by the billing period from Module1.ObdobiTisk.
            e.Graphics.DrawString("Rekapitulace náhrad za období :  ", TitleFont, System.Drawing.Brushes.Black, 20, B + 30)
            e.Graphics.DrawString(Module1.ObdobiTisk, TitleFont, System.Drawing.Brushes.Black, 300, B + 30)
            e.Graphics.DrawLine(MyPen, 20, B + 50, 600, B + 50)
            e.Graphics.DrawString("Paušální poplatky :", NormalFont, System.Drawing.Brushes.Black, 20, B + 80)
            e.Graphics.DrawString(".............................", NormalFont, System.Drawing.Brushes.Black, 20, B + 90)
            e.Graphics.DrawString("Měsíční paušální poplatky celkem :", NormalFont, System.Drawing.Brushes.Black, 20, B + 120)
            e.Graphics.DrawString(Format(Module1.PausalCelkem, "0.00 Kč"), NormalFont, System.Drawing.Brushes.Black, ZaX, B + 120)
            e.Graphics.DrawString("Část připadající na služební hovory :", NormalFont, System.Drawing.Brushes.Black, 20, B + 140)
            ' The % in the format multiplies the value by 100, so a PomerCislo of 0.35 prints as
            ' "35.00  %".
            e.Graphics.DrawString(Format(Module1.PomerCislo, "0.00  %"), NormalFont, System.Drawing.Brushes.Black, PomerX, B + 140)
            e.Graphics.DrawString("Paušální poplatky služební :", NormalFont, System.Drawing.Brushes.Black, 20, B + 170)
            e.Graphics.DrawString(Format(Module1.PausalPomer, "0.00 Kč"), NormalFont, System.Drawing.Brushes.Black, PomerX2, B + 170)
            e.Graphics.DrawString("Paušální poplatky soukromé :", NormalFont, System.Drawing.Brushes.Black, 20, B + 190)
            e.Graphics.DrawString(Format(Module1.PausalPomer2, "0.00 Kč"), NormalFont, System.Drawing.Brushes.Black, KcX, B + 190)
            ' Shifts every later section of the recap 20 units up from the offsets written in its
            ' calls.
            B = B - 20
            e.Graphics.DrawString("Poplatky za hovorné :", NormalFont, System.Drawing.Brushes.Black, 20, B + 260)
            e.Graphics.DrawString("................................", NormalFont, System.Drawing.Brushes.Black, 20, B + 270)
            e.Graphics.DrawString("Poplatky za hovorné celkem :", NormalFont, System.Drawing.Brushes.Black, 20, B + 300)
            e.Graphics.DrawString(Module1.TiskKc, NormalFont, System.Drawing.Brushes.Black, MinX, B + 300)
            e.Graphics.DrawString("Hovory (Nenalezené) se přiřadí k hovorům :", NormalFont, System.Drawing.Brushes.Black, 20, B + 320)
            ' NenalezeneP decides which side the unmatched calls are charged to. The same flag
            ' drives both compensation sums below.
            If (Module1.NenalezeneP = True) Then
                e.Graphics.DrawString("(Soukromým) ", NormalFont, System.Drawing.Brushes.Black, 292, B + 320)
            Else
                e.Graphics.DrawString("(Služebním) ", NormalFont, System.Drawing.Brushes.Black, 292, B + 320)
            End If
            e.Graphics.DrawString("Poplatek za služební hovory :", NormalFont, System.Drawing.Brushes.Black, 20, B + 350)
            e.Graphics.DrawString(Module1.frmRozuctovani.lblKcSl.Text, NormalFont, System.Drawing.Brushes.Black, SluzebniKcX, B + 350)
            e.Graphics.DrawString("Poplatek za soukromé hovory :", NormalFont, System.Drawing.Brushes.Black, 20, B + 370)
            e.Graphics.DrawString(Module1.frmRozuctovani.lblKcSk.Text, NormalFont, System.Drawing.Brushes.Black, SoukromeKcX, B + 370)
            e.Graphics.DrawString("Poplatek za nenalezené hovory :", NormalFont, System.Drawing.Brushes.Black, 20, B + 390)
            e.Graphics.DrawString(Module1.frmRozuctovani.lblKcNz.Text, NormalFont, System.Drawing.Brushes.Black, NezpoplatneX, B + 390)
            e.Graphics.DrawString("Vyučtování náhrad :", NormalFont, System.Drawing.Brushes.Black, 20, B + 440)
            e.Graphics.DrawString("..............................", NormalFont, System.Drawing.Brushes.Black, 20, B + 450)
            e.Graphics.DrawString("Náhrada za soukromé hovory bez DPH :", NormalFont, System.Drawing.Brushes.Black, 20, B + 480)
            If Module1.NenalezeneP = True Then
                ' For example, a private flat-fee share of 200, private calls of 150 and unmatched
                ' calls of 30 give 380. The printed line shows each part as "200.00 Kč + ... =
                ' 380.00 Kč".
                NahradaSk = (Module1.PausalPomer2 + Module1.PKcSk + Module1.PKcNz)
                e.Graphics.DrawString(Format(Module1.PausalPomer2, "0.00 Kč") & " + " & Module1.frmRozuctovani.lblKcSk.Text & " + " & Module1.frmRozuctovani.lblKcNz.Text & " = " & Format(NahradaSk, "0.00 Kč"), NormalFont, System.Drawing.Brushes.Black, 20, B + 500)
            Else
                NahradaSk = (Module1.PausalPomer2 + Module1.PKcSk)
                e.Graphics.DrawString(Format(Module1.PausalPomer2, "0.00 Kč") & " + " & Module1.frmRozuctovani.lblKcSk.Text & " = " & Format(NahradaSk, "0.00 Kč"), NormalFont, System.Drawing.Brushes.Black, 20, B + 500)
            End If
            e.Graphics.DrawString("Náhrada za služební hovory bez DPH :", NormalFont, System.Drawing.Brushes.Black, 20, B + 530)
            ' This test is the opposite of the private one, so PKcNz is added to exactly one of
            ' the two compensations.
            If Module1.NenalezeneP = False Then
                NahradaSl = (Module1.PausalPomer + Module1.PKcSl + Module1.PKcNz)
                e.Graphics.DrawString(Format(Module1.PausalPomer, "0.00 Kč") & " + " & Module1.frmRozuctovani.lblKcSl.Text & " + " & Module1.frmRozuctovani.lblKcNz.Text & " = " & Format(NahradaSl, "0.00 Kč"), NormalFont, System.Drawing.Brushes.Black, 20, B + 550)
            Else
                NahradaSl = (Module1.PausalPomer + Module1.PKcSl)
                e.Graphics.DrawString(Format(Module1.PausalPomer, "0.00 Kč") & " + " & Module1.frmRozuctovani.lblKcSl.Text & " = " & Format(NahradaSl, "0.00 Kč"), NormalFont, System.Drawing.Brushes.Black, 20, B + 550)
            End If
            e.Graphics.DrawString("Daň z přidané hodnoty :", NormalFont, System.Drawing.Brushes.Black, 20, B + 600)
            e.Graphics.DrawString("..................................", NormalFont, System.Drawing.Brushes.Black, 20, B + 610)
            e.Graphics.DrawString("Sazba DPH číní :", NormalFont, System.Drawing.Brushes.Black, 20, B + 640)
            e.Graphics.DrawString(Module1.pDPH & " %", NormalFont, System.Drawing.Brushes.Black, 150, B + 640)
            e.Graphics.DrawString("Náhrada za soukromé hovory celkem :", NormalFont, System.Drawing.Brushes.Black, 20, B + 670)
            ' pDPH is a percentage: a pDPH of 21 gives Fg = 0.21, and 100.00 Kč then prints as
            ' "100.00 Kč + 21.00 DPH = 121.00 Kč".
            Fg = Module1.pDPH / 100

            e.Graphics.DrawString(Format(NahradaSk, "0.00 Kč") & " + " & Format(NahradaSk * Fg, "0.00 DPH") & " = " & Format((NahradaSk * Fg) + NahradaSk, "0.00 Kč"), NormalFont, System.Drawing.Brushes.Black, 20, B + 690)

            e.Graphics.DrawString("Náhrada za služební hovory celkem :", NormalFont, System.Drawing.Brushes.Black, 20, B + 730)
            e.Graphics.DrawString(Format(NahradaSl, "0.00 Kč") & " + " & Format(NahradaSl * Fg, "0.00 DPH") & " = " & Format((NahradaSl * Fg) + NahradaSl, "0.00 Kč"), NormalFont, System.Drawing.Brushes.Black, 20, B + 750)
            ' The bold total is the business compensation including VAT, cut to whole crowns and
            ' then raised by half a crown when the first decimal digit exceeds 5.
            Fg1 = Int((NahradaSl * Fg) + NahradaSl)
            FgX = (((NahradaSl * Fg) + NahradaSl) - Int((NahradaSl * Fg) + NahradaSl)) * 10

            ' For example, 123.67 gives FgX 6.7 and a total of 123.50. Both 123.40 and 123.50 give
            ' 123.00, because FgX must be strictly above 5.
            If FgX > 5 Then
                Fg1 = Fg1 + 0.5
            Else
                Fg1 = Fg1
            End If

            e.Graphics.DrawString("Náhrada za používání telefonu pro účely podnikání činí celkem :", NormalBoldFont, System.Drawing.Brushes.Black, 20, B + 800)
            ' The rounded business total is printed in bold at a fixed x of 520.
            e.Graphics.DrawString(Format(Fg1, "0.00 Kč"), NormalBoldFont, System.Drawing.Brushes.Black, 520, B + 800)


            ' Ends the document, with the counters back at the start for a print from the preview.
            ' This is the only place where HasMorePages is set back to False.
            NaZacatek()
            ' Setting this to False is what stops the print or preview from asking for another
            ' page.
            e.HasMorePages = False
            Exit Sub
        End If
        Finally
            ' These objects were created for this page only, so they are released after every
            ' call, including calls that leave early through Exit Sub.
            PrintFont.Dispose()
            NormalFont.Dispose()
            NormalBoldFont.Dispose()
            TitleFont.Dispose()
            MyPen.Dispose()
        End Try
    End Sub
End Class
