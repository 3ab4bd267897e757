''' <summary>
''' Tests the login window against one seeded admin account. xUnit runs the constructor before each
''' test, emptying the login table and inserting that account with a fixed last-login time. Each
''' test then logs in and checks the messages, which windows are visible, the main window's status
''' bar and the rows the login writes.
''' </summary>
Public Class StartTests
    Public Sub New()
        Ui.Run(Sub()
                   Clean("login")
                   Exec("insert into login (ID, Reg_Date, Login_ID, Login_Name, Login_Type, Email, Password, Login_Status, Phone, Mobile, Country, State, City, Address, Account_Status, Last_Login, Serial_Key, Exp_Date, CPUID) values (1, now(), 'L1', 'admin', 'Admin', 'admin@shop.test', 'admin', 'Active', '', '', '', '', '', '', 'Active', '2026-01-02 03:04:05', '', '2030-12-31', '')")
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordStaysOnLogin()
        Ui.Run(Sub()
                   LoginAs("admin", "nope")
                   Assert.Contains("Invalid User Name or Password..", Messages)
                   ' A wrong password shows the error and keeps the main window hidden.
                   Assert.False(My.Forms.BeltaVan.Visible)
                   Assert.True(My.Forms.Login.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub LoginOpensMainWindowWithUserInStatusBar()
        Ui.Run(Sub()
                   LoginAs("admin", "admin")
                   Dim main = My.Forms.BeltaVan
                   Assert.True(main.Visible)
                   Assert.Equal("admin", main.ToolStripStatusLabel3.Text)
                   Assert.Equal("Admin", main.ToolStripStatusLabel5.Text)
                   Assert.Equal("admin@shop.test", main.ToolStripStatusLabel1.Text)
                   ' The status bar shows the last login stored before this one, while the table's
                   ' Last_Login is set to the current time.
                   Assert.Equal(New Date(2026, 1, 2, 3, 4, 5).ToString, main.ToolStripStatusLabel9.Text)
                   Assert.Equal("admin", TortaLor.Login.Username)
                   Assert.True(CDate(Scalar("select Last_Login from login where ID=1")) > Date.Now.AddMinutes(-5))
                   main.Close()
               End Sub)
    End Sub

    ' The upgrade at login adds salesreturn.P_Rate and fills it from each line's item.
    <Fact>
    Public Sub LoginFillsReturnCostsEvenWhenAnItemIsGone()
        Ui.Run(Sub()
                   Clean("salesreturn", "item")
                   Row("item", "Barcode,Item_Code,Item_Name,P_Rate", "A1", "A1", "Shirt", 12.5)
                   ' Dropping P_Rate brings back the schema the login upgrade expects to change;
                   ' CN2 points at an item code with no item row.
                   Exec("alter table salesreturn drop column P_Rate")
                   Row("salesreturn", "CN_No,Item_Code", "CN1", "A1")
                   Row("salesreturn", "CN_No,Item_Code", "CN2", "GONE")
                   LoginAs("admin", "admin")
                   Assert.Empty(Messages)
                   ' The missing item gives 0.00 with no error message, while CN1 takes the item's
                   ' cost of 12.5.
                   Assert.Equal("CN1 12.50,CN2 0.00", Scalar("select group_concat(CN_No, ' ', P_Rate order by CN_No) from salesreturn"))
                   My.Forms.BeltaVan.Close()
               End Sub)
    End Sub
End Class
