' Builds a per-company summary report over a date range chosen with two date pickers and shows it
' in a ReportViewer. The Button1 handler turns the picker text into yyyy-MM-dd strings through
' LoadCW, which runs one grouped query, and it loads the print-settings row through
' LoadPrintSetting. Both tables are bound as report data sources, and the two dates are passed as
' report parameters. The load handler and Button3 both hide the viewer and reset both pickers to
' today. Pressing Enter in either picker moves focus to the next control.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Public Class CombinedCompanyWise
    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)
    ''' <summary>
    ''' Hides the viewer until a report is requested and starts both ends of the range at the
    ''' current date.
    ''' </summary>
    Private Sub CombinedCompanyWise_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
        Me.dateTimePicker1.Value = Date.Now
        Me.DateTimePicker2.Value = Date.Now
        Me.dateTimePicker1.Focus()
    End Sub
    ''' <summary>
    ''' Returns the printsetting row whose ID is '1'. If the connection or query fails, it shows the
    ''' message and returns the empty table, so the report gets a data source with no rows.
    ''' </summary>
    Private Function LoadPrintSetting() As DataTable
        Dim Conn As New MySql.Data.MySqlClient.MySqlConnection
        Dim DT As New DataTable
        Try
            Conn.ConnectionString = _
            System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            Conn.Open()
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
            da = New MySql.Data.MySqlClient.MySqlDataAdapter("select * from printsetting Where ID='1'", Conn)
            da.Fill(DT)
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Conn.Close()
        End Try
        Return DT
    End Function
    ''' <summary>
    ''' Returns one row per distinct Company_Name in item. Each row holds purchase, purchase-return,
    ''' sales and sales-return figures for the range, plus stock totals from item.
    ''' </summary>
    Private Function LoadCW() As DataTable
        Dim st As String = Me.dateTimePicker1.Text
        ' The picker text is split on "/" and reordered, so dd/MM/yyyy text becomes yyyy-MM-dd.
        ' Any display format with fewer than three slash-separated parts throws here, outside the
        ' Try.
        Dim st1() As String = st.Split("/")
        Dim FDate = st1(2) + "-" + st1(1) + "-" + st1(0)

        Dim s As String = Me.DateTimePicker2.Text
        Dim s1() As String = s.Split("/")
        Dim TDate = s1(2) + "-" + s1(1) + "-" + s1(0)

        Dim Conn As New MySql.Data.MySqlClient.MySqlConnection
        Dim dt As New DataTable
        Try
            Conn.ConnectionString = _
            System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            Conn.Open()
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
            ' Each column is a correlated subquery keyed on the outer company. Both range ends are
            ' inclusive. Invoices with Status 'Cancel' are excluded, but return rows are not
            ' filtered on status. Sum yields NULL when a company has no matching rows, while Count
            ' yields 0. AStock, PV and SV add up over item rows. For example, an item with Stock
            ' 10 and P_Rate 5 adds 50 to PV.
            da = New MySql.Data.MySqlClient.MySqlDataAdapter("select Company_Name,(Select Count(DISTINCT(Barcode)) from purchaseinvoice Where Company_Name=i.Company_Name AND Invoice_Date >= @FDate" _
            + " AND Invoice_Date <= @TDate AND Status<>'Cancel') P_Items,(Select Sum(Qty) from purchaseinvoice Where Company_Name=i.Company_Name AND Invoice_Date >= @FDate" _
            + " AND Invoice_Date <= @TDate AND Status<>'Cancel') P_Qty,(Select Sum(Item_Amt) from purchaseinvoice Where Company_Name=i.Company_Name AND Invoice_Date >= @FDate AND Invoice_Date <= @TDate AND Status<>'Cancel') P_Amt,(Select Count(DISTINCT(Barcode)) from purchasereturn Where Company_Name=i.Company_Name AND Return_Date >= @FDate AND Return_Date <= @TDate) PR_Items,(Select Sum(Qty_Ret) from purchasereturn Where Company_Name=i.Company_Name AND Return_Date >= @FDate AND Return_Date <= @TDate) PR_Qty,(Select Sum(Item_Amt) from purchasereturn Where Company_Name=i.Company_Name AND Return_Date >= @FDate AND Return_Date <= @TDate) PR_Amt,(Select Count(DISTINCT(Barcode)) from salesinvoice Where Company_Name=i.Company_Name AND Bill_Date >= @FDate AND Bill_Date <= @TDate AND Status<>'Cancel') S_Items,(Select Sum(Qty) from salesinvoice Where Company_Name=i.Company_Name AND Bill_Date >= @FDate AND Bill_Date <= @TDate AND Status<>'Cancel') S_Qty,(Select Sum(Item_Amt) from salesinvoice Where Company_Name=i.Company_Name AND Bill_Date >= @FDate AND Bill_Date <= @TDate AND Status<>'Cancel') S_Amt,(Select Count(DISTINCT(Barcode)) from salesreturn Where Company_Name=i.Company_Name AND Return_Date >= @FDate AND Return_Date <= @TDate) SR_Items,(Select Sum(Qty_Ret) from salesreturn Where Company_Name=i.Company_Name AND Return_Date >= @FDate AND Return_Date <= @TDate) SR_Qty,(Select Sum(Item_Amt) from salesreturn Where Company_Name=i.Company_Name AND Return_Date >= @FDate AND Return_Date <= @TDate) SR_Amt,Sum(i.Stock) AStock, Sum(i.Stock * i.P_Rate) PV, Sum(i.Stock * i.S_Rate) SV " _
            + " from item i GROUP BY i.Company_Name", Conn)
            ' Both parameters bind as the reordered date strings, not as Date values.
            da.SelectCommand.Parameters.AddWithValue("@FDate", FDate)
            da.SelectCommand.Parameters.AddWithValue("@TDate", TDate)
            da.Fill(dt)
            Conn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Conn.Close()
        End Try

        Return dt

    End Function

    ''' <summary>
    ''' Gathers distinct company names and then queries each one separately, filling one new row per
    ''' company.
    ''' </summary>
    Private Function LoadCW1() As DataTable
        Dim st As String = Me.dateTimePicker1.Text

        Dim st1() As String = st.Split("/")
        Dim FDate = st1(2) + "-" + st1(1) + "-" + st1(0)

        Dim s As String = Me.DateTimePicker2.Text
        Dim s1() As String = s.Split("/")
        Dim TDate = s1(2) + "-" + s1(1) + "-" + s1(0)

        Dim Conn As New MySql.Data.MySqlClient.MySqlConnection
        Dim com As New MySql.Data.MySqlClient.MySqlCommand
        Dim dt As New DataTable
        Dim com1 As String = ""
        Dim myReader As MySql.Data.MySqlClient.MySqlDataReader
        Dim Fst As Boolean = True
        Try
            Conn.ConnectionString = _
            System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            Conn.Open()
            com.CommandText = "select DISTINCT(Company_Name) FROM item"
            com.Connection = Conn
            myReader = com.ExecuteReader()
            ' Joins the names into a single comma-separated string that is split again below. A
            ' name that itself contains a comma becomes two entries.
            While myReader.Read()
                If Fst Then
                    com1 = myReader(0).ToString()
                    Fst = False
                Else
                    com1 = com1 + "," + myReader(0).ToString()
                End If
            End While
            myReader.Dispose()
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Conn.Close()
        End Try

        Dim Comp1() As String = com1.Split(",")
        Dim n As String = ""

        ' Empty entries are skipped, which covers the case where no companies were read and the
        ' split gives one empty string.
        For Each n In Comp1
            If n <> "" Then
                Dim r As DataRow = dt.NewRow()
                Try
                    ' The same connection and command objects are reopened for each company. The
                    ' parameters are cleared first so the previous company's values do not carry
                    ' over.
                    Conn.ConnectionString = _
                    System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                    Conn.Open()
                    com.CommandText = "select Count(DISTINCT(Barcode)) FROM item Where Company_Name=@Company AND AND Invoice_Date >= @FDate AND Invoice_Date <= @TDate AND Status<>'Cancel'"
                    com.Parameters.Clear()
                    com.Parameters.AddWithValue("@Company", n)
                    com.Parameters.AddWithValue("@FDate", FDate)
                    com.Parameters.AddWithValue("@TDate", TDate)
                    com.Connection = Conn
                    myReader = com.ExecuteReader()
                    While myReader.Read()
                        ' A NULL result reads as an empty string, so the column is left unset
                        ' rather than passed to CInt.
                        If myReader(0).ToString() <> "" Then
                            r("P_Items") = CInt(myReader(0).ToString())
                        End If
                    End While

                    myReader.Dispose()
                    Conn.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Conn.Close()
                End Try
                ' The row is added after the Try block, so it is appended even when that company's
                ' query failed.
                dt.Rows.Add(r)
            End If
        Next
        Return dt
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty picker is marked red and focused, and the report is not built.
        If Me.dateTimePicker1.Text = "" Then
            Me.dateTimePicker1.BackColor = Color.Red
            Me.dateTimePicker1.Focus()
            Exit Sub
        ElseIf Me.DateTimePicker2.Text = "" Then
            Me.DateTimePicker2.BackColor = Color.Red
            Me.DateTimePicker2.Focus()
            Exit Sub
        Else
            Me.ReportViewer1.Visible = True
            ' Reset clears the previous run's data sources and parameters. Without it, the Add
            ' calls below would stack duplicate sources on every click.
            Me.ReportViewer1.Reset()

            ' The names "Print" and "CCompanyWise" must match the dataset names defined in the
            ' .rdlc file.
            Dim rds As New ReportDataSource("Print", LoadPrintSetting())
            Dim rds1 As New ReportDataSource("CCompanyWise", LoadCW())

            ' The parameters carry the picker text as displayed, not the reordered query format.
            ' The False argument keeps them hidden in the viewer's prompt area.
            Dim p1 As New ReportParameter("FromDate", Me.dateTimePicker1.Text, False)
            Dim p2 As New ReportParameter("ToDate", Me.DateTimePicker2.Text, False)

            ' The report file is read from a fixed install folder. On a 64-bit OS that folder is
            ' under Program Files (x86), otherwise under Program Files.
            If System.Environment.Is64BitOperatingSystem Then
                Me.ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\CCompanyWise.rdlc"
            Else
                Me.ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\CCompanyWise.rdlc"
            End If

            Me.ReportViewer1.LocalReport.DataSources.Add(rds)
            Me.ReportViewer1.LocalReport.DataSources.Add(rds1)
            ' Parameters are set after the path and data sources, because SetParameters validates
            ' them against the loaded report definition.
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p1, p2})
            Me.ReportViewer1.RefreshReport()
        End If

    End Sub

    ''' <summary>
    ''' Restores the same initial state as the load handler, so a new range can be entered.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
        Me.dateTimePicker1.Value = Date.Now
        Me.DateTimePicker2.Value = Date.Now
        Me.dateTimePicker1.Focus()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub dateTimePicker1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles dateTimePicker1.KeyPress
        Dim c As DateTimePicker = CType(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            ' Enter moves focus forward in tab order, wrapping from the last control to the first.
            ' Marking the key handled stops any further processing of it.
            If e.KeyChar.Equals(Chr(Keys.Enter)) Then
                Me.SelectNextControl(c, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub dateTimePicker2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles DateTimePicker2.KeyPress
        Dim c As DateTimePicker = CType(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(Chr(Keys.Enter)) Then
                Me.SelectNextControl(c, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

End Class
