Public Class PurchaseReturnTests
    Private form As Form

    Public Sub New()
        Ui.Run(Sub()
                   Clean("login", "generateid", "item", "vendor", "purchaseinvoice", "purchasereturn", "creditpayment", "printsetting")
                   Exec("insert into login (ID, Reg_Date, Login_ID, Login_Name, Login_Type, Email, Password, Login_Status, Phone, Mobile, Country, State, City, Address, Account_Status, Last_Login, Serial_Key, Exp_Date, CPUID) values (1, now(), 'L1', 'admin', 'Admin', 'admin@shop.test', 'admin', 'Active', '', '', '', '', '', '', 'Active', now(), '', '2030-12-31', '')")
                   Exec("insert into generateid (ID, DebitNote) values (1, 4)")
                   Exec("insert into printsetting (ID, Print_Format, Header_Line_1) values (1, 'A4', 'Shop Header')")
                   Exec("insert into vendor (Vendor_ID, Vendor_Name, Mobile, Email) values ('V001', 'Acme Traders', '9876543210', 'acme@test')")
                   Exec("insert into item (Barcode, Item_Code, Item_Name, Unit, Stock, Group_Name, Company_Name, P_Rate, S_Rate, MRP, Tax_Per, Tax_Included, Box_Pack) values ('B1', 'I1', 'Soap', 'PCS', 100, 'GEN', 'ACME', 50, 60, 70, 12, 'Excluded', 1), ('B2', 'I2', 'Oil', 'LTR', 40, 'GEN', 'ACME', 100, 120, 130, 5, 'Excluded', 1)")
                   For Each l In {New Object() {"B1", "I1", "Soap", 10, 2, 50, 500, 50, 12}, New Object() {"B2", "I2", "Oil", 4, 0, 100, 400, 0, 5}}
                       Exec("insert into purchaseinvoice (Invoice_No, Invoice_Date, Vendor_Name, Purchase_Type, Tax_Type, Address, Barcode, Item_Code, Item_Name, Unit, Qty, Free_Qty, P_Rate, S_Rate, MRP, Item_Amt, Dis_Amt, Tax_Amt, Total_Amt, Total_Value, Total_Dis, Total_Tax, Total_Bill, Ex_Dis_Per, Ex_Dis_Amt, Gross_Bill, Remark, Vendor_ID, Login_Name, Status, Freight, Other_Charges, Company_Name, Group_Name, HSNCode, CGST_Per, CGST_Amt, SGST_Per, SGST_Amt, IGST_Per, IGST_Amt) " &
                            "values ('PI001', '2026-12-01', 'Acme Traders', 'CREDIT', 'LOCAL', 'Main Road', @p0, @p1, @p2, 'PCS', @p3, @p4, @p5, 0, 0, @p6, @p7, 0, 0, 900, 50, 0, 850, 0, 0, 850, '', 'V001', 'admin', 'Unpaid', 0, 0, 'ACME', 'GEN', '3401', @p8, 0, @p8, 0, 0, 0)", l)
                   Next
               End Sub)
    End Sub

    Private Function C(ByVal name As String) As Control
        Return Ui.AllControls(form).First(Function(x) x.Name = name)
    End Function

    ''' <summary>Logs in, opens Purchase > Return and picks invoice PI001 by its number.</summary>
    Private Sub Open()
        LoginAs("admin", "admin")
        My.Forms.BeltaVan.PurchaseReturnToolStripMenuItem.PerformClick()
        form = My.Forms.PurchaseReturn
        DoEvents()
        KeyIn(C("TextBox2"), "PI001")
    End Sub

    ''' <summary>Sends a key message to a control, as the keyboard does, so its key handlers run.</summary>
    Private Sub Press(ByVal target As Control, ByVal key As Keys, Optional ByVal msg As Integer = &H101)
        Dim m = Message.Create(target.Handle, msg, New IntPtr(CInt(key)), IntPtr.Zero)
        target.WindowTarget.OnMessage(m)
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

    Private Sub Finish()
        form.Close()
        My.Forms.BeltaVan.Close()
        DoEvents()
    End Sub

    <Fact>
    Public Sub PickInvoiceByNumberFillsVendorAndNextDN()
        Ui.Run(Sub()
                   Open()
                   Assert.Equal("DN000005", C("textBox1").Text)
                   Assert.Equal("Acme Traders", C("TextBox3").Text)
                   Assert.Equal("V001", C("TextBox30").Text)
                   Assert.Equal("CREDIT", C("comboBox1").Text)
                   Assert.Equal("9876543210", C("TextBox32").Text)
                   Finish()
               End Sub)
    End Sub
End Class
