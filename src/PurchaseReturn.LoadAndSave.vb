Imports MySql.Data.MySqlClient
Imports System.Configuration

Partial Public Class PurchaseReturn
    Inherits System.Windows.Forms.Form

    ' Next DebitNote counter, written to generateid when the debit note is saved.
    Dim nextCounter As Integer
    ' Tax_Included of the picked item; Calculate takes the tax out of the amount when "Included".
    Dim TI As String

    ''' <summary>
    ''' Runs on first display: ClearAll leaves an empty debit note with the next DN number and CASH
    ''' as the payment mode, and the payment-mode handler then shows or hides the bank fields for
    ''' that mode.
    ''' </summary>
    Private Sub PurchaseReturn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClearAll()
        ' The handler is called directly so the bank and mode-number fields match comboBox1's
        ' current text, even when setting that text raised no selection change.
        comboBox1_SelectedIndexChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Puts the next debit note number (DN + six digits) in textBox1 from generateid.DebitNote.
    ''' </summary>
    Sub AutoGenID()
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.Parameters.Clear()
            ' Only the row with ID 1 holds the counter; the same row is written back at the end of
            ' Button8_Click.
            cmd.CommandText = "select DebitNote from generateid Where ID='1'"
            cmd.Connection = con
            ' Val of an empty string is 0, so a missing row or a NULL counter gives 1 and
            ' "DN000001". A stored 41 gives nextCounter 42 and "DN000042". The format pads to at
            ' least six digits. The counter is written back only when a note is saved, so clearing
            ' the form without saving shows the same number again.
            nextCounter = Val(Convert.ToString(cmd.ExecuteScalar)) + 1
            textBox1.Text = "DN" & nextCounter.ToString("000000")
            con.Close()
        Catch ex As Exception
            ' On failure textBox1 and nextCounter keep whatever they held before.
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>Resets the entry line.</summary>
    Sub ClearItem()
        ' Clears the barcode and the item fields of the entry line; the header and the grid are
        ' left as they are.
        TextBox18.Text = ""
        textBox6.Text = ""
        textBox7.Text = ""
        textBox9.Text = ""
        TextBox37.Text = ""
        ' The number boxes go back to "0" rather than empty, so Val in Calculate and CheckQty
        ' reads zero; TextBox34 gets its real pack size only from LoadLine.
        TextBox34.Text = "0"
        TextBox35.Text = "0"
        textBox8.Text = "0"
        TextBox17.Text = "0"
        textBox10.Text = "0"
        TextBox16.Text = "0"
        textBox12.Text = "0"
        textBox13.Text = "0"
        textBox15.Text = "0"
        textBox14.Text = "0"
        textBox11.Text = "0"
        TextBox25.Text = "0"
        ' With the bought quantity at 0, CheckQty rejects any returned quantity above zero until a
        ' line is loaded again.
        Label34.Text = "0"
        Label35.Text = "0"
        ' With TI emptied, Calculate treats the next item as tax excluded until LoadLine reads
        ' Tax_Included.
        TI = ""
        TextBox18.BackColor = SystemColors.Window
    End Sub

    ''' <summary>Resets the whole debit note and takes the next DN number.</summary>
    Sub ClearAll()
        ' Runs first so textBox1 shows the next free DN number before the rest of the form is
        ' reset.
        AutoGenID()
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox30.Text = ""
        textBox4.Text = ""
        TextBox31.Text = ""
        TextBox32.Text = ""
        TextBox33.Text = ""
        ComboBox4.Text = ""
        textBox21.Text = ""
        comboBox1.Text = "CASH"
        comboBox2.Text = "LOCAL"
        dateTimePicker1.Value = Date.Today
        ' Both grids are emptied before TotalCal and AcntEntry run, so the totals and entries they
        ' produce start from no lines.
        dataGridView1.Rows.Clear()
        DataGridView4.Rows.Clear()
        TextBox22.Text = "0"
        TextBox27.Text = "0"
        TotalCal()
        AcntEntry()
        ClearItem()
        Panel1.Hide()
        Panel2.Hide()
        Panel3.Hide()
        ' LoadReturnData disables saving when it shows a saved note; a new note must enable it
        ' again.
        Button8.Enabled = True
        ' Clears the red marks that the checks in Button8_Click leave on missing fields.
        textBox1.BackColor = SystemColors.Window
        TextBox2.BackColor = SystemColors.Window
        comboBox1.BackColor = SystemColors.Window
        ComboBox4.BackColor = SystemColors.Window
        TextBox2.Focus()
    End Sub

    ''' <summary>
    ''' Line amounts from the quantity, rate, deduction % and tax %, as in SalesReturn.Calculate:
    ''' TextBox25 item amount, textBox12 deduction, textBox14 tax and textBox11 line total.
    ''' </summary>
    Public Sub Calculate()
        ' Gives the quantity in pieces: boxes (TextBox35) times pack (TextBox34) plus loose
        ' (textBox8). Pack 10, 2 boxes and 3 loose give 23.
        Dim qty As Double = Val(TextBox34.Text) * Val(TextBox35.Text) + Val(textBox8.Text)
        Dim pieceRate As Double = 0
        ' Guards the division. With a pack of 0, pieceRate stays 0 and every amount comes out 0.
        If Val(TextBox34.Text) <> 0 Then
            ' TextBox16 holds the rate per pack, so a rate of 120 with a pack of 10 gives 12 a
            ' piece.
            pieceRate = Math.Round(Val(TextBox16.Text) / Val(TextBox34.Text), 2)
        End If
        ' 23 pieces at 12 give 276. A deduction of 5% gives 13.8, leaving 262.2 taxable. Tax at
        ' 12% gives 31.464, which rounds to 31.46.
        Dim grossAmt As Double = Math.Round(qty * pieceRate, 2)
        Dim dedAmt As Double = Math.Round(grossAmt * (Val(textBox13.Text) / 100), 2)
        Dim taxableAmt As Double = Math.Round(grossAmt - dedAmt, 2)
        Dim taxAmt As Double = Math.Round(taxableAmt * (Val(textBox15.Text) / 100), 2)
        Dim itemAmt As Double
        ' When tax is included, the item amount is 276 - 31.46 = 244.54, and the line total
        ' becomes (244.54 - 13.8) + 31.46 = 262.2. Otherwise the item amount stays 276 and the
        ' total is 276 - 13.8 + 31.46 = 293.66.
        If TI = "Included" Then
            itemAmt = grossAmt - taxAmt
        Else
            itemAmt = grossAmt
        End If
        ' The Doubles are turned into text on assignment, so the boxes show them in the current
        ' culture's number format.
        textBox12.Text = dedAmt
        textBox14.Text = taxAmt
        TextBox25.Text = itemAmt
        textBox11.Text = (itemAmt - dedAmt) + taxAmt
    End Sub

    ''' <summary>Loads the header of purchase invoice TextBox2 (vendor, types, address).</summary>
    Sub LoadInvoice()
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' The left join still returns the invoice when the vendor row is missing; Mobile and
            ' Email then come back empty. Cancelled rows are never matched.
            cmd.CommandText = "select p.Vendor_Name, p.Vendor_ID, p.Address, p.Purchase_Type, p.Tax_Type, v.Mobile, v.Email from purchaseinvoice p left join vendor v on v.Vendor_ID=p.Vendor_ID Where p.Invoice_No=@InvoiceNo AND p.Status<>'Cancel'"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@InvoiceNo", Trim(TextBox2.Text))
            cmd.Connection = con
            dr = cmd.ExecuteReader
            ' purchaseinvoice has one row per item line, so several rows can match; only the first
            ' is read, for the header.
            If dr.Read Then
                TextBox3.Text = dr(0).ToString
                TextBox30.Text = dr(1).ToString
                textBox4.Text = dr(2).ToString
                comboBox1.Text = dr(3).ToString
                comboBox2.Text = dr(4).ToString
                TextBox32.Text = dr(5).ToString
                TextBox31.Text = dr(6).ToString
                ' When no row matches, the fields keep their earlier values and any red mark on
                ' TextBox2 stays.
                TextBox2.BackColor = SystemColors.Window
            End If
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads line TextBox18 (barcode) of invoice TextBox2 into the entry boxes, with the bought
    ''' quantity and free quantity in Label34 and Label35.
    ''' </summary>
    Sub LoadLine()
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Needs both the invoice number and the exact barcode. The item join supplies pack
            ' size, tax % and Tax_Included; if no item row exists these come back empty, and the
            ' code below falls back to a pack of 1 and 0% tax.
            cmd.CommandText = "select p.Item_Code, p.Item_Name, p.Unit, p.Qty, p.Free_Qty, p.P_Rate, p.MRP, p.HSNCode, p.Item_Amt, p.Dis_Amt, i.Box_Pack, i.Tax_Per, i.Tax_Included from purchaseinvoice p left join item i on i.Item_Code=p.Item_Code Where p.Invoice_No=@InvoiceNo AND p.Barcode=@Barcode AND p.Status<>'Cancel'"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@InvoiceNo", Trim(TextBox2.Text))
            cmd.Parameters.AddWithValue("@Barcode", Trim(TextBox18.Text))
            cmd.Connection = con
            dr = cmd.ExecuteReader
            If dr.Read Then
                textBox6.Text = dr(0).ToString
                textBox7.Text = dr(1).ToString
                textBox9.Text = dr(2).ToString
                Label34.Text = dr(3).ToString
                Label35.Text = dr(4).ToString
                TextBox16.Text = dr(5).ToString
                textBox10.Text = dr(6).ToString
                TextBox37.Text = dr(7).ToString
                ' Turns the invoice's discount back into a percentage: Dis_Amt 50 on Item_Amt 1000
                ' gives 5. When Item_Amt is 0 or empty, textBox13 keeps its current value.
                If Val(dr(8).ToString) > 0 Then textBox13.Text = Math.Round(Val(dr(9).ToString) * 100 / Val(dr(8).ToString), 2)
                ' A pack of 0 or a missing pack falls back to 1, so Calculate then uses P_Rate as
                ' the rate per piece.
                If Val(dr(10).ToString) > 0 Then
                    TextBox34.Text = dr(10).ToString
                Else
                    TextBox34.Text = "1"
                End If
                ' Val turns an empty tax % into 0.
                textBox15.Text = Val(dr(11).ToString)
                ' Calculate tests this exact text against "Included". No amounts are worked out
                ' here; they follow when a quantity key-up runs CheckQty.
                TI = dr(12).ToString
                TextBox18.BackColor = SystemColors.Window
            End If
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>Fills DataGridView2 (Panel1) with the invoices matching TextBox20.</summary>
    Sub LoadInvoiceList()
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            Dim dt As New DataTable
            ' GROUP BY Invoice_No gives one list row per invoice, with the newest by ID first. The
            ' same search text is matched against both the number and the vendor name.
            Dim da As New MySqlDataAdapter("select Invoice_No, Invoice_Date, Vendor_Name, Purchase_Type, Tax_Type, Gross_Bill from purchaseinvoice Where Status<>'Cancel' AND (Invoice_No like @Search OR Vendor_Name like @Search) GROUP BY Invoice_No ORDER BY ID DESC", con)
            ' Wrapping the text in % makes it a contains-match, so an empty search box lists every
            ' invoice that is not cancelled.
            da.SelectCommand.Parameters.AddWithValue("@Search", "%" & TextBox20.Text & "%")
            da.Fill(dt)
            DataGridView2.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>Fills DataGridView3 (Panel2) with the lines of invoice TextBox2 matching TextBox24.</summary>
    Sub LoadItem()
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            Dim dt As New DataTable
            ' Only lines of the invoice in TextBox2 are listed. Barcode is the first column
            ' because PickItem reads column 0.
            Dim da As New MySqlDataAdapter("select Barcode, Item_Code, Item_Name, Unit, Qty, Free_Qty, P_Rate, MRP from purchaseinvoice Where Invoice_No=@InvoiceNo AND Status<>'Cancel' AND Item_Name like @Search", con)
            da.SelectCommand.Parameters.AddWithValue("@InvoiceNo", Trim(TextBox2.Text))
            da.SelectCommand.Parameters.AddWithValue("@Search", "%" & TextBox24.Text & "%")
            da.Fill(dt)
            DataGridView3.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>Fills DataGridView5 (Panel3) with the saved debit notes matching TextBox26 and TextBox36.</summary>
    Sub LoadDN()
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            Dim dt As New DataTable
            ' A debit note is listed only when both filters match. GROUP BY DN_No gives one row
            ' per note, and PickDN reads DN_No from column 0.
            Dim da As New MySqlDataAdapter("select DN_No, Invoice_No, Return_Date, Vendor_Name, Purchase_Type, Gross_Refund, Remark from purchasereturn Where Invoice_No like @InvoiceNo AND Vendor_Name like @VendorName GROUP BY DN_No ORDER BY ID DESC", con)
            da.SelectCommand.Parameters.AddWithValue("@InvoiceNo", "%" & TextBox26.Text & "%")
            da.SelectCommand.Parameters.AddWithValue("@VendorName", "%" & TextBox36.Text & "%")
            da.Fill(dt)
            DataGridView5.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>Shows saved debit note textBox1 on the form; it cannot be saved again.</summary>
    Sub LoadReturnData()
        ' N adds up Qty_Ret over all lines for the total shown in Label57.
        Dim N As Double = 0
        dataGridView1.Rows.Clear()
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Rows come in ID order, so the lines reappear in the order they were saved.
            cmd.CommandText = "select * from purchasereturn Where DN_No=@DNNo ORDER BY ID"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@DNNo", Trim(textBox1.Text))
            cmd.Connection = con
            dr = cmd.ExecuteReader
            Dim Y As Integer = 0
            ' Every row carries the note's header fields, so these are rewritten on each pass and
            ' the last row's values stay.
            While dr.Read
                TextBox2.Text = dr("Invoice_No").ToString
                dateTimePicker1.Value = CDate(dr("Return_Date"))
                TextBox3.Text = dr("Vendor_Name").ToString
                TextBox30.Text = dr("Vendor_ID").ToString
                textBox4.Text = dr("Address").ToString
                comboBox1.Text = dr("Purchase_Type").ToString
                comboBox2.Text = dr("Tax_Type").ToString
                textBox21.Text = dr("Remark").ToString
                TextBox22.Text = dr("Ex_Ded_Per").ToString
                ' Adds a single row; Y is its index, because the grid starts empty after the Clear
                ' above.
                dataGridView1.Rows.Add(1)
                dataGridView1.Item(1, Y).Value = dr("Barcode").ToString
                dataGridView1.Item(2, Y).Value = dr("Item_Code").ToString
                dataGridView1.Item(3, Y).Value = dr("Item_Name").ToString
                dataGridView1.Item(4, Y).Value = dr("Unit").ToString
                dataGridView1.Item(5, Y).Value = dr("Qty_Ret").ToString
                dataGridView1.Item(6, Y).Value = dr("Free_Qty").ToString
                dataGridView1.Item(7, Y).Value = dr("MRP").ToString
                dataGridView1.Item(8, Y).Value = dr("P_Rate").ToString
                dataGridView1.Item(9, Y).Value = dr("Ded_Amt").ToString
                dataGridView1.Item(10, Y).Value = dr("Item_Amt").ToString
                dataGridView1.Item(11, Y).Value = dr("Tax_Amt").ToString
                dataGridView1.Item(12, Y).Value = dr("Total_Amt").ToString
                dataGridView1.Item(15, Y).Value = dr("HSNCode").ToString
                dataGridView1.Item(16, Y).Value = dr("CGST_Per").ToString
                dataGridView1.Item(17, Y).Value = dr("CGST_Amt").ToString
                dataGridView1.Item(18, Y).Value = dr("SGST_Per").ToString
                dataGridView1.Item(19, Y).Value = dr("SGST_Amt").ToString
                dataGridView1.Item(20, Y).Value = dr("IGST_Per").ToString
                dataGridView1.Item(21, Y).Value = dr("IGST_Amt").ToString
                dataGridView1.Item(0, Y).Value = Convert.ToString(Y + 1)
                ' Column 13 shows the total tax % of the line: CGST 6, SGST 6 and IGST 0 give 12.
                ' CDbl throws on NULL or non-numeric text; the Catch then shows the message and
                ' keeps the rows read so far.
                dataGridView1.Item(13, Y).Value = Convert.ToString(CDbl(dr("CGST_Per")) + CDbl(dr("SGST_Per")) + CDbl(dr("IGST_Per")))
                ' Guards the division. Ded_Amt 50 on Item_Amt 1000 shows 5 in column 14.
                If CDbl(dr("Item_Amt")) = 0 Then
                    dataGridView1.Item(14, Y).Value = "0"
                Else
                    dataGridView1.Item(14, Y).Value = Convert.ToString(Math.Round(CDbl(dr("Ded_Amt")) * 100 / CDbl(dr("Item_Amt")), 2))
                End If
                N += CDbl(dr("Qty_Ret"))
                Y += 1
            End While
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        ' Runs after the Try as well, so the totals and entries always match whatever rows reached
        ' the grid.
        TotalCal()
        AcntEntry()
        Label57.Text = "Total Qty : " & N.ToString
        ' With Button8 off, the note can't be saved again, and dataGridView1_CellClick refuses to
        ' remove lines.
        Button8.Enabled = False
    End Sub

    ''' <summary>
    ''' Prints debit note textBox1 through the ReportViewer: the print settings and its
    ''' purchasereturn rows, shown in a preview window.
    ''' </summary>
    Public Sub Run()
        Dim printDt As New DataTable
        Dim dnDt As New DataTable
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            ' The print settings (row ID 1) and the note's lines are filled into separate tables.
            ' Fill is given the connection and opens it itself.
            Dim da As New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
            da.Fill(printDt)
            da = New MySqlDataAdapter("select * from purchasereturn Where DN_No=@DNNo ORDER BY ID", con)
            da.SelectCommand.Parameters.AddWithValue("@DNNo", Trim(textBox1.Text))
            ' After an error, one or both tables may be empty, and the viewer below still opens
            ' with them.
            da.Fill(dnDt)
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Dim viewer As New Microsoft.Reporting.WinForms.ReportViewer
        viewer.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        viewer.Dock = DockStyle.Fill
        ' The report file is looked for under the 32-bit Program Files folder on a 64-bit Windows,
        ' and under the plain Program Files folder otherwise.
        If (Environment.Is64BitOperatingSystem) Then
            viewer.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\PurchaseReturn.rdlc"
        Else
            viewer.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\PurchaseReturn.rdlc"
        End If
        ' The names "Print" and "PurchaseReturn" must match the dataset names inside the .rdlc
        ' report, or the report can't bind its data.
        viewer.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("Print", printDt))
        viewer.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("PurchaseReturn", dnDt))
        Dim preview As New Form
        preview.Text = "Debit Note " & textBox1.Text
        preview.Size = New Size(900, 600)
        preview.Controls.Add(viewer)
        ' Show is non-modal, so the debit note form stays usable while the preview is open.
        ' RefreshReport renders once the viewer sits on the shown form.
        preview.Show()
        viewer.RefreshReport()
    End Sub

    ''' <summary>
    ''' Saves the debit note in one transaction: stock goes down by the returned and free
    ''' quantity, one purchasereturn row per line, a negative creditpayment row for the invoice
    ''' (Gross_Amt the gross refund, Pay_Amt the refund received) and the DebitNote counter.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' The checks run in order; the first one that fails marks its field or shows a message,
        ' and nothing is saved.
        If textBox1.Text = "" Then
            textBox1.BackColor = Color.Red
            textBox1.Focus()
        ElseIf TextBox2.Text = "" Then
            TextBox2.BackColor = Color.Red
            TextBox2.Focus()
        ElseIf comboBox1.Text = "" Then
            comboBox1.BackColor = Color.Red
            comboBox1.Focus()
        ElseIf dataGridView1.Item(0, 0).Value = "" Then
            MsgBox("Select any item", vbOKOnly)
        ElseIf comboBox1.Text <> "CASH" And comboBox1.Text <> "CREDIT" And ComboBox4.Text = "" Then
            ComboBox4.BackColor = Color.Red
            ComboBox4.Focus()
        Else
            ' Assumes the picker shows the date as day/month/year, and rebuilds it as
            ' year-month-day for the database (dd/MM/yyyy becomes yyyy-MM-dd).
            Dim words() As String = dateTimePicker1.Text.Split("/")
            Dim rdate As String = words(2) + "-" + words(1) + "-" + words(0)
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Every statement below runs in this one transaction, so one failure rolls back the
            ' stock changes, the rows and the counter update together.
            Dim tr As MySqlTransaction = con.BeginTransaction
            Try
                cmd.Connection = con
                cmd.Transaction = tr
                ' Rows.Count - 2 leaves out the grid's last, empty new-entry row.
                For q As Integer = 0 To dataGridView1.Rows.Count - 2
                    Dim newStock As Double = 0
                    Dim company, group, srate As String
                    company = "" : group = "" : srate = "0"
                    cmd.Parameters.Clear()
                    cmd.CommandText = "select Stock, Company_Name, Group_Name, S_Rate from item Where Item_Code=@Item_Code"
                    cmd.Parameters.AddWithValue("@Item_Code", Trim(dataGridView1.Item(2, q).Value))
                    dr = cmd.ExecuteReader
                    If dr.Read Then
                        ' Stock goes down by both the returned and the free quantity: 100 in
                        ' stock, 23 returned and 2 free leave 75. If the item code isn't found,
                        ' the update that follows matches no row.
                        newStock = CDbl(dr(0)) - Val(dataGridView1.Item(5, q).Value) - Val(dataGridView1.Item(6, q).Value)
                        company = dr(1).ToString
                        group = dr(2).ToString
                        srate = dr(3).ToString
                    End If
                    ' The reader has to be done before the same connection runs its next command
                    ' in this loop.
                    dr.Dispose()

                    cmd.Parameters.Clear()
                    cmd.CommandText = "update item set Stock=@Stock where Item_Code=@Item_Code"
                    cmd.Parameters.AddWithValue("@Stock", newStock)
                    cmd.Parameters.AddWithValue("@Item_Code", Trim(dataGridView1.Item(2, q).Value))
                    cmd.ExecuteNonQuery()

                    cmd.Parameters.Clear()
                    cmd.CommandText = "insert into purchasereturn(DN_No, Invoice_No, Return_Date, Vendor_Name, Purchase_Type, Tax_Type, Address, Barcode, Item_Code, Item_Name, Unit, Qty_Ret, Free_Qty, P_Rate, S_Rate, MRP, Item_Amt, Ded_Amt, Tax_Amt, Total_Amt, Total_Value, Total_Ded, Total_Tax, Total_Refund, Ex_Ded_Per, Ex_Ded_Amt, Gross_Refund, Remark, Login_Name, Vendor_ID, Company_Name, Group_Name, HSNCode, CGST_Per, CGST_Amt, SGST_Per, SGST_Amt, IGST_Per, IGST_Amt) values(@DN_No, @Invoice_No, @Return_Date, @Vendor_Name, @Purchase_Type, @Tax_Type, @Address, @Barcode, @Item_Code, @Item_Name, @Unit, @Qty_Ret, @Free_Qty, @P_Rate, @S_Rate, @MRP, @Item_Amt, @Ded_Amt, @Tax_Amt, @Total_Amt, @Total_Value, @Total_Ded, @Total_Tax, @Total_Refund, @Ex_Ded_Per, @Ex_Ded_Amt, @Gross_Refund, @Remark, @Login_Name, @Vendor_ID, @Company_Name, @Group_Name, @HSNCode, @CGST_Per, @CGST_Amt, @SGST_Per, @SGST_Amt, @IGST_Per, @IGST_Amt)"
                    cmd.Parameters.AddWithValue("@DN_No", Trim(textBox1.Text))
                    cmd.Parameters.AddWithValue("@Invoice_No", Trim(TextBox2.Text))
                    cmd.Parameters.AddWithValue("@Return_Date", rdate)
                    cmd.Parameters.AddWithValue("@Vendor_Name", Trim(TextBox3.Text))
                    cmd.Parameters.AddWithValue("@Purchase_Type", Trim(comboBox1.Text))
                    cmd.Parameters.AddWithValue("@Tax_Type", Trim(comboBox2.Text))
                    cmd.Parameters.AddWithValue("@Address", Trim(textBox4.Text))
                    cmd.Parameters.AddWithValue("@Barcode", Trim(dataGridView1.Item(1, q).Value))
                    cmd.Parameters.AddWithValue("@Item_Code", Trim(dataGridView1.Item(2, q).Value))
                    cmd.Parameters.AddWithValue("@Item_Name", Trim(dataGridView1.Item(3, q).Value))
                    cmd.Parameters.AddWithValue("@Unit", Trim(dataGridView1.Item(4, q).Value))
                    cmd.Parameters.AddWithValue("@Qty_Ret", Trim(dataGridView1.Item(5, q).Value))
                    cmd.Parameters.AddWithValue("@Free_Qty", Trim(dataGridView1.Item(6, q).Value))
                    cmd.Parameters.AddWithValue("@MRP", Trim(dataGridView1.Item(7, q).Value))
                    cmd.Parameters.AddWithValue("@P_Rate", Trim(dataGridView1.Item(8, q).Value))
                    cmd.Parameters.AddWithValue("@Ded_Amt", Trim(dataGridView1.Item(9, q).Value))
                    cmd.Parameters.AddWithValue("@Item_Amt", Trim(dataGridView1.Item(10, q).Value))
                    cmd.Parameters.AddWithValue("@Tax_Amt", Trim(dataGridView1.Item(11, q).Value))
                    cmd.Parameters.AddWithValue("@Total_Amt", Trim(dataGridView1.Item(12, q).Value))
                    ' S_Rate, company and group are taken from the item table at the time of
                    ' saving, not from the grid.
                    cmd.Parameters.AddWithValue("@S_Rate", srate)
                    ' The note-level totals are repeated on every line row; LoadDN shows them
                    ' through its GROUP BY DN_No.
                    cmd.Parameters.AddWithValue("@Total_Value", Trim(label22.Text))
                    cmd.Parameters.AddWithValue("@Total_Ded", Trim(label23.Text))
                    cmd.Parameters.AddWithValue("@Total_Tax", Trim(label25.Text))
                    cmd.Parameters.AddWithValue("@Total_Refund", Trim(TextBox23.Text))
                    cmd.Parameters.AddWithValue("@Ex_Ded_Per", Trim(TextBox22.Text))
                    cmd.Parameters.AddWithValue("@Ex_Ded_Amt", Trim(TextBox5.Text))
                    cmd.Parameters.AddWithValue("@Gross_Refund", Trim(textBox19.Text))
                    cmd.Parameters.AddWithValue("@Remark", Trim(textBox21.Text))
                    cmd.Parameters.AddWithValue("@Login_Name", Login.Username)
                    cmd.Parameters.AddWithValue("@Vendor_ID", Trim(TextBox30.Text))
                    cmd.Parameters.AddWithValue("@Company_Name", company)
                    cmd.Parameters.AddWithValue("@Group_Name", group)
                    cmd.Parameters.AddWithValue("@HSNCode", Trim(dataGridView1.Item(15, q).Value))
                    cmd.Parameters.AddWithValue("@CGST_Per", Trim(dataGridView1.Item(16, q).Value))
                    cmd.Parameters.AddWithValue("@CGST_Amt", Trim(dataGridView1.Item(17, q).Value))
                    cmd.Parameters.AddWithValue("@SGST_Per", Trim(dataGridView1.Item(18, q).Value))
                    cmd.Parameters.AddWithValue("@SGST_Amt", Trim(dataGridView1.Item(19, q).Value))
                    cmd.Parameters.AddWithValue("@IGST_Per", Trim(dataGridView1.Item(20, q).Value))
                    cmd.Parameters.AddWithValue("@IGST_Amt", Trim(dataGridView1.Item(21, q).Value))
                    cmd.ExecuteNonQuery()
                Next

                ' Voucher number PV + six digits from Max(ID)+1, as PurchaseInvoice numbers payments.
                cmd.Parameters.Clear()
                ' The voucher number comes from the highest ID plus one; an empty table gives
                ' PV000001.
                cmd.CommandText = "select Max(ID) from creditpayment"
                Dim pno As String = "PV" & (Val(Convert.ToString(cmd.ExecuteScalar)) + 1).ToString("000000")
                Dim refund As Double = Val(TextBox27.Text)
                cmd.CommandText = "insert into creditpayment(PVoucher, Pay_Date, Invoice_No, Vendor_ID, Vendor_Name, Gross_Amt, Pay_Amt, Bal_Amt, Mode, Mode_No, Mode_Date, Bank_Name, Remarks, Status, Login_Name) VALUES (@PVoucher, @Pay_Date, @Invoice_No, @Vendor_ID, @Vendor_Name, @Gross_Amt, @Pay_Amt, @Bal_Amt, @Mode, @Mode_No, @Mode_Date, @Bank_Name, @Remarks, 'Paid', @Login_Name)"
                cmd.Parameters.AddWithValue("@PVoucher", pno)
                cmd.Parameters.AddWithValue("@Pay_Date", rdate)
                cmd.Parameters.AddWithValue("@Invoice_No", Trim(TextBox2.Text))
                cmd.Parameters.AddWithValue("@Vendor_ID", Trim(TextBox30.Text))
                cmd.Parameters.AddWithValue("@Vendor_Name", Trim(TextBox3.Text))
                ' All three amounts are negative, so they offset the invoice's payments. A gross
                ' refund of 500 with 200 received stores -500, -200 and a balance of -300.
                cmd.Parameters.AddWithValue("@Gross_Amt", -Val(textBox19.Text))
                cmd.Parameters.AddWithValue("@Pay_Amt", -refund)
                cmd.Parameters.AddWithValue("@Bal_Amt", -(Val(textBox19.Text) - refund))
                cmd.Parameters.AddWithValue("@Mode", Trim(comboBox1.Text))
                cmd.Parameters.AddWithValue("@Mode_No", Trim(TextBox33.Text))
                cmd.Parameters.AddWithValue("@Mode_Date", rdate)
                cmd.Parameters.AddWithValue("@Bank_Name", Trim(ComboBox4.Text))
                cmd.Parameters.AddWithValue("@Remarks", Trim(textBox21.Text))
                cmd.Parameters.AddWithValue("@Login_Name", Login.Username)
                cmd.ExecuteNonQuery()

                cmd.Parameters.Clear()
                ' Stores the counter that produced the DN number in textBox1, so the next
                ' AutoGenID goes one past it.
                cmd.CommandText = "UPDATE generateid SET DebitNote=@DebitNote Where ID='1'"
                cmd.Parameters.AddWithValue("@DebitNote", nextCounter)
                cmd.ExecuteNonQuery()

                tr.Commit()
                ' Cleared so that later commands on the same command object don't carry a finished
                ' transaction.
                cmd.Transaction = Nothing
                con.Close()
                MsgBox("Debit Note Saved.. (" & textBox1.Text & ") Invoice No (" & TextBox2.Text & ")", vbOKOnly)
                ' Printing runs after the commit, so Run reads the saved rows, and before
                ' ClearAll, which would replace the number in textBox1.
                If CheckBox1.Checked = True Then
                    Run()
                End If
                ClearAll()
            Catch ex As Exception
                ' After a rollback the form keeps all its data, so the same note can be saved
                ' again once the cause is fixed.
                MsgBox("Commit Exception : " & ex.Message, vbOKOnly)
                Try
                    tr.Rollback()
                Catch ex2 As Exception
                    MsgBox("Rollback Exception : " & ex2.Message, vbOKOnly)
                End Try
                cmd.Transaction = Nothing
                con.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The returned quantity (boxes x pack + loose) may not exceed the bought quantity in Label34.
    ''' </summary>
    Private Sub CheckQty(ByVal box As TextBox)
        ' Label34 holds the bought quantity from the invoice line; the free quantity doesn't count
        ' toward the limit.
        Dim PQ As Double = Val(Label34.Text)
        Dim RQ As Double = Val(TextBox35.Text) * Val(TextBox34.Text) + Val(textBox8.Text)
        ' A negative value in the box skips both the check and the recalculation.
        If Val(box.Text) >= 0 Then
            If RQ <= PQ Then
                Calculate()
            Else
                MessageBox.Show("Returned Quantity Should Not Be Greater Than Purchased Quantity")
                ' Only the box just typed in is reset. With 20 bought, a pack of 10, 2 boxes and 1
                ' loose, 21 > 20, so the loose box goes back to "0".
                box.Text = "0"
            End If
        End If
    End Sub

    Private Sub TextBox35_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox35.KeyUp
        CheckQty(TextBox35)
    End Sub

    Private Sub textBox8_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox8.KeyUp
        CheckQty(textBox8)
    End Sub

    Private Sub textBox13_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox13.KeyUp
        ' A negative deduction % leaves the amounts as they were.
        If Val(textBox13.Text) >= 0 Then
            Calculate()
        End If
    End Sub

    ' Enter moves to the next control (the KeyPress of every entry box).
    Private Sub EnterNext(sender As Object, e As KeyPressEventArgs) Handles TextBox2.KeyPress, TextBox18.KeyPress, TextBox20.KeyPress, TextBox24.KeyPress, TextBox26.KeyPress, TextBox36.KeyPress, TextBox33.KeyPress, TextBox40.KeyPress, textBox21.KeyPress, textBox7.KeyPress, comboBox1.KeyPress, ComboBox4.KeyPress, dateTimePicker1.KeyPress
        If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
            ' The arguments are: move forward, tab-stop controls only, include nested controls,
            ' and wrap around at the end. Handled stops the Enter key's default processing.
            SelectNextControl(CType(sender, Control), True, True, True, True)
            e.Handled = True
        End If
    End Sub

    ' Enter moves on, and only digits, '.' and Backspace can be typed (as in PurchaseInvoice).
    Private Sub NumberOnly(sender As Object, e As KeyPressEventArgs) Handles TextBox35.KeyPress, textBox8.KeyPress, TextBox17.KeyPress, textBox13.KeyPress, textBox15.KeyPress, TextBox22.KeyPress, TextBox27.KeyPress
        If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
            SelectNextControl(CType(sender, Control), True, True, True, True)
            e.Handled = True
        End If
        ' Backspace is allowed so typed digits can be deleted. More than one '.' can be typed; Val
        ' stops reading at the second one, so "1.2.3" counts as 1.2.
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            ' Setting the character to ChrW(0) drops the keystroke.
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ' An empty number box is put back to "0".
    Private Sub ZeroIfEmpty(sender As Object, e As EventArgs) Handles TextBox35.TextChanged, textBox8.TextChanged, textBox13.TextChanged, textBox15.TextChanged, TextBox25.TextChanged, TextBox5.TextChanged
        Dim t As TextBox = CType(sender, TextBox)
        ' Writing "0" raises TextChanged once more, but the text is no longer empty, so the
        ' handler stops there.
        If t.Text = "" Then t.Text = "0"
    End Sub

    ' Insert adds the line, End goes to the remarks.
    Private Sub EntryKeyDown(sender As Object, e As KeyEventArgs) Handles TextBox35.KeyDown, textBox8.KeyDown, TextBox17.KeyDown, textBox13.KeyDown
        If e.KeyCode = Keys.End Then
            textBox21.Focus()
        End If
        If e.KeyCode = Keys.Insert Then
            ' Insert adds the line by running button1_Click, the same as clicking it.
            button1_Click(sender, e)
        End If
    End Sub

    ' End goes to the remarks.
    Private Sub HeaderKeyDown(sender As Object, e As KeyEventArgs) Handles TextBox33.KeyDown, dateTimePicker1.KeyDown, comboBox1.KeyDown
        If e.KeyCode = Keys.End Then
            textBox21.Focus()
        End If
    End Sub

    Private Sub TextBox18_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox18.KeyDown
        ' Pressing the Ctrl key by itself opens Panel2 with the invoice's lines.
        If e.KeyCode = Keys.ControlKey Then
            Button6_Click(sender, e)
        End If
        If e.KeyCode = Keys.End Then
            textBox21.Focus()
        End If
        If e.KeyCode = Keys.Insert Then
            button1_Click(sender, e)
        End If
    End Sub

    Private Sub TextBox18_TextChanged(sender As Object, e As EventArgs) Handles TextBox18.TextChanged
        ' Each change queries the database. Only an exact barcode matches, so partial text finds
        ' nothing and leaves the entry boxes as they were.
        If TextBox18.Text <> "" Then
            LoadLine()
        End If
    End Sub

    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.ControlKey Then
            Button10_Click(sender, e)
        End If
    End Sub

    Private Sub TextBox2_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyUp
        ' Reloads the header on every key release; only a complete, exact invoice number fills the
        ' fields.
        If TextBox2.Text <> "" Then
            LoadInvoice()
        End If
    End Sub

    Private Sub textBox7_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox7.KeyUp
        ' Typing an item name opens Panel2 and copies the text into its search box. Moving the
        ' caret to the end lets further typing there extend the search.
        If textBox7.Text <> "" Then
            Button6_Click(sender, e)
            TextBox24.Text = textBox7.Text
            TextBox24.SelectionStart = TextBox24.TextLength
            LoadItem()
        End If
    End Sub

    Private Sub TextBox40_TextChanged(sender As Object, e As EventArgs) Handles TextBox40.TextChanged
        If TextBox40.Text <> "" Then
            ' Gross refund is total refund minus the extra deduction plus the round-off: 1000 - 20
            ' + 0.4 = 980.4.
            textBox19.Text = Math.Round(Val(TextBox23.Text) - Val(TextBox5.Text) + Val(TextBox40.Text), 2)
        End If
        ' An empty value or one outside -1 to 1 is reset to "0". That raises TextChanged again,
        ' and the gross refund is worked out once more with 0.
        If TextBox40.Text = "" Or Val(TextBox40.Text) > 1 Or Val(TextBox40.Text) < -1 Then
            TextBox40.Text = "0"
        End If
    End Sub

    Private Sub comboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboBox1.SelectedIndexChanged
        ' Bank and mode number are asked only for payment modes other than CASH and CREDIT.
        Dim bank As Boolean = comboBox1.Text <> "CASH" And comboBox1.Text <> "CREDIT"
        ' ComboBox4 is also checked by Button8_Click only for these same modes.
        Label42.Visible = bank
        ComboBox4.Visible = bank
        Label52.Visible = bank
        TextBox33.Visible = bank
        ' Clears the red mark that Button8_Click sets when no mode is chosen.
        comboBox1.BackColor = SystemColors.Window
    End Sub

    Private Sub button2_Click(sender As Object, e As EventArgs) Handles button2.Click
        ClearItem()
        TextBox18.Focus()
    End Sub

    ' Clicking a line of the debit note offers to remove it.
    Private Sub dataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dataGridView1.CellClick
        ' Ignores the header row (-1), the last new-entry row, and the read-only view of a saved
        ' note.
        If e.RowIndex < 0 Or e.RowIndex >= dataGridView1.Rows.Count - 1 Or Not Button8.Enabled Then Exit Sub
        If MsgBox("Remove this item : " & dataGridView1.Item(3, e.RowIndex).Value & " ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            dataGridView1.Rows.RemoveAt(e.RowIndex)
            ' Renumbers column 0 from 1 so the serials stay in order after a removal.
            For k As Integer = 0 To dataGridView1.Rows.Count - 2
                dataGridView1.Item(0, k).Value = Convert.ToString(k + 1)
            Next
            ' The totals and account entries are worked out again from the remaining lines.
            TotalCal()
            AcntEntry()
        End If
    End Sub

#Region "Panels"
    ' Panel1: purchase invoices.
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' The other panels are hidden first, so only one list panel shows at a time.
        Panel2.Hide()
        Panel3.Hide()
        Panel1.Show()
        Panel1.BringToFront()
        LoadInvoiceList()
        TextBox20.Focus()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Panel1.Hide()
        TextBox2.Focus()
    End Sub

    Private Sub PickInvoice()
        ' CurrentRow is Nothing when the list is empty.
        If DataGridView2.CurrentRow Is Nothing Then Exit Sub
        ' Column 0 is Invoice_No from LoadInvoiceList's query.
        TextBox2.Text = DataGridView2.Item(0, DataGridView2.CurrentRow.Index).Value.ToString
        LoadInvoice()
        Panel1.Hide()
        TextBox18.Focus()
    End Sub

    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        PickInvoice()
    End Sub

    ' Panel2: lines of the invoice.
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Panel1.Hide()
        Panel3.Hide()
        Panel2.Show()
        Panel2.BringToFront()
        LoadItem()
        TextBox24.Focus()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Panel2.Hide()
        TextBox18.Focus()
    End Sub

    Private Sub PickItem()
        If DataGridView3.CurrentRow Is Nothing Then Exit Sub
        ' Setting the barcode raises TextChanged, which runs LoadLine, so the line is loaded
        ' before focus moves to the box quantity.
        TextBox18.Text = DataGridView3.Item(0, DataGridView3.CurrentRow.Index).Value.ToString
        Panel2.Hide()
        TextBox35.Focus()
    End Sub

    Private Sub DataGridView3_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        PickItem()
    End Sub

    ' Panel3: saved debit notes.
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Panel1.Hide()
        Panel2.Hide()
        Panel3.Show()
        Panel3.BringToFront()
        LoadDN()
        TextBox26.Focus()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Panel3.Hide()
    End Sub

    Private Sub PickDN()
        If DataGridView5.CurrentRow Is Nothing Then Exit Sub
        ' Column 0 is DN_No from LoadDN; LoadReturnData then fills the form and disables saving.
        textBox1.Text = DataGridView5.Item(0, DataGridView5.CurrentRow.Index).Value.ToString
        LoadReturnData()
        Panel3.Hide()
        textBox1.Focus()
    End Sub

    Private Sub DataGridView5_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView5.CellClick
        PickDN()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' Prints whatever debit note number is in textBox1 at the time.
        If textBox1.Text <> "" Then
            Run()
        End If
    End Sub

    ' Ctrl+S picks the current row and Ctrl+X closes the panel.
    Private Sub PanelKeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView2.KeyDown, DataGridView3.KeyDown, DataGridView5.KeyDown, Button9.KeyDown, Button11.KeyDown, TextBox20.KeyDown, TextBox24.KeyDown, TextBox26.KeyDown, TextBox36.KeyDown
        ' Assumes each handled control sits directly in its panel, so Parent is the panel that
        ' Ctrl+X should hide.
        Dim p As Control = CType(sender, Control).Parent
        If e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control Then
            p.Hide()
            ' Closing the invoice list puts focus back on the invoice number; closing the other
            ' two puts it on the barcode.
            If p Is Panel1 Then TextBox2.Focus() Else TextBox18.Focus()
        End If
        ' Ctrl+S picks only when the grid itself has focus; in a search box it does nothing.
        If e.KeyCode = Keys.S AndAlso e.Modifiers = Keys.Control Then
            If sender Is DataGridView2 Then PickInvoice()
            If sender Is DataGridView3 Then PickItem()
            If sender Is DataGridView5 Then PickDN()
        End If
    End Sub

    ' Typing in a panel's search box filters its list.
    Private Sub PanelKeyUp(sender As Object, e As KeyEventArgs) Handles TextBox20.KeyUp, TextBox24.KeyUp, TextBox26.KeyUp, TextBox36.KeyUp
        ' Each key release in a search box reruns its query, so the list follows the text as it is
        ' typed.
        If sender Is TextBox20 Then LoadInvoiceList()
        If sender Is TextBox24 Then LoadItem()
        If sender Is TextBox26 Or sender Is TextBox36 Then LoadDN()
    End Sub
#End Region

End Class
