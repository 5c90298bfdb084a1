Partial Public Class Tisk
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
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents LLVzhled As System.Windows.Forms.LinkLabel
    Friend WithEvents LLNahled As System.Windows.Forms.LinkLabel
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents LLTisk As System.Windows.Forms.LinkLabel
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Tisk))
        Me.LLVzhled = New System.Windows.Forms.LinkLabel
        Me.LLNahled = New System.Windows.Forms.LinkLabel
        Me.LLTisk = New System.Windows.Forms.LinkLabel
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.SuspendLayout()
        '
        'LLVzhled
        '
        Me.LLVzhled.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LLVzhled.Location = New System.Drawing.Point(7, 7)
        Me.LLVzhled.Name = "LLVzhled"
        Me.LLVzhled.Size = New System.Drawing.Size(278, 23)
        Me.LLVzhled.TabIndex = 0
        Me.LLVzhled.TabStop = True
        Me.LLVzhled.Text = "Vzhled stránky"
        Me.LLVzhled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LLNahled
        '
        Me.LLNahled.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LLNahled.Location = New System.Drawing.Point(7, 38)
        Me.LLNahled.Name = "LLNahled"
        Me.LLNahled.Size = New System.Drawing.Size(278, 23)
        Me.LLNahled.TabIndex = 1
        Me.LLNahled.TabStop = True
        Me.LLNahled.Text = "Náhled stránky"
        Me.LLNahled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LLTisk
        '
        Me.LLTisk.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LLTisk.Location = New System.Drawing.Point(7, 70)
        Me.LLTisk.Name = "LLTisk"
        Me.LLTisk.Size = New System.Drawing.Size(277, 23)
        Me.LLTisk.TabIndex = 2
        Me.LLTisk.TabStop = True
        Me.LLTisk.Text = "Tisk stránky"
        Me.LLTisk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Location = New System.Drawing.Point(8, 9)
        Me.PrintPreviewDialog1.MaximumSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Opacity = 1.0!
        Me.PrintPreviewDialog1.TransparencyKey = System.Drawing.Color.Empty
        Me.PrintPreviewDialog1.Visible = False
        '
        'Tisk
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.ClientSize = New System.Drawing.Size(292, 102)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LLTisk, Me.LLNahled, Me.LLVzhled})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Tisk"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tisk stránky"
        Me.ResumeLayout(False)

    End Sub

End Class
