''' <summary>
''' Shared helpers of the report tests: rows, login, screens opened from the menu, and the
''' report stand-in's data sources and parameters.
''' </summary>
Public Module ReportsData
    ''' <summary>Inserts one row: the named columns (comma-separated) take the values; other NOT NULL columns get 0, '' or a date.</summary>
    Public Sub Row(ByVal table As String, ByVal names As String, ParamArray values() As Object)
        Dim cols = names.Split(","c).ToList(), vals = values.ToList()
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
        Dim ps = String.Join(",", Enumerable.Range(0, cols.Count).Select(Function(i) "@p" & i))
        Exec("insert into `" & table & "` (`" & String.Join("`,`", cols) & "`) values (" & ps & ")", vals.ToArray())
    End Sub

    ''' <summary>Empties the report tables, adds the logins admin (Admin) and clerk (User) and logs in as one.</summary>
    Public Sub Start(Optional ByVal user As String = "admin")
        Clean("login", "item", "itemgroup", "company", "printsetting", "salesinvoice", "salesreturn", "purchaseinvoice", "purchasereturn",
              "creditpayment", "creditreceipt", "customer", "vendor", "pointstrans", "damage", "expense", "entry")
        Row("login", "Login_Name,Login_Type,Password", "admin", "Admin", "admin")
        Row("login", "Login_Name,Login_Type,Password", "clerk", "User", "clerk")
        Dim logo As New IO.MemoryStream
        Using bmp As New Drawing.Bitmap(4, 4)
            bmp.Save(logo, Drawing.Imaging.ImageFormat.Png)
        End Using
        Row("printsetting", "ID,Print_Format,Header_Line_1,Header_Line_2,Footer_Line,Logo", 1, "A4", "Shop", "Main Road", "Thanks", logo.ToArray())
        LoginAs(user, user)
        Messages.Clear()
    End Sub

    ''' <summary>Items A1 (3 in stock, C1), A2 (2 in stock, C2) and A3 (none in stock, C1).</summary>
    Public Sub Items()
        Row("item", "Barcode,Item_Code,Item_Name,Company_Name,Group_Name,Stock,P_Rate,S_Rate,MRP,Reorder,Rack,Custom3,PCode", "A1", "I1", "Shirt", "C1", "G1", 3, 10.5, 20, 25, 5, "R1", "Slim", "XY")
        Row("item", "Barcode,Item_Code,Item_Name,Company_Name,Group_Name,Stock,P_Rate,S_Rate,MRP,Reorder", "A2", "I2", "Belt", "C2", "G2", 2, 4.25, 8, 9, 1)
        Row("item", "Barcode,Item_Code,Item_Name,Company_Name,Group_Name,Stock,P_Rate,S_Rate,MRP,Reorder", "A3", "I3", "Socks", "C1", "G1", 0, 1, 2, 2, 0)
    End Sub

    ''' <summary>Customers Ann (CU1) and Bob (CU2); March bills B1 (Ann, paid, 2 lines, by admin), B2 (Bob, unpaid 13, by clerk),
    ''' B3 cancelled, B4 in April (Bob, unpaid 20); return CN1 of B1 (balance 5); receipts R0 (card 10, admin), R1 (card 3, clerk), R2 (on CN1).</summary>
    Public Sub Sales()
        Items()
        Row("customer", "Customer_ID,Customer_Name,Mobile,TIN", "CU1", "Ann", "8001", "CT1")
        Row("customer", "Customer_ID,Customer_Name,Mobile,TIN", "CU2", "Bob", "8002", "CT2")
        Dim lines = {({"B1", "2026-03-02", "CU1", "Ann", "A1", "Shirt", "C1", 2, 10.5, 40, 0, 48, 48, "admin", "Paid", 18}),
                     ({"B1", "2026-03-02", "CU1", "Ann", "A2", "Belt", "C2", 1, 4.25, 8, 0, 48, 48, "admin", "Paid", 18}),
                     ({"B2", "2026-03-06", "CU2", "Bob", "A1", "Shirt", "C1", 1, 10.5, 20, 2, 18, 5, "clerk", "Unpaid", 5}),
                     ({"B3", "2026-03-07", "CU1", "Ann", "A2", "Belt", "C2", 1, 4.25, 8, 0, 8, 8, "admin", "Cancel", 0}),
                     ({"B4", "2026-04-02", "CU2", "Bob", "A1", "Shirt", "C1", 1, 10.5, 20, 0, 20, 0, "clerk", "Unpaid", 5})}
        For Each l In lines
            Row("salesinvoice", "Bill_No,Bill_Date,Customer_ID,Party_Name,Barcode,Item_Code,Item_Name,Company_Name,Qty,P_Rate,Item_Amt,Dis_Amt,Total_Amt,Gross_Bill,Cash_Received,Login_Name,Status,CGST_Amt,SGST_Amt,Total_Tax", l(0), l(1), l(2), l(3), l(4), "I" & l(4).Substring(1), l(5), l(6), l(7), l(8), l(9), l(10), l(9) - l(10), l(11), l(12), l(13), l(14), 1, 1, l(15))
        Next
        Row("salesreturn", "CN_No,Bill_No,Return_Date,Customer_ID,Party_Name,Barcode,Item_Code,Item_Name,Company_Name,Qty_Ret,P_Rate,Item_Amt,Total_Amt,Gross_Refund,Refund_Amt,Bal_Amt", "CN1", "B1", "2026-03-04", "CU1", "Ann", "A1", "A1", "Shirt", "C1", 1, 10.5, 20, 20, 20, 15, 5)
        Row("creditreceipt", "Recpt_No,Recpt_Date,Bill_No,Cust_ID,Recpt_Amt,Bank_Amt,Mode,Login_Name,Status", "R0", "2026-03-02", "B1", "CU1", 48, 10, "CASH + CARD", "admin", "Paid")
        Row("creditreceipt", "Recpt_No,Recpt_Date,Bill_No,Cust_ID,Recpt_Amt,Bank_Amt,Mode,Login_Name,Status", "R1", "2026-03-08", "B2", "CU2", 3, 3, "CARD", "clerk", "Paid")
        Row("creditreceipt", "Recpt_No,Recpt_Date,Bill_No,Cust_ID,Recpt_Amt,Bank_Amt,Mode,Login_Name,Status", "R2", "2026-03-09", "CN1", "CU1", 5, 0, "CASH", "admin", "Paid")
        Row("pointstrans", "Bill_No,Bill_Date,Cust_ID,Cust_Name,Rewardz_Pt", "B1", "2026-03-02", "CU1", "Ann", 4)
    End Sub

    ''' <summary>The values of one column of a table handed to the report stand-in.</summary>
    Public Function Values(ByVal viewer As ReportViewer, ByVal name As String, ByVal col As String) As String()
        Return Source(viewer, name).Rows.Cast(Of DataRow).Select(Function(r) r(col).ToString).ToArray()
    End Function

    ''' <summary>Two vendors; March purchases P1 (2 lines, Ven1) and P2 (no bill, Ven2), P3 cancelled, P4 in April; return DN1 of P1; payments on P1.</summary>
    Public Sub Purchases()
        Row("vendor", "Vendor_ID,Vendor_Name,Mobile,TIN", "V1", "Ven1", "9001", "TIN1")
        Row("vendor", "Vendor_ID,Vendor_Name,Mobile,TIN", "V2", "Ven2", "9002", "TIN2")
        Dim lines = {({"P1", "2026-03-02", "V1", "Ven1", "A1", "Shirt", "C1", "G1", 2, 10, 20, 100, "Paid"}),
                     ({"P1", "2026-03-02", "V1", "Ven1", "A2", "Belt", "C2", "G2", 1, 4, 4, 100, "Paid"}),
                     ({"P2", "2026-03-10", "V2", "Ven2", "A1", "Shirt", "C1", "NOBILL", 5, 10, 50, 50, "Credit"}),
                     ({"P3", "2026-03-11", "V1", "Ven1", "A1", "Shirt", "C1", "G1", 9, 10, 90, 999, "Cancel"}),
                     ({"P4", "2026-04-01", "V1", "Ven1", "A2", "Belt", "C2", "G2", 1, 4, 4, 7, "Paid"})}
        For Each l In lines
            Row("purchaseinvoice", "Invoice_No,Invoice_Date,Vendor_ID,Vendor_Name,Barcode,Item_Code,Item_Name,Company_Name,Group_Name,Qty,P_Rate,Item_Amt,Total_Amt,Gross_Bill,Status,CGST_Amt,SGST_Amt", l(0), l(1), l(2), l(3), l(4), l(4), l(5), l(6), l(7), l(8), l(9), l(10), l(10), l(11), l(12), 0.5, 0.5)
        Next
        Row("purchasereturn", "DN_No,Invoice_No,Return_Date,Vendor_ID,Vendor_Name,Barcode,Item_Code,Item_Name,Company_Name,Group_Name,Qty_Ret,P_Rate,Item_Amt,Total_Amt,Gross_Refund", "DN1", "P1", "2026-03-05", "V1", "Ven1", "A1", "A1", "Shirt", "C1", "G1", 1, 10, 10, 10, 20)
        Row("creditpayment", "Invoice_No,Vendor_ID,Vendor_Name,Pay_Amt,Pay_Date,Status", "P1", "V1", "Ven1", 60, "2026-03-03", "Paid")
        Row("creditpayment", "Invoice_No,Vendor_ID,Vendor_Name,Pay_Amt,Pay_Date,Status", "P1", "V1", "Ven1", -20, "2026-03-05", "Paid")
        Row("creditpayment", "Invoice_No,Vendor_ID,Vendor_Name,Pay_Amt,Pay_Date,Status", "P3", "V1", "Ven1", 5, "2026-03-11", "Cancel")
    End Sub

    ''' <summary>Sets a screen's two date pickers.</summary>
    Public Sub Dates(ByVal f As Form, ByVal from As Date, ByVal till As Date)
        C(f, "dateTimePicker1").Value = from
        C(f, "DateTimePicker2").Value = till
    End Sub

    ''' <summary>Sets the pickers to March 2026.</summary>
    Public Sub March(ByVal f As Form)
        Dates(f, New Date(2026, 3, 1), New Date(2026, 3, 31))
    End Sub

    Public Sub Click(ByVal f As Form, ByVal button As String)
        C(f, button).PerformClick()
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

    Public Function Main() As BeltaVan
        Return My.Forms.BeltaVan
    End Function

    ''' <summary>Clicks the main window's menu item and returns the screen it opened.</summary>
    Public Function Open(Of T As Form)(ByVal item As ToolStripMenuItem) As T
        item.PerformClick()
        DoEvents()
        Return My.Forms.BeltaVan.MdiChildren.OfType(Of T)().Single()
    End Function

    ''' <summary>Checks no message box came up, closes the screen with its Close button, then the main window.</summary>
    Public Sub Finish(ByVal form As Form)
        Assert.Empty(Messages)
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
        Return Find(Of Control)(f, name)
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
