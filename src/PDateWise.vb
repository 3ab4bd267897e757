' Builds a date-range report of purchase invoices and purchase returns from MySQL, with optional
' invoice-number and vendor filters typed into two autocompleting text boxes. Billdata fills the
' main grid with invoices followed by returns in one table. Total sums bill, refund and payment
' figures into four labels. Both rerun on the search button and on each key release in either
' filter box. Clicking a grid row opens a panel whose second grid shows that document's item
' lines, searchable by item name. The print button refreshes the totals, then hands three data
' tables and five parameters to a local RDLC report, while all queries outside LoadData share one
' connection field that each method configures, opens and closes in turn.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Configuration
Public Class PDateWise
    Dim m_currentPageIndex As Integer
    Dim m_streams As IList(Of Stream)
    ''' <summary>
    ''' Shared by every method except LoadData. Each method sets the connection string, opens the
    ''' connection, and closes it in both the success path and the catch path. ADO.NET refuses to
    ''' open an already open connection or change its string, so the next method depends on this one
    ''' having closed it.
    ''' </summary>
    Dim con As New MySqlConnection
    Dim con1 As New MySqlConnection
    ''' <summary>
    ''' Kept between calls and reused by Total for three queries in turn, which is why its
    ''' parameters are cleared and re-added there.
    ''' </summary>
    Dim cmd As New MySqlCommand
    Dim cmd1 As New MySqlCommand
    Dim dr As MySqlDataReader
    Dim dr1 As MySqlDataReader
    Dim ds As DataSet
    Dim ds1 As DataSet
    Dim Da As New MySqlDataAdapter
    Dim Da1 As New MySqlDataAdapter
    ''' <summary>
    ''' Backs the main grid. Billdata clears its rows and fills it twice, so purchases and returns
    ''' sit in one table.
    ''' </summary>
    Dim Dtab As New DataTable
    ''' <summary>
    ''' Item lines of a purchase invoice, shown in DataGridView2.
    ''' </summary>
    Dim Dtab1 As New DataTable
    ''' <summary>
    ''' Item lines of a purchase return, shown in DataGridView2.
    ''' </summary>
    Dim Dtab2 As New DataTable
    Dim Dtab3 As New DataTable
    Dim nextCounter As Integer
    ''' <summary>
    ''' Starts with the detail panel and the report viewer hidden. They appear only after a row
    ''' click or a print request, and the autocomplete lists are loaded once here.
    ''' </summary>
    Private Sub PurchaseInvoiceReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Panel1.Hide()
        ReportViewer1.Visible = False
        ReportViewer1.RefreshReport()
        LoadData()
    End Sub
    ''' <summary>
    ''' Fills the autocomplete lists of the invoice and vendor boxes. It uses its own local
    ''' connection; Fill opens and closes a closed connection by itself, so no Open call is needed.
    ''' The two blocks are independent, so a failure loading invoices is reported and the vendor
    ''' list is still tried.
    ''' </summary>
    Private Sub LoadData()
        Dim con As New MySqlConnection

        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            ' Cancelled invoices are left out so they are never suggested.
            Dim cmd As New MySqlCommand("SELECT Invoice_No FROM purchaseinvoice Where Status<>'Cancel'", con)
            Dim ds As New DataSet
            Dim da As New MySqlDataAdapter(cmd)
            da.Fill(ds, "purchaseinvoice")

            Dim i As Integer
            Dim collection_invno As New AutoCompleteStringCollection

            For i = 0 To ds.Tables(0).Rows.Count - 1
                collection_invno.Add(ds.Tables(0).Rows(i).Item("Invoice_No").ToString())
            Next

            With textBox3
                .AutoCompleteCustomSource = collection_invno
                ' SuggestAppend both drops down the matches and completes the typed text inline.
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.CustomSource
                .Visible = True
            End With
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            Dim cmd As New MySqlCommand("SELECT Vendor_Name FROM vendor", con)
            Dim ds As New DataSet
            Dim da As New MySqlDataAdapter(cmd)
            da.Fill(ds, "vendor")

            Dim i As Integer
            Dim collection_vdr As New AutoCompleteStringCollection

            For i = 0 To ds.Tables(0).Rows.Count - 1
                collection_vdr.Add(ds.Tables(0).Rows(i).Item("Vendor_Name").ToString())
            Next

            With TextBox1
                .AutoCompleteCustomSource = collection_vdr
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.CustomSource
                .Visible = True
            End With
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the main grid with every non-cancelled invoice and every return dated within the two
    ''' pickers. When the filter boxes are not empty, rows are narrowed by exact invoice number and
    ''' exact vendor name.
    ''' </summary>
    Sub Billdata()
        ' The picker text must have three slash-separated parts, day/month/year. Reversing them
        ' gives the year-month-day form that MySQL compares as a date, so dd/mm/yyyy becomes
        ' yyyy-mm-dd. A text without two slashes makes fromParts(2) throw before the Try below.
        Dim fromText As String = dateTimePicker1.Text
        Dim fromParts() As String = fromText.Split("/")
        Dim fromDate As String = fromParts(2) + "-" + fromParts(1) + "-" + fromParts(0)

        Dim toText As String = DateTimePicker2.Text
        Dim toParts() As String = toText.Split("/")
        Dim toDate As String = toParts(2) + "-" + toParts(1) + "-" + toParts(0)
        Dim WhereClause As String = ""
        Dim WhereClause1 As String = ""
        Dim invno As String = textBox3.Text
        Dim vendorName As String = TextBox1.Text

        ' Both tables get matching clauses under their p and r aliases, so one filter applies to
        ' invoices and returns alike. Both parameters are added below in every case; when a box is
        ' empty its clause is absent and the parameter simply goes unreferenced.
        If textBox3.Text <> "" Then
            WhereClause = "AND p.Invoice_No=@invno"
            WhereClause1 = "AND r.Invoice_No=@invno"
        End If
        If TextBox1.Text <> "" Then
            ' Appended rather than replacing, so with both boxes filled a row must match the
            ' number and the vendor.
            WhereClause = WhereClause + " AND p.Vendor_Name=@invname"
            WhereClause1 = WhereClause1 + " AND r.Vendor_Name=@invname"
        End If
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()

            DataGridView1.DataSource = Nothing ' Mono's grid keeps stale rows when its bound table is cleared and refilled
            ' Clearing rows keeps the columns created by the first fill, so later fills reuse the
            ' same schema.
            Dtab.Clear()
            ds = New DataSet
            ds1 = New DataSet

            ' Columns are aliased so the return query below lands in the same columns. Type is a
            ' constant 'Purchase' and sits in the thirteenth column, index 12, which LoadDetail
            ' reads to pick its detail query. Paid sums the positive credit payments for the
            ' invoice with no date limit. GROUP BY Invoice_No collapses an invoice's item rows
            ' into one grid row.
            Da = New MySqlDataAdapter("select p.Invoice_No InvoiceNo, p.Invoice_Date InvoiceDate, p.Vendor_Name VendorName, p.Purchase_Type PurchaseType, p.Tax_Type TaxType, p.Total_Value Total, p.Total_Dis Dis, p.Total_Tax Tax, p.Freight Freight, p.Other_Charges Charges, p.Gross_Bill Gross, (Select Sum(Pay_Amt) from creditpayment where Pay_Amt>0 AND Invoice_No=p.Invoice_No AND Status<>'Cancel') Paid, If((p.Invoice_No)<>'','Purchase','Purchase') Type from purchaseinvoice p Where p.Invoice_Date >= '" + fromDate + "' AND p.Invoice_Date <= '" + toDate + "' AND Status<>'Cancel'" + WhereClause + " GROUP BY p.Invoice_No Order By p.Invoice_Date", con)
            Da.SelectCommand.Parameters.AddWithValue("@invno", invno)
            Da.SelectCommand.Parameters.AddWithValue("@invname", vendorName)
            Da.Fill(ds, "purchaseinvoice")
            Da.Fill(Dtab)
            ' Uses the same column set for returns. Freight and Charges are constant '0', Paid
            ' sums only negative payments, and Type is 'Return'. Rows are grouped per DN_No, so a
            ' return stored as several item rows shows once.
            Da1 = New MySqlDataAdapter("select r.Invoice_No InvoiceNo, r.Return_Date InvoiceDate, r.Vendor_Name VendorName, r.Purchase_Type PurchaseType, r.Tax_Type TaxType, r.Total_Value Total, r.Total_Ded Dis, r.Total_Tax Tax, If((r.DN_No)<>'','0','0') Freight, If((r.DN_No)<>'','0','0') Charges, r.Gross_Refund Gross, (Select Sum(Pay_Amt) from creditpayment where Pay_Amt<0 AND Invoice_No=r.Invoice_No AND Status<>'Cancel') Paid, If((r.DN_No)<>'','Return','Return') Type from purchasereturn r Where r.Return_Date >= '" + fromDate + "' AND r.Return_Date <= '" + toDate + "'" + WhereClause1 + " GROUP BY r.DN_No Order By r.Return_Date", con)
            Da1.SelectCommand.Parameters.AddWithValue("@invno", invno)
            Da1.SelectCommand.Parameters.AddWithValue("@invname", vendorName)
            Da1.Fill(ds1, "purchasereturn")
            ' This second fill appends the return rows after the invoice rows in Dtab, matching by
            ' column name. The grid therefore lists purchases first, each part ordered by its own
            ' date.
            Da1.Fill(Dtab)
            DataGridView1.DataSource = Dtab

            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Computes the four summary labels for the same date range and filters as the grid: total
    ''' bills, total refunds, payments and the balance. Each of the three queries has its own Try,
    ''' so one that fails leaves its sum at 0 while the others still run.
    ''' </summary>
    Sub Total()
        Dim fromText As String = dateTimePicker1.Text
        Dim fromParts() As String = fromText.Split("/")
        Dim fromDate As String = fromParts(2) + "-" + fromParts(1) + "-" + fromParts(0)

        Dim toText As String = DateTimePicker2.Text
        Dim toParts() As String = toText.Split("/")
        Dim toDate As String = toParts(2) + "-" + toParts(1) + "-" + toParts(0)
        Dim Gross As Double = 0
        Dim Gross1 As Double = 0
        Dim paid As Double = 0
        Dim WhereClause1 As String = ""
        Dim invno As String = textBox3.Text
        Dim vendorName As String = TextBox1.Text

        If textBox3.Text <> "" Then
            ' The column names are unqualified so that one clause can be reused by all three
            ' queries below.
            WhereClause1 = "AND Invoice_No=@invno"
        End If
        If TextBox1.Text <> "" Then
            WhereClause1 = WhereClause1 + " AND Vendor_Name=@invname"
        End If

        ' cmd is a field kept between calls, so earlier parameters are removed before these are
        ' added. The three queries below then share them.
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@invno", invno)
        cmd.Parameters.AddWithValue("@invname", vendorName)

        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Grouping by Invoice_No yields one Gross_Bill per invoice, so an invoice stored as
            ' several item rows is counted once.
            cmd.CommandText = "select Gross_Bill from purchaseinvoice Where Invoice_Date >= '" + fromDate + "' AND Invoice_Date <= '" + toDate + "' AND Status<>'Cancel'" + WhereClause1 + " GROUP BY Invoice_No"
            cmd.Connection = con
            dr = cmd.ExecuteReader()

            While dr.Read
                Gross = Gross + Convert.ToDouble((dr(0)).ToString)
            End While
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Returns are grouped by DN_No, so two returns against one invoice each add their own
            ' Gross_Refund.
            cmd.CommandText = "select Gross_Refund from purchasereturn Where Return_Date >= '" + fromDate + "' AND Return_Date <= '" + toDate + "'" + WhereClause1 + " GROUP BY DN_No"
            cmd.Connection = con
            dr = cmd.ExecuteReader()
            While dr.Read
                Gross1 = Gross1 + Convert.ToDouble((dr(0)).ToString)
            End While
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Payments are selected by their own Pay_Date, not by the dates of their invoices.
            ' Negative amounts, which Billdata treats as return payments, are included, so they
            ' lower the paid figure.
            cmd.CommandText = "select Sum(Pay_Amt) from creditpayment Where Pay_Date >= '" + fromDate + "' AND Pay_Date <= '" + toDate + "' AND Status<>'Cancel'" + WhereClause1 + ""
            cmd.Connection = con
            dr = cmd.ExecuteReader()
            While dr.Read
                ' SUM gives NULL when no payment matches. Its empty string form is skipped, so
                ' paid stays 0.
                If (dr(0)).ToString <> "" Then
                    paid = paid + Convert.ToDouble(dr(0))
                End If
            End While
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        Label8.Text = Convert.ToString(Gross)
        Label5.Text = Convert.ToString(Gross1)
        Label11.Text = Convert.ToString(paid)
        ' The balance is bills minus net payments; the refunds in Label5 are not subtracted. For
        ' example, bills of 1000 with payments of 600 and -100 give a paid figure of 500 and a
        ' balance of 500.
        Label13.Text = Convert.ToString(Gross - paid)
    End Sub
    ''' <summary>
    ''' Search button: the grid and the totals are rebuilt from the current pickers and boxes.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Billdata()
        Total()
    End Sub
    ''' <summary>
    ''' Reruns both queries on every key release so the grid follows the box as it is typed.
    ''' Matching is exact, so rows appear only once the box holds a full invoice number, or is
    ''' empty.
    ''' </summary>
    Private Sub textBox3_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox3.KeyUp
        Billdata()
        Total()
    End Sub
    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyUp
        Billdata()
        Total()
    End Sub
    ''' <summary>
    ''' Reads the print settings row with ID 1, which the report receives as its Print data source.
    ''' On error an empty table is returned.
    ''' </summary>
    Private Function LoadPrintSetting() As DataTable
        Dim PrintTable As New DataTable

        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()

            Da = New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
            Da.Fill(PrintTable)

            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return PrintTable
    End Function
    ''' <summary>
    ''' Builds the invoice table for the report. Unlike Billdata, the filters here match substrings:
    ''' a box holding 12 becomes %12%, so any invoice number containing 12 passes. With RadioButton1
    ''' checked, rows are split by Group_Name (NOBILL when ComboBox1 says so, every other group
    ''' otherwise) and all columns are returned. Unchecked, all groups come back with a chosen
    ''' column list.
    ''' </summary>
    Private Function LoadPurchaseData() As DataTable

        Dim fromText As String = dateTimePicker1.Text
        Dim fromParts() As String = fromText.Split("/")
        Dim fromDate As String = fromParts(2) + "-" + fromParts(1) + "-" + fromParts(0)

        Dim toText As String = DateTimePicker2.Text
        Dim toParts() As String = toText.Split("/")
        Dim toDate As String = toParts(2) + "-" + toParts(1) + "-" + toParts(0)
        Dim ResultTable As New DataTable
        Dim WhereClause As String = ""
        Dim invno As String = ""
        ' Wrapped in % even when the box is empty. That value is not used then, because the LIKE
        ' clause is only added for a non-empty box.
        invno = invno + "%" + textBox3.Text + "%"
        Dim vendorName As String = ""
        vendorName = vendorName + "%" + TextBox1.Text + "%"

        If textBox3.Text <> "" Then
            WhereClause = "AND p.Invoice_No LIKE @invno"
        End If
        If TextBox1.Text <> "" Then
            WhereClause = WhereClause + " AND p.Vendor_Name LIKE @invname"
        End If

        ' Exactly one of the blocks below runs, because the later one tests the opposite of this
        ' condition.
        If RadioButton1.Checked = True Then
            If ComboBox1.Text = "NOBILL" Then
                Try
                    con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                    con.Open()

                    Da = New MySqlDataAdapter("select * from purchaseinvoice Where Invoice_Date >= '" + fromDate + "' AND Invoice_Date <= '" + toDate + "' AND Status<>'Cancel' AND Group_Name='NOBILL'" + WhereClause + " GROUP BY Invoice_No Order By Invoice_Date", con)
                    Da.SelectCommand.Parameters.AddWithValue("@invno", invno)
                    Da.SelectCommand.Parameters.AddWithValue("@invname", vendorName)
                    Da.Fill(ResultTable)

                    con.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    con.Close()
                End Try
            Else
                Try
                    con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                    con.Open()

                    Da = New MySqlDataAdapter("select * from purchaseinvoice Where Invoice_Date >= '" + fromDate + "' AND Invoice_Date <= '" + toDate + "' AND Status<>'Cancel' AND Group_Name<>'NOBILL'" + WhereClause + " GROUP BY Invoice_No Order By Invoice_Date", con)
                    Da.SelectCommand.Parameters.AddWithValue("@invno", invno)
                    Da.SelectCommand.Parameters.AddWithValue("@invname", vendorName)
                    Da.Fill(ResultTable)

                    con.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    con.Close()
                End Try
            End If
        End If

        If RadioButton1.Checked <> True Then
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()

                ' Total_Amt here sums every non-cancelled payment for the invoice, positive and
                ' negative alike, unlike Billdata's Paid column, which keeps only positive ones.
                Da = New MySqlDataAdapter("select p.Invoice_No, p.Invoice_Date, p.Vendor_Name, p.Purchase_Type, p.Tax_Type, p.Total_Value, p.Total_Dis, p.Total_Tax, p.Freight, p.Other_Charges, p.Gross_Bill, (Select Sum(Pay_Amt) from creditpayment where Invoice_No=p.Invoice_No AND Status<>'Cancel') Total_Amt from purchaseinvoice p Where p.Invoice_Date >= '" + fromDate + "' AND p.Invoice_Date <= '" + toDate + "' AND Status<>'Cancel'" + WhereClause + " GROUP BY p.Invoice_No Order By p.Invoice_Date", con)
                Da.SelectCommand.Parameters.AddWithValue("@invno", invno)
                Da.SelectCommand.Parameters.AddWithValue("@invname", vendorName)
                Da.Fill(ResultTable)

                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
        Return ResultTable
    End Function
    ''' <summary>
    ''' Mirrors LoadPurchaseData for purchasereturn, with the same substring filters and the same
    ''' NOBILL split when RadioButton1 is checked. Here there is no Status filter, and rows are
    ''' grouped by DN_No and ordered by Return_Date.
    ''' </summary>
    Private Function LoadReturnData() As DataTable

        Dim fromText As String = dateTimePicker1.Text
        Dim fromParts() As String = fromText.Split("/")
        Dim fromDate As String = fromParts(2) + "-" + fromParts(1) + "-" + fromParts(0)

        Dim toText As String = DateTimePicker2.Text
        Dim toParts() As String = toText.Split("/")
        Dim toDate As String = toParts(2) + "-" + toParts(1) + "-" + toParts(0)
        Dim ResultTable As New DataTable
        Dim WhereClause As String = ""
        Dim invno As String = ""
        invno = invno + "%" + textBox3.Text + "%"
        Dim vendorName As String = ""
        vendorName = vendorName + "%" + TextBox1.Text + "%"

        If textBox3.Text <> "" Then
            WhereClause = "AND r.Invoice_No LIKE @invno"
        End If

        If TextBox1.Text <> "" Then
            WhereClause = WhereClause + " AND r.Vendor_Name LIKE @invname"
        End If

        If RadioButton1.Checked = True Then
            If ComboBox1.Text = "NOBILL" Then
                Try
                    con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                    con.Open()

                    Da = New MySqlDataAdapter("select * from purchasereturn Where Return_Date >= '" + fromDate + "' AND Return_Date <= '" + toDate + "' AND Group_Name='NOBILL'" + WhereClause + " GROUP BY DN_No Order By Return_Date", con)
                    Da.SelectCommand.Parameters.AddWithValue("@invno", invno)
                    Da.SelectCommand.Parameters.AddWithValue("@invname", vendorName)
                    Da.Fill(ResultTable)

                    con.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    con.Close()
                End Try
            Else
                Try
                    con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                    con.Open()

                    Da = New MySqlDataAdapter("select * from purchasereturn Where Return_Date >= '" + fromDate + "' AND Return_Date <= '" + toDate + "' AND Group_Name<>'NOBILL'" + WhereClause + " GROUP BY DN_No Order By Return_Date", con)
                    Da.SelectCommand.Parameters.AddWithValue("@invno", invno)
                    Da.SelectCommand.Parameters.AddWithValue("@invname", vendorName)
                    Da.Fill(ResultTable)

                    con.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    con.Close()
                End Try
            End If
        End If

        If RadioButton1.Checked <> True Then
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()

                ' Total_Amt keeps only negative payments, the same rule Billdata uses for return
                ' rows.
                Da = New MySqlDataAdapter("select r.Invoice_No, r.Return_Date, r.Vendor_Name, r.Purchase_Type, r.Tax_Type, r.Total_Value, r.Total_Ded, r.Total_Tax, r.Gross_Refund, (Select Sum(Pay_Amt) from creditpayment where Pay_Amt<0 AND Invoice_No=r.Invoice_No AND Status<>'Cancel') Total_Amt from purchasereturn r Where r.Return_Date >= '" + fromDate + "' AND r.Return_Date <= '" + toDate + "'" + WhereClause + " GROUP BY r.DN_No Order By r.Return_Date", con)
                Da.SelectCommand.Parameters.AddWithValue("@invno", invno)
                Da.SelectCommand.Parameters.AddWithValue("@invname", vendorName)
                Da.Fill(ResultTable)

                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
        Return ResultTable
    End Function
    ''' <summary>
    ''' Print button. Total runs first so that the labels passed as report parameters hold current
    ''' sums. The filter text is appended to the DateTo parameter so it prints beside the end date;
    ''' invoice A1 with no vendor gives " ( INVOICE : A1 )".
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Total()
        Dim AdvFilter As String = ""
        If textBox3.Text <> "" Or TextBox1.Text <> "" Then
            AdvFilter = " ("
            If textBox3.Text <> "" Then
                AdvFilter = AdvFilter + " INVOICE : " + textBox3.Text + ""
            End If
            If TextBox1.Text <> "" Then
                AdvFilter = AdvFilter + " VENDOR : " + TextBox1.Text + ""
            End If
            AdvFilter = AdvFilter + " )"
        End If
        ReportViewer1.Visible = True
        ' Reset drops the previous report and its data sources, so the Add calls below do not pile
        ' up on a second print.
        ReportViewer1.Reset()

        ' These names must match the datasets declared in the RDLC file. LoadPurchaseData and
        ' LoadReturnData each open and close the shared connection in turn.
        Dim rd1 As New ReportDataSource("PurchaseInvoice", LoadPurchaseData)
        Dim rd3 As New ReportDataSource("PurchaseReturn", LoadReturnData)
        Dim rd2 As New ReportDataSource("Print", LoadPrintSetting)
        ' Values are passed as the picker and label texts, so the report shows them exactly as
        ' displayed on the form.
        Dim p1 As New ReportParameter("DateFrom", dateTimePicker1.Text, False)
        Dim p2 As New ReportParameter("DateTo", DateTimePicker2.Text + AdvFilter, False)
        Dim p3 As New ReportParameter("TotalPurchase", Label8.Text, False)
        Dim p5 As New ReportParameter("TotalRefund", Label5.Text, False)
        Dim p4 As New ReportParameter("TotalPaid", Label11.Text, False)

        ' RadioButton1 chooses the NOBILL layout, matching the Group_Name split in the two
        ' loaders. The folder depends on whether the OS is 64-bit, which uses the x86 program
        ' folder.
        If RadioButton1.Checked = True Then
            If Environment.Is64BitOperatingSystem = True Then
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\NOPDateWise.rdlc"
            Else
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\NOPDateWise.rdlc"
            End If
        Else
            If Environment.Is64BitOperatingSystem = True Then
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\PDateWise.rdlc"
            Else
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\PDateWise.rdlc"
            End If
        End If

        ReportViewer1.LocalReport.DataSources.Add(rd1)
        ReportViewer1.LocalReport.DataSources.Add(rd3)
        ReportViewer1.LocalReport.DataSources.Add(rd2)
        ' All five parameters are set together, after the data sources are added and before the
        ' refresh renders the report.
        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p1, p2, p3, p5, p4})
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Resets both pickers to today, empties the filters and labels, unbinds the grid and hides the
    ''' report. It also reloads the autocomplete lists, so invoices or vendors added since the form
    ''' opened are offered.
    ''' </summary>
    Sub Clear()
        dateTimePicker1.Value = Date.Now
        DateTimePicker2.Value = Date.Now
        textBox3.Text = ""
        TextBox1.Text = ""
        Label5.Text = "0"
        Label11.Text = "0"
        Label8.Text = "0"
        Label13.Text = "0"
        DataGridView1.DataSource = Nothing
        ReportViewer1.Visible = False
        LoadData()
        dateTimePicker1.Focus()
        ' Unchecking RadioButton1 and blanking ComboBox1 returns the print to the all-groups
        ' layout.
        RadioButton1.Checked = False
        ComboBox1.Text = ""
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Clear()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
    End Sub
    ''' <summary>
    ''' Pressing Ctrl alone on the grid opens the detail panel for the current row, a keyboard route
    ''' to the same result as a click.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.ControlKey Then
            LoadDetail()
        End If
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        LoadDetail()
    End Sub
    ''' <summary>
    ''' Shows the item lines of the grid's current row in the panel. Column 12 is Billdata's Type
    ''' column and column 0 its invoice number. The Type value picks the purchaseinvoice or
    ''' purchasereturn query, and any other value leaves the second grid unbound.
    ''' </summary>
    Sub LoadDetail()
        If DataGridView1.CurrentRow Is Nothing Then Return
        Panel1.Show()
        Dim i As Integer
        i = DataGridView1.CurrentRow.Index
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            DataGridView2.DataSource = Nothing ' Mono's grid keeps stale rows when its bound table is cleared and refilled
            If DataGridView1.Item(12, i).Value = "Purchase" Then
                Dtab1.Clear()
                ds = New DataSet
                ' Cancelled invoice lines are left out, as in the main grid.
                Da = New MySqlDataAdapter("select Item_Code, Item_Name, Unit, Qty, Free_Qty, P_Rate, Item_Amt, Dis_Amt, Tax_Amt, Total_Amt from purchaseinvoice where Invoice_No=@invno AND Status<>'Cancel'", con)
                Da.SelectCommand.Parameters.AddWithValue("@invno", DataGridView1.Item(0, i).Value)
                Da.Fill(ds, "purchaseinvoice")
                Da.Fill(Dtab1)
                DataGridView2.DataSource = Dtab1
            ElseIf DataGridView1.Item(12, i).Value = "Return" Then
                Dtab2.Clear()
                ds1 = New DataSet
                ' Return lines are found by Invoice_No, so all returns against that invoice appear
                ' together even though the main grid listed them per DN_No.
                Da1 = New MySqlDataAdapter("select Item_Code, Item_Name, Unit, Qty_Ret, Free_Qty, P_Rate, Item_Amt, Ded_Amt, Tax_Amt, Total_Amt from purchasereturn where Invoice_No=@invno", con)
                Da1.SelectCommand.Parameters.AddWithValue("@invno", DataGridView1.Item(0, i).Value)
                Da1.Fill(ds1, "purchasereturn")
                Da1.Fill(Dtab2)
                DataGridView2.DataSource = Dtab2
            End If
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        ' Focus moves to the item search box so typing filters these lines at once.
        TextBox2.Focus()
    End Sub
    ''' <summary>
    ''' Closes the detail panel and returns focus to the main grid; the Ctrl+X handlers below call
    ''' this too.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Panel1.Hide()
        DataGridView1.Focus()
    End Sub
    ''' <summary>
    ''' Reruns the current row's detail query with an Item_Name substring filter on each key
    ''' release. An empty box gives %%, which matches every line.
    ''' </summary>
    Private Sub TextBox2_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyUp
        Dim i As Integer
        Dim searchText As String = ""
        If DataGridView1.CurrentRow Is Nothing Then Return
        i = DataGridView1.CurrentRow.Index
        searchText = searchText + "%" + TextBox2.Text + "%"
        DataGridView2.DataSource = Nothing ' Mono's grid keeps stale rows when its bound table is cleared and refilled
        ' Dtab1 is cleared before the branch as well, so a search on a return row also empties the
        ' purchase lines table.
        Dtab1.Clear()
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()

            If DataGridView1.Item(12, i).Value = "Purchase" Then
                Dtab1.Clear()
                ds = New DataSet
                Da = New MySqlDataAdapter("select Item_Code, Item_Name, Unit, Qty, Free_Qty, P_Rate, Item_Amt, Dis_Amt, Tax_Amt, Total_Amt from purchaseinvoice where Invoice_No=@invno AND Status<>'Cancel' AND Item_Name like @item", con)
                Da.SelectCommand.Parameters.AddWithValue("@invno", DataGridView1.Item(0, i).Value)
                Da.SelectCommand.Parameters.AddWithValue("@item", searchText)
                Da.Fill(ds, "purchaseinvoice")
                Da.Fill(Dtab1)
                DataGridView2.DataSource = Dtab1
            ElseIf DataGridView1.Item(12, i).Value = "Return" Then
                Dtab2.Clear()
                ds1 = New DataSet
                Da1 = New MySqlDataAdapter("select Item_Code, Item_Name, Unit, Qty_Ret, Free_Qty, P_Rate, Item_Amt, Ded_Amt, Tax_Amt, Total_Amt from purchasereturn where Invoice_No=@invno AND Item_Name like @item", con)
                Da1.SelectCommand.Parameters.AddWithValue("@invno", DataGridView1.Item(0, i).Value)
                Da1.SelectCommand.Parameters.AddWithValue("@item", searchText)
                Da1.Fill(ds1, "purchasereturn")
                Da1.Fill(Dtab2)
                DataGridView2.DataSource = Dtab2
            End If
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
    Private Sub dateTimePicker1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dateTimePicker1.KeyPress
        Dim c As DateTimePicker

        c = DirectCast(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            ' Enter moves focus to the next tab stop, wrapping at the end. Handled suppresses
            ' the control's own Enter handling.
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(c, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same Enter-to-next-control handling as the first picker, so the keyboard flow runs from date
    ''' to date to the filter boxes.
    ''' </summary>
    Private Sub DateTimePicker2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DateTimePicker2.KeyPress
        Dim c As DateTimePicker

        c = DirectCast(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(c, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub textBox3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles textBox3.KeyPress
        Dim c As TextBox

        c = DirectCast(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(c, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim c As TextBox

        c = DirectCast(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(c, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox2.KeyPress
        Dim c As TextBox

        c = DirectCast(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(c, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ctrl+X closes the panel from the button, the search box or the item grid. Modifiers must
    ''' equal Control exactly, so Ctrl+Shift+X does nothing.
    ''' </summary>
    Private Sub Button5_KeyDown(sender As Object, e As KeyEventArgs) Handles Button5.KeyDown
        If e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control Then
            Button5_Click(sender, e)
        End If
    End Sub
    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control Then
            Button5_Click(sender, e)
        End If
    End Sub
    Private Sub DataGridView2_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView2.KeyDown
        If e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control Then
            Button5_Click(sender, e)
        End If
    End Sub
End Class
