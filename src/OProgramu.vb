''' <summary>
''' An about dialog. On load it copies an icon from the install folder into the picture box and
''' fills the labels with version and registration values from Module1. When the form is disposed,
''' it frees that bitmap. OK closes the form, and the two link labels hand a web link and a mail
''' link to the system's default handlers.
''' </summary>
Public Class OProgramu

    Private Sub OProgramu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Adr As String = Module1.InstalAdr & "/Ikon/ICO01.gif"
        ' Image.FromFile throws if the icon file is missing; the file is released once the
        ' image has been copied into a new bitmap.
        Using img As Image = Image.FromFile(Adr)
            pBox.Image = New Bitmap(img)
        End Using

        lblVerze.Text = "Verze programu :  " & Module1.VerzeProgramu
        lblVyroba.Text = "Microsoft Visual Basic .NET "
        lblVyrobil.Text = "Copyright © 2006 Vyvojar.  All rights reserved."
        lblRegCislo.Text = "Registrační kód :   " & CStr(Module1.RegistrCislo)

    End Sub

    Private Sub OProgramu_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' The check covers the case where Load threw before assigning the bitmap, so there is
        ' nothing to free.
        If pBox.Image IsNot Nothing Then
            pBox.Image.Dispose()
            ' Clearing the reference keeps the picture box from drawing the bitmap after it has
            ' been disposed.
            pBox.Image = Nothing
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btOK.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Diagnostics.Process.Start("http://vyvojar.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Diagnostics.Process.Start("mailto:autor@vyvojar.example")
    End Sub
End Class
