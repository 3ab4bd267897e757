' Windows form that shows a bill-wise sales report for a chosen date range in a ReportViewer. Load
' and the reset button hide the viewer and set both date pickers to today. The show button checks
' the pickers, then binds two data sources and two date parameters to an RDLC file. One source is
' a print-settings row; the other is per-bill sales with return totals. Each query opens its own
' connection from the "MySQLConn" connection string and closes it after filling. On error it shows
' the message and returns whatever the table holds, possibly nothing.
Imports System.IO
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Public Class PBillWise
    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)

    Private Sub PBillWise_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
        dateTimePicker1.Value = Date.Now
        DateTimePicker2.Value = Date.Now
        dateTimePicker1.Focus()
    End Sub
    ''' <summary>
    ''' Fetches only the printsetting row whose ID is '1'; the report reads it through the data
    ''' source named "Print".
    ''' </summary>
    Private Function LoadPrintSetting() As DataTable
        Dim Conn As New MySqlConnection
        Dim dbDataSet As New DataTable
        Try
            Dim constr As String = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString
            Conn.ConnectionString = constr.Trim
            Conn.Open()
            Dim sda As MySqlDataAdapter
            sda = New MySqlDataAdapter("select * from printsetting Where ID='1'", Conn)
            sda.Fill(dbDataSet)
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Conn.Close()
        End Try
        Return dbDataSet
    End Function
    ''' <summary>
    ''' Builds yyyy-MM-dd strings by splitting the picker text on "/" and reversing the parts, so
    ''' text "a/b/c" becomes "c-b-a". This assumes day/month/year text; the split runs before the
    ''' Try, so its errors are not caught here.
    ''' </summary>
    Private Function LoadPBW() As DataTable
        Dim sdate As String = dateTimePicker1.Text
        Dim p() As String = sdate.Split("/")
        Dim FromDate As String = p(2) + "-" + p(1) + "-" + p(0)
        Dim tdate As String = DateTimePicker2.Text
        Dim q() As String = tdate.Split("/")
        Dim ToDate As String = q(2) + "-" + q(1) + "-" + q(0)
        Dim Conn As New MySqlConnection
        Dim dbDataSet As New DataTable
        Try
            Dim constr As String = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString
            Conn.ConnectionString = constr.Trim
            Conn.Open()
            Dim sda As MySqlDataAdapter
            ' Groups invoice lines by Bill_No, summing P_Rate and Qty. Correlated subqueries bring
            ' salesreturn figures into columns named Dis_Amt, Tax_Amt, Total_Amt and MRP, so those
            ' names do not describe their contents. Total_Value sums Total_Amt over the bill's
            ' lines with Barcode '000000', giving 0 when none exist. Both date bounds are
            ' inclusive, and cancelled bills are left out.
            sda = New MySqlDataAdapter("select si.Bill_Date Bill_Date, si.Bill_No Bill_No, si.Party_Name Party_Name, si.Mobile Mobile, Sum(si.P_Rate) P_Rate, si.Gross_Bill Gross_Bill, si.Cash_Received Cash_Received, Sum(si.Qty) Qty, (Select Sum(P_Rate) from salesreturn Where Bill_No=si.Bill_No GROUP BY Bill_No) Dis_Amt, (Select Gross_Refund from salesreturn Where Bill_No=si.Bill_No GROUP BY Bill_No) Tax_Amt, (Select Refund_Amt from salesreturn Where Bill_No=si.Bill_No GROUP BY Bill_No) Total_Amt, (Select Sum(Qty_Ret) from salesreturn Where Bill_No=si.Bill_No GROUP BY Bill_No) MRP, (Select if(Count(Total_Amt)>0, Sum(Total_Amt),0) from salesinvoice Where Bill_No=si.Bill_No AND Barcode='000000') Total_Value from salesinvoice si Where si.Bill_Date >= @FromDate AND si.Bill_Date <= @ToDate AND si.Status<>'Cancel' GROUP BY si.Bill_No", Conn)
            sda.SelectCommand.Parameters.AddWithValue("@FromDate", FromDate)
            sda.SelectCommand.Parameters.AddWithValue("@ToDate", ToDate)
            sda.Fill(dbDataSet)
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Conn.Close()
        End Try
        Return dbDataSet
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty picker is marked red and focused, and the report is not built.
        If dateTimePicker1.Text = "" Then
            dateTimePicker1.BackColor = Color.Red
            dateTimePicker1.Focus()
        ElseIf DateTimePicker2.Text = "" Then
            DateTimePicker2.BackColor = Color.Red
            DateTimePicker2.Focus()
        Else
            ReportViewer1.Visible = True
            ' Reset drops earlier data sources and parameters, so repeated clicks do not add a
            ' second source with the same name.
            ReportViewer1.Reset()

            Dim PrintSettings As ReportDataSource = New ReportDataSource("Print", LoadPrintSetting)
            Dim table1 As ReportDataSource = New ReportDataSource("SalesInvoice", LoadPBW)
            Dim paramFromDate As ReportParameter = New ReportParameter("FromDate", dateTimePicker1.Text, False)
            Dim paramToDate As ReportParameter = New ReportParameter("ToDate", DateTimePicker2.Text, False)
            ' Picks the RDLC under Program Files (x86) on a 64-bit OS.
            If Environment.Is64BitOperatingSystem Then
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\PBillWise.rdlc"
            Else
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\PBillWise.rdlc"
            End If
            ReportViewer1.LocalReport.DataSources.Add(PrintSettings)
            ReportViewer1.LocalReport.DataSources.Add(table1)
            ' The parameters carry the pickers' display text, not the converted query dates, and
            ' False keeps them out of the viewer's prompt area.
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {paramFromDate, paramToDate})
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Returns the form to the same state Load sets up.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
        dateTimePicker1.Value = Date.Now
        DateTimePicker2.Value = Date.Now
        dateTimePicker1.Focus()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub dateTimePicker1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dateTimePicker1.KeyPress
        Dim PDT As DateTimePicker = DirectCast(sender, DateTimePicker)
        Dim KeyChar As Char = e.KeyChar
        ' Enter arrives as a control character. It moves focus forward through tab stops,
        ' including nested controls and wrapping at the end, and Handled stops further key
        ' handling.
        If Char.IsControl(KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(PDT, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same Enter-to-next-control behaviour as the first picker.
    ''' </summary>
    Private Sub dateTimePicker2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DateTimePicker2.KeyPress
        Dim PDT As DateTimePicker = DirectCast(sender, DateTimePicker)
        Dim KeyChar As Char = e.KeyChar
        If Char.IsControl(KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(PDT, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
End Class
