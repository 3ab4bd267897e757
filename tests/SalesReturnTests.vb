Imports System.Net
Imports System.Threading

Public Class SalesReturnTests
    Public Sub New()
        Ui.Run(Sub()
                   Clean("login", "salesinvoice", "salesreturn", "item", "creditreceipt", "salescomm", "pointstrans", "customer", "rewardzpoint", "smsconfig")
                   Exec("insert into login (ID, Reg_Date, Login_ID, Login_Name, Login_Type, Email, Password, Login_Status, Account_Status, Last_Login, Serial_Key, Exp_Date, CPUID) values (1, now(), 'L1', 'admin', 'Admin', '', 'admin', 'Active', 'Active', now(), '', '2030-12-31', '')")
                   Exec("update generateid set CreditNote=4 where ID=1")
                   Exec("update setting set psr=0")
                   Exec("insert into item (Barcode, Item_Code, Item_Name, Company_Name, Stock, Group_Name, P_Rate, S_Rate, MRP, Reorder, Tax_Type, Tax_Per, Tax_Included, Box_Pack, STax_Included) values ('B1', 'I1', 'Soap', 'Acme', 10, 'Bath', 60, 100, 110, 0, 'GST', 12, 'Excluded', 1, 'Excluded')")
                   Bill("S001", "CASH", "C1")
                   Bill("S002", "CREDIT", "")
                   Exec("insert into customer (Customer_ID, Customer_Name, Mobile, RW_Points, DOB, DOA) values ('C1', 'Ravi', '9000000001', 20, '2000-01-01', '2000-01-01')")
                   Exec("insert into rewardzpoint (RW_ID, RW_Per, RW_Amt) values ('RW1', 2, 1)")
                   Exec("insert into salescomm (Bill_Date, Bill_No, Emp_ID, Emp_Name, Tot_Item, Tot_Amt, Recvd_Amt, Type, Status) values ('2026-12-01', 'S001', 'E1', 'Anu', 5, 560, 560, 'Sales', 'Active')")
               End Sub)
    End Sub

    Private Shared Sub Bill(no As String, type As String, cust As String)
        Exec("insert into salesinvoice (Bill_No, Party_Name, Sales_Type, Bill_Date, Email, Mobile, Tax_Type, Barcode, Item_Code, Item_Name, MRP, Qty, S_Rate, Item_Amt, Dis_Amt, Tax_Amt, Total_Amt, Total_Value, Total_Dis, Total_Tax, Total_Bill, Ex_Dis_Per, Ex_Dis_Amt, Gross_Bill, Cash_Received, Login_Name, Customer_ID, P_Rate, Status, Adjust_Amt, RW_Point, Point_Amt, Bill_Time, HSNCode, CGST_Per, CGST_Amt, SGST_Per, SGST_Amt, IGST_Per, IGST_Amt) " &
             "values (@p0, 'Ravi', @p1, '2026-12-01', 'ravi@shop.test', '9000000001', 'LOCAL', 'B1', 'I1', 'Soap', 110, 5, 100, 500, 50, 54, 504, 500, 50, 54, 504, 0, 0, 504, 504, 'admin', @p2, 60, 'Active', 0, 0, 0, '10:00:00', '3401', 6, 27, 6, 27, 0, 0)", no, type, cust)
    End Sub

    Private Shared Function C(Of T As Control)(f As Form, name As String) As T
        Return DirectCast(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Raises a control's event through its own On... method, as a key press or click would (no window
    ''' manager under Xvfb gives the form the keyboard).
    ''' </summary>
    Private Shared Sub Raise(ctl As Control, method As String, args As EventArgs)
        ctl.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(ctl, {args})
        Ui.DoEvents()
    End Sub

    ''' <summary>Types text into a box and releases the last key.</summary>
    Private Shared Sub Type(box As TextBox, text As String)
        box.Text = text
        Raise(box, "OnKeyUp", New KeyEventArgs(Keys.D0))
    End Sub

    Private Shared Function Open() As SalesReturn
        LoginAs("admin", "admin")
        My.Forms.BeltaVan.ReturnToolStripMenuItem.PerformClick()
        Ui.DoEvents()
        Return My.Forms.SalesReturn
    End Function

    ''' <summary>Loads bill no and returns qty of its line B1 (pack 1, rate 100, 10% off, 12% GST).</summary>
    Private Shared Sub PickLine(f As SalesReturn, no As String, qty As Integer)
        C(Of TextBox)(f, "TextBox2").Text = no
        C(Of TextBox)(f, "TextBox18").Text = "B1"
        Type(C(Of TextBox)(f, "TextBox35"), qty.ToString)
        C(Of Button)(f, "Button1").PerformClick()
    End Sub

    <Fact>
    Public Sub PicksBillAndLineAndComputesRefund()
        Ui.Run(Sub()
                   Dim f = Open()
                   Assert.Equal("CN00005", C(Of TextBox)(f, "textBox1").Text)
                   Raise(C(Of TextBox)(f, "TextBox2"), "OnKeyDown", New KeyEventArgs(Keys.ControlKey))
                   Dim bills = C(Of DataGridView)(f, "DataGridView2")
                   Assert.True(C(Of Panel)(f, "Panel1").Visible)
                   Assert.Equal(2, bills.RowCount)
                   Type(C(Of TextBox)(f, "TextBox20"), "002")
                   Assert.Equal(1, bills.RowCount)
                   Type(C(Of TextBox)(f, "TextBox20"), "001")
                   Raise(bills, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                   Assert.False(C(Of Panel)(f, "Panel1").Visible)
                   Assert.Equal("S001", C(Of TextBox)(f, "TextBox2").Text)
                   Assert.Equal("Ravi", C(Of TextBox)(f, "TextBox3").Text)
                   Assert.Equal("CASH", C(Of ComboBox)(f, "comboBox1").Text)
                   Assert.Equal("9000000001", C(Of TextBox)(f, "textBox4").Text)

                   Raise(C(Of TextBox)(f, "TextBox18"), "OnKeyDown", New KeyEventArgs(Keys.ControlKey))
                   Dim items = C(Of DataGridView)(f, "DataGridView3")
                   Assert.Equal(1, items.RowCount)
                   items.CurrentCell = items.Item(0, 0)
                   Raise(items, "OnKeyDown", New KeyEventArgs(Keys.S Or Keys.Control))
                   Assert.Equal("B1", C(Of TextBox)(f, "TextBox18").Text)
                   Assert.Equal("5", C(Of Label)(f, "Label34").Text)
                   Assert.Equal("10", C(Of TextBox)(f, "textBox13").Text)
                   Assert.Equal("12", C(Of TextBox)(f, "textBox15").Text)

                   ' More than the 5 sold is refused and reset.
                   Type(C(Of TextBox)(f, "TextBox35"), "6")
                   Assert.Contains("Returned Quantity Should Not Be Greater Than Purchased Quantity", Messages)
                   Assert.Equal("0", C(Of TextBox)(f, "TextBox35").Text)

                   ' 3 x 100 = 300, less 10% = 270, 12% tax 32.4: line total 302.4.
                   Type(C(Of TextBox)(f, "TextBox35"), "3")
                   Assert.Equal("302.4", C(Of TextBox)(f, "textBox11").Text)
                   C(Of Button)(f, "Button1").PerformClick()
                   Dim grid = C(Of DataGridView)(f, "dataGridView1")
                   Assert.Equal(2, grid.RowCount)
                   Assert.Equal("3", grid.Item(5, 0).Value.ToString)
                   Assert.Equal("6", grid.Item(15, 0).Value.ToString)
                   Assert.Equal("300", C(Of Label)(f, "label22").Text)
                   Assert.Equal("30", C(Of Label)(f, "label23").Text)
                   Assert.Equal("32.4", C(Of Label)(f, "label25").Text)
                   Assert.Equal("302", C(Of TextBox)(f, "textBox19").Text)
                   C(Of TextBox)(f, "TextBox27").Text = "200"
                   Assert.Equal("102", C(Of TextBox)(f, "TextBox28").Text)
                   f.Close()
               End Sub)
    End Sub
End Class
