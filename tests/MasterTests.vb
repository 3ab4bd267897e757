''' <summary>Account group, offer and e-mail setting screens.</summary>
Public Class MasterTests
    ''' <summary>
    ''' Logs in as admin, clicks the menu item that the selector picks from the main window and
    ''' pumps events so the screen appears, then returns the active MDI child. Callers assign the
    ''' result to the concrete screen type, so a menu item that opens some other form fails at that
    ''' conversion.
    ''' </summary>
    Private Shared Function Open(ByVal item As Func(Of BeltaVan, ToolStripMenuItem)) As Form
        LoginAs("admin", "admin")
        item(My.Forms.BeltaVan).PerformClick()
        DoEvents()
        Return My.Forms.BeltaVan.ActiveMdiChild
    End Function

    <Fact>
    Public Sub AccountGroupSavesSearchesUpdatesAndDeletes()
        Ui.Run(Sub()
                   Clean("accountgroup")
                   ' The counter is set to 6, so the screen is expected to show the next code, 7,
                   ' as AG followed by six zero-padded digits: AG000007.
                   Exec("update generateid set AccGroup=6 where ID=1")
                   Dim f As AccountGroup = Open(Function(m) m.AddAccountGroupToolStripMenuItem)
                   Assert.Equal("AG000007", f.TextBox4.Text)
                   f.TextBox1.Text = "SHOP RENT"
                   f.ComboBox1.Text = "INDIRECT EXPENSES"
                   f.TextBox2.Text = "monthly"
                   ' Saving should insert the group, raise the stored counter to 7 and at once
                   ' show the following code, AG000008.
                   f.Button1.PerformClick()
                   Assert.Contains("Record Submitted", Messages)
                   Assert.Equal("SHOP RENT", Scalar("select Group_Name from accountgroup where Group_ID='AG000007'"))
                   Assert.Equal(7, CInt(Scalar("select AccGroup from generateid where ID=1")))
                   Assert.Equal("AG000008", f.TextBox4.Text)

                   ' A second group goes straight into the table, so the search has a row to
                   ' filter out: 'RENT' matches SHOP RENT but not BANK CHARGES.
                   Exec("insert into accountgroup (Group_ID, Group_Name, Under_Group, Remarks) values ('AG000001', 'BANK CHARGES', 'INDIRECT EXPENSES', '')")
                   f.TextBox3.Text = "RENT"
                   ' Setting the search text alone refreshes the grid. The grid's placeholder new
                   ' row is left out of the count.
                   Assert.Equal(1, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                   ' Clicking column 1 of the first row loads that group into the form. Its code
                   ' goes back to AG000007, and Save is disabled so that only Update applies to a
                   ' loaded record.
                   ClickCell(f.DataGridView1, 1, 0)
                   Assert.Equal("AG000007", f.TextBox4.Text)
                   Assert.False(f.Button1.Enabled)
                   f.TextBox2.Text = "yearly"
                   f.Button2.PerformClick()
                   Assert.Equal("yearly", Scalar("select Remarks from accountgroup where Group_ID='AG000007'"))

                   ' The row is clicked again after the update so that the delete acts on a loaded
                   ' record. Afterwards only BANK CHARGES should remain.
                   ClickCell(f.DataGridView1, 1, 0)
                   f.Button3.PerformClick()
                   Assert.Contains("Record Deleted", Messages)
                   Assert.Equal(1L, Scalar("select count(*) from accountgroup"))
                   ' Past 99999 the numbering goes on.
                   Exec("update generateid set AccGroup=100000 where ID=1")
                   ' With the counter at 100000, the next code is 100001. That number already
                   ' fills all six digits, so no zero padding appears.
                   f.Button4.PerformClick()
                   Assert.Equal("AG100001", f.TextBox4.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AccountGroupRefusesAnEmptyName()
        Ui.Run(Sub()
                   Clean("accountgroup")
                   Dim f As AccountGroup = Open(Function(m) m.AddAccountGroupToolStripMenuItem)
                   f.ComboBox1.Text = "CAPITAL ACCOUNT"
                   f.TextBox2.Text = "x"
                   f.Button1.PerformClick()
                   ' An empty name is flagged by turning its box red, and the zero row count shows
                   ' that nothing was written.
                   Assert.Equal(Drawing.Color.Red, f.TextBox1.BackColor)
                   Assert.Equal(0L, Scalar("select count(*) from accountgroup"))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub OfferSavesFindsLoadsUpdatesAndDeletes()
        Ui.Run(Sub()
                   Clean("offer")
                   ' With the Offer counter at 0, the first code shown is OF000001.
                   Exec("update generateid set Offer=0 where ID=1")
                   Dim f As Offer = Open(Function(m) m.AddOfferToolStripMenuItem)
                   Assert.Equal("OF000001", f.TextBox5.Text)
                   f.TextBox1.Text = "DIWALI"
                   f.TextBox2.Text = "1000"
                   f.TextBox3.Text = "5000"
                   f.TextBox4.Text = "100"
                   Find(Of Button)(f, "button4").PerformClick()
                   ' Adding stores the upper value as a number, moves the counter to 1 and lists
                   ' the one offer by name in grid column 1.
                   Assert.Contains("Offer Added!", Messages)
                   Assert.Equal(5000.0, CDbl(Scalar("select Upper_Value from offer where Offer_ID='OF000001'")))
                   Assert.Equal(1, CInt(Scalar("select Offer from generateid where ID=1")))
                   Assert.Equal({"DIWALI"}, Column(f.DataGridView1, 1))

                   Exec("insert into offer (Offer_ID, Offer_Name, Lower_Value, Upper_Value, Free_Value) values ('OF000009', 'SUMMER', 1, 2, 3)")
                   ' Ctrl+F on the form is expected to move focus to the search box TextBox13.
                   ' Each key release there refilters the grid by the text typed so far, as SUM
                   ' and then DIW show.
                   Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.F))
                   Dim search = Find(Of TextBox)(f, "TextBox13")
                   Assert.Same(search, f.ActiveControl)
                   search.Text = "SUM"
                   Raise(search, "OnKeyUp", New KeyEventArgs(Keys.M))
                   Assert.Equal({"SUMMER"}, Column(f.DataGridView1, 1))
                   search.Text = "DIW"
                   Raise(search, "OnKeyUp", New KeyEventArgs(Keys.W))
                   Assert.Equal({"DIWALI"}, Column(f.DataGridView1, 1))
                   f.DataGridView1.CurrentCell = f.DataGridView1.Item(0, 0)
                   ' Ctrl+S on the grid loads the current row, OF000001, and enables button6,
                   ' which is the update used next.
                   Raise(f.DataGridView1, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.S))
                   Assert.Equal("OF000001", f.TextBox5.Text)
                   Assert.True(Find(Of Control)(f, "button6").Enabled)
                   f.TextBox4.Text = "150"
                   Find(Of Button)(f, "button6").PerformClick()
                   Assert.Equal(150.0, CDbl(Scalar("select Free_Value from offer where Offer_ID='OF000001'")))
                   ' After the update the grid lists both offers again by code in column 0, so the
                   ' earlier search filter no longer applies.
                   Assert.Equal({"OF000001", "OF000009"}, Column(f.DataGridView1, 0))

                   ' Clicking row 0 selects OF000001 for Button5, which removes it from both the
                   ' table and the grid.
                   ClickCell(f.DataGridView1, 0, 0)
                   Find(Of Button)(f, "Button5").PerformClick()
                   Assert.Equal(0L, Scalar("select count(*) from offer where Offer_ID='OF000001'"))
                   Assert.Equal({"OF000009"}, Column(f.DataGridView1, 0))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub EmailSettingSavesThenChangesRowOne()
        Ui.Run(Sub()
                   Clean("emailsetting")
                   Dim f As EmailSetting = Open(Function(m) m.EmailSettingToolStripMenuItem)
                   ' Even with an empty emailsetting table, the screen already shows port 587.
                   Assert.Equal("587", f.TextBox4.Text)
                   f.TextBox1.Text = "smtp.shop.test"
                   f.TextBox2.Text = "shop@shop.test"
                   f.TextBox3.Text = "secret"
                   ' The first press inserts the settings and relabels the button Change, so that
                   ' the same button then updates instead of inserting.
                   f.Button2.PerformClick()
                   Assert.Contains("Email Setting Saved...", Messages)
                   Assert.Equal("Change", f.Button2.Text)
                   f.Close()

                   ' Reopening the screen shows that the stored values are read back. The second
                   ' press updates row ID 1 in place, leaving a single row.
                   f = Open(Function(m) m.EmailSettingToolStripMenuItem)
                   Assert.Equal("shop@shop.test", f.TextBox2.Text)
                   Assert.Equal("secret", f.TextBox3.Text)
                   f.TextBox4.Text = "465"
                   f.Button2.PerformClick()
                   Assert.Contains("Email Setting Updated...", Messages)
                   Assert.Equal("465", Scalar("select Smtp_Port from emailsetting where ID=1").ToString)
                   Assert.Equal(1L, Scalar("select count(*) from emailsetting"))
                   f.Close()
               End Sub)
    End Sub
End Class
