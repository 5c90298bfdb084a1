' Sends the registration file by SMTP to the program's registration address, using the sender
' address and file path taken from the registration form. MainPost builds, sends and disposes one
' message per call while reusing a single SmtpClient. KonecPrg disposes that client when the
' program ends.
Imports System.Net.Mail

Module post

    Private Klient As SmtpClient

    Public Sub MainPost()
        Dim Zprava As MailMessage = Nothing
        Dim Priloha As Attachment = Nothing
        Try
            ' The parameterless SmtpClient takes its host and port from the application's mail
            ' configuration; it is created once and reused.
            If Klient Is Nothing Then Klient = New SmtpClient()
            Zprava = New MailMessage(frmRegistrace.txtEmail.Text, "registrace@vyvojar.example")
            Zprava.SubjectEncoding = System.Text.Encoding.UTF8
            Zprava.BodyEncoding = New System.Text.UTF8Encoding(False)
            Zprava.Subject = "Registrace Telefon Detail"
            Zprava.Body = "Žádost o registraci programu Telefon Detail, verze " & VerzeProgramu & "." & vbCrLf & "Registrační soubor je v příloze."
            Priloha = New Attachment(frmRegistrace.CestaReg)
            Zprava.Attachments.Add(Priloha)
            Klient.Send(Zprava)
            MsgBox("Registrační soubor byl odeslán na adresu : registrace@vyvojar.example", MsgBoxStyle.Information, "Registrace Telefon Detail")
        Catch ex As Exception
            MsgBox("Registrační soubor se nepodařilo odeslat :" & vbCrLf & ex.Message & vbCrLf & _
                "Zkontrolujte e-mailovou adresu a připojení k internetu, nebo použijte volbu ""Registrovat E-mailem"".", _
                MsgBoxStyle.Exclamation, "Chyba při odesílání")
        Finally
            If Not Priloha Is Nothing Then Priloha.Dispose()
            If Not Zprava Is Nothing Then Zprava.Dispose()
        End Try
    End Sub

    Public Sub KonecPrg()
        If Not Klient Is Nothing Then
            Klient.Dispose()
            Klient = Nothing
        End If
    End Sub

End Module
