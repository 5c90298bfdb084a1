Imports System.Collections.Generic
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Telefon_Detail

''' <summary>
''' Runs the program as its user does: Uvod.Main on a thread of its own, the main window open,
''' and every modal window that a step opens answered in turn: a message box by the button of
''' Odpoved (Yes or OK when there is none such), any other window by the next of the steps queued.
''' </summary>
Public Module Program
    Public ReadOnly Zpravy As New List(Of String)
    Public Odpoved As DialogResult = DialogResult.None
    Public ReadOnly Otevrene As New List(Of String)
    Private ReadOnly kroky As New Queue(Of Action(Of Form))
    Private ReadOnly videne As New HashSet(Of Form)
    Private hodiny As System.Windows.Forms.Timer
    Private vlakno As Thread
    Private chybaKroku As Exception

    Public ReadOnly Property Slozka As String
        Get
            Return AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
        End Get
    End Property

    ''' <summary>
    ''' Starts the program once, by default as a new install: the first-run setup saves the
    ''' billing days 5 and 7 in Ostatni and closes the Global form.
    ''' </summary>
    Public Sub Spust(Optional nova As Boolean = True)
        If vlakno IsNot Nothing Then Return
        If nova Then
            kroky.Enqueue(Sub(f)
                              frmOstatni.nmUP.Value = 5
                              frmOstatni.nmUPK.Value = 7
                              frmOstatni.btUlozDen.PerformClick()
                          End Sub)
            kroky.Enqueue(Zavri)
        End If
        Otevri()
    End Sub

    Private Sub Otevri()
        vlakno = New Thread(AddressOf Beh)
        vlakno.SetApartmentState(ApartmentState.STA)
        vlakno.IsBackground = True
        vlakno.Start()
        Dim konec = Date.Now.AddSeconds(60)
        Do
            If Date.Now > konec Then Throw New TimeoutException("Hlavní okno se neotevřelo")
            Thread.Sleep(100)
        Loop Until frmHlavni.IsHandleCreated AndAlso frmHlavni.Visible AndAlso kroky.Count = 0
    End Sub

    Private Sub Beh()
        videne.Clear()
        hodiny = New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler hodiny.Tick, AddressOf Tik
        hodiny.Start()
        Uvod.Main()
        hodiny.Dispose()
    End Sub

    ''' <summary>Runs a user's action on the program's thread; its windows go to the steps.</summary>
    Public Sub Na(akce As Action, ParamArray dalsi As Action(Of Form)())
        SyncLock kroky
            For Each k In dalsi
                kroky.Enqueue(k)
            Next
        End SyncLock
        chybaKroku = Nothing
        Dim chyba As Exception = Nothing
        frmHlavni.Invoke(New MethodInvoker(Sub()
                                               Try
                                                   akce()
                                               Catch ex As Exception
                                                   chyba = ex
                                               End Try
                                           End Sub))
        If chyba Is Nothing Then chyba = chybaKroku
        Dim zbyva = kroky.Count
        kroky.Clear()
        If chyba IsNot Nothing Then Throw New Exception("Akce selhala", chyba)
        If zbyva > 0 Then Throw New Exception(zbyva & " očekávaných oken se neotevřelo")
    End Sub

    Private Sub Tik(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse Not f.Modal OrElse videne.Contains(f) OrElse f Is frmHlavni Then Continue For
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim tlacitka = If(text Is Nothing, Nothing, CType(f.GetType().GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Button()))
            ' A message box gets its buttons when it is first laid out: answer it at a later tick.
            If text IsNot Nothing AndAlso (tlacitka Is Nothing OrElse tlacitka.All(Function(b) b Is Nothing)) Then Continue For
            videne.Add(f)
            ' Left to the finalizer, Mono's Form fails laying out its disposed owner at the exit.
            GC.SuppressFinalize(f)
            AddHandler f.VisibleChanged, Sub() If Not f.Visible Then videne.Remove(f)
            If text IsNot Nothing Then
                Zpravy.Add(f.Text & ": " & CStr(text.GetValue(f)))
                Dim volba = tlacitka.FirstOrDefault(Function(b) b IsNot Nothing AndAlso b.DialogResult = Odpoved)
                If volba Is Nothing Then volba = tlacitka.First(Function(b) b IsNot Nothing AndAlso (b.DialogResult = DialogResult.Yes OrElse b.DialogResult = DialogResult.OK))
                volba.PerformClick()
                Continue For
            End If
            Otevrene.Add(f.Name)
            Dim krok As Action(Of Form) = Nothing
            SyncLock kroky
                If kroky.Count > 0 Then krok = kroky.Dequeue()
            End SyncLock
            ' Run after this tick returns, so that the windows the step opens get their ticks.
            f.BeginInvoke(New MethodInvoker(Sub()
                                                Try
                                                    If krok Is Nothing Then Throw New Exception("Neočekávané okno " & f.Name & " " & f.Text)
                                                    krok(f)
                                                Catch ex As Exception
                                                    chybaKroku = ex
                                                    f.Close()
                                                End Try
                                            End Sub))
        Next
    End Sub

    ''' <summary>
    ''' The columns in which a control, drawn as on the screen, shows something other than its
    ''' background (the colour at okraj, okraj) inside a border of okraj pixels: its caption.
    ''' </summary>
    Public Function Popisek(c As Control, okraj As Integer) As List(Of Integer)
        Using obraz As New Drawing.Bitmap(c.Width, c.Height)
            c.DrawToBitmap(obraz, New Drawing.Rectangle(Drawing.Point.Empty, c.Size))
            Return Enumerable.Range(okraj, c.Width - 2 * okraj).Where(Function(x) Enumerable.Range(okraj, c.Height - 2 * okraj).Any(Function(y) obraz.GetPixel(x, y) <> obraz.GetPixel(okraj, okraj))).ToList()
        End Using
    End Function

    ''' <summary>A step that closes the window it is given.</summary>
    Public ReadOnly Zavri As Action(Of Form) = Sub(f) f.Close()

    ''' <summary>A step for a file dialog: types the path into its name box and presses its button.</summary>
    Public Function Soubor(cesta As String) As Action(Of Form)
        Return Sub(f)
                   For Each d As FileDialog In {frmHlavni.OpenFileDialog1, frmHlavni.OpenFileDialog2, frmHlavni.OpenFileDialog3}
                       Dim formular = GetType(FileDialog).GetField("form", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d)
                       If formular IsNot f Then Continue For
                       Dim pole = CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d), ComboBox)
                       pole.Text = cesta
                       CType(GetType(FileDialog).GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d), Button).PerformClick()
                       Return
                   Next
                   Throw New Exception("Okno " & f.Text & " není dialog souboru hlavního okna")
               End Sub
    End Function
End Module
