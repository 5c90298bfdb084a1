' Dialog that lets the user pick one of six search criteria and records the choice in six Boolean
' flags declared outside this class, leaving at most one True. Clicking a list row or btPodle both
' run vyberPodle, which clears the flags, sets the one matching the row index and closes the form;
' btCancel clears them all and closes.
Partial Public Class Hledej
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Hledej_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order of these six rows must match the Case indices 0 to 5 in vyberPodle.
        ListBox1.Items.Clear()
        ListBox1.Items.Add("Podle názvu osoby/firmy")
        ListBox1.Items.Add("Podle bydliště - ulice")
        ListBox1.Items.Add("Podle bydliště - Město")
        ListBox1.Items.Add("Podle identifikace - IČ")
        ListBox1.Items.Add("Podle identifikace - DIČ")
        ListBox1.Items.Add("Podle telefonního čísla")
    End Sub

    Private Sub btPodle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPodle.Click
        vyberPodle()
    End Sub

    Private Sub btCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancel.Click
        PodleNazvu = False
        PodleUlice = False
        PodleMesta = False
        PodleIC = False
        PodleDIC = False
        PodleTelefonu = False
        Me.Close()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        vyberPodle()
    End Sub

    Private Sub vyberPodle()
        PodleNazvu = False
        PodleUlice = False
        PodleMesta = False
        PodleIC = False
        PodleDIC = False
        PodleTelefonu = False
        ' With no row selected (index -1) the user is warned and the form stays open with every
        ' flag False.
        Select Case ListBox1.SelectedIndex
            Case -1
                MsgBox("Označte podle čeho chcete záznam vybrat ", MsgBoxStyle.OkOnly, "Neoznačený řádek")
                Exit Sub
            Case 0
                PodleNazvu = True
            Case 1
                PodleUlice = True
            Case 2
                PodleMesta = True
            Case 3
                PodleIC = True
            Case 4
                PodleDIC = True
            Case 5
                PodleTelefonu = True
        End Select
        Me.Close()
    End Sub

End Class
