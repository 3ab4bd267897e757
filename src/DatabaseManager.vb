' Backs up the database named by the MySQLConn connection string to a local SQL file, optionally
' uploads that file to Google Drive, and restores the database from a chosen local file or from a
' Drive copy. The picker buttons fill TextBox1 to TextBox3, and the action buttons read those
' boxes, then open a short-lived connection wrapped by MySqlBackup to export or import. All Drive
' work goes through the single Service field, which CreateService authorizes on first use;
' UploadFile and LoadGoogleDriveFile find the app folder with the same name query. The Drive list
' must be loaded before a Drive restore, because the restore reads the file id from ComboBox1's
' selected item. After each success, Clear empties the inputs.
Imports MySql.Data.MySqlClient
Imports System.Configuration
Imports Google.Apis.Auth.OAuth2
Imports System.Threading
Imports Google.Apis.Drive.v3
Imports Google.Apis.Services
Imports Google.Apis.Drive.v3.Data
Imports System.IO

''' <summary>
''' Backup and restore screen for the billing database. It writes local SQL dumps, uploads dated
''' copies to a "BeltaVan" Drive folder, and restores from either source.
''' </summary>
Public Class DatabaseManager

    Dim con As New MySqlConnection
    Dim con1 As New MySqlConnection
    Dim cmd As New MySqlCommand
    Dim cmd1 As New MySqlCommand
    Dim dr As MySqlDataReader
    Dim ds As DataSet
    Dim Da As New MySqlDataAdapter
    Dim Dtab As New DataTable
    Dim Dtab1 As New DataTable
    Dim Dtab2 As New DataTable
    Dim Dtab3 As New DataTable
    Dim nextCounter As Integer

    Private bwExport As System.ComponentModel.BackgroundWorker
    Private _currentTableName As String = ""
    Private _totalRowsInCurrentTable As Integer = 0
    Private _totalRowsInAllTables As Integer = 0
    Private _currentRowIndexInCurrentTable As Integer = 0
    Private _currentRowIndexInAllTable As Integer = 0
    Private _totalTables As Integer = 0
    Private _currentTableIndex As Integer = 0

    ''' <summary>
    ''' Built here without credentials, so its ApplicationName is not the app name; every Drive path
    ''' compares ApplicationName to decide whether CreateService must replace this instance first.
    ''' </summary>
    Private Service As New DriveService()

    Private Sub DatabaseManager_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Only fills TextBox2 with the chosen folder, and Button3_Click reads it from there; on cancel
    ''' the box keeps its earlier value.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If (FolderBrowserDialog1.ShowDialog() = DialogResult.OK) Then
            TextBox2.Text = FolderBrowserDialog1.SelectedPath
        Else
            FolderBrowserDialog1.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Runs the local backup: first stores the chosen folder in the setting table, then dumps the
    ''' whole database into that folder. Each step has its own Try, so if saving the path fails the
    ''' error is shown and the dump still runs.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If TextBox2.Text <> "" Then
            Dim _backup_path As String = TextBox2.Text

            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                With cmd
                    ' Has no WHERE clause, so every row of setting receives the same Backup_Path.
                    .CommandText = "UPDATE setting SET Backup_Path=@path"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@path", _backup_path)
                    .Connection = con
                    .ExecuteNonQuery()
                End With
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try

            Try
                Cursor = Cursors.WaitCursor
                Dim _constr As String = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                ' The file name is fixed, so each backup to the same folder overwrites the
                ' previous beltavan.sql.
                Dim _path As String = Path.Combine(TextBox2.Text, "beltavan.sql")

                ' These Using variables shadow the form's con and cmd fields, so the export runs
                ' on its own connection, which is disposed even if ExportToFile throws.
                Using con As New MySqlConnection(_constr)
                    Using cmd As New MySqlCommand()
                        ' MySqlBackup issues its statements through cmd, so cmd.Connection must be
                        ' set and opened before the export call.
                        Using mb As New MySqlBackup(cmd)
                            cmd.Connection = con
                            con.Open()
                            mb.ExportToFile(_path)
                            MsgBox("Backup Finished!")
                            ' Clear empties all three path boxes and the Drive list, so the next
                            ' backup needs a folder to be chosen again.
                            Clear()
                            con.Close()
                        End Using
                    End Using
                End Using
                Cursor = Cursors.Default

            Catch ex As Exception
                Cursor = Cursors.Default
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("Please select path...")
            Exit Sub
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Restricts the dialog to .sql files, which are what ImportFromFile in Button2_Click
        ' executes.
        OpenFileDialog1.Filter = "SQL files | *.sql"
        If (OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
            TextBox1.Text = OpenFileDialog1.FileName
        Else
            OpenFileDialog1.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Restores by executing the statements in the selected file over a fresh connection to the
    ''' configured database.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If TextBox1.Text <> "" Then
            Try
                Cursor = Cursors.WaitCursor
                Dim _constr As String = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                Dim _Filepath As String = TextBox1.Text

                Using con As New MySqlConnection(_constr)
                    Using cmd As New MySqlCommand()
                        Using mb As New MySqlBackup(cmd)
                            cmd.Connection = con
                            con.Open()
                            mb.ImportFromFile(_Filepath)
                            MsgBox("Restore Done!")
                            Clear()
                            con.Close()
                        End Using
                    End Using
                End Using
                Cursor = Cursors.Default
            Catch ex As Exception
                Cursor = Cursors.Default
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("Please select location...")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Fills TextBox3, the folder that the Drive backup in Button5_Click writes to before it
    ''' uploads.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If (FolderBrowserDialog1.ShowDialog() = DialogResult.OK) Then
            TextBox3.Text = FolderBrowserDialog1.SelectedPath
        Else
            FolderBrowserDialog1.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Runs the Drive backup: writes the same fixed-name dump as Button3_Click, but into TextBox3's
    ''' folder, then uploads it. Unlike the local backup, it does not store the path in setting.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If TextBox3.Text <> "" Then
            Try
                Cursor = Cursors.WaitCursor
                Dim _constr As String = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                Dim path1 As String = Path.Combine(TextBox3.Text, "beltavan.sql")

                Using con As New MySqlConnection(_constr)
                    Using cmd As New MySqlCommand()
                        Using mb As New MySqlBackup(cmd)
                            cmd.Connection = con
                            con.Open()
                            mb.ExportToFile(path1)

                            ' The upload runs only once the dump file exists. UploadFile reports
                            ' its own result and catches its own errors, so Clear runs even when
                            ' the upload did not succeed.
                            If System.IO.File.Exists(path1) Then
                                UploadFile(path1)
                                Clear()
                            Else
                                MsgBox("Backup Failed!")
                            End If

                            con.Close()
                        End Using
                    End Using
                End Using
                Cursor = Cursors.Default

            Catch ex As Exception
                Cursor = Cursors.Default
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("Please select path...")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Blocks on .Result, so the form waits until the OAuth broker returns a credential for the
    ''' "user" key. The Drive scope gives the service full Drive access, which is needed to list,
    ''' create and download.
    ''' </summary>
    Private Sub CreateService()
        Dim Client_Id As String = "YOUR_CLIENT_ID.apps.googleusercontent.com"
        Dim Client_Secret As String = "YOUR_CLIENT_SECRET"
        Dim credential As UserCredential = GoogleWebAuthorizationBroker.AuthorizeAsync(
            New ClientSecrets() With {.ClientId = Client_Id, .ClientSecret = Client_Secret},
            {DriveService.Scope.Drive}, "user", CancellationToken.None, Nothing).Result

        ' After this runs, ApplicationName equals "BeltaVan". The checks before each Drive call
        ' rely on that, so authorization happens only once per form instance.
        Service = New DriveService(New BaseClientService.Initializer() With {.HttpClientInitializer = credential, .ApplicationName = "BeltaVan"})
    End Sub

    ''' <summary>
    ''' Finds or creates the app folder on Drive, then uploads the file at FilePath into that folder
    ''' under a timestamped name, so earlier uploads remain alongside the new one.
    ''' </summary>
    Private Sub UploadFile(FilePath As String)
        If Service.ApplicationName <> "BeltaVan" Then
            CreateService()
        End If

        Try
            'First Check is there any Folder in Google Drive or Not Start
            Dim folderId = ""
            ' Stays True unless the search finds a matching folder, and in that case the next
            ' block creates the folder.
            Dim CreateFolder As Boolean = True

            Dim lst As IList(Of Google.Apis.Drive.v3.Data.File)
            Dim request As FilesResource.ListRequest = Service.Files.List()
            ' Only this single page is read, filtered to untrashed folders with the folder name.
            request.Q = "name = 'BeltaVan' and mimeType = 'application/vnd.google-apps.folder' and trashed = false"
            request.PageSize = 1000
            request.Fields = "nextPageToken, files(id, name, mimeType, trashed)"
            lst = request.Execute().Files

            If lst.Count > 0 Then
                For Each driveFile As Google.Apis.Drive.v3.Data.File In lst
                    ' Compares Trashed with False; if Trashed is null the result is null, and the
                    ' If below treats a null result as no match.
                    Dim trash As Boolean? = driveFile.Trashed = False

                    ' Repeats the query filter on the client. The first match wins, so when
                    ' several folders share the name, the order Drive returns decides which one is
                    ' used.
                    If driveFile.Name = "BeltaVan" And driveFile.MimeType = "application/vnd.google-apps.folder" And trash Then
                        CreateFolder = False
                        folderId = driveFile.Id
                        Exit For
                    End If
                Next
            End If

            If CreateFolder Then
                Dim fileMetaData As Google.Apis.Drive.v3.Data.File = New Google.Apis.Drive.v3.Data.File()
                fileMetaData.Name = "BeltaVan"
                fileMetaData.MimeType = "application/vnd.google-apps.folder"
                ' Sets no parent, so Drive places the new folder at the root of My Drive.
                Dim request_ As FilesResource.CreateRequest = Service.Files.Create(fileMetaData)
                request_.Fields = "id"
                Dim folderFile = request_.Execute()
                folderId = folderFile.Id
            End If
            'First Check is there any Folder in Google Drive or Not End.


            'Upload File to Google Drive Start
            If folderId <> "" Then
                Dim body As New Google.Apis.Drive.v3.Data.File()
                ' y, M, d, H, m and s print without leading zeros. For example, year part 24,
                ' month 11, day 5, hour 9, minute 7 and second 3 give "24115973-beltavan.sql".
                body.Name = System.DateTime.Now.ToString("yMdHms") + "-beltavan.sql"
                body.Description = "beltavan database"
                body.MimeType = "application/octet-stream"

                If folderId <> "" Then
                    Dim ParentsID As List(Of String) = New List(Of String)
                    ParentsID.Add(folderId)
                    body.Parents = ParentsID
                End If

                ' Reads the whole dump into memory, and the MemoryStream wraps it as the media
                ' body of the create request.
                Dim byteArray As Byte() = Global.System.IO.File.ReadAllBytes(FilePath)
                Dim stream As New System.IO.MemoryStream(byteArray)

                Dim uploadRequest As FilesResource.CreateMediaUpload = Service.Files.Create(body, stream, body.MimeType)
                ' Upload returns a progress object instead of throwing, so its Exception is
                ' rethrown here to reach the Catch below and be shown to the user.
                Dim uploadProgress = uploadRequest.Upload()
                If uploadProgress.Exception IsNot Nothing Then
                    Throw uploadProgress.Exception
                End If
                Dim uploadedFile = uploadRequest.ResponseBody

                ' ResponseBody is filled only when the upload finished, so a missing body or id is
                ' reported as a failure.
                If uploadedFile IsNot Nothing AndAlso uploadedFile.Id <> "" Then
                    MsgBox("Uploaded to Google Drive Finished..")
                Else
                    MsgBox("Uploaded to Google Drive Failed..")
                End If
            Else
                MsgBox("Uploaded to Google Drive Failed..")
            End If
            'Upload File to Google Drive End

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the Drive content at url to the local path DownloadDir. The file is deleted again
    ''' unless the download completed, and Button6_Click relies on that when it checks File.Exists.
    ''' </summary>
    Private Sub DownloadFile(url As String, DownloadDir As String)
        If Service.ApplicationName <> "BeltaVan" Then
            CreateService()
        End If

        Dim downloader As New MediaDownloader(Service)
        ' Each ranged request to Drive fetches at most 256 KiB.
        downloader.ChunkSize = 256 * 1024

        Dim downloadOk As Boolean = False
        ' FileMode.Create overwrites any earlier file of the same name in that path.
        Using stream = New FileStream(DownloadDir, FileMode.Create, FileAccess.Write)
            Dim progress = downloader.Download(url, stream)
            While progress.Status = Google.Apis.Download.DownloadStatus.Downloading

            End While

            If progress.Status = Google.Apis.Download.DownloadStatus.Completed Then
                downloadOk = True
                MsgBox("File is downloaded... now restoring!")
            ElseIf progress.Status = Google.Apis.Download.DownloadStatus.Failed Then
                MsgBox("File downloading failed!")
            ElseIf progress.Status = Google.Apis.Download.DownloadStatus.NotStarted Then
                MsgBox("File downloading not started!")
            End If
        End Using
        ' The delete comes after the Using block, so the FileStream has already released the file.
        If Not downloadOk Then
            System.IO.File.Delete(DownloadDir)
        End If
    End Sub

    ''' <summary>
    ''' Fills ComboBox1 with the files in the app folder, keyed by Drive file id and showing file
    ''' names. Nothing is caught here; Button8_Click resets the cursor and shows any error.
    ''' </summary>
    Private Sub LoadGoogleDriveFile()
        Cursor = Cursors.WaitCursor

        If Service.ApplicationName <> "BeltaVan" Then
            CreateService()
        End If

        Dim folderId = ""

        Dim lst As IList(Of Google.Apis.Drive.v3.Data.File)
        Dim request As FilesResource.ListRequest = Service.Files.List()
        request.Q = "name = 'BeltaVan' and mimeType = 'application/vnd.google-apps.folder' and trashed = false"
        request.PageSize = 1000
        request.Fields = "nextPageToken, files(id, name, mimeType, trashed)"
        lst = request.Execute().Files

        If lst.Count > 0 Then
            For Each driveFile As Google.Apis.Drive.v3.Data.File In lst
                Dim trash As Boolean? = driveFile.Trashed = False

                If driveFile.Name = "BeltaVan" And driveFile.MimeType = "application/vnd.google-apps.folder" And trash Then
                    folderId = driveFile.Id
                    Exit For
                End If
            Next
        End If

        If folderId <> "" Then
            ComboBox1.Items.Clear()
            Dim pageToken As String = ""
            ' Matches every item whose parent is the folder; trashed items and subfolders are not
            ' excluded by this query.
            Dim fileListQuery = "'" + folderId + "' in parents"

            Dim listRequest As FilesResource.ListRequest = Service.Files.List()
            listRequest.Q = fileListQuery
            listRequest.Spaces = "drive"
            listRequest.Fields = "nextPageToken, files(id, name)"
            ' The token is empty, so only the first page of results is read and bound.
            listRequest.PageToken = pageToken
            Dim list As FileList = listRequest.Execute()

            If list.Files.Count > 0 Then
                Dim dict As New Dictionary(Of String, String)
                For Each tFile As Google.Apis.Drive.v3.Data.File In list.Files
                    ' Drive ids are unique, so Add never meets a duplicate key; files with the
                    ' same name each get their own entry.
                    dict.Add(tFile.Id, tFile.Name)
                Next

                ' Binding a dictionary makes each item a KeyValuePair, which Button6_Click casts
                ' back to read the id.
                ComboBox1.DataSource = New BindingSource(dict, Nothing)
                ComboBox1.DisplayMember = "Value"
                ComboBox1.ValueMember = "Key"
            Else
                MsgBox("Folder is empty!")
            End If

        Else
            MsgBox("Folder doesnot exist!")
        End If

        Cursor = Cursors.Default
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Try
            LoadGoogleDriveFile()
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Does nothing when no Drive file is selected, for example before Button8 has loaded the
        ' list.
        If ComboBox1.Text <> "" Then
            Dim fileId As String = DirectCast(ComboBox1.SelectedItem, KeyValuePair(Of String, String)).Key
            Try
                Cursor = Cursors.WaitCursor
                ' GetTempPath ends with a directory separator, so plain concatenation places the
                ' file, under its Drive name, inside the temp folder.
                Dim DownloadDirLocation As String = Path.GetTempPath + ComboBox1.Text
                Dim request As FilesResource.GetRequest = Service.Files.Get(fileId)
                ' Only the download link is requested; MediaDownloader then fetches the content
                ' through the same authorized service.
                request.Fields = "webContentLink"
                Dim driveFile = request.Execute()
                Dim Url = driveFile.WebContentLink
                DownloadFile(Url, DownloadDirLocation)

                ' Depends on DownloadFile deleting incomplete downloads, so only a completed file
                ' reaches the import.
                If System.IO.File.Exists(DownloadDirLocation) Then
                    Dim _constr As String = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                    Using con As New MySqlConnection(_constr)
                        Using cmd As New MySqlCommand()
                            Using mb As New MySqlBackup(cmd)
                                cmd.Connection = con
                                con.Open()
                                mb.ImportFromFile(DownloadDirLocation)
                                MsgBox("Restore Finished from Google Drive!")
                                Clear()
                                con.Close()
                            End Using
                        End Using
                    End Using
                Else
                    MsgBox("Restore Failed from Google Drive!")
                End If

                Cursor = Cursors.Default
            Catch ex As Exception
                Cursor = Cursors.Default
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Called after each successful backup or restore. Setting DataSource to Nothing empties the
    ''' Drive list, so it must be reloaded before another Drive restore.
    ''' </summary>
    Public Sub Clear()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        ComboBox1.DataSource = Nothing
    End Sub

End Class
