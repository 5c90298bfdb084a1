' Scans the TelData table of DsTelSeznam1 for telephone numbers that appear in more than one row,
' across six phone columns, and shows a report on the form. The duplicate-menu handler compares
' each row with every row after it. It pops up a message box for every match and builds one report
' string, which it finally writes into txtDupl. That handler sets txtDupl and btZavri visible, and
' the close button hides them again. A separate handler opens the file Zmeny.rtf found through
' InstalAdr.
Option Strict On

Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs a pairwise scan over the rows, which is quadratic in their number. With n rows it
    ''' checks n(n-1)/2 row pairs, and each pair gets 36 comparisons (six slots of the outer row
    ''' against six of the inner). The scan runs on the UI thread and stops at each match until its
    ''' message box is dismissed.
    ''' </summary>
    Private Sub mnDuplicita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnDuplicita.Click
        ' The Tel1 values hold the six phone slots of the current outer row, and the Tel2 values
        ' hold the same slots of the later row it is compared with.
        Dim Tel1a, Tel1b, Tel1c, Tel1d, Tel1e, Tel1f As String
        Dim Tel2a, Tel2b, Tel2c, Tel2d, Tel2e, Tel2f As String
        Dim OZDupl As Boolean = False
        ' The label is shown only while the scan runs and is hidden again once the report is
        ' ready.
        lblPrace.Visible = True

        Dim TelRow As DataRow
        Dim i As Integer
        ' Prvni counts the outer rows already entered, so it always equals the outer row's
        ' zero-based index plus one. It is the start index of the inner loop.
        Dim Prvni As Integer
        ' Duplicity starts as Nothing and is only ever appended to. Concatenating onto Nothing
        ' works in Visual Basic, so no initial value is needed.
        Dim Nazev1, Nazev2, Duplicity As String


        For Each TelRow In DsTelSeznam1.Tables("TelData").Rows
            ' Incremented before the inner loop, so a row is never compared with itself or with
            ' rows before it. With 3 rows, row 0 checks rows 1 and 2, row 1 checks row 2, and row
            ' 2 gets an empty range 3 To 2. That gives 3 pairs, each reported at most once per
            ' matching slot combination.
            Prvni += 1

            ' Every cell is read through ToString, so a number stored as text and the same digits
            ' stored as a number both compare as strings.
            Tel1a = TelRow("telefon1").ToString
            Tel1b = TelRow("telefon2").ToString
            Tel1c = TelRow("telefon3").ToString
            Tel1d = TelRow("telefon4").ToString
            Tel1e = TelRow("telefon5").ToString
            Tel1f = TelRow("telefon6").ToString
            Nazev1 = TelRow("Nazev").ToString

            'Kontrola nul-----------------------------
            If Tel1a = "0" Or Tel1a = "" Or Tel1a = " " Then
                ' A placeholder value ("0", empty or a single space) in the outer row is turned
                ' into "X". Then it cannot equal a later row's value unless that value is
                ' literally "X", so blank slots are not reported as duplicates. Only the outer row
                ' is normalized this way. The inner row's values are compared as read.
                Tel1a = "X"
            End If
            If Tel1b = "0" Or Tel1b = "" Or Tel1b = " " Then
                Tel1b = "X"
            End If
            If Tel1c = "0" Or Tel1c = "" Or Tel1c = " " Then
                Tel1c = "X"
            End If
            If Tel1d = "0" Or Tel1d = "" Or Tel1d = " " Then
                Tel1d = "X"
            End If
            If Tel1e = "0" Or Tel1e = "" Or Tel1e = " " Then
                Tel1e = "X"
            End If
            If Tel1f = "0" Or Tel1f = "" Or Tel1f = " " Then
                Tel1f = "X"
            End If


            ' Runs from the row after the current outer row to the last row. It reads through the
            ' TelData property by index, while the outer loop enumerates the same named table.
            For i = Prvni To DsTelSeznam1.TelData.Count - 1
                ' The six slots of the later row are read fresh on each pass. They are not
                ' normalized, so an empty slot here never equals an outer slot, because that slot
                ' is either non-empty or already "X".
                Tel2a = DsTelSeznam1.TelData.Rows(i)("telefon1").ToString
                Tel2b = DsTelSeznam1.TelData.Rows(i)("telefon2").ToString
                Tel2c = DsTelSeznam1.TelData.Rows(i)("telefon3").ToString
                Tel2d = DsTelSeznam1.TelData.Rows(i)("telefon4").ToString
                Tel2e = DsTelSeznam1.TelData.Rows(i)("telefon5").ToString
                Tel2f = DsTelSeznam1.TelData.Rows(i)("telefon6").ToString
                Nazev2 = DsTelSeznam1.TelData.Rows(i)("Nazev").ToString
                ' Each outer slot is compared with all six inner slots, so a number stored in
                ' different columns of the two rows is still found. If both rows repeat one number
                ' in several slots, each slot pairing is reported separately. Numbers repeated
                ' inside a single row are never compared.
                If Tel1a = Tel2a Then
                    ' The message box is modal, so the scan pauses at every match until the user
                    ' closes it.
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1a & " a " & Tel2a & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    ' Each match adds two lines to the report: the two names, then the shared
                    ' number, indented, with a line break after each.
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1a & vbCrLf
                End If
                If Tel1a = Tel2b Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1a & " a " & Tel2b & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1a & vbCrLf
                End If
                If Tel1a = Tel2c Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1a & " a " & Tel2c & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1a & vbCrLf
                End If
                If Tel1a = Tel2d Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1a & " a " & Tel2d & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1a & vbCrLf
                End If
                If Tel1a = Tel2e Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1a & " a " & Tel2e & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1a & vbCrLf
                End If
                If Tel1a = Tel2f Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1a & " a " & Tel2f & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1a & vbCrLf
                End If

                '2-----------------------------------------------

                If Tel1b = Tel2a Then
                    ' The second outer slot goes through the same six comparisons against the
                    ' later row, with the same message and report format.
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1b & " a " & Tel2a & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1b & vbCrLf
                End If
                If Tel1b = Tel2b Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1b & " a " & Tel2b & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1b & vbCrLf
                End If
                If Tel1b = Tel2c Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1b & " a " & Tel2c & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1b & vbCrLf
                End If
                If Tel1b = Tel2d Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1b & " a " & Tel2d & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1b & vbCrLf
                End If
                If Tel1b = Tel2e Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1b & " a " & Tel2e & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1b & vbCrLf
                End If
                If Tel1b = Tel2f Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1b & " a " & Tel2f & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1b & vbCrLf
                End If

                '3--------------------------------------------------------------------------

                If Tel1c = Tel2a Then
                    ' The third through sixth outer slots repeat the identical pattern below. Only
                    ' the outer variable changes from block to block.
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1c & " a " & Tel2a & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1c & vbCrLf
                End If
                If Tel1c = Tel2b Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1c & " a " & Tel2b & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1c & vbCrLf
                End If
                If Tel1c = Tel2c Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1c & " a " & Tel2c & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1c & vbCrLf
                End If
                If Tel1c = Tel2d Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1c & " a " & Tel2d & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1c & vbCrLf
                End If
                If Tel1c = Tel2e Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1c & " a " & Tel2e & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1c & vbCrLf
                End If
                If Tel1c = Tel2f Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1c & " a " & Tel2f & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1c & vbCrLf
                End If

                '4-------------------------------------------------------------------------

                If Tel1d = Tel2a Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1d & " a " & Tel2a & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1d & vbCrLf
                End If
                If Tel1d = Tel2b Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1d & " a " & Tel2b & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1d & vbCrLf
                End If
                If Tel1d = Tel2c Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1d & " a " & Tel2c & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1d & vbCrLf
                End If
                If Tel1d = Tel2d Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1d & " a " & Tel2d & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1d & vbCrLf
                End If
                If Tel1d = Tel2e Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1d & " a " & Tel2e & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1d & vbCrLf
                End If
                If Tel1d = Tel2f Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1d & " a " & Tel2f & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1d & vbCrLf
                End If


                '5-----------------------------------------------------------------------------------

                If Tel1e = Tel2a Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1e & " a " & Tel2a & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1e & vbCrLf
                End If
                If Tel1e = Tel2b Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1e & " a " & Tel2b & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1e & vbCrLf
                End If
                If Tel1e = Tel2c Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1e & " a " & Tel2c & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1e & vbCrLf
                End If
                If Tel1e = Tel2d Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1e & " a " & Tel2d & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1e & vbCrLf
                End If
                If Tel1e = Tel2e Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1e & " a " & Tel2e & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1e & vbCrLf
                End If
                If Tel1e = Tel2f Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1e & " a " & Tel2f & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1e & vbCrLf
                End If


                '6------------------------------------------------------------------------------------

                If Tel1f = Tel2a Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1f & " a " & Tel2a & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1f & vbCrLf
                End If
                If Tel1f = Tel2b Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1f & " a " & Tel2b & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1f & vbCrLf
                End If
                If Tel1f = Tel2c Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1f & " a " & Tel2c & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1f & vbCrLf
                End If
                If Tel1f = Tel2d Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1f & " a " & Tel2d & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1f & vbCrLf
                End If
                If Tel1f = Tel2e Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1f & " a " & Tel2e & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1f & vbCrLf
                End If
                If Tel1f = Tel2f Then
                    MsgBox("Byla nalezena duplicitní čísla: " & Tel1f & " a " & Tel2f & vbCrLf & " u účastníka: " & Nazev1 & " a " & Nazev2)
                    Duplicity = Duplicity & Nazev1 & " a " & Nazev2 & vbCrLf & "           telefonní číslo: " & Tel1f & vbCrLf
                End If


            Next
        Next

        ' In Visual Basic, a Nothing string compares equal to "". So this branch is taken both
        ' when Duplicity was never assigned and when nothing was appended.
        If Duplicity = "" Then
            Duplicity = "Žádná duplicitní čísla nenalezena"
        Else
            ' The header is prepended only when at least one duplicate was found.
            Duplicity = "Byla nalezena tato duplicitní telefonní čísla: " & vbCrLf & " - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - " & vbCrLf & Duplicity
        End If

        ' After the scan, the busy label gives way to the report box and its close button, which
        ' the close handler hides again.
        lblPrace.Visible = False
        txtDupl.Visible = True
        btZavri.Visible = True
        ' Each run replaces the text box content completely, so reports from earlier scans do not
        ' pile up.
        txtDupl.Text = ""
        txtDupl.Text = Duplicity
    End Sub
    ''' <summary>
    ''' Hides the report box and its button but leaves their text in place. The next scan overwrites
    ''' that text anyway.
    ''' </summary>
    Private Sub btZavri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btZavri.Click
        txtDupl.Visible = False
        btZavri.Visible = False
    End Sub

    Private Sub mnZmeny_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnZmeny.Click

        ' Process.Start on a document path asks the shell to open the file with the program
        ' associated with its extension. The path is InstalAdr with "/Zmeny.rtf" appended, so
        ' InstalAdr is expected without a trailing separator.
        System.Diagnostics.Process.Start(InstalAdr & "/Zmeny.rtf")

    End Sub

End Class
