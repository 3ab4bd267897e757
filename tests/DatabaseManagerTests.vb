''' <summary>
''' Drives the database manager screen from the main menu to check backup and restore against the
''' test database. Open sets up the data first: it resets the login table to one active admin
''' account, clears the stored backup path and logs in. It then opens the form. Done closes the
''' form, clears the path again and closes the main form. Because of that, each test starts and ends
''' with Backup_Path set to NULL. Button3 backs up into the folder named in TextBox2, and Button2
''' restores from the file named in TextBox1. The tests check the recorded messages, the saved path,
''' the cleared boxes and the table contents.
''' </summary>
Public Class DatabaseManagerTests
    Private Shared Function Open() As DatabaseManager
        Clean("login")
        Exec("insert into login (ID, Reg_Date, Login_ID, Login_Name, Login_Type, Email, Password, Login_Status, Phone, Mobile, Country, State, City, Address, Account_Status, Last_Login, Serial_Key, Exp_Date, CPUID) values (1, now(), 'L1', 'admin', 'Admin', 'admin@shop.test', 'admin', 'Active', '', '', '', '', '', '', 'Active', now(), '', '2030-12-31', '')")
        Exec("update setting set Backup_Path=NULL where ID=1")
        LoginAs("admin", "admin")
        My.Forms.BeltaVan.DatabaseManagerToolStripMenuItem.PerformClick()
        DoEvents()
        ' Messages is emptied here so the assertions see only what the test's own clicks add.
        Messages.Clear()
        Return My.Forms.DatabaseManager
    End Function

    Private Shared Sub Done(ByVal f As Form)
        f.Close()
        Exec("update setting set Backup_Path=NULL where ID=1")
        My.Forms.BeltaVan.Close()
        DoEvents()
    End Sub

    ' The folder and file dialogs only write the chosen path into TextBox2 and TextBox1, which
    ' Backup and Restore read; the tests write those boxes.
    <Fact>
    Public Sub BackupThenRestoreBringsTheDataBack()
        Ui.Run(Sub()
                   Dim f = Open()
                   ' A new folder named by a GUID for each run keeps backups from earlier runs out
                   ' of the check.
                   Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "bv-backup-" & Guid.NewGuid().ToString("N"))
                   IO.Directory.CreateDirectory(dir)
                   f.TextBox2.Text = dir
                   f.Button3.PerformClick()
                   Assert.Contains("Backup Finished!", Messages)
                   Dim file = IO.Path.Combine(dir, "beltavan.sql")
                   Assert.True(IO.File.Exists(file))
                   ' A successful backup stores the chosen folder as Backup_Path and empties
                   ' TextBox2.
                   Assert.Equal(dir, Scalar("select Backup_Path from setting where ID=1"))
                   Assert.Equal("", f.TextBox2.Text)

                   Exec("update login set Email='changed@shop.test' where ID=1")
                   Exec("insert into login (ID, Reg_Date, Login_ID, Login_Name, Login_Type, Email, Password, Login_Status, Account_Status, Last_Login, Serial_Key, Exp_Date, CPUID) select 2, Reg_Date, 'L2', 'late', Login_Type, Email, Password, Login_Status, Account_Status, Last_Login, Serial_Key, Exp_Date, CPUID from login where ID=1")
                   f.TextBox1.Text = file
                   f.Button2.PerformClick()
                   Assert.Contains("Restore Done!", Messages)
                   Assert.Equal("admin@shop.test", Scalar("select Email from login where ID=1"))
                   Assert.Equal(1L, CLng(Scalar("select count(*) from login")))
                   Assert.Equal("", f.TextBox1.Text)
                   IO.Directory.Delete(dir, True)
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub BackupAndRestoreAskForAPathFirst()
        Ui.Run(Sub()
                   Dim f = Open()
                   f.Button3.PerformClick()
                   f.Button2.PerformClick()
                   ' With both boxes empty, each button only asks for a path, in this order.
                   ' Nothing is saved, so Backup_Path stays NULL.
                   Assert.Equal({"Please select path...", "Please select location..."}, Messages)
                   Assert.IsType(Of DBNull)(Scalar("select Backup_Path from setting where ID=1"))
                   Done(f)
               End Sub)
    End Sub
End Class
