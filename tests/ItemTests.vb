
''' <summary>
''' Exercises the item master screen, and the company, barcode setting and barcode print screens
''' reached from it, end to end against the test database. The constructor empties the item, group,
''' company and HSN tables. It also zeroes the code counters and label flags and seeds one group and
''' one company. Each test logs in and opens the screen from the main menu. It then acts on controls
''' by clicking buttons or raising their protected event methods, and checks boxes, grid columns,
''' recorded messages and database rows. Insert writes a fixed item straight into the table so a
''' test can load, change or delete it. Done closes the given forms and logs out.
''' </summary>
Public Class ItemTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this reset runs before every test. With the
    ''' counters at 0, the first generated item, group and company codes are 000001, IG000001 and
    ''' CM000001. The seeded company's CM000009 stays clear of those.
    ''' </summary>
    Public Sub New()
        Ui.Run(Sub()
                   Clean("item", "itemgroup", "company", "hsn")
                   Exec("update generateid set Item=0, ItemGroup=0, Company=0 where ID=1")
                   ' Only iname is on among the label flags. The label preview test later checks
                   ' that saving the label options rewrites this row.
                   Exec("update setting set iname=1, pc=0, sc=0, sr=0, c1=0, c2=0, c3=0, mrp=0, gname=0, ccode=0 where ID=1")
                   ' The group's HSN 3401 differs from the 9999 that Insert gives its items, which
                   ' lets the update test show that an item keeps its own code.
                   Exec("insert into itemgroup (Group_ID, Group_Name, Description, HSNCode) values ('IG000009', 'SOAPS', '', '3401')")
                   Exec("insert into company (Company_ID, Company_Name) values ('CM000009', 'ACME')")
               End Sub)
    End Sub

    Private Shared Function Box(ByVal form As Form, ByVal name As String) As TextBox
        Return Find(Of TextBox)(form, name)
    End Function

    ''' <summary>
    ''' Pending messages are pumped after the click, so work the click queued on the message loop
    ''' has run before the test checks results.
    ''' </summary>
    Private Shared Sub Click(ByVal form As Form, ByVal name As String)
        Find(Of Button)(form, name).PerformClick()
        DoEvents()
    End Sub

    ''' <summary>
    ''' The tests use My.Forms.Item, the default instance, as the form the menu item opened.
    ''' </summary>
    Private Shared Function OpenItem() As Item
        LoginAs("admin", "admin")
        My.Forms.BeltaVan.AddItemToolStripMenuItem.PerformClick()
        DoEvents()
        Return My.Forms.Item
    End Function

    ''' <summary>
    ''' The forms are closed in the order given before logging out through the main form. Each test
    ''' logs in again itself.
    ''' </summary>
    Private Shared Sub Done(ByVal ParamArray forms() As Form)
        For Each f In forms
            f.Close()
        Next
        My.Forms.BeltaVan.LogoutToolStripMenuItem1.PerformClick()
        DoEvents()
    End Sub

    Private Shared Sub Insert(ByVal barcode As String, ByVal code As String, ByVal name As String)
        ' Every inserted item has stock 24 in packs of 6 and purchase rate 100. It also has sale
        ' rate 120, MRP 130, 18% GST included on purchase and excluded on sale, price codes BAA
        ' and LMK, and HSN 9999.
        Exec("insert into item (Barcode, Item_Code, Item_Name, Company_Name, Unit, Stock, Rack, Group_Name, P_Rate, S_Rate, MRP, Reorder, Tax_Type, Tax_Per, Tax_Included, Box_Pack, PCode, SCode, Custom1, Custom2, Custom3, STax_Included, HSNCode) values (@p0, @p1, @p2, 'ACME', 'PCS', 24, 'R1', 'SOAPS', 100, 120, 130, 1, 'GST', 18, 'Included', 6, 'BAA', 'LMK', '', '', '', 'Excluded', '9999')", barcode, code, name)
    End Sub

    ''' <summary>Fills every required box of a new item.</summary>
    Private Shared Sub FillNew(ByVal f As Item)
        Box(f, "TextBox3").Text = "BLUE SOAP"
        f.ComboBox3.Text = "ACME"
        f.ComboBox1.Text = "SOAPS"
        ' Stock is typed straight into TextBox4, so the box count and pack size play no part in
        ' the add tests.
        f.TextBox4.Text = "10"
        Box(f, "TextBox7").Text = "120"
        Box(f, "TextBox11").Text = "150"
        Box(f, "TextBox10").Text = "160"
        f.TextBox12.Text = "18"
    End Sub

    <Fact>
    Public Sub AddSavesTheItemWithTheNextCode()
        Ui.Run(Sub()
                   Dim f = OpenItem()
                   Assert.Empty(Messages)
                   ' With an empty item table and the counter at 0, the form opens in add mode
                   ' proposing code 000001.
                   Assert.Equal("000001", Box(f, "textBox2").Text)
                   FillNew(f)
                   f.CheckBox1.Checked = True
                   f.CheckBox2.Checked = False
                   ' button4 saves a new item. CheckBox1 and CheckBox2 are stored as the words
                   ' Included or Excluded in Tax_Included and STax_Included.
                   f.button4.PerformClick()
                   DoEvents()
                   Assert.Contains("New Item Added..", Messages)
                   ' The form saved price codes BCA for purchase rate 120 and LPK for sale rate
                   ' 150. The barcode equals the code 000001, although the test never typed one.
                   Assert.Equal("BLUE SOAP|ACME|SOAPS|10|120|150|160|18|Included|Excluded|BCA|LPK|000001",
                                Scalar("select concat_ws('|', Item_Name, Company_Name, Group_Name, Stock, P_Rate, S_Rate, MRP, Tax_Per, Tax_Included, STax_Included, PCode, SCode, Barcode) from item where Item_Code='000001'"))
                   ' The counter now holds 1, the number this save used.
                   Assert.Equal(1, CInt(Scalar("select Item from generateid where ID=1")))
                   Assert.Equal({"BLUE SOAP"}, Column(f.DataGridView1, 2))
                   ' The form is back in add mode with the next code, and the tax flags of the newest item.
                   Assert.Equal("000002", Box(f, "textBox2").Text)
                   Assert.True(f.CheckBox1.Checked)
                   Assert.False(f.CheckBox2.Checked)
                   Assert.Equal("18", f.TextBox12.Text)
                   ' Past 99999 the numbering goes on.
                   Exec("update generateid set Item=100000 where ID=1")
                   ' button2 resets the form, and the proposed code is the counter plus one,
                   ' padded to six digits: a counter of 0 gives 000001, and 100000 gives 100001.
                   f.button2.PerformClick()
                   Assert.Equal("100001", Box(f, "textBox2").Text)
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub TaxExcludedAndSaleIncludedAreSavedAsWords()
        Ui.Run(Sub()
                   Dim f = OpenItem()
                   FillNew(f)
                   ' This is the reverse of the flags in the add test. After the save the form
                   ' shows the newest item's flags, which are these same values.
                   f.CheckBox1.Checked = False
                   f.CheckBox2.Checked = True
                   f.button4.PerformClick()
                   DoEvents()
                   Assert.Equal("Excluded|Included", Scalar("select concat_ws('|', Tax_Included, STax_Included) from item"))
                   Assert.False(f.CheckBox1.Checked)
                   Assert.True(f.CheckBox2.Checked)
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachRequiredFieldEmptyStopsTheAddInOrder()
        Ui.Run(Sub()
                   Dim f = OpenItem()
                   FillNew(f)
                   ' Eleven controls are each blanked alone while the rest stay filled. A save
                   ' must colour the blank control red and write no row. The old text is put back
                   ' so the next pass blanks just one field.
                   Dim required As Control() = {Box(f, "textBox1"), Box(f, "textBox2"), Box(f, "TextBox3"), f.TextBox4, f.ComboBox1, f.ComboBox3,
                                                Box(f, "TextBox7"), Box(f, "TextBox11"), Box(f, "TextBox10"), f.ComboBox2, f.TextBox12}
                   For Each field In required
                       Dim keep = field.Text
                       field.Text = ""
                       f.button4.PerformClick()
                       Assert.Equal(System.Drawing.Color.Red, field.BackColor)
                       Assert.Equal(0L, CLng(Scalar("select count(*) from item")))
                       field.Text = keep
                   Next
                   ' Refusals add nothing to Messages; the red colour is the only sign.
                   Assert.Empty(Messages)
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub PickingARowLoadsTheItemAndUpdateKeepsItsHsnCode()
        Ui.Run(Sub()
                   Insert("B100", "000100", "RED SOAP")
                   Dim f = OpenItem()
                   Dim grid = f.DataGridView1
                   ' The current cell is set before OnCellClick is raised, so both point at row 0,
                   ' the only item.
                   grid.CurrentCell = grid(1, 0)
                   Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                   Assert.Equal("RED SOAP", Box(f, "TextBox3").Text)
                   ' The loaded item shows its own HSN 9999. TextBox14 shows 4, which is its stock
                   ' of 24 divided by the pack of 6.
                   Assert.Equal("9999", Box(f, "TextBox23").Text)
                   Assert.Equal("4", f.TextBox14.Text)
                   Assert.True(f.CheckBox1.Checked)
                   Assert.False(f.CheckBox2.Checked)
                   ' Loading a row switches the form to edit mode, where add is disabled.
                   Assert.False(f.button4.Enabled)
                   Box(f, "TextBox3").Text = "RED SOAP XL"
                   ' button6 updates the loaded item. Its HSN must stay 9999 rather than take the
                   ' SOAPS group's 3401.
                   f.button6.PerformClick()
                   DoEvents()
                   Assert.Contains("Item Updated..(RED SOAP XL)", Messages)
                   Assert.Equal("RED SOAP XL|9999", Scalar("select concat_ws('|', Item_Name, HSNCode) from item where Item_Code='000100'"))
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheLoadedItem()
        Ui.Run(Sub()
                   Insert("B100", "000100", "RED SOAP")
                   Insert("B101", "000101", "GREEN SOAP")
                   Dim f = OpenItem()
                   Dim grid = f.DataGridView1
                   grid.CurrentCell = grid(0, 1)
                   ' Row 1 is GREEN SOAP. Ctrl+S on the grid loads the current row by the keyboard
                   ' path instead of a cell click.
                   Raise(grid, "OnKeyDown", New KeyEventArgs(Keys.S Or Keys.Control))
                   Assert.Equal("GREEN SOAP", Box(f, "TextBox3").Text)
                   ' Button5 deletes only the loaded item, so RED SOAP's 000100 is the only code
                   ' left.
                   f.Button5.PerformClick()
                   DoEvents()
                   Assert.Contains("Item Deleted..(GREEN SOAP)", Messages)
                   Assert.Equal("000100", Scalar("select group_concat(Item_Code) from item"))
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetClearsTheBoxesBackToAddMode()
        Ui.Run(Sub()
                   Insert("B100", "000100", "RED SOAP")
                   Dim f = OpenItem()
                   f.DataGridView1.CurrentCell = f.DataGridView1(0, 0)
                   Raise(f.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                   Assert.Equal("RED SOAP", Box(f, "TextBox3").Text)
                   ' Reset empties the name and puts the pack box back to 1. The code returns to
                   ' 000001 because the counter is still 0. Add is enabled again and update is
                   ' disabled.
                   f.button2.PerformClick()
                   Assert.Equal("", Box(f, "TextBox3").Text)
                   Assert.Equal("1", f.TextBox15.Text)
                   Assert.Equal("000001", Box(f, "textBox2").Text)
                   Assert.True(f.button4.Enabled)
                   Assert.False(f.button6.Enabled)
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchByNameAndByCodeFiltersTheGrid()
        Ui.Run(Sub()
                   Insert("B100", "000100", "RED SOAP")
                   Insert("B101", "000201", "GREEN TEA")
                   Dim f = OpenItem()
                   Dim byName = Box(f, "TextBox13"), byCode = Box(f, "TextBox6")
                   ' Each box is typed into twice, so the second search refills the table the grid shows.
                   byName.Text = "TEA"
                   ' Setting Text raises no key event, so OnKeyUp is raised by hand to run the
                   ' search.
                   Raise(byName, "OnKeyUp", New KeyEventArgs(Keys.A))
                   Assert.Equal({"GREEN TEA"}, Column(f.DataGridView1, 2))
                   byName.Text = "SOAP"
                   Raise(byName, "OnKeyUp", New KeyEventArgs(Keys.P))
                   Assert.Equal({"RED SOAP"}, Column(f.DataGridView1, 2))
                   ' The code 0002 matches only 000201, and 0001 matches only 000100, so each code
                   ' search narrows the grid to one row.
                   byCode.Text = "0002"
                   Raise(byCode, "OnKeyUp", New KeyEventArgs(Keys.D2))
                   Assert.Equal({"GREEN TEA"}, Column(f.DataGridView1, 2))
                   byCode.Text = "0001"
                   Raise(byCode, "OnKeyUp", New KeyEventArgs(Keys.D1))
                   Assert.Equal({"RED SOAP"}, Column(f.DataGridView1, 2))
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub PriceCodesMarkupAndBoxesFollowTheRates()
        Ui.Run(Sub()
                   Dim f = OpenItem()
                   Dim prate = Box(f, "TextBox7"), markup = Box(f, "TextBox25")
                   ' The purchase price code follows the text change itself, with no key event;
                   ' 305 gives DAF in TextBox17.
                   prate.Text = "305"
                   Assert.Equal("DAF", Box(f, "TextBox17").Text)
                   prate.Text = "200"
                   markup.Text = "12.5"
                   ' The markup box acts on key up. 200 plus 12.5% is 225, which is written to
                   ' both TextBox11 and TextBox10, and TextBox16 shows MMP.
                   Raise(markup, "OnKeyUp", New KeyEventArgs(Keys.D5))
                   Assert.Equal("225", Box(f, "TextBox11").Text)
                   Assert.Equal("225", Box(f, "TextBox10").Text)
                   Assert.Equal("MMP", Box(f, "TextBox16").Text)
                   f.TextBox15.Text = "6"
                   f.TextBox14.Text = "4"
                   ' On key up, boxes times pack gives stock: 4 boxes of 6 is 24. With the pack
                   ' box empty, the stock becomes 0 and no message is recorded.
                   Raise(f.TextBox14, "OnKeyUp", New KeyEventArgs(Keys.D4))
                   Assert.Equal("24", f.TextBox4.Text)
                   f.TextBox15.Text = ""
                   Raise(f.TextBox14, "OnKeyUp", New KeyEventArgs(Keys.D4))
                   Assert.Equal("0", f.TextBox4.Text)
                   Assert.Empty(Messages)
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub QuickAddGroupThenItsHsnCodeFillsTheItem()
        Ui.Run(Sub()
                   ' This hsn row lets the quick add panel look up a description from the code.
                   Exec("insert into hsn (HSNCode, Description) values ('0901', 'COFFEE')")
                   Dim f = OpenItem()
                   f.Button8.PerformClick()
                   Assert.True(f.Panel1.Visible)
                   Box(f, "TextBox21").Text = "COFFEE"
                   ' Typing HSN 0901 fills TextBox20 with that code's description, COFFEE.
                   Box(f, "TextBox24").Text = "0901"
                   Assert.Equal("COFFEE", Box(f, "TextBox20").Text)
                   ' Button9 saves the group under the first generated code, IG000001, and hides
                   ' the panel. The IndexOf lookup below needs the new group to be in ComboBox1.
                   Click(f, "Button9")
                   Assert.False(f.Panel1.Visible)
                   Assert.Equal("IG000001|COFFEE|0901", Scalar("select concat_ws('|', Group_ID, Description, HSNCode) from itemgroup where Group_Name='COFFEE'"))
                   Assert.Equal(1, CInt(Scalar("select ItemGroup from generateid where ID=1")))
                   ' Choosing the new group copies its HSN 0901 into the item's TextBox23.
                   f.ComboBox1.SelectedIndex = f.ComboBox1.Items.IndexOf("COFFEE")
                   Assert.Equal("0901", Box(f, "TextBox23").Text)
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub LabelPreviewFollowsTheBoxesAndItsOptionsAreSaved()
        Ui.Run(Sub()
                   Dim f = OpenItem()
                   Box(f, "TextBox3").Text = "BLUE SOAP WITH LONG NAME"
                   Box(f, "TextBox11").Text = "150"
                   f.CheckBox6.Checked = True
                   Dim code = Box(f, "textBox1")
                   code.Text = "B555"
                   ' Key up in the barcode box refreshes the preview. The barcode data becomes
                   ' B555. The top text holds the shop name, the start of the long name followed
                   ' by spaces, and the sale rate 150 with the en-IN currency symbol. Newlines are
                   ' normalised to vbCrLf before comparing.
                   Raise(code, "OnKeyUp", New KeyEventArgs(Keys.D5))
                   Assert.Equal("B555", f.BarCodeControl1.Data)
                   Assert.Equal("MY SHOP" & vbCrLf & "BLUE SOAP WITH   " & vbCrLf & "RATE:" & New Globalization.RegionInfo("en-IN").CurrencySymbol & "150 ", f.BarCodeControl1.TopText.Replace(Environment.NewLine, vbCrLf))
                   f.CheckBox3.Checked = False
                   ' LinkLabel4 saves the label options. With CheckBox3 cleared and CheckBox6 set,
                   ' the constructor's iname=1 and sr=0 become 0 and 1.
                   Raise(f.LinkLabel4, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.LinkLabel4.Links(0)))
                   Assert.Equal("0|1", Scalar("select concat_ws('|', iname, sr) from setting where ID=1"))
                   ' LinkLabel2 opens the barcode settings form, which Done closes along with the
                   ' item form.
                   Raise(f.LinkLabel2, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.LinkLabel2.Links(0)))
                   DoEvents()
                   Dim s = Application.OpenForms.OfType(Of BarcodeSetting)().Single()
                   Assert.Empty(Messages)
                   Done(s, f)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExportThenImportRoundTrip()
        Ui.Run(Sub()
                   Insert("B100", "000100", "RED SOAP")
                   Insert("B101", "000101", "GREEN SOAP")
                   Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "itemexport" & Guid.NewGuid().ToString("N"))
                   IO.Directory.CreateDirectory(dir)
                   Dim f = OpenItem()
                   ' While a form of type DialogForm is visible, each 100 ms tick presses its OK
                   ' or Open button. A WinForms Timer ticks on the UI thread, so it still fires
                   ' while a modal dialog runs its own message loop. The timer is stopped once the
                   ' import returns.
                   Dim answer As New System.Windows.Forms.Timer With {.Interval = 100}
                   AddHandler answer.Tick, Sub()
                                               For Each d In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible AndAlso x.GetType().Name = "DialogForm").ToList()
                                                   Ui.AllControls(d).OfType(Of Button).First(Function(b) b.Text = "OK" OrElse b.Text = "Open").PerformClick()
                                               Next
                                           End Sub
                   answer.Start()
                   ' An item saved on the screen is exported with the others.
                   FillNew(f)
                   f.button4.PerformClick()
                   DoEvents()
                   ' The folder is set on the dialog before Button21, so the export writes
                   ' itemmaster.xml into the temp folder.
                   f.FolderBrowserDialog1.SelectedPath = dir
                   Click(f, "Button21")
                   Dim file = IO.Path.Combine(dir, "itemmaster.xml")
                   Assert.Contains("Export Completed..", Messages)
                   Dim exported As New DataSet
                   exported.ReadXml(file)
                   ' Rows are exported under the column Itemname in insertion order, with the item
                   ' saved on screen last.
                   Assert.Equal({"RED SOAP", "GREEN SOAP", "BLUE SOAP"}, exported.Tables(0).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Itemname"))).ToArray())
                   ' Change one item and drop the other, then import: the first is restored by barcode, the
                   ' second comes back with a new code and no stock.
                   Exec("update item set Item_Name='CHANGED', Box_Pack=1, SCode='' where Barcode='B100'")
                   Exec("delete from item where Barcode='B101'")
                   ' The file name is set on the dialog before Button22, so the import reads the
                   ' file just exported.
                   f.OpenFileDialog1.FileName = file
                   Click(f, "Button22")
                   answer.Stop()
                   Assert.Contains("Import Completed..", Messages)
                   ' The query sorts B100 first and takes one row. Its name, pack 6 and code LMK
                   ' are taken back from the file, while its stock 24 and code 000100 stay as they
                   ' were.
                   Assert.Equal("RED SOAP|6|LMK|24|000100", Scalar("select concat_ws('|', Item_Name, Box_Pack, SCode, Stock, Item_Code) from item where Barcode='B101' or Barcode='B100' order by Barcode limit 1"))
                   ' B101 returns under 000002, the next code after BLUE SOAP's 000001. It has
                   ' stock 0, and its pack, purchase code and tax flag come from the file.
                   Assert.Equal("GREEN SOAP|6|BAA|0|000002|Included", Scalar("select concat_ws('|', Item_Name, Box_Pack, PCode, Stock, Item_Code, Tax_Included) from item where Barcode='B101'"))
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub CompanySavedFromTheItemScreenJoinsItsList()
        Ui.Run(Sub()
                   Dim f = OpenItem()
                   ' Button7 opens the company form. It proposes CM000001 from the zeroed counter,
                   ' regardless of the seeded CM000009.
                   f.Button7.PerformClick()
                   DoEvents()
                   Dim c = Application.OpenForms.OfType(Of Company)().Single()
                   Assert.Equal("CM000001", c.TextBox1.Text)
                   c.TextBox2.Text = "GLOBEX"
                   c.TextBox3.Text = "HANK"
                   c.TextBox5.Text = "98765"
                   c.Button1.PerformClick()
                   DoEvents()
                   Assert.Contains("Record Submitted", Messages)
                   Assert.Equal("CM000001|HANK|98765", Scalar("select concat_ws('|', Company_ID, Contact_Person, Mobile) from company where Company_Name='GLOBEX'"))
                   ' After the save the form proposes CM000002, and the item screen's company list
                   ' holds GLOBEX without being reopened.
                   Assert.Equal("CM000002", c.TextBox1.Text)
                   Assert.Contains("GLOBEX", f.ComboBox3.Items.Cast(Of Object).Select(Function(x) x.ToString))
                   Done(c, f)
               End Sub)
    End Sub

    <Fact>
    Public Sub CompanyEmptyNameIsRefused()
        Ui.Run(Sub()
                   LoginAs("admin", "admin")
                   My.Forms.BeltaVan.AddCompanyToolStripMenuItem.PerformClick()
                   DoEvents()
                   Dim c = My.Forms.Company
                   ' Saving with an empty name marks the name box red and adds no row, so ACME
                   ' stays the only company.
                   c.Button1.PerformClick()
                   Assert.Equal(System.Drawing.Color.Red, c.TextBox2.BackColor)
                   Assert.Equal(1L, CLng(Scalar("select count(*) from company")))
                   Done(c)
               End Sub)
    End Sub

    <Fact>
    Public Sub CompanyUpdateThenDelete()
        Ui.Run(Sub()
                   LoginAs("admin", "admin")
                   My.Forms.BeltaVan.AddCompanyToolStripMenuItem.PerformClick()
                   DoEvents()
                   Dim c = My.Forms.Company
                   ' Row 0 is the seeded ACME. It is loaded by a cell click before the update, and
                   ' again before the delete.
                   Raise(c.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                   Assert.Equal("ACME", c.TextBox2.Text)
                   c.TextBox4.Text = "555"
                   c.Button2.PerformClick()
                   Assert.Equal("555", Scalar("select Phone from company where Company_ID='CM000009'"))
                   Raise(c.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                   c.Button3.PerformClick()
                   Assert.Equal(0L, CLng(Scalar("select count(*) from company")))
                   ' The comparison is exact, so these two must be the only messages, in this
                   ' order.
                   Assert.Equal({"Record Updated", "Record Deleted"}, Messages.ToArray())
                   Done(c)
               End Sub)
    End Sub

    <Fact>
    Public Sub BarcodePrintPreviewsTheLabelSheets()
        Ui.Run(Sub()
                   Insert("B100", "000100", "RED SOAP")
                   Exec("update setting set mrp=1 where ID=1")
                   ' With mrp=1 the label shows the MRP 130. The stored colour text is expected to
                   ' come back as orange 255, 128, 0, compared through ToArgb.
                   Exec("update barcodesetting set Fore_Color='ffff8000' where ID=1")
                   Dim orange = System.Drawing.Color.FromArgb(255, 128, 0).ToArgb()
                   Dim f = OpenItem()
                   Assert.Equal(orange, f.BarCodeControl1.TopTextColor.ToArgb())
                   Box(f, "textBox1").Text = ""
                   Raise(f.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.LinkLabel1.Links(0)))
                   ' An empty barcode stops the print link and turns the barcode box red; with
                   ' B100 it opens BarcodePrint.
                   Assert.Equal(System.Drawing.Color.Red, Box(f, "textBox1").BackColor)
                   Box(f, "textBox1").Text = "B100"
                   Raise(f.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.LinkLabel1.Links(0)))
                   DoEvents()
                   Dim p = Application.OpenForms.OfType(Of BarcodePrint)().Single()
                   p.TextBox1.Text = "B100"
                   p.TextBox2.Text = "70"
                   ' Button1 builds the preview for 70 labels of B100.
                   p.Button1.PerformClick()
                   ' 5 x 13 labels a sheet: 70 labels take two sheets.
                   Assert.Equal("Pages : 2", p.Label6.Text)
                   Assert.Equal("RED SOAP", p.Label5.Text)
                   Assert.Equal(orange, p.BarCodeControl1.TopTextColor.ToArgb())
                   Exec("update barcodesetting set Fore_Color='Black' where ID=1")
                   ' The top text holds the shop name, the item name and MRP 130 with the en-IN
                   ' currency symbol.
                   Assert.Equal("MY SHOP" & Environment.NewLine & "RED SOAP  " & Environment.NewLine & "MRP:" & New Globalization.RegionInfo("en-IN").CurrencySymbol & "130 ", p.BarCodeControl1.TopText)
                   Dim sheet = CType(p.PictureBox1.Image, System.Drawing.Bitmap)
                   ' The first label (0.18 in from the left, 0.42 in from the top, 1.5 x 0.83 in) holds dark bars.
                   Dim dark = 0
                   ' The loops scan a 76 by 41 pixel box from (9, 21). That box fits the inch
                   ' figures above at 50 pixels per inch. More than 100 dark pixels there shows
                   ' that bars were drawn.
                   For px = 9 To 84
                       For py = 21 To 61
                           If sheet.GetPixel(px, py).GetBrightness() < 0.5 Then dark += 1
                       Next
                   Next
                   Assert.True(dark > 100, dark.ToString)
                   p.TextBox1.Text = "NOPE"
                   ' An unknown barcode adds Item not found to Messages.
                   p.Button1.PerformClick()
                   Assert.Contains("Item not found", Messages)
                   p.Close()
                   My.Forms.BeltaVan.PrintBarcodeToolStripMenuItem.PerformClick()
                   DoEvents()
                   ' Opened from the main menu, the print form becomes the main form's active MDI
                   ' child.
                   Assert.IsType(Of BarcodePrint)(My.Forms.BeltaVan.ActiveMdiChild)
                   Done(My.Forms.BarcodePrint, f)
               End Sub)
    End Sub
End Class
