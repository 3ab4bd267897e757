Imports MySql.Data.MySqlClient
Imports System.Runtime.InteropServices
Imports Spire.Barcode
Imports System.IO
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Services
Imports Google.Apis.Util.Store

''' <summary>
''' A form that keeps the cloud database settings in row ID 1 of the local cloudsetting table.
''' Button1 copies the whole local database to the cloud: it exports the local database to a SQL
''' file, then imports that file into the database described by the four text boxes.
''' </summary>
Public Class TransferCloud
    ''' <summary>
    ''' Shared by LoadSetting, SaveData and CheckData. Each of them sets the connection string
    ''' again, opens the connection and closes it before returning. Button1_Click declares its own
    ''' local con that hides this one.
    ''' </summary>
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

    Private Sub TransferCloud_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadSetting()
    End Sub

    ''' <summary>
    ''' Reads columns by position: 1 to 4 fill TextBox1 to TextBox4, and column 5 sets the sync
    ''' check box. The boxes therefore depend on the order of the table's columns, not their names.
    ''' If row 1 is missing, the controls keep whatever they held.
    ''' </summary>
    Private Sub LoadSetting()
        Try

            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select * FROM cloudsetting where ID='1'"
            cmd.Connection = con
            dr = cmd.ExecuteReader
            If dr.Read Then

                TextBox1.Text = dr(1).ToString
                TextBox2.Text = dr(2).ToString
                TextBox3.Text = dr(3).ToString
                TextBox4.Text = dr(4).ToString
                ' A null in column 5 makes CBool throw, so the catch below shows the error and the
                ' check box is left unchanged.
                If CBool(dr(5)) = True Then
                    CheckBox1.Checked = True
                Else
                    CheckBox1.Checked = False
                End If


            End If
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' With update True, it overwrites row ID 1. Otherwise it inserts a new row whose syncsts
    ''' starts at '0'. The values always come from the current text of the boxes.
    ''' </summary>
    Private Sub SaveData(Optional update As Boolean = False)
        Dim sync As Integer = 0
        If CheckBox1.Checked = True Then
            sync = 1
        End If
        Try

            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            If update = True Then
                cmd1.CommandText = "UPDATE cloudsetting SET DataSource=@DataSource, Username=@Username, Password=@Password, DBName=@DBName, Sync=@Sync WHERE ID='1'"
            Else
                cmd1.CommandText = "INSERT INTO cloudsetting(DataSource, Username, Password, DBName, Sync, syncsts) VALUES (@DataSource,@Username,@Password,@DBName,@Sync,'0')"
            End If
            ' cmd1 is a field reused on every save, so its old parameters must be removed first.
            ' Otherwise a second save would add the same parameter names again.
            cmd1.Parameters.Clear()
            cmd1.Parameters.AddWithValue("@DataSource", TextBox1.Text)
            cmd1.Parameters.AddWithValue("@Username", TextBox2.Text)
            cmd1.Parameters.AddWithValue("@Password", TextBox3.Text)
            cmd1.Parameters.AddWithValue("@DBName", TextBox4.Text)
            ' Trim turns the integer into the string "1" or "0", and that string is the value
            ' stored for Sync.
            cmd1.Parameters.AddWithValue("@Sync", Trim(sync))
            cmd1.Connection = con
            cmd1.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Chooses insert or update by checking whether row ID 1 exists: no row gives an insert, an
    ''' existing row gives an update. If the lookup itself fails, retval stays False, so it still
    ''' attempts an update.
    ''' </summary>
    Private Sub CheckData()
        Dim retval As Boolean = False
        Try

            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select * FROM cloudsetting where ID='1'"
            cmd.Connection = con
            dr = cmd.ExecuteReader
            If Not dr.Read Then
                retval = True
            End If
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        If retval = True Then
            SaveData()
        Else
            SaveData(True)
        End If

    End Sub

    ''' <summary>
    ''' Validates the boxes and saves them as the settings. It then reads the sync flag and backup
    ''' path, marks a sync as running, exports the local database, imports it into the cloud
    ''' database and clears the flag.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Each empty box gets focus and stops the click, so the boxes are checked in order 1 to 4.
        If TextBox1.Text = "" Then
            TextBox1.Focus()
            Exit Sub
        End If
        If TextBox2.Text = "" Then
            TextBox2.Focus()
            Exit Sub
        End If
        If TextBox3.Text = "" Then
            TextBox3.Focus()
            Exit Sub
        End If
        If TextBox4.Text = "" Then
            TextBox4.Focus()
            Exit Sub
        End If

        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

            Cursor = Cursors.WaitCursor
            CheckData()

            Dim con As MySqlConnection = New MySqlConnection


            Dim syncsts As Boolean = False
            Dim backupPath As String = ""
            Try

                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                ' Any row whose column 6 (syncsts) is true counts as a sync already in progress.
                ' That flag acts as the guard against starting a second copy.
                cmd.CommandText = "select * from cloudsetting"
                cmd.Connection = con
                dr = cmd.ExecuteReader
                While dr.Read
                    If CBool(dr(6)) = True Then
                        syncsts = True
                    End If
                End While

                dr.Dispose()

                Dim cmd1 As New MySqlCommand
                ' If setting has several rows, the last non-empty Backup_Path read is the one
                ' used.
                cmd1.CommandText = "select Backup_Path FROM setting"
                cmd1.Connection = con
                Dim dr1 As MySqlDataReader = cmd1.ExecuteReader

                While dr1.Read

                    If dr1(0).ToString <> "" Then
                        backupPath = dr1(0).ToString
                    End If

                End While

                dr1.Dispose()

                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try

            ' A missing backup path is reported before a running sync, so with both conditions
            ' only the path message appears.
            If backupPath = "" Then
                Cursor = Cursors.Default
                MsgBox("Please set a backup path..")
                Exit Sub
            End If

            If syncsts = True Then
                Cursor = Cursors.Default
                MsgBox("Sync is already running..")
                Exit Sub
            End If

            If syncsts = False And backupPath <> "" Then

                Try
                    con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                    con.Open()
                    ' Sets syncsts to '1' on every row before the export begins. The update
                    ' further down, which resets it to '0', is the only thing that clears it
                    ' again. If the program stops in between, later clicks will report that sync
                    ' is already running.
                    cmd.CommandText = "UPDATE cloudsetting SET syncsts='1'"
                    cmd.Connection = con

                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    con.Close()
                End Try

                ' BeltaVan's status label shows the state while the copy runs and is set back to
                ' OFF at the end.
                BeltaVan.ToolStripStatusLabel17.Text = "SYNC : ON"

                Dim constr As String = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                ' The file name is joined with "/": a path of "D:\Backup" gives
                ' "D:\Backup/beltavan.sql". Each run writes to this same file name.
                Dim backupfilepath As String = backupPath & "/beltavan.sql"
                Dim exported As Boolean = False
                Using conn As New MySqlConnection(constr)
                    ' This cmd and conn exist only inside the Using blocks and hide the field cmd
                    ' of the same name. They are disposed even if the export throws.
                    Using cmd As New MySqlCommand()
                        Using mb As New MySqlBackup(cmd)
                            Try
                                cmd.Connection = conn
                                conn.Open()
                                mb.ExportToFile(backupfilepath)
                                exported = True
                                conn.Close()
                            Catch ex As Exception
                                MsgBox(ex.Message)
                                conn.Close()
                            End Try

                        End Using
                    End Using
                End Using

                ' A failed export leaves no fresh file, so nothing is sent to the cloud.
                If exported = True Then
                    ' The cloud connection is built from the text in the boxes at the moment of
                    ' the click, which was saved just before by CheckData. Each value is placed
                    ' directly into the connection string.
                    Dim constr1 As String = "Data Source=" & TextBox1.Text & ";UserId=" & TextBox2.Text & ";PWD=" & TextBox3.Text & ";Database=" & TextBox4.Text & ";Persist Security Info=True;Charset=utf8;Pooling='true'; Max Pool Size=100000;"
                    Using conn As New MySqlConnection(constr1)
                        Using cmd As New MySqlCommand()
                            Using mb As New MySqlBackup(cmd)
                                Try
                                    cmd.Connection = conn
                                    conn.Open()
                                    ' The timeout is given in seconds and is raised so that a
                                    ' large import is not cut off partway.
                                    cmd.CommandTimeout = 100000
                                    mb.ImportFromFile(backupfilepath)
                                    MsgBox("Cloud Data Updated..")
                                    conn.Close()
                                Catch ex As Exception
                                    MsgBox(ex.Message)
                                    conn.Close()
                                End Try

                            End Using
                        End Using
                    End Using
                End If

                ' Runs whether the export and import succeeded or failed, because both catch their
                ' own errors. This is what releases the running flag for the next click.
                Try
                    con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                    con.Open()
                    cmd.CommandText = "UPDATE cloudsetting SET syncsts='0'"
                    cmd.Connection = con

                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    con.Close()
                End Try


            End If

            ' Reached after every completed attempt, successful or not. The early exits above
            ' restore the cursor themselves and leave the label unchanged.
            BeltaVan.ToolStripStatusLabel17.Text = "SYNC : OFF"
            Cursor = Cursors.Default

        Else

            MsgBox("Please fill all fields...")

        End If
    End Sub
End Class
