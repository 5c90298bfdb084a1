<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Nastaveni
    Inherits System.Windows.Forms.Form

    'Overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtNastaveni = New System.Windows.Forms.TextBox
        Me.btZavrit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtNastaveni
        '
        Me.txtNastaveni.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNastaveni.BackColor = System.Drawing.Color.White
        Me.txtNastaveni.Location = New System.Drawing.Point(8, 8)
        Me.txtNastaveni.Multiline = True
        Me.txtNastaveni.Name = "txtNastaveni"
        Me.txtNastaveni.ReadOnly = True
        Me.txtNastaveni.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNastaveni.Size = New System.Drawing.Size(576, 416)
        Me.txtNastaveni.TabIndex = 0
        Me.txtNastaveni.Text = ""
        '
        'btZavrit
        '
        Me.btZavrit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btZavrit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btZavrit.Location = New System.Drawing.Point(509, 432)
        Me.btZavrit.Name = "btZavrit"
        Me.btZavrit.TabIndex = 1
        Me.btZavrit.Text = "Zavřít"
        '
        'Nastaveni
        '
        Me.AcceptButton = Me.btZavrit
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btZavrit
        Me.ClientSize = New System.Drawing.Size(592, 462)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btZavrit, Me.txtNastaveni})
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Nastaveni"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Aktuální nastavení"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtNastaveni As System.Windows.Forms.TextBox
    Friend WithEvents btZavrit As System.Windows.Forms.Button
End Class
