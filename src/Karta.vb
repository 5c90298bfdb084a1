''' <summary>
''' Form for entering a new contact or editing an existing one in the phone list dataset held by
''' frmHlavni. The two save handlers run the same checks. The name and first phone are required, and
''' every other phone defaults to "0". Each phone must convert to Double, blank address fields get
''' "-" and DIC gets "CZ". Empty email and web become "Neuvedeno", and the link labels take that as
''' meaning no link to open. btUloz appends a new row, while btUlozOpravu overwrites row ZaznamCislo
''' - 1, and each then writes the dataset through DATelSeznam.Update.
''' </summary>
Public Class Karta

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Does nothing for the "Neuvedeno" placeholder that the save handlers store for an empty web
    ''' field. Any other text is wrapped in double quotes and passed to Process.Start, so the shell
    ''' decides which program opens it.
    ''' </summary>
    Private Sub llWWW_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llWWW.LinkClicked
        If llWWW.Text = "Neuvedeno" Then
            Exit Sub
        Else : Dim s As String
            s = """" & llWWW.Text & """"
            System.Diagnostics.Process.Start(s)
        End If
    End Sub

    Private Sub llEmail_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llEmail.LinkClicked
        ' Also skips texts shorter than 4 characters, so "a@b" does nothing. Any other text is
        ' prefixed with "mailto:", quoted and started through the shell like the web link.
        If llEmail.Text = "Neuvedeno" Or llEmail.Text.Length < 4 Then
            Exit Sub
        Else : Dim s As String
            s = """" & "mailto:" & llEmail.Text & """"
            System.Diagnostics.Process.Start(s)
        End If
    End Sub

    Private Sub btZavri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btZavri.Click
        txtNazev.Focus()
        Me.Close()
    End Sub

    Private Sub btUloz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUloz.Click
        ' Soukr is always True and serves only as the value that the radio buttons' Checked state
        ' is compared with below.
        Dim Soukr As Boolean = True
        Dim Sluzebni As Boolean

        ' Only an empty string or a single space counts as blank here, so "  " (two spaces) passes
        ' and becomes the saved name.
        If txtNazev.Text = "" Or txtNazev.Text = " " Then
            Call Varovani()
            Exit Sub
        End If

        ' "0" is rejected because the optional phones below are padded with "0", so a 0 marks a
        ' number that is not filled in.
        If txtT1.Text = "" Or txtT1.Text = " " Or txtT1.Text = "0" Then
            Call Varovani()
            Exit Sub
        End If

        ' Padding the optional phones with "0" lets the CDbl checks below succeed and keeps every
        ' phone column filled.
        If txtT2.Text = "" Or txtT2.Text = " " Then
            txtT2.Text = "0"
        End If

        If txtT3.Text = "" Or txtT3.Text = " " Then
            txtT3.Text = "0"
        End If

        If txtT4.Text = "" Or txtT4.Text = " " Then
            txtT4.Text = "0"
        End If

        If txtT5.Text = "" Or txtT5.Text = " " Then
            txtT5.Text = "0"
        End If

        If txtT6.Text = "" Or txtT6.Text = " " Then
            txtT6.Text = "0"
        End If

        If txtT2.Text = "" Or txtT2.Text = " " Then
            txtT2.Text = "0"
        End If

        ' T1 to T6 only prove that the text converts to a number. The saved columns receive the
        ' original text, not these Double values.
        Dim T1 As Double
        Try
            T1 = CDbl(txtT1.Text)
        Catch
            ' On text that does not convert, such as "abc", the box is reset to "0" and focused.
            ' Select(0, 1) highlights that one character so that typing replaces it. Nothing is
            ' saved and the form stays open.
            MsgBox("Do polí telefonního čísla zadávejte pouze číselné hodnoty !", , "Chyba telefonního čísla")
            txtT1.Text = 0
            txtT1.Focus()
            txtT1.Select(0, 1)
            Exit Sub
        End Try

        Dim T2 As Double
        Try
            T2 = CDbl(txtT2.Text)
        Catch
            MsgBox("Do polí telefonního čísla zadávejte pouze číselné hodnoty !", , "Chyba telefonního čísla")
            txtT2.Text = 0
            txtT2.Focus()
            txtT2.Select(0, 1)
            Exit Sub
        End Try

        Dim T3 As Double
        Try
            T3 = CDbl(txtT3.Text)
        Catch
            MsgBox("Do polí telefonního čísla zadávejte pouze číselné hodnoty !", , "Chyba telefonního čísla")
            txtT3.Text = 0
            txtT3.Focus()
            txtT3.Select(0, 1)
            Exit Sub
        End Try

        Dim T4 As Double
        Try
            T4 = CDbl(txtT4.Text)
        Catch
            MsgBox("Do polí telefonního čísla zadávejte pouze číselné hodnoty !", , "Chyba telefonního čísla")
            txtT4.Text = 0
            txtT4.Focus()
            txtT4.Select(0, 1)
            Exit Sub
        End Try

        Dim T5 As Double
        Try
            T5 = CDbl(txtT5.Text)
        Catch
            MsgBox("Do polí telefonního čísla zadávejte pouze číselné hodnoty !", , "Chyba telefonního čísla")
            txtT5.Text = 0
            txtT5.Focus()
            txtT5.Select(0, 1)
            Exit Sub
        End Try

        Dim T6 As Double
        Try
            T6 = CDbl(txtT6.Text)
        Catch
            MsgBox("Do polí telefonního čísla zadávejte pouze číselné hodnoty !", , "Chyba telefonního čísla")
            txtT6.Text = 0
            txtT6.Focus()
            txtT6.Select(0, 1)
            Exit Sub
        End Try

        ' Blank address fields are stored as "-" rather than left empty.
        If txtUlice.Text = "" Or txtUlice.Text = " " Then
            txtUlice.Text = "-"
        End If

        If txtMesto.Text = "" Or txtMesto.Text = " " Then
            txtMesto.Text = "-"
        End If

        If txtPSC.Text = "" Or txtPSC.Text = " " Then
            txtPSC.Text = "-"
        End If

        If txtICO.Text = "" Or txtICO.Text = " " Then
            txtICO.Text = "-"
        End If

        ' DIC defaults to "CZ" instead of "-".
        If txtDIC.Text = "" Or txtDIC.Text = " " Then
            txtDIC.Text = "CZ"
        End If

        ' If rbSoukromy is checked, Sluzebni is False. If rbSluzebni is checked, it is True. If
        ' neither is checked, it keeps its default of False, so the contact is saved as private.
        If rbSoukromy.Checked = Soukr Then
            Sluzebni = False
        End If

        If rbSluzebni.Checked = Soukr Then
            Sluzebni = True
        End If

        If txtPoznamka.Text = "" Or txtPoznamka.Text = " " Then
            txtPoznamka.Text = "-"
        End If

        ' "-" is treated like blank here and stored as "Neuvedeno", so the link handlers ignore
        ' it.
        If txtEmail.Text = "" Or txtEmail.Text = " " Or txtEmail.Text = "-" Then
            txtEmail.Text = "Neuvedeno"
        End If

        If txtWWW.Text = "" Or txtWWW.Text = " " Or txtWWW.Text = "-" Then
            txtWWW.Text = "Neuvedeno"
        End If

        ' Adds a new row through the form's currency manager for TelData. Moving Position and
        ' calling EndCurrentEdit commits it, so it becomes a real row in the table.
        Me.BindingContext(frmHlavni.DsTelSeznam1, "TelData").AddNew()
        Me.BindingContext(frmHlavni.DsTelSeznam1, "TelData").Position = 0
        Me.BindingContext(frmHlavni.DsTelSeznam1, "TelData").EndCurrentEdit() ' Mono ends no edit when Position stays 0 (an empty list).
        ' The new row is taken to be the last one, so with 5 existing rows Count becomes 6 and
        ' Zaznam is 5. This matches DataTable.Rows only while the committed row is appended at the
        ' end of the table.
        Dim Zaznam As Integer = Me.BindingContext(frmHlavni.DsTelSeznam1, "TelData").Count - 1

        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Nazev") = txtNazev.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Adresa") = txtUlice.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Mesto") = txtMesto.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("PSC") = txtPSC.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("ICO") = txtICO.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("DIC") = txtDIC.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Telefon1") = txtT1.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Telefon2") = txtT2.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Telefon3") = txtT3.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Telefon4") = txtT4.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Telefon5") = txtT5.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Telefon6") = txtT6.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("KodSS") = Sluzebni
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Poznamky") = txtPoznamka.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Email") = txtEmail.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("WWW") = txtWWW.Text
        ' The three extra text columns are always filled with "-" and are not shown on this form.
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Text50") = "-"
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Text30") = "-"
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Text150") = "-"

        Try
            ' Update sends the inserted row to the database through the adapter.
            frmHlavni.DATelSeznam.Update(frmHlavni.DsTelSeznam1)
            ' Reads the rows back, so the new row holds the ID the database gave it.
            frmHlavni.DsTelSeznam1.Clear()
            frmHlavni.DATelSeznam.Fill(frmHlavni.DsTelSeznam1)

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Try
        End Try

        ' Reached after either success or failure of the database write, so the user gets no
        ' second chance to save from this form.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the required-fields warning. Each caller returns right after it, leaving the form open
    ''' for correction.
    ''' </summary>
    Private Sub Varovani()
        MsgBox("Nemáte vyplněny všechny povinné údaje !", , "Nevyplněné údaje")
    End Sub

    ''' <summary>
    ''' Applies the same blank checks, defaults and numeric checks as btUloz, in the same order. It
    ''' differs only in which row receives the values and in skipping the refill after Update.
    ''' </summary>
    Private Sub btUlozOpravu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUlozOpravu.Click
        Dim Soukr As Boolean = True
        Dim Sluzebni As Boolean

        If txtNazev.Text = "" Or txtNazev.Text = " " Then
            Call Varovani()
            Exit Sub
        End If

        If txtT1.Text = "" Or txtT1.Text = " " Or txtT1.Text = "0" Then
            Call Varovani()
            Exit Sub
        End If

        If txtT2.Text = "" Or txtT2.Text = " " Then
            txtT2.Text = "0"
        End If

        If txtT3.Text = "" Or txtT3.Text = " " Then
            txtT3.Text = "0"
        End If

        If txtT4.Text = "" Or txtT4.Text = " " Then
            txtT4.Text = "0"
        End If

        If txtT5.Text = "" Or txtT5.Text = " " Then
            txtT5.Text = "0"
        End If

        If txtT6.Text = "" Or txtT6.Text = " " Then
            txtT6.Text = "0"
        End If

        If txtT2.Text = "" Or txtT2.Text = " " Then
            txtT2.Text = "0"
        End If

        Dim T1 As Double
        Try
            T1 = CDbl(txtT1.Text)
        Catch
            MsgBox("Do polí telefonního čísla zadávejte pouze číselné hodnoty !", , "Chyba telefonního čísla")
            txtT1.Text = 0
            txtT1.Focus()
            txtT1.Select(0, 1)
            Exit Sub
        End Try

        Dim T2 As Double
        Try
            T2 = CDbl(txtT2.Text)
        Catch
            MsgBox("Do polí telefonního čísla zadávejte pouze číselné hodnoty !", , "Chyba telefonního čísla")
            txtT2.Text = 0
            txtT2.Focus()
            txtT2.Select(0, 1)
            Exit Sub
        End Try

        Dim T3 As Double
        Try
            T3 = CDbl(txtT3.Text)
        Catch
            MsgBox("Do polí telefonního čísla zadávejte pouze číselné hodnoty !", , "Chyba telefonního čísla")
            txtT3.Text = 0
            txtT3.Focus()
            txtT3.Select(0, 1)
            Exit Sub
        End Try

        Dim T4 As Double
        Try
            T4 = CDbl(txtT4.Text)
        Catch
            MsgBox("Do polí telefonního čísla zadávejte pouze číselné hodnoty !", , "Chyba telefonního čísla")
            txtT4.Text = 0
            txtT4.Focus()
            txtT4.Select(0, 1)
            Exit Sub
        End Try

        Dim T5 As Double
        Try
            T5 = CDbl(txtT5.Text)
        Catch
            MsgBox("Do polí telefonního čísla zadávejte pouze číselné hodnoty !", , "Chyba telefonního čísla")
            txtT5.Text = 0
            txtT5.Focus()
            txtT5.Select(0, 1)
            Exit Sub
        End Try

        Dim T6 As Double
        Try
            T6 = CDbl(txtT6.Text)
        Catch
            MsgBox("Do polí telefonního čísla zadávejte pouze číselné hodnoty !", , "Chyba telefonního čísla")
            txtT6.Text = 0
            txtT6.Focus()
            txtT6.Select(0, 1)
            Exit Sub
        End Try

        If txtUlice.Text = "" Or txtUlice.Text = " " Then
            txtUlice.Text = "-"
        End If

        If txtMesto.Text = "" Or txtMesto.Text = " " Then
            txtMesto.Text = "-"
        End If

        If txtPSC.Text = "" Or txtPSC.Text = " " Then
            txtPSC.Text = "-"
        End If

        If txtICO.Text = "" Or txtICO.Text = " " Then
            txtICO.Text = "-"
        End If

        If txtDIC.Text = "" Or txtDIC.Text = " " Then
            txtDIC.Text = "CZ"
        End If

        If rbSoukromy.Checked = Soukr Then
            Sluzebni = False
        End If

        If rbSluzebni.Checked = Soukr Then
            Sluzebni = True
        End If

        If txtPoznamka.Text = "" Or txtPoznamka.Text = " " Then
            txtPoznamka.Text = "-"
        End If

        If txtEmail.Text = "" Or txtEmail.Text = " " Or txtEmail.Text = "-" Then
            txtEmail.Text = "Neuvedeno"
        End If

        If txtWWW.Text = "" Or txtWWW.Text = " " Or txtWWW.Text = "-" Then
            txtWWW.Text = "Neuvedeno"
        End If

        ' ZaznamCislo is used as a 1-based row number, so a value of 3 writes into Rows(2). A
        ' value of 0, or one past the row count, makes Rows() throw before any column is changed.
        Dim Zaznam As Integer = ZaznamCislo - 1

        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Nazev") = txtNazev.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Adresa") = txtUlice.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Mesto") = txtMesto.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("PSC") = txtPSC.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("ICO") = txtICO.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("DIC") = txtDIC.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Telefon1") = txtT1.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Telefon2") = txtT2.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Telefon3") = txtT3.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Telefon4") = txtT4.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Telefon5") = txtT5.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Telefon6") = txtT6.Text
        ' KodSS stores the Sluzebni flag chosen by the radio buttons above.
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("KodSS") = Sluzebni
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Poznamky") = txtPoznamka.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Email") = txtEmail.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("WWW") = txtWWW.Text
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Text50") = "-"
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Text30") = "-"
        frmHlavni.DsTelSeznam1.TelData.Rows(Zaznam).Item("Text150") = "-"

        Try
            ' The edited row already has its database key, so unlike btUloz there is no Clear and
            ' Fill afterwards. Errors are shown in full, and the change stays pending in the
            ' dataset.
            frmHlavni.DATelSeznam.Update(frmHlavni.DsTelSeznam1)
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Try
        End Try

        ' Closes in both outcomes, as btUloz does.
        Me.Close()
    End Sub

End Class
