''' <summary>
''' Drive the Cloud Transfer form through its button on the shared UI thread and check what each
''' click leaves behind: the recorded message boxes, the sync status label's changes, the cloud
''' database and cloudsetting row 1. Each test first calls Open to seed the login, backup folder and
''' settings. Done closes the forms and clears the backup folder so the next test starts from the
''' same state. SyncLabel is attached after Open, so it records only the changes the click makes.
''' </summary>
Public Class TransferCloudTests
    ' Logs in, stores the backup folder and cloud settings row 1 (syncsts as given), opens
    ' Cloud Transfer and fills its boxes with the "cloud" server: a second database on the local
    ' MariaDB.
    Private Shared Function Open(ByVal backupPath As String, ByVal running As Integer) As TransferCloud
        Clean("login")
        Exec("insert into login (ID, Reg_Date, Login_ID, Login_Name, Login_Type, Email, Password, Login_Status, Phone, Mobile, Country, State, City, Address, Account_Status, Last_Login, Serial_Key, Exp_Date, CPUID) values (1, now(), 'L1', 'admin', 'Admin', 'admin@shop.test', 'admin', 'Active', '', '', '', '', '', '', 'Active', now(), '', '2030-12-31', '')")
        Exec("update setting set Backup_Path=@p0 where ID=1", backupPath)
        Exec("truncate table cloudsetting")
        Exec("insert into cloudsetting (ID, DataSource, Username, Password, DBName, Sync, syncsts) values (1, 'old-host', 'old', 'old', 'old_db', 0, @p0)", running)
        ' Removing the cloud copy of login lets the tests that expect no transfer check for zero
        ' such tables, and lets the copy test prove a fresh copy was made.
        Exec("drop table if exists `" & Cloud() & "`.login")
        LoginAs("admin", "admin")
        My.Forms.BeltaVan.CloudTransferToolStripMenuItem.PerformClick()
        DoEvents()
        ' Message boxes shown while logging in and opening the form are dropped, so the assertions
        ' see only those the transfer raises.
        Messages.Clear()
        Dim f = My.Forms.TransferCloud
        ' The form must have loaded DataSource from settings row 1 before the test overwrites its
        ' boxes.
        Assert.Equal("old-host", f.TextBox1.Text)
        f.TextBox1.Text = "localhost"
        f.TextBox2.Text = "beltavan"
        f.TextBox3.Text = "beltavan"
        f.TextBox4.Text = Cloud()
        Return f
    End Function

    ' tests/run makes the second database next to the test database, named after it.
    Private Shared Function Cloud() As String
        Return Scalar("select database()") & "_cloud"
    End Function

    Private Shared Sub Done(ByVal f As Form)
        f.Close()
        ' Backup_Path goes back to NULL so a folder left by one test does not reach the next.
        Exec("update setting set Backup_Path=NULL where ID=1")
        My.Forms.BeltaVan.Close()
        DoEvents()
    End Sub

    Private Shared Function SyncLabel() As List(Of String)
        Dim seen As New List(Of String)
        Dim label = My.Forms.BeltaVan.ToolStripStatusLabel17
        ' The lambda captures the list, so each text change appends in order; a run that turns
        ' sync on and then off yields exactly two entries.
        AddHandler label.TextChanged, Sub() seen.Add(label.Text)
        Return seen
    End Function

    <Fact>
    Public Sub TransferCopiesTheDatabaseToTheCloudServer()
        Ui.Run(Sub()
                   Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "bv-sync-" & Guid.NewGuid().ToString("N"))
                   IO.Directory.CreateDirectory(dir)
                   Dim f = Open(dir, 0)
                   Dim sync = SyncLabel()
                   f.Button1.PerformClick()
                   Assert.Equal({"Cloud Data Updated.."}, Messages)
                   ' The label is set once to ON before the copy and once to OFF after, with no
                   ' other changes between.
                   Assert.Equal({"SYNC : ON", "SYNC : OFF"}, sync)
                   Assert.True(IO.File.Exists(IO.Path.Combine(dir, "beltavan.sql")))
                   Assert.Equal("admin@shop.test", Scalar("select Email from `" & Cloud() & "`.login where Login_Name='admin'"))
                   ' The settings row now holds the database name typed into TextBox4, not the
                   ' seeded 'old_db'.
                   Assert.Equal(Cloud(), Scalar("select DBName from cloudsetting where ID=1"))
                   ' The running flag was cleared again once the transfer ended.
                   Assert.Equal(0, CInt(Scalar("select syncsts from cloudsetting where ID=1")))
                   IO.Directory.Delete(dir, True)
                   Done(f)
               End Sub)
    End Sub

    ' The backup folder setting names a file, so no backup can be written beside it.
    <Fact>
    Public Sub TransferStopsWhenTheExportFails()
        Ui.Run(Sub()
                   Dim file = IO.Path.GetTempFileName()
                   Dim f = Open(file, 0)
                   f.Button1.PerformClick()
                   Assert.Single(Messages)
                   Assert.NotEqual("Cloud Data Updated..", Messages(0))
                   ' No login table in the cloud database shows nothing was copied after the
                   ' export failed.
                   Assert.Equal(0L, CLng(Scalar("select count(*) from information_schema.tables where table_schema=@p0 and table_name='login'", Cloud())))
                   Assert.Equal(0, CInt(Scalar("select syncsts from cloudsetting where ID=1")))
                   IO.File.Delete(file)
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub TransferRefusedWhileOneIsRunning()
        Ui.Run(Sub()
                   ' Seeding syncsts as 1 marks a transfer as already running, so the click is
                   ' refused before the label or the cloud database is touched.
                   Dim f = Open(IO.Path.GetTempPath(), 1)
                   Dim sync = SyncLabel()
                   f.Button1.PerformClick()
                   Assert.Equal({"Sync is already running.."}, Messages)
                   Assert.Empty(sync)
                   Assert.Equal(0L, CLng(Scalar("select count(*) from information_schema.tables where table_schema=@p0 and table_name='login'", Cloud())))
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub TransferAsksForABackupFolderFirst()
        Ui.Run(Sub()
                   ' An empty Backup_Path makes the form ask for a folder before any export or
                   ' copy.
                   Dim f = Open("", 0)
                   f.Button1.PerformClick()
                   Assert.Equal({"Please set a backup path.."}, Messages)
                   Assert.Equal(0L, CLng(Scalar("select count(*) from information_schema.tables where table_schema=@p0 and table_name='login'", Cloud())))
                   Done(f)
               End Sub)
    End Sub
End Class
