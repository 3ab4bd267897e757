Imports Microsoft.Reporting.WinForms

''' <summary>
''' Shared helpers of the report tests: rows with only the columns a test names (the other
''' NOT NULL columns get 0, '' or a date), login and menu opening, keys raised on a box, and the
''' report stand-in's data sources and parameters.
''' </summary>
Public Module ReportsData
    ''' <summary>Inserts one row: pairs of column name and value.</summary>
    Public Sub Row(ByVal table As String, ParamArray pairs() As Object)
        Dim cols As New List(Of String), vals As New List(Of Object)
        For i = 0 To pairs.Length - 1 Step 2
            cols.Add(CStr(pairs(i)))
            vals.Add(pairs(i + 1))
        Next
        Using con = Connect(), cmd As New MySqlCommand("select COLUMN_NAME, DATA_TYPE from information_schema.COLUMNS where TABLE_SCHEMA=database() and TABLE_NAME=@p0 and IS_NULLABLE='NO' and COLUMN_DEFAULT is null and EXTRA not like '%auto_increment%'", con)
            cmd.Parameters.AddWithValue("@p0", table)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    Dim c = r.GetString(0), t = r.GetString(1).ToLower()
                    If cols.Exists(Function(x) String.Equals(x, c, StringComparison.OrdinalIgnoreCase)) Then Continue While
                    cols.Add(c)
                    vals.Add(If(t.Contains("date") OrElse t = "timestamp", CObj(New Date(2026, 1, 1)), If(t = "time", CObj(TimeSpan.Zero), If(t.Contains("char") OrElse t.Contains("text") OrElse t.Contains("blob"), CObj(""), CObj(0)))))
                End While
            End Using
        End Using
        Dim names = String.Join(",", cols.Select(Function(c) "`" & c & "`"))
        Dim ps = String.Join(",", Enumerable.Range(0, cols.Count).Select(Function(i) "@p" & i))
        Exec("insert into `" & table & "` (" & names & ") values (" & ps & ")", vals.ToArray())
    End Sub

    ''' <summary>Empties the report tables, adds the logins admin (Admin) and clerk (User) and logs in as one.</summary>
    Public Sub Start(Optional ByVal user As String = "admin")
        Clean("login", "item", "itemgroup", "company", "printsetting", "salesinvoice", "salesreturn", "purchaseinvoice", "purchasereturn",
              "creditpayment", "creditreceipt", "customer", "vendor", "pointstrans", "damage", "expense", "entry")
        Row("login", "Login_ID", "L1", "Login_Name", "admin", "Login_Type", "Admin", "Password", "admin", "Login_Status", "Active", "Account_Status", "Active", "Exp_Date", "2030-12-31")
        Row("login", "Login_ID", "L2", "Login_Name", "clerk", "Login_Type", "User", "Password", "clerk", "Login_Status", "Active", "Account_Status", "Active", "Exp_Date", "2030-12-31")
        Dim logo As New IO.MemoryStream
        Using bmp As New Drawing.Bitmap(4, 4)
            bmp.Save(logo, Drawing.Imaging.ImageFormat.Png)
        End Using
        Row("printsetting", "ID", 1, "Print_Format", "A4", "Header_Line_1", "Shop", "Header_Line_2", "Main Road", "Footer_Line", "Thanks", "Logo", logo.ToArray())
        LoginAs(user, user)
        Messages.Clear()
    End Sub

    ''' <summary>Items A1 (3 in stock, C1), A2 (2 in stock, C2) and A3 (none in stock, C1).</summary>
    Public Sub Items()
        Row("item", "Barcode", "A1", "Item_Code", "I1", "Item_Name", "Shirt", "Company_Name", "C1", "Group_Name", "G1", "Stock", 3, "P_Rate", 10.5, "S_Rate", 20, "MRP", 25, "Reorder", 5, "Rack", "R1", "Custom3", "Slim", "PCode", "XY")
        Row("item", "Barcode", "A2", "Item_Code", "I2", "Item_Name", "Belt", "Company_Name", "C2", "Group_Name", "G2", "Stock", 2, "P_Rate", 4.25, "S_Rate", 8, "MRP", 9, "Reorder", 1)
        Row("item", "Barcode", "A3", "Item_Code", "I3", "Item_Name", "Socks", "Company_Name", "C1", "Group_Name", "G1", "Stock", 0, "P_Rate", 1, "S_Rate", 2, "MRP", 2, "Reorder", 0)
    End Sub

    ''' <summary>Customers Ann (CU1) and Bob (CU2); March bills B1 (Ann, paid, 2 lines, by admin), B2 (Bob, unpaid 13, by clerk),
    ''' B3 cancelled, B4 in April (Bob, unpaid 20); return CN1 of B1 (balance 5); receipts R0 (card 10, admin), R1 (card 3, clerk), R2 (on CN1).</summary>
    Public Sub Sales()
        Items()
        Row("customer", "Customer_ID", "CU1", "Customer_Name", "Ann", "Mobile", "8001", "TIN", "CT1")
        Row("customer", "Customer_ID", "CU2", "Customer_Name", "Bob", "Mobile", "8002", "TIN", "CT2")
        Dim lines = {({"B1", "2026-03-02", "CU1", "Ann", "A1", "Shirt", "C1", 2, 10.5, 40, 0, 48, 48, "admin", "Paid", 18}),
                     ({"B1", "2026-03-02", "CU1", "Ann", "A2", "Belt", "C2", 1, 4.25, 8, 0, 48, 48, "admin", "Paid", 18}),
                     ({"B2", "2026-03-06", "CU2", "Bob", "A1", "Shirt", "C1", 1, 10.5, 20, 2, 18, 5, "clerk", "Unpaid", 5}),
                     ({"B3", "2026-03-07", "CU1", "Ann", "A2", "Belt", "C2", 1, 4.25, 8, 0, 8, 8, "admin", "Cancel", 0}),
                     ({"B4", "2026-04-02", "CU2", "Bob", "A1", "Shirt", "C1", 1, 10.5, 20, 0, 20, 0, "clerk", "Unpaid", 5})}
        For Each l In lines
            Row("salesinvoice", "Bill_No", l(0), "Bill_Date", l(1), "Customer_ID", l(2), "Party_Name", l(3), "Barcode", l(4), "Item_Code", "I" & l(4).Substring(1), "Item_Name", l(5), "Company_Name", l(6),
                "Qty", l(7), "P_Rate", l(8), "Item_Amt", l(9), "Dis_Amt", l(10), "Total_Amt", l(9) - l(10), "Gross_Bill", l(11), "Cash_Received", l(12), "Login_Name", l(13), "Status", l(14),
                "CGST_Amt", 1, "SGST_Amt", 1, "Total_Tax", l(15))
        Next
        Row("salesreturn", "CN_No", "CN1", "Bill_No", "B1", "Return_Date", "2026-03-04", "Customer_ID", "CU1", "Party_Name", "Ann", "Barcode", "A1", "Item_Code", "A1", "Item_Name", "Shirt",
            "Company_Name", "C1", "Qty_Ret", 1, "P_Rate", 10.5, "Item_Amt", 20, "Total_Amt", 20, "Gross_Refund", 20, "Refund_Amt", 15, "Bal_Amt", 5)
        Row("creditreceipt", "Recpt_No", "R0", "Recpt_Date", "2026-03-02", "Bill_No", "B1", "Cust_ID", "CU1", "Recpt_Amt", 48, "Bank_Amt", 10, "Mode", "CASH + CARD", "Login_Name", "admin", "Status", "Paid")
        Row("creditreceipt", "Recpt_No", "R1", "Recpt_Date", "2026-03-08", "Bill_No", "B2", "Cust_ID", "CU2", "Recpt_Amt", 3, "Bank_Amt", 3, "Mode", "CARD", "Login_Name", "clerk", "Status", "Paid")
        Row("creditreceipt", "Recpt_No", "R2", "Recpt_Date", "2026-03-09", "Bill_No", "CN1", "Cust_ID", "CU1", "Recpt_Amt", 5, "Bank_Amt", 0, "Mode", "CASH", "Login_Name", "admin", "Status", "Paid")
        Row("pointstrans", "Bill_No", "B1", "Bill_Date", "2026-03-02", "Cust_ID", "CU1", "Cust_Name", "Ann", "Rewardz_Pt", 4)
    End Sub

    ''' <summary>The values of one column of a table handed to the report stand-in.</summary>
    Public Function Values(ByVal viewer As ReportViewer, ByVal name As String, ByVal col As String) As String()
        Return Source(viewer, name).Rows.Cast(Of DataRow).Select(Function(r) r(col).ToString).ToArray()
    End Function

    ''' <summary>Two vendors; March purchases P1 (2 lines, Ven1) and P2 (no bill, Ven2), P3 cancelled, P4 in April; return DN1 of P1; payments on P1.</summary>
    Public Sub Purchases()
        Row("vendor", "Vendor_ID", "V1", "Vendor_Name", "Ven1", "Mobile", "9001", "TIN", "TIN1")
        Row("vendor", "Vendor_ID", "V2", "Vendor_Name", "Ven2", "Mobile", "9002", "TIN", "TIN2")
        Dim lines = {({"P1", "2026-03-02", "V1", "Ven1", "A1", "Shirt", "C1", "G1", 2, 10, 20, 100, "Paid"}),
                     ({"P1", "2026-03-02", "V1", "Ven1", "A2", "Belt", "C2", "G2", 1, 4, 4, 100, "Paid"}),
                     ({"P2", "2026-03-10", "V2", "Ven2", "A1", "Shirt", "C1", "NOBILL", 5, 10, 50, 50, "Credit"}),
                     ({"P3", "2026-03-11", "V1", "Ven1", "A1", "Shirt", "C1", "G1", 9, 10, 90, 999, "Cancel"}),
                     ({"P4", "2026-04-01", "V1", "Ven1", "A2", "Belt", "C2", "G2", 1, 4, 4, 7, "Paid"})}
        For Each l In lines
            Row("purchaseinvoice", "Invoice_No", l(0), "Invoice_Date", l(1), "Vendor_ID", l(2), "Vendor_Name", l(3), "Barcode", l(4), "Item_Code", l(4), "Item_Name", l(5),
                "Company_Name", l(6), "Group_Name", l(7), "Qty", l(8), "P_Rate", l(9), "Item_Amt", l(10), "Total_Amt", l(10), "Gross_Bill", l(11), "Status", l(12), "CGST_Amt", 0.5, "SGST_Amt", 0.5)
        Next
        Row("purchasereturn", "DN_No", "DN1", "Invoice_No", "P1", "Return_Date", "2026-03-05", "Vendor_ID", "V1", "Vendor_Name", "Ven1", "Barcode", "A1", "Item_Code", "A1", "Item_Name", "Shirt",
            "Company_Name", "C1", "Group_Name", "G1", "Qty_Ret", 1, "P_Rate", 10, "Item_Amt", 10, "Total_Amt", 10, "Gross_Refund", 20)
        Row("creditpayment", "Invoice_No", "P1", "Vendor_ID", "V1", "Vendor_Name", "Ven1", "Pay_Amt", 60, "Pay_Date", "2026-03-03", "Status", "Paid")
        Row("creditpayment", "Invoice_No", "P1", "Vendor_ID", "V1", "Vendor_Name", "Ven1", "Pay_Amt", -20, "Pay_Date", "2026-03-05", "Status", "Paid")
        Row("creditpayment", "Invoice_No", "P3", "Vendor_ID", "V1", "Vendor_Name", "Ven1", "Pay_Amt", 5, "Pay_Date", "2026-03-11", "Status", "Cancel")
    End Sub

    ''' <summary>Sets a screen's two date pickers.</summary>
    Public Sub Dates(ByVal f As Form, ByVal from As Date, ByVal till As Date)
        C(f, "dateTimePicker1").Value = from
        C(f, "DateTimePicker2").Value = till
    End Sub

    ''' <summary>Runs the document's PrintPage on a bitmap page by page (no printer is installed here) and returns the number of pages.</summary>
    Public Function Pages(ByVal doc As Drawing.Printing.PrintDocument) As Integer
        Dim n = 0
        Using bmp As New Drawing.Bitmap(850, 1100), g = Drawing.Graphics.FromImage(bmp)
            Dim args As Drawing.Printing.PrintPageEventArgs
            Do
                args = New Drawing.Printing.PrintPageEventArgs(g, New Drawing.Rectangle(50, 50, 750, 1000), New Drawing.Rectangle(0, 0, 850, 1100), Nothing)
                Raise(doc, "OnPrintPage", args)
                n += 1
            Loop While args.HasMorePages
        End Using
        Return n
    End Function

    ''' <summary>The single row of the table handed to the report stand-in under that name.</summary>
    Public Function One(ByVal viewer As ReportViewer, ByVal name As String) As DataRow
        Return Source(viewer, name).Rows.Cast(Of DataRow).Single()
    End Function

    ''' <summary>Clicks the main window's menu item and returns the screen it opened.</summary>
    Public Function Open(Of T As Form)(ByVal item As ToolStripMenuItem) As T
        item.PerformClick()
        DoEvents()
        Return My.Forms.BeltaVan.MdiChildren.OfType(Of T)().Single()
    End Function

    ''' <summary>Closes the screen with its Close button, then the main window.</summary>
    Public Sub Finish(ByVal form As Form)
        AllControls(form).OfType(Of Button)().Single(Function(b) b.Text.Replace("&", "") = "Close").PerformClick()
        Assert.True(form.IsDisposed)
        My.Forms.BeltaVan.Close()
        DoEvents()
    End Sub

    ''' <summary>Raises KeyDown and KeyUp on the control, as a key press does.</summary>
    Public Sub Key(ByVal c As Control, ByVal k As Keys)
        Raise(c, "OnKeyDown", New KeyEventArgs(k))
        Raise(c, "OnKeyUp", New KeyEventArgs(k))
    End Sub

    ''' <summary>A control of the form found by its name (for controls the designer made Private).</summary>
    Public Function C(ByVal f As Form, ByVal name As String) As Object
        Return f.Controls.Find(name, True).Single()
    End Function

    ''' <summary>The table handed to the report stand-in under that name.</summary>
    Public Function Source(ByVal viewer As ReportViewer, ByVal name As String) As DataTable
        Return CType(viewer.LocalReport.DataSources.Single(Function(s) s.Name = name).Value, DataTable)
    End Function

    Public Function Param(ByVal viewer As ReportViewer, ByVal name As String) As String
        Return viewer.LocalReport.Parameters.Single(Function(p) p.Name = name).Value
    End Function

    Public Function Names(ByVal viewer As ReportViewer) As String
        Return String.Join(",", viewer.LocalReport.DataSources.Select(Function(s) s.Name))
    End Function

    ''' <summary>The values of one grid column, the new-row line left out.</summary>
    Public Function Column(ByVal grid As DataGridView, ByVal col As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells(col).Value)).ToArray()
    End Function
End Module
