Partial Class Seznam
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents btOprav As System.Windows.Forms.Button
    Friend WithEvents CJmeno As System.Windows.Forms.ColumnHeader
    Friend WithEvents btCancel As System.Windows.Forms.Button
    Friend WithEvents CPoznámka As System.Windows.Forms.ColumnHeader
    Friend WithEvents CSlSk As System.Windows.Forms.ColumnHeader
    Friend WithEvents btHledej As System.Windows.Forms.Button
    Friend WithEvents btSmaz As System.Windows.Forms.Button
    Friend WithEvents LViewSeznam As System.Windows.Forms.ListView
    Friend WithEvents btZobrat As System.Windows.Forms.Button
    Friend WithEvents lblCelkemK As System.Windows.Forms.Label
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents btNova As System.Windows.Forms.Button
    Friend WithEvents CCislo As System.Windows.Forms.ColumnHeader
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Seznam))
        Me.LViewSeznam = New System.Windows.Forms.ListView()
        Me.CJmeno = New System.Windows.Forms.ColumnHeader()
        Me.CCislo = New System.Windows.Forms.ColumnHeader()
        Me.CSlSk = New System.Windows.Forms.ColumnHeader()
        Me.CPoznámka = New System.Windows.Forms.ColumnHeader()
        Me.btZobrat = New System.Windows.Forms.Button()
        Me.btSmaz = New System.Windows.Forms.Button()
        Me.btHledej = New System.Windows.Forms.Button()
        Me.btNova = New System.Windows.Forms.Button()
        Me.btCancel = New System.Windows.Forms.Button()
        Me.btOprav = New System.Windows.Forms.Button()
        Me.label1 = New System.Windows.Forms.Label()
        Me.lblCelkemK = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LViewSeznam
        '
        Me.LViewSeznam.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CJmeno, Me.CCislo, Me.CSlSk, Me.CPoznámka})
        Me.LViewSeznam.FullRowSelect = True
        Me.LViewSeznam.Location = New System.Drawing.Point(9, 9)
        Me.LViewSeznam.MultiSelect = False
        Me.LViewSeznam.Name = "LViewSeznam"
        Me.LViewSeznam.Size = New System.Drawing.Size(504, 294)
        Me.LViewSeznam.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.LViewSeznam.TabIndex = 17
        Me.LViewSeznam.View = System.Windows.Forms.View.Details
        '
        'CJmeno
        '
        Me.CJmeno.Text = "Účastník"
        Me.CJmeno.Width = 153
        '
        'CCislo
        '
        Me.CCislo.Text = "Číslo"
        Me.CCislo.Width = 90
        '
        'CSlSk
        '
        Me.CSlSk.Text = "Služ/Soukr"
        Me.CSlSk.Width = 79
        '
        'CPoznámka
        '
        Me.CPoznámka.Text = "Poznámka"
        Me.CPoznámka.Width = 159
        '
        'btZobrat
        '
        Me.btZobrat.Location = New System.Drawing.Point(535, 30)
        Me.btZobrat.Name = "btZobrat"
        Me.btZobrat.Size = New System.Drawing.Size(100, 23)
        Me.btZobrat.TabIndex = 18
        Me.btZobrat.Text = "Zobraz kartu"
        '
        'btSmaz
        '
        Me.btSmaz.Location = New System.Drawing.Point(535, 180)
        Me.btSmaz.Name = "btSmaz"
        Me.btSmaz.Size = New System.Drawing.Size(100, 23)
        Me.btSmaz.TabIndex = 19
        Me.btSmaz.Text = "Smaž kartu"
        '
        'btHledej
        '
        Me.btHledej.Location = New System.Drawing.Point(535, 230)
        Me.btHledej.Name = "btHledej"
        Me.btHledej.Size = New System.Drawing.Size(100, 23)
        Me.btHledej.TabIndex = 20
        Me.btHledej.Text = "Hledej kartu"
        '
        'btNova
        '
        Me.btNova.Location = New System.Drawing.Point(535, 80)
        Me.btNova.Name = "btNova"
        Me.btNova.Size = New System.Drawing.Size(100, 23)
        Me.btNova.TabIndex = 21
        Me.btNova.Text = "Přidej kartu"
        '
        'btCancel
        '
        Me.btCancel.Location = New System.Drawing.Point(535, 280)
        Me.btCancel.Name = "btCancel"
        Me.btCancel.Size = New System.Drawing.Size(100, 23)
        Me.btCancel.TabIndex = 22
        Me.btCancel.Text = "Zavři seznam"
        '
        'btOprav
        '
        Me.btOprav.Location = New System.Drawing.Point(536, 130)
        Me.btOprav.Name = "btOprav"
        Me.btOprav.Size = New System.Drawing.Size(100, 23)
        Me.btOprav.TabIndex = 23
        Me.btOprav.Text = "Oprav kartu"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(8, 320)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(79, 17)
        Me.label1.TabIndex = 24
        Me.label1.Text = "Celkem karet :"
        '
        'lblCelkemK
        '
        Me.lblCelkemK.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblCelkemK.Location = New System.Drawing.Point(93, 320)
        Me.lblCelkemK.Name = "lblCelkemK"
        Me.lblCelkemK.Size = New System.Drawing.Size(100, 17)
        Me.lblCelkemK.TabIndex = 25
        '
        'Seznam
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.ClientSize = New System.Drawing.Size(656, 359)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblCelkemK, Me.label1, Me.btOprav, Me.btCancel, Me.btNova, Me.btHledej, Me.btSmaz, Me.btZobrat, Me.LViewSeznam})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(664, 393)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(664, 393)
        Me.Name = "Seznam"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seznam volaných účastníků"
        Me.ResumeLayout(False)

    End Sub

End Class
