''' <summary>
''' Drives the Purchase &gt; Return screen through its own controls and checks both the screen and
''' the tables it writes. The constructor reseeds the data before each test: one admin login,
''' DebitNote counter 4, vendor V001 and credit invoice PI001. PI001 has two lines: 10 + 2 free Soap
''' at 50 less a 50 discount with 12% tax, and 4 Oil at 100 with 5% tax. Open must run first: it
''' sets the form field that C, Grid and Finish read, and it picks PI001. Helpers type into named
''' controls and raise the key events the screen reacts to.
''' </summary>
Public Class PurchaseReturnTests
    ''' <summary>
    ''' Holds the return screen opened by Open, and is Nothing until Open runs.
    ''' </summary>
    Private form As Form

    Public Sub New()
        Ui.Run(Sub()
                   Clean("login", "item", "vendor", "purchaseinvoice", "purchasereturn", "creditpayment")
                   Exec("insert into login (ID, Reg_Date, Login_ID, Login_Name, Login_Type, Email, Password, Login_Status, Phone, Mobile, Country, State, City, Address, Account_Status, Last_Login, Serial_Key, Exp_Date, CPUID) values (1, now(), 'L1', 'admin', 'Admin', 'admin@shop.test', 'admin', 'Active', '', '', '', '', '', '', 'Active', now(), '', '2030-12-31', '')")
                   Exec("update generateid set DebitNote=4 where ID=1")
                   Exec("insert into vendor (Vendor_ID, Vendor_Name, Mobile, Email) values ('V001', 'Acme Traders', '9876543210', 'acme@test')")
                   Exec("insert into item (Barcode, Item_Code, Item_Name, Unit, Stock, Group_Name, Company_Name, P_Rate, S_Rate, MRP, Reorder, Tax_Type, Tax_Per, Tax_Included, Box_Pack) values ('B1', 'I1', 'Soap', 'PCS', 100, 'GEN', 'ACME', 50, 60, 70, 0, 'GST', 12, 'Excluded', 1), ('B2', 'I2', 'Oil', 'LTR', 40, 'GEN', 'ACME', 100, 120, 130, 0, 'GST', 5, 'Excluded', 1)")
                   ' Each array binds @p0 to @p8 in order, and @p8 is used for both CGST_Per and
                   ' SGST_Per. The invoice-level totals are the same on both rows.
                   For Each l In {New Object() {"B1", "I1", "Soap", 10, 2, 50, 500, 50, 12}, New Object() {"B2", "I2", "Oil", 4, 0, 100, 400, 0, 5}}
                       Exec("insert into purchaseinvoice (Invoice_No, Invoice_Date, Vendor_Name, Purchase_Type, Tax_Type, Address, Barcode, Item_Code, Item_Name, Unit, Qty, Free_Qty, P_Rate, S_Rate, MRP, Item_Amt, Dis_Amt, Tax_Amt, Total_Amt, Total_Value, Total_Dis, Total_Tax, Total_Bill, Ex_Dis_Per, Ex_Dis_Amt, Gross_Bill, Remark, Vendor_ID, Login_Name, Status, Freight, Other_Charges, Company_Name, Group_Name, HSNCode, CGST_Per, CGST_Amt, SGST_Per, SGST_Amt, IGST_Per, IGST_Amt) " &
                            "values ('PI001', '2026-12-01', 'Acme Traders', 'CREDIT', 'LOCAL', 'Main Road', @p0, @p1, @p2, 'PCS', @p3, @p4, @p5, 0, 0, @p6, @p7, 0, 0, 900, 50, 0, 850, 0, 0, 850, '', 'V001', 'admin', 'Unpaid', 0, 0, 'ACME', 'GEN', '3401', @p8, 0, @p8, 0, 0, 0)", l)
                   Next
               End Sub)
    End Sub

    ''' <summary>
    ''' Finds a control by name on the open return screen.
    ''' </summary>
    Private Function C(ByVal name As String) As Control
        Return Find(Of Control)(form, name)
    End Function

    ''' <summary>Logs in, opens Purchase > Return and picks invoice PI001 by its number.</summary>
    Private Sub Open()
        ' Closing any open return screen first lets My.Forms hand out a fresh instance with empty
        ' boxes.
        For Each f In Application.OpenForms.OfType(Of PurchaseReturn)().ToList()
            f.Close()
        Next
        LoginAs("admin", "admin")
        My.Forms.BeltaVan.PurchaseReturnToolStripMenuItem.PerformClick()
        form = My.Forms.PurchaseReturn
        DoEvents()
        ' Messages is cleared after opening, so each test sees only the messages from its own
        ' steps. Assert.Single depends on this.
        Messages.Clear()
        KeyIn(C("TextBox2"), "PI001")
    End Sub

    ''' <summary>Presses a key on a control (KeyDown) or releases it (KeyUp).</summary>
    Private Sub Press(ByVal target As Control, ByVal key As Keys, Optional ByVal method As String = "OnKeyUp")
        Raise(target, method, New KeyEventArgs(key))
        DoEvents()
    End Sub

    ''' <summary>Enters text in a box and releases the last key.</summary>
    Private Sub KeyIn(ByVal box As Control, ByVal text As String)
        box.Text = text
        Press(box, Keys.D0)
    End Sub

    ''' <summary>Picks line barcode and types the returned boxes.</summary>
    Private Sub AddLine(ByVal barcode As String, ByVal qty As String)
        C("TextBox18").Text = barcode
        KeyIn(C("TextBox35"), qty)
        DirectCast(C("button1"), Button).PerformClick()
    End Sub

    Private Function Grid(ByVal name As String) As DataGridView
        Return DirectCast(C(name), DataGridView)
    End Function

    Private Sub Click(ByVal name As String)
        DirectCast(C(name), Button).PerformClick()
        DoEvents()
    End Sub

    ''' <summary>Ctrl+S on a list picks its row.</summary>
    Private Sub Pick(ByVal name As String, ByVal row As Integer)
        Dim g = Grid(name)
        g.CurrentCell = g.Item(0, row)
        ' Ctrl+S is raised as a KeyDown, unlike the key releases that the typing helpers raise.
        Press(g, Keys.S Or Keys.Control, "OnKeyDown")
    End Sub

    ''' <summary>A saved debit note DN000003 of 2 boxes of Soap against PI001.</summary>
    Private Sub SavedDN()
        Exec("insert into purchasereturn (DN_No, Invoice_No, Return_Date, Vendor_Name, Purchase_Type, Tax_Type, Address, Barcode, Item_Code, Item_Name, Unit, Qty_Ret, Free_Qty, P_Rate, S_Rate, MRP, Item_Amt, Ded_Amt, Tax_Amt, Total_Amt, Total_Value, Total_Ded, Total_Tax, Total_Refund, Ex_Ded_Per, Ex_Ded_Amt, Gross_Refund, Remark, Login_Name, Vendor_ID, Company_Name, Group_Name, HSNCode, CGST_Per, CGST_Amt, SGST_Per, SGST_Amt, IGST_Per, IGST_Amt) " &
             "values ('DN000003', 'PI001', '2026-12-05', 'Acme Traders', 'CASH', 'LOCAL', 'Main Road', 'B1', 'I1', 'Soap', 'PCS', 2, 0, 50, 60, 0, 100, 10, 10.8, 100.8, 100, 10, 10.8, 100.8, 0, 0, 101, 'damaged', 'admin', 'V001', 'ACME', 'GEN', '3401', 6, 5.4, 6, 5.4, 0, 0)")
    End Sub

    ''' <summary>The first row of a query as numbers.</summary>
    Private Function Nums(ByVal sql As String) As Double()
        ' Only the first row is read. Each column, in select order, goes through CDbl, so the
        ' query must return numeric values.
        Using con = Connect(), cmd As New MySqlCommand(sql, con), r = cmd.ExecuteReader()
            r.Read()
            Return Enumerable.Range(0, r.FieldCount).Select(Function(i) CDbl(r(i))).ToArray()
        End Using
    End Function

    Private Sub Finish()
        ' Unlike the purchase invoice tests, this closes the main window instead of logging out.
        form.Close()
        My.Forms.BeltaVan.Close()
        DoEvents()
    End Sub

    <Fact>
    Public Sub PickInvoiceByNumberFillsVendorAndNextDN()
        Ui.Run(Sub()
                   Open()
                   ' Counter 4 gives DN000005. Picking PI001 fills in the vendor name, its ID, the
                   ' purchase type and the vendor's mobile.
                   Assert.Equal("DN000005", C("textBox1").Text)
                   Assert.Equal("Acme Traders", C("TextBox3").Text)
                   Assert.Equal("V001", C("TextBox30").Text)
                   Assert.Equal("CREDIT", C("comboBox1").Text)
                   Assert.Equal("9876543210", C("TextBox32").Text)
                   Finish()
               End Sub)
    End Sub

    <Fact>
    Public Sub PickInvoiceAndLineFromTheirLists()
        Ui.Run(Sub()
                   Open()
                   C("TextBox2").Text = ""
                   Click("Button10")
                   Assert.True(C("Panel1").Visible)
                   ClickCell(Grid("DataGridView2"), 0, 0)
                   Assert.Equal("PI001", C("TextBox2").Text)
                   Assert.Equal("Acme Traders", C("TextBox3").Text)
                   Click("Button6")
                   ' Button6 lists PI001's lines, giving two rows for its two lines.
                   Assert.Equal(2, Grid("DataGridView3").Rows.Count)
                   Pick("DataGridView3", 1)
                   Assert.False(C("Panel2").Visible)
                   Assert.Equal("B2", C("TextBox18").Text)
                   Assert.Equal("Oil", C("textBox7").Text)
                   ' Picking row 1 loads Oil with its bought quantity 4 and rate 100, and hides
                   ' the list panel.
                   Assert.Equal(4.0, Val(C("Label34").Text))
                   Assert.Equal(100.0, Val(C("TextBox16").Text))
                   Finish()
               End Sub)
    End Sub

    <Fact>
    Public Sub AddLineComputesDeductionTaxAndTotals()
        Ui.Run(Sub()
                   Open()
                   ' A quantity typed before the line leaves the amounts at 0.
                   KeyIn(C("TextBox35"), "4")
                   Assert.Equal({"0", "0"}, {C("TextBox25").Text, C("textBox11").Text})
                   AddLine("B1", "4")
                   Dim g = Grid("dataGridView1")
                   Assert.Equal(2, g.Rows.Count)
                   ' 4 Soap at 50 = 200. The deduction of 20 keeps the invoice's 10% (50 on 500),
                   ' tax at 12% on 180 is 21.6 for a total of 201.6, and that tax splits into 6% +
                   ' 6%, or 10.8 each.
                   Assert.Equal({"1", "B1", "I1", "Soap", "4", "200", "20", "21.6", "201.6", "12", "6", "10.8", "6", "10.8"},
                                {0, 1, 2, 3, 5, 10, 9, 11, 12, 13, 16, 17, 18, 19}.Select(Function(i) CStr(g.Item(i, 0).Value)).ToArray())
                   Assert.Equal("200", C("label22").Text)
                   Assert.Equal("201.6", C("TextBox23").Text)
                   ' 201.6 rounds to 202 with a round-off of 0.4. The barcode box is cleared for
                   ' the next line.
                   Assert.Equal("202", C("textBox19").Text)
                   Assert.Equal("0.4", C("TextBox40").Text)
                   Assert.Equal("", C("TextBox18").Text)
                   C("TextBox22").Text = "10"
                   ' An extra 10% deduction on 201.6 is 20.16, leaving 181.44, which is shown as
                   ' 181. The tax summary then holds 12% on 162 (180 less 10%), which is 19.44.
                   Assert.Equal("20.16", C("TextBox5").Text)
                   Assert.Equal("181", C("textBox19").Text)
                   Dim tax = Grid("DataGridView4")
                   Assert.Equal({"12", "162", "19.44"}, {0, 1, 2}.Select(Function(i) CStr(tax.Item(i, 0).Value)).ToArray())
                   Finish()
               End Sub)
    End Sub

    <Fact>
    Public Sub ReturnAboveBoughtQuantityIsRefused()
        Ui.Run(Sub()
                   Open()
                   C("TextBox18").Text = "B1"
                   KeyIn(C("TextBox35"), "11")
                   Assert.Contains("Returned Quantity Should Not Be Greater Than Purchased Quantity", Messages)
                   ' The too-large 11 is replaced by 0. The valid 10 then prices at 10 × 50 = 500
                   ' without raising a second message.
                   Assert.Equal("0", C("TextBox35").Text)
                   KeyIn(C("TextBox35"), "10")
                   Assert.Equal("500", C("TextBox25").Text)
                   Assert.Single(Messages)
                   Finish()
               End Sub)
    End Sub

    <Fact>
    Public Sub RepeatedLineMergesIntoOneRow()
        Ui.Run(Sub()
                   Open()
                   AddLine("B1", "2")
                   AddLine("B1", "3")
                   Dim g = Grid("dataGridView1")
                   Assert.Equal(2, g.Rows.Count)
                   ' Adding B1 a second time adds to the existing row, giving 2 + 3 = 5, an amount
                   ' of 250 and a deduction of 25.
                   Assert.Equal({"5", "250", "25", "10"}, {5, 10, 9, 14}.Select(Function(i) CStr(g.Item(i, 0).Value)).ToArray())
                   Assert.Equal("Total Qty : 5", C("Label57").Text)
                   Finish()
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveCashDebitNoteRefundsAndLowersStock()
        Ui.Run(Sub()
                   Open()
                   C("comboBox1").Text = "CASH"
                   C("TextBox18").Text = "B1"
                   C("TextBox17").Text = "1"
                   KeyIn(C("TextBox35"), "4")
                   Click("button1")
                   ' Returning 4 with 1 free gives 200 less 20, plus 21.6 tax, for 201.6. The
                   ' refund is typed as the rounded 202.
                   C("TextBox27").Text = "202"
                   Click("Button8")
                   Assert.Contains("Debit Note Saved.. (DN000005) Invoice No (PI001)", Messages)
                   ' Soap stock falls to 100 − 4 − 1 = 95, so the free unit counts as well.
                   Assert.Equal(95.0, CDbl(Scalar("select Stock from item where Item_Code='I1'")))
                   Assert.Equal("PI001|V001|Acme Traders|CASH|admin", Scalar("select concat_ws('|', Invoice_No, Vendor_ID, Vendor_Name, Purchase_Type, Login_Name) from purchasereturn where DN_No='DN000005'"))
                   Assert.Equal({4.0, 1.0, 50.0, 60.0, 201.6, 202.0, 10.8}, Nums("select Qty_Ret, Free_Qty, P_Rate, S_Rate, Total_Amt, Gross_Refund, CGST_Amt from purchasereturn where DN_No='DN000005'"))
                   Assert.Equal("PV000001|PI001|CASH", Scalar("select concat_ws('|', PVoucher, Invoice_No, Mode) from creditpayment"))
                   ' A cash refund is stored as a negative voucher: −202 gross, −202 paid and
                   ' nothing left over.
                   Assert.Equal({-202.0, -202.0, 0.0}, Nums("select Gross_Amt, Pay_Amt, Bal_Amt from creditpayment"))
                   ' The counter moves from 4 to 5, the next number DN000006 is shown, and the
                   ' grid is left with only its new row.
                   Assert.Equal(5, CInt(Scalar("select DebitNote from generateid")))
                   Assert.Equal("DN000006", C("textBox1").Text)
                   Assert.Equal(1, Grid("dataGridView1").Rows.Count)
                   Finish()
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveCreditDebitNoteLeavesRefundAsBalance()
        Ui.Run(Sub()
                   Open()
                   AddLine("B2", "1")
                   Click("Button8")
                   ' 1 Oil at 100 plus 5% tax is 105, and stock goes from 40 to 39. A CREDIT
                   ' return pays nothing and records −105 as the balance.
                   Assert.Equal(39.0, CDbl(Scalar("select Stock from item where Item_Code='I2'")))
                   Assert.Equal("CREDIT", Scalar("select Mode from creditpayment where Invoice_No='PI001'"))
                   Assert.Equal({-105.0, 0.0, -105.0}, Nums("select Gross_Amt, Pay_Amt, Bal_Amt from creditpayment where Invoice_No='PI001'"))
                   Finish()
               End Sub)
    End Sub

    <Fact>
    Public Sub FindSavedDebitNote()
        Ui.Run(Sub()
                   SavedDN()
                   Open()
                   Click("Button13")
                   ' Button13 opens the debit note search. 'PI0' matches DN000003's invoice, and
                   ' Ctrl+S loads its remark, date and line, its rounded refund of 101, and a
                   ' disabled Save.
                   KeyIn(C("TextBox26"), "PI0")
                   Assert.Equal(1, Grid("DataGridView5").Rows.Count)
                   Pick("DataGridView5", 0)
                   Assert.Equal("DN000003", C("textBox1").Text)
                   Assert.Equal("damaged", C("textBox21").Text)
                   Assert.Equal(New Date(2026, 12, 5), DirectCast(C("dateTimePicker1"), DateTimePicker).Value.Date)
                   Assert.Equal("Soap", Grid("dataGridView1").Item(3, 0).Value)
                   Assert.Equal({2.0, 100.8}, {5, 12}.Select(Function(i) Val(Grid("dataGridView1").Item(i, 0).Value)).ToArray())
                   Assert.Equal("101", C("textBox19").Text)
                   Assert.False(C("Button8").Enabled)
                   Finish()
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintDebitNoteThroughReportViewer()
        Ui.Run(Sub()
                   SavedDN()
                   Open()
                   Click("Button13")
                   Pick("DataGridView5", 0)
                   Click("Button12")
                   ' Button12 opens a preview titled with the debit note number. The viewer is
                   ' looked for among all of the preview's nested controls.
                   Dim preview = Application.OpenForms.Cast(Of Form).First(Function(f) f.Text = "Debit Note DN000003")
                   Dim viewer = AllControls(preview).OfType(Of Microsoft.Reporting.WinForms.ReportViewer).First()
                   Assert.EndsWith("PurchaseReturn.rdlc", viewer.LocalReport.ReportPath)
                   Dim lines = DirectCast(viewer.LocalReport.DataSources.First(Function(d) d.Name = "PurchaseReturn").Value, DataTable)
                   Assert.Equal("Soap", lines.Rows.Cast(Of DataRow).Single()("Item_Name"))
                   Dim print = DirectCast(viewer.LocalReport.DataSources.First(Function(d) d.Name = "Print").Value, DataTable)
                   ' The Print data source carries the header line from printsetting row 1.
                   Assert.Equal(Scalar("select Header_Line_1 from printsetting where ID=1"), print.Rows(0)("Header_Line_1"))
                   preview.Close()
                   Finish()
               End Sub)
    End Sub
End Class
