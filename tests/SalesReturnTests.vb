Imports System.Net
Imports System.Threading

''' <summary>
''' Drives the sales return screen through its own controls and checks both what the screen shows
''' and the rows that saving writes to the database.
''' </summary>
Public Class SalesReturnTests
    ''' <summary>
    ''' xUnit builds a new instance per test, so this reset and seed run before every test: one
    ''' admin login, one item with stock 10 costing 60 and selling at 100, a cash bill, a credit
    ''' bill, a customer holding 20 points, a points rule and a commission row.
    ''' </summary>
    Public Sub New()
        Ui.Run(Sub()
                   Clean("login", "salesinvoice", "salesreturn", "item", "creditreceipt", "salescomm", "pointstrans", "customer", "rewardzpoint", "smsconfig")
                   Exec("insert into login (ID, Reg_Date, Login_ID, Login_Name, Login_Type, Email, Password, Login_Status, Account_Status, Last_Login, Serial_Key, Exp_Date, CPUID) values (1, now(), 'L1', 'admin', 'Admin', '', 'admin', 'Active', 'Active', now(), '', '2030-12-31', '')")
                   ' With the credit note counter at 4, the screen offers CN00005 as the next note
                   ' number.
                   Exec("update generateid set CreditNote=4 where ID=1")
                   ' Print on save starts off; PrintsCreditNote turns it on through CheckBox1.
                   Exec("update setting set psr=0")
                   Exec("insert into item (Barcode, Item_Code, Item_Name, Company_Name, Stock, Group_Name, P_Rate, S_Rate, MRP, Reorder, Tax_Type, Tax_Per, Tax_Included, Box_Pack, STax_Included) values ('B1', 'I1', 'Soap', 'Acme', 10, 'Bath', 60, 100, 110, 0, 'GST', 12, 'Excluded', 1, 'Excluded')")
                   Bill("S001", "CASH", "C1")
                   ' The credit bill has no customer ID, which
                   ' CreditReturnNeedsCustomerAndLeavesBalance relies on.
                   Bill("S002", "CREDIT", "")
                   Exec("insert into customer (Customer_ID, Customer_Name, Mobile, RW_Points, DOB, DOA) values ('C1', 'Ravi', '9000000001', 20, '2000-01-01', '2000-01-01')")
                   ' Points taken back on a return follow this single rule; the tests below expect
                   ' two points per whole hundred refunded.
                   Exec("insert into rewardzpoint (RW_ID, RW_Per, RW_Amt) values ('RW1', 2, 1)")
                   ' This row ties S001 to employee E1, whose details a return on that bill copies
                   ' into a negative Return row.
                   Exec("insert into salescomm (Bill_Date, Bill_No, Emp_ID, Emp_Name, Tot_Item, Tot_Amt, Recvd_Amt, Type, Status) values ('2026-12-01', 'S001', 'E1', 'Anu', 5, 560, 560, 'Sales', 'Active')")
               End Sub)
    End Sub

    Private Shared Sub Bill(no As String, type As String, cust As String)
        Exec("insert into salesinvoice (Bill_No, Party_Name, Sales_Type, Bill_Date, Email, Mobile, Tax_Type, Barcode, Item_Code, Item_Name, MRP, Qty, S_Rate, Item_Amt, Dis_Amt, Tax_Amt, Total_Amt, Total_Value, Total_Dis, Total_Tax, Total_Bill, Ex_Dis_Per, Ex_Dis_Amt, Gross_Bill, Cash_Received, Login_Name, Customer_ID, P_Rate, Status, Adjust_Amt, RW_Point, Point_Amt, Bill_Time, HSNCode, CGST_Per, CGST_Amt, SGST_Per, SGST_Amt, IGST_Per, IGST_Amt) " &
             "values (@p0, 'Ravi', @p1, '2026-12-01', 'ravi@shop.test', '9000000001', 'LOCAL', 'B1', 'I1', 'Soap', 110, 5, 100, 500, 50, 54, 504, 500, 50, 54, 504, 0, 0, 504, 504, 'admin', @p2, 60, 'Active', 0, 0, 0, '10:00:00', '3401', 6, 27, 6, 27, 0, 0)", no, type, cust)
    End Sub

    ''' <summary>
    ''' Raises a control's event through its own On... method, as a key press or click would (no window
    ''' manager under Xvfb gives the form the keyboard).
    ''' </summary>
    Private Shared Sub Raise(ctl As Control, method As String, args As EventArgs)
        Ui.Raise(ctl, method, args)
        Ui.DoEvents()
    End Sub

    ''' <summary>Types text into a box and releases the last key.</summary>
    Private Shared Sub Type(box As TextBox, text As String)
        box.Text = text
        ' The released key is D0 whatever was typed; Text is set first, so the whole value is in
        ' the box when the key-up handler runs.
        Raise(box, "OnKeyUp", New KeyEventArgs(Keys.D0))
    End Sub

    ''' <summary>Opens the screen from the main window's menu, runs the body, then closes both windows.</summary>
    Private Shared Sub OnScreen(body As Action(Of SalesReturn))
        Ui.Run(Sub()
                   LoginAs("admin", "admin")
                   ' The screen is opened through the main window's menu item, then used through
                   ' its default form instance.
                   My.Forms.BeltaVan.ReturnToolStripMenuItem.PerformClick()
                   Ui.DoEvents()
                   Try
                       body(My.Forms.SalesReturn)
                   Finally
                       ' Closing in Finally keeps a failed assertion from leaving windows open for
                       ' the next test.
                       My.Forms.SalesReturn.Close()
                       My.Forms.BeltaVan.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>Loads bill no and returns qty of its line B1 (pack 1, rate 100, 10% off, 12% GST).</summary>
    Private Shared Sub PickLine(f As SalesReturn, no As String, qty As Integer)
        ' Bill number and barcode are set directly, skipping the picker grids. Only the quantity
        ' goes through Type, so its key-up handler computes the line before Button1 adds it.
        Find(Of TextBox)(f, "TextBox2").Text = no
        Find(Of TextBox)(f, "TextBox18").Text = "B1"
        Type(Find(Of TextBox)(f, "TextBox35"), qty.ToString)
        Find(Of Button)(f, "Button1").PerformClick()
    End Sub

    <Fact>
    Public Sub PicksBillAndLineAndComputesRefund()
        OnScreen(Sub(f)
                      ' The counter seeded at 4 gives the next number, 5, zero-padded to five
                      ' digits.
                      Assert.Equal("CN00005", Find(Of TextBox)(f, "textBox1").Text)
                      ' Ctrl pressed in the bill box opens Panel1 with both seeded bills listed.
                      Raise(Find(Of TextBox)(f, "TextBox2"), "OnKeyDown", New KeyEventArgs(Keys.ControlKey))
                      Dim bills = Find(Of DataGridView)(f, "DataGridView2")
                      Assert.True(Find(Of Panel)(f, "Panel1").Visible)
                      Assert.Equal(2, bills.RowCount)
                      ' Typing into TextBox20 filters the list: 002 leaves only S002.
                      Type(Find(Of TextBox)(f, "TextBox20"), "002")
                      Assert.Equal(1, bills.RowCount)
                      Type(Find(Of TextBox)(f, "TextBox20"), "001")
                      ' Clicking the first filtered row picks S001, hides the panel and fills
                      ' party, sales type and mobile from the bill.
                      Raise(bills, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                      Assert.False(Find(Of Panel)(f, "Panel1").Visible)
                      Assert.Equal("S001", Find(Of TextBox)(f, "TextBox2").Text)
                      Assert.Equal("Ravi", Find(Of TextBox)(f, "TextBox3").Text)
                      Assert.Equal("CASH", Find(Of ComboBox)(f, "comboBox1").Text)
                      Assert.Equal("9000000001", Find(Of TextBox)(f, "textBox4").Text)

                      ' Ctrl in the barcode box lists the picked bill's lines; S001 has only B1.
                      Raise(Find(Of TextBox)(f, "TextBox18"), "OnKeyDown", New KeyEventArgs(Keys.ControlKey))
                      Dim items = Find(Of DataGridView)(f, "DataGridView3")
                      Assert.Equal(1, items.RowCount)
                      items.CurrentCell = items.Item(0, 0)
                      ' Ctrl+S on the current row takes that line, filling sold quantity 5,
                      ' discount 10 and tax 12 from the bill (50 of 500 is 10%, 54 of 450 is 12%).
                      Raise(items, "OnKeyDown", New KeyEventArgs(Keys.S Or Keys.Control))
                      Assert.Equal("B1", Find(Of TextBox)(f, "TextBox18").Text)
                      Assert.Equal("5", Find(Of Label)(f, "Label34").Text)
                      Assert.Equal("10", Find(Of TextBox)(f, "textBox13").Text)
                      Assert.Equal("12", Find(Of TextBox)(f, "textBox15").Text)

                      ' More than the 5 sold is refused and reset.
                      Type(Find(Of TextBox)(f, "TextBox35"), "6")
                      Assert.Contains("Returned Quantity Should Not Be Greater Than Purchased Quantity", Messages)
                      Assert.Equal("0", Find(Of TextBox)(f, "TextBox35").Text)

                      ' 3 x 100 = 300, less 10% = 270, 12% tax 32.4: line total 302.4.
                      Type(Find(Of TextBox)(f, "TextBox35"), "3")
                      Assert.Equal("302.4", Find(Of TextBox)(f, "textBox11").Text)
                      Find(Of Button)(f, "Button1").PerformClick()
                      Dim grid = Find(Of DataGridView)(f, "dataGridView1")
                      ' The grid counts two rows for the one added line, and one row once a save
                      ' has cleared it.
                      Assert.Equal(2, grid.RowCount)
                      ' Column 5 holds the returned quantity of 3.
                      Assert.Equal("3", grid.Item(5, 0).Value.ToString)
                      Assert.Equal("6", grid.Item(15, 0).Value.ToString)
                      ' The totals are value 300, discount 30 and tax 32.4; their net of 302.4 is
                      ' shown rounded as 302.
                      Assert.Equal("300", Find(Of Label)(f, "label22").Text)
                      Assert.Equal("30", Find(Of Label)(f, "label23").Text)
                      Assert.Equal("32.4", Find(Of Label)(f, "label25").Text)
                      Assert.Equal("302", Find(Of TextBox)(f, "textBox19").Text)
                      Find(Of TextBox)(f, "TextBox27").Text = "200"
                      ' Paying 200 of the 302 refund leaves 102 as the balance.
                      Assert.Equal("102", Find(Of TextBox)(f, "TextBox28").Text)
                 End Sub)
    End Sub
    <Fact>
    Public Sub SavesCashReturnInOneTransaction()
        OnScreen(Sub(f)
                      PickLine(f, "S001", 3)
                      Find(Of DateTimePicker)(f, "dateTimePicker1").Value = New Date(2026, 12, 10)
                      ' Refunding all 302 leaves a zero balance in both the return and its
                      ' receipt.
                      Find(Of TextBox)(f, "TextBox27").Text = "302"
                      Find(Of Button)(f, "Button8").PerformClick()
                      Assert.Contains("Bill Returned.. (S001) CN No (CN00005)", Messages)
                      ' Stock rises from 10 to 13 by the 3 units returned.
                      Assert.Equal(13.0, CDbl(Scalar("select Stock from item where Item_Code='I1'")))
                      ' P_Rate holds the cost of the whole returned quantity, 3 x 60 = 180.00, and
                      ' Company_Name comes from the item.
                      Assert.Equal("2026-12-10 3 180.00 302 302 0 Acme", Scalar("select concat(Return_Date, ' ', Qty_Ret, ' ', P_Rate, ' ', Gross_Refund, ' ', Refund_Amt, ' ', Bal_Amt, ' ', Company_Name) from salesreturn where CN_No='CN00005'"))
                      ' The cash refund is written as a receipt with negative amounts against the
                      ' credit note number; R000001 is the first receipt since the table was
                      ' emptied.
                      Assert.Equal("R000001 -302 -302 0 CASH", Scalar("select concat(Recpt_No, ' ', Gross_Amt, ' ', Recpt_Amt, ' ', Bal_Amt, ' ', Mode) from creditreceipt where Bill_No='CN00005'"))
                      ' The return copies the bill's employee and negates the item count and
                      ' amounts.
                      Assert.Equal("E1 Anu -3 -302 -302", Scalar("select concat(Emp_ID, ' ', Emp_Name, ' ', Tot_Item, ' ', Tot_Amt, ' ', Recvd_Amt) from salescomm where Type='Return'"))
                      ' 302 holds 3 whole hundreds; at 2 points each 6 points come off the 20.
                      Assert.Equal("20 -6 14", Scalar("select concat(Open_Pt, ' ', Rewardz_Pt, ' ', Close_Pt) from pointstrans where Bill_No='S001'"))
                      Assert.Equal(14, CInt(Scalar("select RW_Points from customer where Customer_ID='C1'")))
                      ' Saving advances the counter to 5, so the cleared screen offers CN00006 and
                      ' an empty grid.
                      Assert.Equal(5, CInt(Scalar("select CreditNote from generateid where ID=1")))
                      Assert.Equal("CN00006", Find(Of TextBox)(f, "textBox1").Text)
                      Assert.Equal(1, Find(Of DataGridView)(f, "dataGridView1").RowCount)
                 End Sub)
    End Sub

    <Fact>
    Public Sub CreditReturnNeedsCustomerAndLeavesBalance()
        OnScreen(Sub(f)
                      PickLine(f, "S002", 2)
                      ' The sales type is taken from the picked bill.
                      Assert.Equal("CREDIT", Find(Of ComboBox)(f, "comboBox1").Text)
                      ' S002 has no customer ID, so saving a credit return turns TextBox30 red and
                      ' writes nothing.
                      Find(Of Button)(f, "Button8").PerformClick()
                      Assert.Equal(Drawing.Color.Red, Find(Of TextBox)(f, "TextBox30").BackColor)
                      Assert.Equal(0L, CLng(Scalar("select count(*) from salesreturn")))
                      Find(Of TextBox)(f, "TextBox30").Text = "C1"
                      Find(Of Button)(f, "Button8").PerformClick()
                      ' 2 x 100 less 10% plus 12% tax = 201.6, kept as 202 owed to the customer.
                      Assert.Equal("202 0 202 C1", Scalar("select concat(Gross_Refund, ' ', Refund_Amt, ' ', Bal_Amt, ' ', Customer_ID) from salesreturn where CN_No='CN00005'"))
                      ' No money is paid out on a credit return, so no receipt row is written;
                      ' stock still rises from 10 to 12.
                      Assert.Equal(0L, CLng(Scalar("select count(*) from creditreceipt")))
                      Assert.Equal(12.0, CDbl(Scalar("select Stock from item where Item_Code='I1'")))
                 End Sub)
    End Sub

    <Fact>
    Public Sub LineNotOnTheSavedBillGetsNoCost()
        ' S002 gets a second line, item I2 costing 30, which S001 lacks.
        Ui.Run(Sub() Row("salesinvoice", "Bill_No,Bill_Date,Sales_Type,Barcode,Item_Code,Item_Name,Qty,S_Rate,Item_Amt,P_Rate,Status", "S002", "2026-12-01", "CREDIT", "B2", "I2", "Comb", 5, 100, 500, 30, "Active"))
        OnScreen(Sub(f)
                      ' Soap and Comb are picked from S002, then the bill number is corrected to S001,
                      ' which has Soap (cost 60) but no Comb.
                      PickLine(f, "S002", 1)
                      Find(Of TextBox)(f, "TextBox18").Text = "B2"
                      Type(Find(Of TextBox)(f, "TextBox35"), "1")
                      Find(Of Button)(f, "Button1").PerformClick()
                      Find(Of TextBox)(f, "TextBox2").Text = "S001"
                      Find(Of Button)(f, "Button8").PerformClick()
                      ' Cost is looked up by the bill number at save time: I1 on S001 gives 1 x 60
                      ' = 60.00, while I2 is not on S001 and gets 0.00 rather than the 30 from
                      ' S002.
                      Assert.Equal("I1 60.00,I2 0.00", Scalar("select group_concat(concat(Item_Code, ' ', P_Rate) order by Item_Code) from salesreturn"))
                 End Sub)
    End Sub

    ''' <summary>
    ''' Writes a saved note for 2 units of B1 from S001, refunding 202 by card with 150 paid and 52
    ''' left. Its receipt holds the same figures negated, plus the card number and bank. The saving
    ''' login is passed in.
    ''' </summary>
    Private Shared Sub SavedNote(cn As String, login As String)
        Exec("insert into salesreturn (CN_No, Bill_No, Party_Name, Return_Date, Sales_Type, Tax_Type, Barcode, Item_Code, Item_Name, MRP, Qty_Ret, S_Rate, Item_Amt, Ded_Amt, Tax_Amt, Total_Amt, Total_Value, Total_Ded, Total_Tax, Total_Refund, Ex_Ded_Per, Ex_Ded_Amt, Gross_Refund, Remark, Login_Name, Customer_ID, Refund_Amt, Bal_Amt, P_Rate, Return_Time, HSNCode, CGST_Per, CGST_Amt, SGST_Per, SGST_Amt, IGST_Per, IGST_Amt) " &
             "values (@p0, 'S001', 'Ravi', '2026-12-05', 'CARD', 'LOCAL', 'B1', 'I1', 'Soap', 110, 2, 100, 200, 20, 21.6, 201.6, 200, 20, 21.6, 201.6, 0, 0, 202, 'torn', @p1, 'C1', 150, 52, 120, '11:00:00', '3401', 6, 10.8, 6, 10.8, 0, 0)", cn, login)
        Exec("insert into creditreceipt (Recpt_No, Recpt_Date, Bill_No, Cust_ID, Customer_Name, Gross_Amt, Recpt_Amt, Bal_Amt, Mode, Mode_No, Mode_Date, Bank_Name, Remarks, Status, Login_Name, Cash_Amt, Bank_Amt) values ('R000001', '2026-12-05', @p0, 'C1', 'Ravi', -202, -150, -52, 'CARD', '4321', '2026-12-05', 'City Bank', '', 'Paid', @p1, -150, 0)", cn, login)
    End Sub

    <Fact>
    Public Sub FindsAndReloadsCreditNote()
        ' The note is saved under another login, yet the search below finds it while admin is
        ' logged in.
        Ui.Run(Sub() SavedNote("CN00003", "clerk"))
        OnScreen(Sub(f)
                      ' Button15 opens the note search panel.
                      Find(Of Button)(f, "Button15").PerformClick()
                      Assert.True(Find(Of Panel)(f, "Panel3").Visible)
                      ' Typing S00 into TextBox26 leaves the one note, whose bill is S001.
                      Type(Find(Of TextBox)(f, "TextBox26"), "S00")
                      Dim list = Find(Of DataGridView)(f, "DataGridView5")
                      Assert.Equal(1, list.RowCount)
                      list.CurrentCell = list.Item(0, 0)
                      ' Clicking the row reloads the whole note: number, bill, date, lines and
                      ' totals, and from the receipt the card number and bank.
                      Raise(list, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                      Assert.False(Find(Of Panel)(f, "Panel3").Visible)
                      Assert.Equal("CN00003", Find(Of TextBox)(f, "textBox1").Text)
                      Assert.Equal("S001", Find(Of TextBox)(f, "TextBox2").Text)
                      Assert.Equal(New Date(2026, 12, 5), Find(Of DateTimePicker)(f, "dateTimePicker1").Value.Date)
                      Dim grid = Find(Of DataGridView)(f, "dataGridView1")
                      Assert.Equal("Soap", grid.Item(3, 0).Value)
                      Assert.Equal("2", grid.Item(5, 0).Value)
                      Assert.Equal("202", Find(Of TextBox)(f, "textBox19").Text)
                      ' 202 is the gross refund and 52 the part still owed.
                      Assert.Equal("52", Find(Of TextBox)(f, "TextBox28").Text)
                      Assert.Equal("Total Items : 1", Find(Of Label)(f, "Label47").Text)
                      Assert.Equal("9000000001", Find(Of TextBox)(f, "TextBox32").Text)
                      Assert.Equal("4321", Find(Of TextBox)(f, "TextBox33").Text)
                      Assert.Equal("City Bank", Find(Of ComboBox)(f, "ComboBox3").Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub PrintsCreditNote()
        Ui.Run(Sub() SavedNote("CN00003", "admin"))
        OnScreen(Sub(f)
                      Dim print = Find(Of CheckBox)(f, "CheckBox1")
                      ' Clicking CheckBox1 both checks it and stores print on save in setting.psr,
                      ' which the constructor set to 0.
                      Raise(print, "OnClick", EventArgs.Empty)
                      Assert.True(print.Checked)
                      Assert.True(CBool(Scalar("select psr from setting where ID=1")))
                      Find(Of Button)(f, "Button15").PerformClick()
                      ' TextBox29 filters the search list by the note number's digits.
                      Type(Find(Of TextBox)(f, "TextBox29"), "0003")
                      Dim list = Find(Of DataGridView)(f, "DataGridView5")
                      list.CurrentCell = list.Item(0, 0)
                      ' Ctrl+S loads the selected note, as the click does in
                      ' FindsAndReloadsCreditNote.
                      Raise(list, "OnKeyDown", New KeyEventArgs(Keys.S Or Keys.Control))
                      ' Button12 opens a report window titled with the note number; its
                      ' SalesReturn source holds the note's one line and Print holds one row.
                      Find(Of Button)(f, "Button12").PerformClick()
                      Dim report = Application.OpenForms.Cast(Of Form).First(Function(w) w.Text = "Credit Note CN00003")
                      Dim viewer = report.Controls.OfType(Of Microsoft.Reporting.WinForms.ReportViewer).First()
                      Dim rows = DirectCast(viewer.LocalReport.DataSources.First(Function(d) d.Name = "SalesReturn").Value, DataTable)
                      Assert.Equal(1, rows.Rows.Count)
                      Assert.Equal("Soap", rows.Rows(0)("Item_Name"))
                      Assert.Equal(1, DirectCast(viewer.LocalReport.DataSources.First(Function(d) d.Name = "Print").Value, DataTable).Rows.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub SendsSmsOnlyWhenAsked()
        ' Binding port 0 lets the system choose a free port, which is then released for the HTTP
        ' listener to take.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = DirectCast(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim got As New List(Of String)
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        ' The worker records each request URL with + turned back into spaces and escapes decoded.
        ' It ends when listener.Stop makes GetContext throw, and as a background thread it cannot
        ' keep the test process alive.
        Dim worker As New Thread(Sub()
                                     Try
                                         Do
                                             Dim ctx = listener.GetContext()
                                             ' got is locked here and in the assertions because
                                             ' the test thread reads it while the worker writes.
                                             SyncLock got
                                                 got.Add(Uri.UnescapeDataString(ctx.Request.RawUrl.Replace("+", " ")))
                                             End SyncLock
                                             ctx.Response.Close()
                                         Loop
                                     Catch
                                     End Try
                                 End Sub) With {.IsBackground = True}
        worker.Start()
        Try
            ' The host, the Mobile field and the Message field are joined around the customer's
            ' mobile and the text to form the request URL expected below.
            Ui.Run(Sub() Exec("insert into smsconfig (ID, Def, Host, Mobile, Message) values (1, 1, @p0, 'shop&to=', '&text=')", "http://127.0.0.1:" & port & "/sms?user="))
            OnScreen(Sub(f)
                          PickLine(f, "S001", 1)
                          ' A save with CheckBox2 left clear sends nothing.
                          Find(Of Button)(f, "Button8").PerformClick()
                          Assert.Empty(got)
                          PickLine(f, "S001", 1)
                          Find(Of CheckBox)(f, "CheckBox2").Checked = True
                          Find(Of Button)(f, "Button8").PerformClick()
                     End Sub)
            SyncLock got
                Assert.Equal(1, got.Count)
                ' Each return is 1 unit: 100 less 10% is 90, plus 12% tax is 100.8, worth 101.
                ' Each return's one whole hundred takes two points off the customer's 20, so 16
                ' remain after the second.
                Assert.StartsWith("/sms?user=shop&to=9000000001&text=Hi Ravi, You Returned Soap Worth Rs. 101 from us. Available Points 16 ", got(0))
            End SyncLock
        Finally
            ' Stopping the listener also ends the worker's loop.
            listener.Stop()
        End Try
    End Sub
End Class
