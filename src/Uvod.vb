' Shows a splash form that loads the first settings row into DsStart1 through OleDbDataAdapter1,
' copies its values into shared variables and displays the version, last start date and start
' count. A timer advances the progress bar, and after ten ticks it hides the form and opens
' frmHlavni modally. On deactivation the form writes the incremented start count, today's date and
' the registration values back into that row and saves it with Update.
Partial Public Class Uvod
    Inherits System.Windows.Forms.Form

    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub
    ''' <summary>
    ''' The entry point must run on a single-threaded apartment for Windows Forms.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        'Uvod je úvodní forma
        System.Windows.Forms.Application.Run(New Uvod())
    End Sub

    Private stepA As Integer
    Private deaktivovano As Boolean ' Mono sends the hidden splash no Deactivate

    Private Sub Uvod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InstalAdr = System.Windows.Forms.Application.StartupPath
        Call StartAplikace()

        Timer1.Start()
    End Sub
    
    Sub StartAplikace()
        Dim AdrEs As String

        Registrovano = False

        InstalAdr = System.Windows.Forms.Application.StartupPath()
        VerzeProgramu = "3.5.01"

        ' The install folder becomes the current directory, so relative paths resolve against it.
        ChDir(InstalAdr)

        'První načtení
        DsStart1.Clear()
        ' Only row 0 is used, so an empty table throws here and the timer is never started.
        OleDbDataAdapter1.Fill(DsStart1)
        ' The version is changed only in the dataset and is saved when Update runs in
        ' OnDeactivate.
        DsStart1.TabStart1.Rows(0)("Verze") = "3.5.01"
        CisloCele = CInt(DsStart1.TabStart1.Rows(0)("CCele").ToString)
        CisloDesetinne = CSng(DsStart1.TabStart1.Rows(0)("CDesetinne").ToString)
        DatumSpusteni = CDate(DsStart1.TabStart1.Rows(0)("DatumSpusteni").ToString)
        PocetSpusteni = CInt(DsStart1.TabStart1.Rows(0)("PocetSpusteni").ToString)
        PrvniSpusteni = CInt(DsStart1.TabStart1.Rows(0)("PrvniSpusteni").ToString)

        RegistrCislo = CInt(DsStart1.TabStart1.Rows(0)("RegCislo").ToString)
        RegistrJmeno = DsStart1.TabStart1.Rows(0)("RegJmeno").ToString
        RegistrKod = CInt(DsStart1.TabStart1.Rows(0)("RegKod").ToString)

        'OBNOVA DIALOG a JINÉ
        T40 = DsStart1.TabStart1.Rows(0)("T40").ToString
        T50 = DsStart1.TabStart1.Rows(0)("T50").ToString
        Obdobi = DsStart1.TabStart1.Rows(0)("T20").ToString
        ObdobiK = DsStart1.TabStart1.Rows(0)("T30").ToString

        AdrEs = InstalAdr & "/Images/image1.jpg"
        pBox.Image = Image.FromFile(AdrEs)

        lbVerze.Text = VerzeProgramu
        lblDatum.Text = CStr(DatumSpusteni)
        lblPocetSpusteni.Text = CStr(PocetSpusteni)

        ' A positive PrvniSpusteni means an earlier start happened, while zero or less is treated
        ' as the first start.
        If PrvniSpusteni > 0 Then
            PS = False
            RegistrOK = True
        Else
            PS = True
            RegistrOK = False
        End If

        'Provedeme kontrolu
        If (RegistrCislo + RegistrKod + (CisloCele * 3) + (CisloDesetinne * 6)) = 1000000 Then
            Registrovano = True
            RegistrOK = False
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        stepA = stepA + 1

        pBar.PerformStep()

        If stepA = 10 Then
            Timer1.Stop()
            stepA = 0
            Me.Visible = False
            ' This guarantees the start data is saved exactly once before the main form opens.
            If Not deaktivovano Then OnDeactivate(EventArgs.Empty)

            Module1.frmHlavni.ShowDialog()
            End ' Application.Exit leaves Mono's loop of the hidden splash waiting
        End If
    End Sub

    Protected Overrides Sub OnDeactivate(ByVal e As System.EventArgs)
        deaktivovano = True
        PocetSpusteni = PocetSpusteni + 1
        DsStart1.TabStart1.Rows(0)("PocetSpusteni") = PocetSpusteni
        DsStart1.TabStart1.Rows(0)("DatumSpusteni") = Date.Now.Date
        DsStart1.TabStart1.Rows(0)("RegCislo") = RegistrCislo
        DsStart1.TabStart1.Rows(0)("CCele") = CisloCele
        DsStart1.TabStart1.Rows(0)("CDesetinne") = CisloDesetinne
        DsStart1.TabStart1.Rows(0)("RegJmeno") = RegistrJmeno
        DsStart1.TabStart1.Rows(0)("RegKod") = RegistrKod


        ' A failed save is reported in a message box and does not stop the start.
        Try
            OleDbDataAdapter1.Update(DsStart1)
        Catch exc As Exception
            MsgBox(exc.ToString)
        End Try
    End Sub


End Class
