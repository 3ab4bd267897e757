Imports Microsoft.Reporting.WinForms

''' <summary>Purchase > Invoice: each task of the screen through its own controls.</summary>
Public Class PurchaseInvoiceTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this reseeding runs before every Fact. It adds
    ''' an admin and a clerk login, sets the Item counter to 5 and the Vendor counter to 7, and adds
    ''' vendor 000007, two items, one group and one company.
    ''' </summary>
    Public Sub New()
        Ui.Run(Sub()
                   Clean("login", "item", "purchaseinvoice", "creditpayment", "purchasereturn", "vendor", "itemgroup", "company")
                   Exec("insert into login (ID, Reg_Date, Login_ID, Login_Name, Login_Type, Email, Password, Login_Status, Phone, Mobile, Country, State, City, Address, Account_Status, Last_Login, Serial_Key, Exp_Date, CPUID) values (1, now(), 'L1', 'admin', 'Admin', 'admin@shop.test', 'admin', 'Active', '', '', '', '', '', '', 'Active', now(), '', '2030-12-31', ''), (2, now(), 'L2', 'clerk', 'User', 'c@shop.test', 'clerk', 'Active', '', '', '', '', '', '', 'Active', now(), '', '2030-12-31', '')")
                   Exec("update generateid set Item=5, Vendor=7 where ID=1")
                   ' The setting row's flags are fixed so that every run starts with the same
                   ' screen options.
                   Exec("update setting set iname=1, pc=0, sc=0, sr=1, mrp=1, c1=0, c2=0, c3=0, gname=0, ccode=0 where ID=1")
                   Exec("insert into vendor (Vendor_ID, Vendor_Name, Mobile, Email, Address) values ('000007', 'Acme Traders', '9000000001', 'acme@shop.test', 'Market Road')")
                   ' Soap (B100) starts with stock 5 and 18% tax excluded from rate 10. Hair Oil
                   ' (B200) starts with stock 0 and 5% tax included in rate 100. The stock
                   ' assertions below count from these values.
                   Exec("insert into item (Barcode, Item_Code, Item_Name, Company_Name, Unit, Stock, Group_Name, P_Rate, S_Rate, MRP, Reorder, Tax_Type, Tax_Per, Tax_Included, Box_Pack, PCode, SCode, HSNCode) values ('B100', '000001', 'Soap', 'Sunco', 'PCS', 5, 'Soaps', 10, 12, 15, 1, 'GST', 18, 'Excluded', 1, 'XA', 'XB', '3401'), ('B200', '000002', 'Hair Oil', 'Sunco', 'BTL', 0, 'Oils', 100, 120, 130, 1, 'GST', 5, 'Included', 1, 'YA', 'YB', '1515')")
                   Exec("insert into itemgroup (Group_ID, Group_Name, HSNCode) values ('G1', 'Soaps', '3401')")
                   Exec("insert into company (Company_ID, Company_Name) values ('C9', 'Sunco')")
               End Sub)
    End Sub

    ''' <summary>
    ''' Sets a control's text and then raises its OnKeyUp through Raise, because the screen works
    ''' out amounts on a key release rather than on a plain text change.
    ''' </summary>
    Private Shared Sub KeyUp(ByVal f As Form, ByVal name As String, ByVal text As String)
        Dim t = Find(Of Control)(f, name)
        t.Text = text
        Raise(t, "OnKeyUp", New KeyEventArgs(Keys.D0))
    End Sub

    ''' <summary>
    ''' Logs in with the same text as name and password, which matches how the constructor seeds
    ''' admin and clerk. It returns the default instance that the menu click showed.
    ''' </summary>
    Private Shared Function Open(Optional ByVal user As String = "admin") As PurchaseInvoice
        LoginAs(user, user)
        My.Forms.BeltaVan.PurchaseInvoiceToolStripMenuItem.PerformClick()
        Ui.DoEvents()
        Return My.Forms.PurchaseInvoice
    End Function

    ''' <summary>Closes the screen and logs out, as the other tests expect to find the program.</summary>
    Private Shared Sub Done(ByVal f As Form)
        f.Close()
        My.Forms.BeltaVan.LogoutToolStripMenuItem1.PerformClick()
        Ui.DoEvents()
    End Sub

    Private Shared Sub Header(ByVal f As Form, ByVal invoice As String, ByVal type As String, ByVal tax As String)
        Find(Of TextBox)(f, "textBox1").Text = invoice
        Dim vendor = Find(Of ComboBox)(f, "ComboBox3")
        ' The vendor is chosen by setting SelectedIndex to the exact list entry, so the combo
        ' box's selection events run just as they do for a real pick.
        vendor.SelectedIndex = vendor.FindStringExact("Acme Traders")
        Find(Of ComboBox)(f, "comboBox1").Text = type
        Find(Of ComboBox)(f, "comboBox2").Text = tax
    End Sub

    ''' <summary>
    ''' Adds one line: the barcode is set without a key event, the quantity is entered with a key
    ''' release so that the line amounts are computed, and then button1 puts the line into the grid.
    ''' </summary>
    Private Shared Sub AddLine(ByVal f As Form, ByVal barcode As String, ByVal qty As String)
        Find(Of TextBox)(f, "textBox5").Text = barcode
        KeyUp(f, "TextBox35", qty)
        Find(Of Button)(f, "button1").PerformClick()
    End Sub

    Private Shared Function Grid(ByVal f As Form) As DataGridView
        Return Find(Of DataGridView)(f, "dataGridView1")
    End Function

    ''' <summary>Stores invoice INV-F (10 Soap at 10 + 18% local tax, cash) as a save leaves it.</summary>
    Private Shared Sub StoredInvoice(ByVal login As String)
        ' The values agree with each other: 10 × 10 = 100, 18% tax = 18 split as 9 CGST and 9
        ' SGST, total 118, paid in full. Login_Name comes from the parameter, so the clerk test
        ' can own the invoice.
        Exec("insert into purchaseinvoice (Invoice_No, Invoice_Date, Vendor_Name, Purchase_Type, Tax_Type, Address, Barcode, Item_Code, Item_Name, Unit, Qty, Free_Qty, P_Rate, S_Rate, MRP, Item_Amt, Dis_Amt, Tax_Amt, Total_Amt, Total_Value, Total_Dis, Total_Tax, Total_Bill, Ex_Dis_Per, Ex_Dis_Amt, Gross_Bill, Remark, Vendor_ID, Login_Name, Status, Freight, Other_Charges, Company_Name, Group_Name, HSNCode, CGST_Per, CGST_Amt, SGST_Per, SGST_Amt, IGST_Per, IGST_Amt) values ('INV-F', '2026-03-04', 'Acme Traders', 'CASH', 'LOCAL', 'Market Road', 'B100', '000001', 'Soap', 'PCS', 10, 0, 10, 12, 15, 100, 0, 18, 118, 100, 0, 18, 118, 0, 0, 118, '', '000007', @p0, 'Paid', 0, 0, 'Sunco', 'Soaps', '3401', 9, 9, 9, 9, 0, 0)", login)
        Exec("insert into creditpayment (PVoucher, Pay_Date, Invoice_No, Vendor_ID, Vendor_Name, Gross_Amt, Pay_Amt, Bal_Amt, Mode, Mode_Date, Status, Login_Name) values ('PV000001', '2026-03-04', 'INV-F', '000007', 'Acme Traders', 118, 118, 0, 'CASH', '2026-03-04', 'Paid', @p0)", login)
        ' Stock 15 is the seeded 5 plus the 10 bought. The cancel and update tests check whether
        ' this amount is taken back or left alone.
        Exec("update item set Stock=15 where Barcode='B100'")
    End Sub

    ''' <summary>Finds INV-F in the search panel and loads it by clicking its row.</summary>
    Private Shared Sub Load(ByVal f As Form)
        Find(Of Button)(f, "Button7").PerformClick()
        KeyUp(f, "TextBox37", "INV-F")
        Dim found = Find(Of DataGridView)(f, "DataGridView3")
        Assert.Equal(1, found.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        ' CurrentCell is set as a real click would set it, and then the click event itself is
        ' raised for row 0.
        found.CurrentCell = found(0, 0)
        Raise(found, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
    End Sub

    <Fact>
    Public Sub SaveCashInvoiceWithLocalTaxAndFreight()
        Ui.Run(Sub()
                   Dim f = Open()
                   Header(f, "INV-1", "CASH", "LOCAL")
                   ' A quantity typed before the item leaves the amounts at 0.
                   KeyUp(f, "TextBox35", "10")
                   Assert.Equal({"0", "0"}, {Find(Of TextBox)(f, "textBox11").Text, Find(Of TextBox)(f, "TextBox36").Text})
                   AddLine(f, "B100", "10")
                   Assert.Equal("Soap", Grid(f)(3, 0).Value)
                   ' A freight of 5.4 on a bill of 118 gives 123.4. The bill box shows the rounded
                   ' 123, and TextBox40 holds the round-off of -0.4.
                   KeyUp(f, "TextBox57", "5.4")
                   Assert.Equal("123", Find(Of TextBox)(f, "textBox19").Text)
                   Assert.Equal("-0.4", Find(Of TextBox)(f, "TextBox40").Text)
                   Find(Of Button)(f, "Button8").PerformClick()
                   Assert.Contains("Purchase Invoice Saved..", Messages)
                   Dim r = Table("select Qty, Item_Amt, Tax_Amt, Total_Amt, CGST_Per, CGST_Amt, SGST_Amt, IGST_Amt, Freight, Gross_Bill, Status, Vendor_ID, Login_Name from purchaseinvoice where Invoice_No='INV-1'")
                   Assert.Equal(1, r.Rows.Count)
                   ' The saved row keeps the freight of 5.4, while Gross_Bill holds the rounded
                   ' 123. Local tax splits into 9% CGST and 9% SGST with no IGST, and a cash bill
                   ' is stored as Paid by the logged-in admin.
                   Assert.Equal(New Object() {10.0, 100.0, 18.0, 118.0, 9.0, 9.0, 9.0, 0.0, 5.4, 123.0, "Paid", "000007", "admin"}, r.Rows(0).ItemArray)
                   ' Soap stock rises from 5 to 15 by the 10 bought.
                   Assert.Equal(15.0, CDbl(Scalar("select Stock from item where Barcode='B100'")))
                   ' A cash purchase also writes voucher PV000001 for the full rounded bill. The
                   ' line grid is then emptied for the next invoice.
                   Assert.Equal(123.0, CDbl(Scalar("select Pay_Amt from creditpayment where Invoice_No='INV-1' and PVoucher='PV000001'")))
                   Assert.Equal(0, Grid(f).Rows.Cast(Of DataGridViewRow).Count(Function(x) Not x.IsNewRow))
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveCreditInvoiceWithCentralTaxFoundByName()
        Ui.Run(Sub()
                   Dim f = Open()
                   Header(f, "INV-2", "CREDIT", "CENTRAL")
                   ' Typing part of a name in textBox7 shows Panel1 with the matching items.
                   ' Clicking the first row fills in barcode B200.
                   KeyUp(f, "textBox7", "Hair")
                   Dim items = Find(Of DataGridView)(f, "DataGridView2")
                   Assert.True(Find(Of Panel)(f, "Panel1").Visible)
                   items.CurrentCell = items(0, 0)
                   Raise(items, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                   Assert.Equal("B200", Find(Of TextBox)(f, "textBox5").Text)
                   KeyUp(f, "TextBox35", "2")
                   ' One free unit is set without a key event. It is not priced, but it still
                   ' counts towards the stock checked below.
                   Find(Of TextBox)(f, "TextBox17").Text = "1"
                   Find(Of Button)(f, "button1").PerformClick()
                   ' An extra discount of 10% on the bill of 200 gives Ex_Dis_Amt 20 and
                   ' Gross_Bill 180.
                   KeyUp(f, "TextBox22", "10")
                   Find(Of Button)(f, "Button8").PerformClick()
                   Dim r = Table("select Qty, Free_Qty, Item_Amt, Tax_Amt, Total_Amt, CGST_Amt, IGST_Per, IGST_Amt, Total_Bill, Ex_Dis_Amt, Gross_Bill, Status from purchaseinvoice where Invoice_No='INV-2'")
                   ' Hair Oil's rate includes 5% tax, so 2 × 100 = 200 in total, of which 10 is
                   ' tax and 190 is the item amount. Central tax puts all of it in IGST and none
                   ' in CGST, and a credit bill is stored as Unpaid.
                   Assert.Equal(New Object() {2.0, 1.0, 190.0, 10.0, 200.0, 0.0, 5.0, 10.0, 200.0, 20.0, 180.0, "Unpaid"}, r.Rows(0).ItemArray)
                   ' Stock goes from 0 to 3: 2 bought plus 1 free.
                   Assert.Equal(3.0, CDbl(Scalar("select Stock from item where Barcode='B200'")))
                   ' A credit purchase writes no payment row.
                   Assert.Equal(0L, CLng(Scalar("select count(*) from creditpayment")))
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub DuplicateInvoiceNumberIsRefused()
        Ui.Run(Sub()
                   StoredInvoice("admin")
                   Dim f = Open()
                   Header(f, "INV-F", "CASH", "LOCAL")
                   AddLine(f, "B100", "3")
                   ' Saving under a number that is already stored is refused with a message.
                   ' Neither a second row nor extra stock is written.
                   Find(Of Button)(f, "Button8").PerformClick()
                   Assert.Contains("Invoice No (INV-F) already exists..", Messages)
                   Assert.Equal(1L, CLng(Scalar("select count(*) from purchaseinvoice")))
                   Assert.Equal(15.0, CDbl(Scalar("select Stock from item where Barcode='B100'")))
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub FindAndLoadInvoice()
        Ui.Run(Sub()
                   StoredInvoice("admin")
                   Dim f = Open()
                   Load(f)
                   Assert.Equal("INV-F", Find(Of TextBox)(f, "textBox1").Text)
                   Assert.Equal(New Date(2026, 3, 4), Find(Of DateTimePicker)(f, "dateTimePicker1").Value.Date)
                   ' Grid columns 5, 16 and 17 should hold the quantity and the price codes XA and
                   ' XB. The purchaseinvoice row does not store those codes, so they come from the
                   ' item row.
                   Assert.Equal("10", Grid(f)(5, 0).Value)
                   Assert.Equal("XA", Grid(f)(16, 0).Value)
                   Assert.Equal("XB", Grid(f)(17, 0).Value)
                   Assert.Equal("118", Find(Of TextBox)(f, "textBox19").Text)
                   ' A loaded invoice can be updated through Button24 but not saved again through
                   ' Button8.
                   Assert.True(Find(Of Button)(f, "Button24").Enabled)
                   Assert.False(Find(Of Button)(f, "Button8").Enabled)
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub AdminUpdatesInvoiceKeepingPriceCodes()
        Ui.Run(Sub()
                   StoredInvoice("admin")
                   Dim f = Open()
                   Load(f)
                   AddLine(f, "B200", "1")
                   ' The update rewrites INV-F with two lines. Soap stock stays at 15 because its
                   ' 10 were already counted, Hair Oil goes from 0 to 1, and the payment becomes
                   ' 118 + 100 = 218.
                   Find(Of Button)(f, "Button24").PerformClick()
                   Assert.Contains("Purchase Invoice Updated..", Messages)
                   Assert.Equal(2L, CLng(Scalar("select count(*) from purchaseinvoice where Invoice_No='INV-F'")))
                   Assert.Equal(15.0, CDbl(Scalar("select Stock from item where Barcode='B100'")))
                   Assert.Equal(1.0, CDbl(Scalar("select Stock from item where Barcode='B200'")))
                   ' The item's price codes XA and XB survive the update unchanged.
                   Assert.Equal("XA", Scalar("select PCode from item where Barcode='B100'"))
                   Assert.Equal("XB", Scalar("select SCode from item where Barcode='B100'"))
                   Assert.Equal(218.0, CDbl(Scalar("select Pay_Amt from creditpayment where Invoice_No='INV-F'")))
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub UpdateByNonAdminIsRefused()
        Ui.Run(Sub()
                   StoredInvoice("clerk")
                   Dim f = Open("clerk")
                   Load(f)
                   AddLine(f, "B200", "1")
                   ' For a clerk the update is refused. The unchanged row count and Hair Oil stock
                   ' show that nothing was written.
                   Find(Of Button)(f, "Button24").PerformClick()
                   Assert.Contains("Only Admin can update...", Messages)
                   Assert.Equal(1L, CLng(Scalar("select count(*) from purchaseinvoice where Invoice_No='INV-F'")))
                   Assert.Equal(0.0, CDbl(Scalar("select Stock from item where Barcode='B200'")))
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub AdminCancelsInvoice()
        Ui.Run(Sub()
                   StoredInvoice("admin")
                   Dim f = Open()
                   Load(f)
                   ' Cancel sets the status of both the invoice and its payment to Cancel and
                   ' keeps the rows. It also takes the 10 bought off stock, from 15 back to 5.
                   Find(Of Button)(f, "Button15").PerformClick()
                   Assert.Contains("Invoice No (INV-F) Deleted..", Messages)
                   Assert.Equal("Cancel", Scalar("select Status from purchaseinvoice where Invoice_No='INV-F'"))
                   Assert.Equal("Cancel", Scalar("select Status from creditpayment where Invoice_No='INV-F'"))
                   Assert.Equal(5.0, CDbl(Scalar("select Stock from item where Barcode='B100'")))
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelIsRefusedWhenInvoiceHasReturns()
        Ui.Run(Sub()
                   StoredInvoice("admin")
                   ' One returned Soap recorded against INV-F is enough for the screen to lock the
                   ' invoice.
                   Exec("insert into purchasereturn (DN_No, Invoice_No, Return_Date, Vendor_Name, Purchase_Type, Tax_Type, Barcode, Item_Code, Item_Name, Qty_Ret, Free_Qty, P_Rate, S_Rate, MRP, Item_Amt, Ded_Amt, Tax_Amt, Total_Amt, Total_Value, Total_Ded, Total_Tax, Total_Refund, Ex_Ded_Per, Ex_Ded_Amt, Gross_Refund, Login_Name, Vendor_ID, HSNCode, CGST_Per, CGST_Amt, SGST_Per, SGST_Amt, IGST_Per, IGST_Amt) values ('DN1', 'INV-F', '2026-03-05', 'Acme Traders', 'CASH', 'LOCAL', 'B100', '000001', 'Soap', 1, 0, 10, 12, 15, 10, 0, 1.8, 11.8, 10, 0, 1.8, 11.8, 0, 0, 12, 'admin', '000007', '3401', 9, 0.9, 9, 0.9, 0, 0)")
                   Dim f = Open()
                   Load(f)
                   ' The warning appears as the invoice loads. The later press on Button15 finds
                   ' the button disabled, so the status and stock stay unchanged.
                   Assert.Contains("Inovice has some returned items...You can't update or delete this invoice!", Messages)
                   Find(Of Button)(f, "Button15").PerformClick()
                   Assert.False(Find(Of Button)(f, "Button15").Enabled)
                   Assert.Equal("Paid", Scalar("select Status from purchaseinvoice where Invoice_No='INV-F'"))
                   Assert.Equal(15.0, CDbl(Scalar("select Stock from item where Barcode='B100'")))
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintLoadedInvoice()
        Ui.Run(Sub()
                   StoredInvoice("admin")
                   Dim f = Open()
                   Load(f)
                   Find(Of Button)(f, "Button17").PerformClick()
                   ' Button17 opens a preview form titled with the invoice number. Single fails if
                   ' no such form, or more than one, is open.
                   Dim preview = Application.OpenForms.Cast(Of Form).Single(Function(x) x.Text = "Purchase Invoice INV-F")
                   Dim viewer = preview.Controls.OfType(Of ReportViewer).Single()
                   ' The report's PurchaseInvoice data source carries the stored line with
                   ' Gross_Bill 118, and its Payment data source carries the one voucher row.
                   Dim lines = CType(viewer.LocalReport.DataSources.Single(Function(d) d.Name = "PurchaseInvoice").Value, DataTable)
                   Assert.Equal(118.0, CDbl(lines.Rows(0)("Gross_Bill")))
                   Assert.Equal(1, CType(viewer.LocalReport.DataSources.Single(Function(d) d.Name = "Payment").Value, DataTable).Rows.Count)
                   preview.Close()
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub QuickAddVendor()
        Ui.Run(Sub()
                   Dim f = Open()
                   ' Button10 opens the quick vendor entry. Button12 saves it with the code that
                   ' follows Vendor counter 7, which is 000008, and the header then picks the new
                   ' vendor together with its code and mobile.
                   Find(Of Button)(f, "Button10").PerformClick()
                   Find(Of TextBox)(f, "TextBox20").Text = "Bright Supplies"
                   Find(Of TextBox)(f, "TextBox24").Text = "Ravi"
                   Find(Of TextBox)(f, "TextBox26").Text = "9000000002"
                   Find(Of Button)(f, "Button12").PerformClick()
                   Assert.Equal("Bright Supplies", Scalar("select Vendor_Name from vendor where Vendor_ID='000008'"))
                   Assert.Equal(8, CInt(Scalar("select Vendor from generateid")))
                   Assert.Equal("Bright Supplies", Find(Of ComboBox)(f, "ComboBox3").Text)
                   Assert.Equal("000008", Find(Of TextBox)(f, "TextBox30").Text)
                   Assert.Equal("9000000002", Find(Of TextBox)(f, "TextBox32").Text)
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub QuickAddItemWithLabelPreview()
        Ui.Run(Sub()
                   ' The label colour is stored as a hex ARGB string, and the preview is expected
                   ' to show the same colour as FromArgb(255, 128, 0).
                   Exec("update barcodesetting set Fore_Color='ffff8000' where ID=1")
                   Dim f = Open()
                   Find(Of Button)(f, "Button20").PerformClick()
                   Find(Of TextBox)(f, "TextBox33").Text = "B300"
                   Dim group = Find(Of ComboBox)(f, "ComboBox5")
                   group.SelectedIndex = group.FindStringExact("Soaps")
                   Dim company = Find(Of ComboBox)(f, "ComboBox6")
                   company.SelectedIndex = company.FindStringExact("Sunco")
                   Find(Of TextBox)(f, "TextBox49").Text = "40"
                   Find(Of TextBox)(f, "TextBox48").Text = "50"
                   Find(Of TextBox)(f, "TextBox47").Text = "60"
                   Find(Of ComboBox)(f, "ComboBox7").Text = "GST"
                   Find(Of TextBox)(f, "TextBox53").Text = "12"
                   Find(Of CheckBox)(f, "CheckBox3").Checked = True
                   ' The other boxes are set without events. Once the name is typed with a key
                   ' release, the screen is expected to show the group's HSN code 3401, the price
                   ' code EA and the barcode label preview for B300.
                   KeyUp(f, "TextBox43", "Lemon Soap")
                   Assert.Equal("3401", Find(Of TextBox)(f, "TextBox59").Text)
                   Assert.Equal("EA", Find(Of TextBox)(f, "TextBox51").Text)
                   Assert.Equal("B300", f.BarCodeControl1.Data)
                   ' TopText holds three lines separated by NewLine: a header, the name followed
                   ' by two spaces, and the rate and MRP ending in a space.
                   Dim label = f.BarCodeControl1.TopText.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
                   Assert.Equal("MY SHOP", label(0))
                   Assert.Equal("Lemon Soap  ", label(1))
                   Assert.Matches("^RATE:.*50 MRP:.*60 $", label(2))
                   Assert.Equal(Drawing.Color.FromArgb(255, 128, 0).ToArgb(), f.BarCodeControl1.TopTextColor.ToArgb())
                   ' The stored colour is set back before the save, since the constructor does not
                   ' reset barcodesetting.
                   Exec("update barcodesetting set Fore_Color='Black' where ID=1")
                   Find(Of Button)(f, "Button18").PerformClick()
                   Dim r = Table("select Item_Code, Item_Name, Group_Name, Company_Name, P_Rate, PCode, SCode, Tax_Included, HSNCode, Stock from item where Barcode='B300'")
                   ' Item code 000006 follows Item counter 5. The new item starts at stock 0, the
                   ' ticked CheckBox3 is stored as Included, and the name is then placed in
                   ' textBox7 ready for a line.
                   Assert.Equal(New Object() {"000006", "Lemon Soap", "Soaps", "Sunco", 40.0, "EA", "PK", "Included", "3401", 0.0}, r.Rows(0).ItemArray)
                   Assert.Equal("Lemon Soap", Find(Of TextBox)(f, "textBox7").Text)
                   Done(f)
               End Sub)
    End Sub

    ''' <summary>Presses the named button of the file dialog the next action opens.</summary>
    Private Shared Sub OnDialogPress(ByVal button As String)
        ' A WinForms timer is used because showing the dialog blocks the clicking code until the
        ' dialog closes. Its Tick still runs while the modal dialog pumps messages, polling every
        ' 200 ms.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' Each tick looks for a modal open form whose type name starts with
                               ' System.Windows.Forms.CommonDialog. Until one is found, the tick
                               ' returns without doing anything.
                               Dim d = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Modal AndAlso x.GetType().FullName.StartsWith("System.Windows.Forms.CommonDialog"))
                               If d Is Nothing Then Exit Sub
                               ' The timer stops before the press, so each call presses at most
                               ' one dialog button.
                               t.Stop()
                               AllControls(d).OfType(Of Button).First(Function(b) b.Text = button).PerformClick()
                           End Sub
        t.Start()
    End Sub

    <Fact>
    Public Sub ExportLinesResetAndImportThem()
        Ui.Run(Sub()
                   Dim f = Open()
                   Header(f, "INV-X", "CASH", "LOCAL")
                   AddLine(f, "B100", "10")
                   AddLine(f, "B200", "2")
                   Assert.Equal("318", Find(Of TextBox)(f, "textBox19").Text)
                   Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "pinv-export")
                   IO.Directory.CreateDirectory(dir)
                   f.FolderBrowserDialog1.SelectedPath = dir
                   ' The press is set up before the click, because Button21 shows the folder
                   ' dialog and does not return until that dialog closes. The import below reads
                   ' purchaseitems.xml back from the same folder.
                   OnDialogPress("OK")
                   f.Button21.PerformClick()
                   Assert.Contains("Export Completed..", Messages)
                   ' button3 clears the lines and resets the bill to 0, so the import must bring
                   ' both back.
                   Find(Of Button)(f, "button3").PerformClick()
                   Assert.Equal(0, Grid(f).Rows.Cast(Of DataGridViewRow).Count(Function(x) Not x.IsNewRow))
                   Assert.Equal("0", Find(Of TextBox)(f, "textBox19").Text)
                   f.OpenFileDialog1.FileName = IO.Path.Combine(dir, "purchaseitems.xml")
                   OnDialogPress("Open")
                   f.Button22.PerformClick()
                   Assert.Contains("Import Completed..", Messages)
                   ' The imported rows keep their order and values: Hair Oil is second, with
                   ' serial 2 in column 0, and the bill returns to 318 = 118 + 200.
                   Assert.Equal("Hair Oil", Grid(f)(3, 1).Value)
                   Assert.Equal("2", Grid(f)(0, 1).Value)
                   Assert.Equal("318", Find(Of TextBox)(f, "textBox19").Text)
                   Done(f)
               End Sub)
    End Sub

    ''' <summary>
    ''' Fills a DataTable from a query on a new connection. Using disposes the adapter and the
    ''' connection after the fill, and the filled table stays in memory.
    ''' </summary>
    Private Shared Function Table(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Using con = Connect(), a As New MySqlDataAdapter(sql, con)
            a.Fill(dt)
        End Using
        Return dt
    End Function
End Class
