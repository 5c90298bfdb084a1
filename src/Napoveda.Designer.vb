<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Napoveda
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
        Me.txtNapoveda = New System.Windows.Forms.TextBox
        Me.btZavrit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtNapoveda
        '
        Me.txtNapoveda.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapoveda.BackColor = System.Drawing.Color.White
        Me.txtNapoveda.Location = New System.Drawing.Point(8, 8)
        Me.txtNapoveda.Multiline = True
        Me.txtNapoveda.Name = "txtNapoveda"
        Me.txtNapoveda.ReadOnly = True
        Me.txtNapoveda.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNapoveda.Size = New System.Drawing.Size(576, 416)
        Me.txtNapoveda.TabIndex = 0
        Me.txtNapoveda.Text = ""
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
        'Napoveda
        '
        Me.AcceptButton = Me.btZavrit
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btZavrit
        Me.ClientSize = New System.Drawing.Size(592, 462)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btZavrit, Me.txtNapoveda})
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Napoveda"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Nápověda"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtNapoveda As System.Windows.Forms.TextBox
    Friend WithEvents btZavrit As System.Windows.Forms.Button
End Class
