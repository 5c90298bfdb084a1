''' <summary>
''' Shows call records held in LView and prints them as a detailed call statement, with page setup,
''' preview and print menu items that refuse to run while Registrovano is False. Preview and print
''' both set the shared row index A to 0, attach PrintPageSettings to PrintDocument1 and hand the
''' document to a dialog. The PrintPage handler then draws rows from A downwards, moves A forward
''' when a page fills, and sets it back to 0 after drawing the totals on the last page. Closing the
''' form empties the item list of frmVypis.LView.
''' </summary>
Public Class Vypis

    ''' <summary>
    ''' The page setup dialog edits this same object, and it is copied into PrintDocument1 before
    ''' each preview or print, so margins, paper and orientation chosen in Vzhled carry over to
    ''' later output.
    ''' </summary>
    Private PrintPageSettings As New System.Drawing.Printing.PageSettings()
    Private StringToPrint As String
    Private PrintFont As New System.Drawing.Font("Arial", 9)

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Opens frmRozuctovani modally after blanking its number label and turning off its add and
    ''' find buttons, so the dialog starts in that state every time it opens.
    ''' </summary>
    Private Sub mnRozuctovani_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRozuctovani.Click
        frmRozuctovani.lblCislo.Text = ""
        frmRozuctovani.btPridat.Enabled = False
        frmRozuctovani.btNajit.Enabled = False
        frmRozuctovani.ShowDialog()
    End Sub
    Private Sub mnKonecP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnKonecP.Click
        Application.Exit()
        End ' Mono's Application.Exit ends only this window's modal loop, not the main window's
    End Sub

    Private Sub mnKonecV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnKonecV.Click
        Me.Close()
    End Sub

    Private Sub Vypis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Makes the installation folder the current directory, so relative paths used afterwards
        ' resolve against it.
        ChDir(InstalAdr)

    End Sub
    ''' <summary>
    ''' A is the index of the first LView row for the next printed page and must outlive each
    ''' PrintPage call; B is the vertical position of the row being drawn.
    ''' </summary>
    Dim A, B As Integer
    Dim SaveFileName As String
    Private Sub mnVzhled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnVzhled.Click
        If Registrovano = False Then MsgBox("V neregistrované verzi programu nelze vytvářet tiskové výstupy !", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Nelze tisknout !") : Exit Sub
        Try

            ' Passing the object itself rather than a copy lets the dialog's changes persist in
            ' PrintPageSettings.
            PageSetupDialog1.PageSettings = Me.PrintPageSettings
            PageSetupDialog1.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub mnNahled_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnNahled.Click
        If Registrovano = False Then MsgBox("V neregistrované verzi programu nelze vytvářet tiskové výstupy !", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Nelze tisknout !") : Exit Sub
        Try
            ' Starting from row 0 here means a preview always begins at the first row, even if an
            ' earlier job stopped before its last page.
            A = 0
            PrintDocument1.DefaultPageSettings = PrintPageSettings
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' Mono leaves the last preview's or print's controller on the document
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    'tiskne řádky provolané u běžných volání z LView

    Private Sub mnTiskni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnTiskni.Click
        If Registrovano = False Then MsgBox("V neregistrované verzi programu nelze vytvářet tiskové výstupy !", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Nelze tisknout !") : Exit Sub
        Try
            A = 0
            PrintDocument1.DefaultPageSettings = PrintPageSettings
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' Mono leaves the last preview's or print's controller on the document
            PrintDialog1.Document = PrintDocument1
            Dim vysledek As DialogResult
            vysledek = PrintDialog1.ShowDialog
            If vysledek = Windows.Forms.DialogResult.OK Then
                ' Print raises PrintPage once per page until the handler sets HasMorePages to
                ' False.
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The scale of 0.72 turns hundredths of an inch into points, since 72 points make an inch;
        ' preview output is left unscaled.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso Not PrintDocument1.PrintController.IsPreview Then e.Graphics.PageUnit = GraphicsUnit.Point : e.Graphics.ResetTransform() : e.Graphics.ScaleTransform(0.72F, 0.72F) ' libgdiplus places a printer page's text in points, its lines in 1/100 inch
        Dim Okraje As Printing.Margins
        Dim B1 As Integer = 30
        Dim TiskX1, TiskY1, PrintAreaX, PrintAreaY, PaperX, PaperY As Integer
        Dim Barva As Color
        Dim Text As String
        Dim Pen1 As Pen
        Dim fnt1, fnt2 As Font
        Dim Cas, Zadano, Provoz, Impulzy, Skut, TisZad As String
        Dim i As Integer
        Dim Cena As String
        Dim SpojVse As Single
        Dim TisCena As Single
        Dim x As Integer
        Dim PaperSizeByName As Printing.PaperSize
        Dim PaperSizeByOrientation As Printing.PaperSize

        ' Paper sizes are in hundredths of an inch; only PaperY decides the page break below.
        Okraje = PrintDocument1.DefaultPageSettings.Margins
        TiskX1 = Okraje.Left
        TiskY1 = Okraje.Top
        PaperSizeByName = PrintDocument1.DefaultPageSettings.PaperSize
        PrintAreaX = PaperSizeByName.Width - Okraje.Left - Okraje.Right
        PrintAreaY = PaperSizeByName.Height - Okraje.Top - Okraje.Bottom
        PaperX = PaperSizeByName.Width
        PaperY = PaperSizeByName.Height
        ' In landscape the paper's width and height are swapped, so for a sheet of 827 by 1169
        ' PaperY becomes 827 instead of 1169.
        If PrintDocument1.DefaultPageSettings.Landscape = True Then
            PaperSizeByOrientation = PrintDocument1.DefaultPageSettings.PaperSize
            PrintAreaX = PaperSizeByOrientation.Height - Okraje.Top - Okraje.Bottom
            PrintAreaY = PaperSizeByOrientation.Width - Okraje.Right - Okraje.Left
            PaperX = PaperSizeByOrientation.Height
            PaperY = PaperSizeByOrientation.Width
        End If


        fnt1 = New Font("Comic Sans MS", 12)
        fnt2 = New Font("Comic Sans MS", 10)
        Barva = Color.Black
        Pen1 = New Pen(Barva, 2)
        ' Rows start at 100, below the title at 30, the column headings at 70 and the rule at 90.
        B = 100
        e.Graphics.DrawString("Detailní výpis hovorů", fnt1, System.Drawing.Brushes.Black, 20, B1)
        e.Graphics.DrawString("Datum volání", fnt2, System.Drawing.Brushes.Black, 20, B1 + 40)
        e.Graphics.DrawString("Čas volání", fnt2, System.Drawing.Brushes.Black, 120, B1 + 40)
        e.Graphics.DrawString("Volané číslo", fnt2, System.Drawing.Brushes.Black, 220, B1 + 40)
        e.Graphics.DrawString("Účtov délka", fnt2, System.Drawing.Brushes.Black, 320, B1 + 40)
        e.Graphics.DrawString("Provoz", fnt2, System.Drawing.Brushes.Black, 420, B1 + 40)
        e.Graphics.DrawString("Impulzy", fnt2, System.Drawing.Brushes.Black, 520, B1 + 40)
        e.Graphics.DrawString("Cena", fnt2, System.Drawing.Brushes.Black, 620, B1 + 40)
        e.Graphics.DrawString("Skuteč.délka", fnt2, System.Drawing.Brushes.Black, 720, B1 + 40)
        e.Graphics.DrawLine(Pen1, 20, B1 + 60, 800, B1 + 60)
        ' x is a local counter, so it starts at 0 on each page and counts the rows drawn on that
        ' page only.
        For i = A To LView.Items.Count - 1
            x += 1
            ' Focusing item i makes FocusedItem that row; each row needs eight cells, the item
            ' text plus seven subitems, or the SubItems lookups throw.
            LView.Items(i).Focused = True
            Text = LView.FocusedItem.Text                       'datum
            Cas = LView.FocusedItem.SubItems(1).Text            'cas
            Zadano = LView.FocusedItem.SubItems(2).Text         'číslo
            TisZad = LView.FocusedItem.SubItems(3).Text         ' účtovano
            Provoz = LView.FocusedItem.SubItems(4).Text         ' provoz
            Impulzy = LView.FocusedItem.SubItems(5).Text        ' impulzy
            Cena = LView.FocusedItem.SubItems(6).Text           'Cena
            Skut = LView.FocusedItem.SubItems(7).Text           ' Skutečně
            e.Graphics.DrawString(Text, fnt2, System.Drawing.Brushes.Black, 20, B)
            e.Graphics.DrawString(Cas, fnt2, System.Drawing.Brushes.Black, 120, B)
            e.Graphics.DrawString(Zadano, fnt2, System.Drawing.Brushes.Black, 220, B)
            e.Graphics.DrawString(TisZad, fnt2, System.Drawing.Brushes.Black, 320, B)
            e.Graphics.DrawString(Provoz, fnt2, System.Drawing.Brushes.Black, 420, B)
            e.Graphics.DrawString(Impulzy, fnt2, System.Drawing.Brushes.Black, 520, B)
            e.Graphics.DrawString(Cena, fnt2, System.Drawing.Brushes.Black, 620, B)
            e.Graphics.DrawString(Skut, fnt2, System.Drawing.Brushes.Black, 720, B)
            B = B + 20
            ' Each row adds 20 to B, so with PaperY 1169 the limit is 1052.1: after 47 rows B is
            ' 1040, and after the 48th it is 1060, which ends the page and moves A on by 48.
            If B > PaperY * 0.9 Then
                e.HasMorePages = True

                A = A + x
                ' Fonts and the pen are created afresh for every page, so they are disposed before
                ' the early return as well as at the end.
                fnt1.Dispose()
                fnt2.Dispose()
                Pen1.Dispose()
                Exit Sub
            End If
        Next i
        e.Graphics.DrawLine(Pen1, 20, B + 10, 800, B + 10)
        e.Graphics.DrawString("Cena za provolané minuty :", fnt1, System.Drawing.Brushes.Black, 20, B + 30)
        ' The amount including DPH is TiskKc multiplied by kDPH, passed through Format with two
        ' decimals before CSng; TiskKc and TiskMinut are totals taken from outside this form.
        SpojVse = CSng(Format(CDbl(TiskKc) * kDPH, "0.00 Kč"))
        TisCena = CSng(TiskKc)
        e.Graphics.DrawString(CStr(TisCena) & " Kč  /  " & CStr(SpojVse) & " Kč s DPH", fnt1, System.Drawing.Brushes.Black, 520, B + 30)
        e.Graphics.DrawString("Provolané minuty celkem :", fnt1, System.Drawing.Brushes.Black, 20, B + 60)
        e.Graphics.DrawString(TiskMinut, fnt1, System.Drawing.Brushes.Black, 520, B + 60)
        fnt1.Dispose()
        fnt2.Dispose()
        Pen1.Dispose()
        ' Resetting A after the last page lets the next preview or print start at the first row;
        ' HasMorePages False ends the job.
        A = 0
        e.HasMorePages = False
    End Sub

    Private Sub Vypis_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Clears the listed calls when the form closes, so the next opening starts from an empty
        ' list.
        frmVypis.LView.Items.Clear()
    End Sub

    Private Sub mnNactiV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnNactiV.Click
        Me.Close()
    End Sub
End Class
