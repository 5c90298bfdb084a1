Imports System.IO

Public Class Adresar

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Dim KontrolaA As Boolean 'Kontrola existence disku A

    Private Sub Adresar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Browsing works through the process-wide current directory, so it starts at the install
        ' folder and the change persists after the dialog closes.
        ChDir(InstalAdr)  'nastaví jako a)ktuální složku adresář instalace programu
        ' Reset before the scan, because ShowAllDrives only ever sets it to True.
        KontrolaA = False
        ' Hidden txtTest carries the result: "0" means no path was taken, and BtZmen sets it to
        ' "1".
        txtTest.Text = "0"
        ShowAllDrives()
        ' Setting SelectedIndex raises DrivesList_SelectedIndexChanged_1, which fills the folder
        ' list. When A:\ is listed, index 1 is picked instead of index 0.
        If KontrolaA = True Then
            'existuje disk A:
            DrivesList.SelectedIndex = 1
        Else
            'neexistuje disk A:
            DrivesList.SelectedIndex = 0
        End If
        ' The title doubles as the current path, and TextBox1 is copied from it.
        Me.Text = System.IO.Directory.GetCurrentDirectory()
    End Sub

    Public Sub ShowAllDrives()
        'This Method is used to display all the logical drives
        Dim strDrives() As String = Directory.GetLogicalDrives()
        Dim strEachDrive As String
        DrivesList.Items.Clear()
        For Each strEachDrive In strDrives
            'Test zda existuje disk A
            If strEachDrive = "A:\" Then KontrolaA = True
            DrivesList.Items.Add(strEachDrive)
        Next
    End Sub

    Public Sub ShowFoldersInDrive(ByVal drive As String)
        'This Method is used to display all the folders within a logical drive
        Dim folders() As String
        Try
            folders = Directory.GetDirectories(drive)
        Catch e As Exception
            MsgBox(e.Message)
            Exit Sub
        End Try

        Dim eachFolder As String
        Dim dir As DirectoryInfo
        FoldersList.Items.Clear()

        For Each eachFolder In folders
            dir = New DirectoryInfo(eachFolder)
            FoldersList.Items.Add(dir.Name)
        Next
        ' The current directory changes only after listing succeeds, so a failing drive leaves the
        ' previous location in place.
        Directory.SetCurrentDirectory(drive)
        Me.Text = System.IO.Directory.GetCurrentDirectory()
        ShowFilesInFolder()
    End Sub

    Public Sub ShowFilesInFolder()
        'This Method is used to display all the files in a selected folder
        Dim eachFile As String
        Dim fl As FileInfo
        FilesList.Items.Clear()

        For Each eachFile In Directory.GetFiles(Directory.GetCurrentDirectory)
            fl = New FileInfo(eachFile)
            FilesList.Items.Add(fl.Name)
        Next
    End Sub

    Private Sub FoldersList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoldersList.SelectedIndexChanged
        Dim folders() As String
        Dim eachFolder As String
        Dim dir As DirectoryInfo

        ' The name is read here because the list is cleared below.
        Dim curFolder As String = FoldersList.Text
        Dim Puvodni As String = Directory.GetCurrentDirectory
        Try
            Select Case FoldersList.Text
                Case ""
                    MsgBox("Please select a folder to expand")
                    Exit Sub

                Case ".."
                    Directory.SetCurrentDirectory("..")
                    Me.Text = System.IO.Directory.GetCurrentDirectory()
                Case Else

                    Directory.SetCurrentDirectory(Path.Combine(Directory.GetCurrentDirectory, FoldersList.Text))
                    Me.Text = System.IO.Directory.GetCurrentDirectory()
            End Select

            folders = Directory.GetDirectories(Directory.GetCurrentDirectory)
        Catch ex As Exception
            ' A folder that can't be opened or listed is left for the one whose list is shown.
            MsgBox(ex.Message)
            Directory.SetCurrentDirectory(Puvodni)
            Me.Text = Puvodni
            Exit Sub
        End Try

        FoldersList.Items.Clear()

        ' The relative name resolves against the new current directory, so this is its drive root;
        ' ".." is left out only at the root.
        If Directory.GetCurrentDirectory <> Directory.GetDirectoryRoot(curFolder) Then
            FoldersList.Items.Add("..")
        End If

        For Each eachFolder In folders
            dir = New DirectoryInfo(eachFolder)
            FoldersList.Items.Add(dir.Name)
        Next

        ShowFilesInFolder()
        TextBox1.Text = Me.Text
    End Sub

    Private Sub FilesList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilesList.SelectedIndexChanged
        'This Method is used to display more information about the selected file
        Dim fl As FileInfo
        Dim TestCesta As String = FilesList.Text
        ' This assumes the current directory is still the folder whose files are listed.
        fl = New FileInfo(Directory.GetCurrentDirectory & "\" & TestCesta)

        Console.WriteLine(fl.Name)
        Console.WriteLine("   LENGTH      " & fl.Length.ToString)
        Console.WriteLine("   EXTENSION   " & fl.Extension)
        Console.WriteLine("   CREATED     " & fl.CreationTime)
        Console.WriteLine("   ACCESSED    " & fl.LastAccessTime.ToShortDateString)
        ' Normal is set only when no other attribute is, so the else branch lists each flag. The
        ' output goes to the console only.
        If (fl.Attributes And FileAttributes.Normal) > 0 Then
            Console.Write(" NORMAL FILE ")
        Else
            Console.Write("   ATTRIBUTES ")
            If (fl.Attributes And FileAttributes.Archive) > 0 Then
                Console.Write(" Archive ")
            End If

            If (fl.Attributes And FileAttributes.Compressed) > 0 Then
                Console.Write(" Compressed ")
            End If

            If (fl.Attributes And FileAttributes.Directory) > 0 Then
                Console.Write(" Directory ")
            End If

            If (fl.Attributes And FileAttributes.Encrypted) > 0 Then
                Console.Write(" Encrypted ")
            End If

            If (fl.Attributes And FileAttributes.Hidden) > 0 Then
                Console.Write(" Hidden ")
            End If

            If (fl.Attributes And FileAttributes.NotContentIndexed) > 0 Then
                Console.Write(" Not Indexed ")
            End If

            If (fl.Attributes And FileAttributes.Offline) > 0 Then
                Console.Write(" OffLine ")
            End If

            If (fl.Attributes And FileAttributes.ReadOnly) > 0 Then
                Console.Write(" ReadOnly ")
            End If

            If (fl.Attributes And FileAttributes.System) > 0 Then
                Console.Write(" System ")
            End If

            If (fl.Attributes And FileAttributes.Temporary) > 0 Then
                Console.Write(" Temp File ")
            End If

            Console.WriteLine()
        End If
    End Sub

    Private Sub BtZmen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtZmen.Click
        txtTest.Text = "1"
        ' TextBox1 is editable, so this may be typed text rather than a browsed folder.
        CestaPrevodu = TextBox1.Text
        'a)ktuální cesta k převodu je vybraná cesta k BACKUPU
        'b) automaticky přepisuje ukládací cestu s cestou pro BACKUP
        CestaUlozeni = TextBox1.Text
        Me.Close()
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        txtTest.Text = "0"
        Me.Close()       'NEDOJDE K ZMĚNĚ ADRESÁŘE
    End Sub

    Private Sub DrivesList_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrivesList.SelectedIndexChanged
        'This Method is used display all the folders within a drive when the drive is selected
        If DrivesList.SelectedIndex < 0 Then Exit Sub
        ShowFoldersInDrive(DrivesList.Text)
        TextBox1.Text = Me.Text
    End Sub

    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        FilesList.Items.Clear()
    End Sub

    Protected Overrides Sub OnDeactivate(ByVal e As EventArgs)
        ' Deactivation replaces the path in the title, empties the folders and clears the drive
        ' choice, so browsing resumes from the drive list, with the same drive too.
        Me.Text = "Výběr adresáře"
        FoldersList.Items.Clear()
        DrivesList.SelectedIndex = -1
    End Sub
End Class
