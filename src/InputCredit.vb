' Builds a purchase tax report for a date range and shows it in an embedded ReportViewer. The
' first button click loads two DataTables from MySQL: grouped purchase invoice lines between the
' two picker dates, and a print-settings row. It binds them to the report under the dataset names
' PurchaseInvoice and Print, passes the picker texts as parameters, and renders an .rdlc file from
' an install folder chosen by OS bitness. Both loaders share the connection field con, setting its
' connection string and opening and closing it within each call, so they run one after the other.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO
Imports MySql.Data.MySqlClient
Imports System.Configuration
Public Class InputCredit
    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)
    Dim con As New MySqlConnection
    Dim con1 As New MySqlConnection
    Dim cmd As New MySqlCommand
    Dim cmd1 As New MySqlCommand
    Dim cmd2 As New MySqlCommand
    Dim cmd3 As New MySqlCommand
    Dim dr As MySqlDataReader
    Dim dr1 As MySqlDataReader
    Dim dr2 As MySqlDataReader
    Dim dr3 As MySqlDataReader
    Dim ds As DataSet
    Dim Da As New MySqlDataAdapter
    Dim Dtab As New DataTable
    Dim Dtab1 As New DataTable
    Dim Dtab2 As New DataTable
    Dim Dtab3 As New DataTable
    Dim nextCounter As Integer
    ''' <summary>
    ''' The viewer and panel stay hidden until a report is requested; Button1 reveals them and Clear
    ''' hides them again.
    ''' </summary>
    Private Sub InputCredit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportViewer1.Visible = False
        Panel1.Hide()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ReportViewer1.Visible = True
        ' Reset discards the previous run's data sources and parameters, so repeated clicks don't
        ' add a second source under the same name.
        Me.ReportViewer1.Reset()
        Panel1.Show()
        ReportViewer1.Visible = True
        ' Dataset names must match those declared in the rdlc; LoadPurchaseData runs first, then
        ' LoadPrintSetting, each opening and closing con in turn.
        Dim rd1 As New ReportDataSource("PurchaseInvoice", LoadPurchaseData())
        Dim rd2 As New ReportDataSource("Print", LoadPrintSetting())
        ' The parameters carry the pickers' displayed text, not the year-month-day strings built
        ' for the query.
        Dim reportParam1 As New ReportParameter("DateFrom", dateTimePicker1.Text, False)
        Dim reportParam2 As New ReportParameter("DateTo", DateTimePicker2.Text, False)
        ' On 64-bit Windows, 32-bit programs install under Program Files (x86), so the report path
        ' follows that folder.
        If Environment.Is64BitOperatingSystem = True Then
            ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\InputCredit.rdlc"
        Else
            ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\InputCredit.rdlc"
        End If
        Me.ReportViewer1.LocalReport.DataSources.Add(rd1)
        Me.ReportViewer1.LocalReport.DataSources.Add(rd2)
        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {reportParam1, reportParam2})
        Me.ReportViewer1.RefreshReport()

    End Sub
    ''' <summary>
    ''' Returns the printsetting row whose ID is '1'. On any exception it shows the message and
    ''' returns whatever was filled, possibly an empty table, so the report still renders.
    ''' </summary>
    Private Function LoadPrintSetting() As DataTable
        Dim dt As New DataTable
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Da = New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
            Da.Fill(dt)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Picker text is expected as day/month/year separated by "/"; text with fewer than three parts
    ''' makes str(2) throw here, outside the Try.
    ''' </summary>
    Private Function LoadPurchaseData() As DataTable
        Dim Datein As String
        Datein = dateTimePicker1.Text

        Dim str() As String
        Dim fromdate As String
        str = Datein.Split("/")
        ' Index 2 is the year, 1 the month and 0 the day, giving a year-month-day string such as
        ' Y-03-07 from 07/03/Y.
        fromdate = str(2) & "-" & str(1) & "-" & str(0)
        Dim Dateout As String
        Dateout = DateTimePicker2.Text

        Dim str1() As String
        Dim todate As String
        str1 = Dateout.Split("/")
        todate = str1(2) & "-" & str1(1) & "-" & str1(0)

        Dim Dt As New DataTable

        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' GROUP BY keeps one row per barcode, vendor and invoice number, so repeated lines of
            ' the same item on one invoice appear once, with their quantities and amounts summed.
            ' Both date bounds are inclusive, and the vendor TIN is returned under the column name
            ' Tax_Type.
            Da = New MySqlDataAdapter("select pi.Invoice_No, MAX(pi.Invoice_Date) Invoice_Date, MAX(pi.Vendor_Name) Vendor_Name, MAX(v.TIN) Tax_Type, MAX(pi.HSNCode) HSNCode, MAX(pi.Item_Name) Item_Name, SUM(pi.Qty) Qty, MAX(pi.P_Rate) P_Rate, SUM(pi.Dis_Amt) Dis_Amt, MAX(pi.CGST_Per) CGST_Per, SUM(pi.CGST_Amt) CGST_Amt, MAX(pi.SGST_Per) SGST_Per, SUM(pi.SGST_Amt) SGST_Amt, MAX(pi.IGST_Per) IGST_Per, SUM(pi.IGST_Amt) IGST_Amt from purchaseinvoice pi, vendor v Where pi.Vendor_ID=v.Vendor_ID AND pi.Invoice_Date >= @fromdate AND pi.Invoice_Date <= @todate AND pi.Status<>'Cancel' GROUP BY pi.Barcode, pi.Vendor_ID, pi.Invoice_No", con)
            ' The bounds are bound as parameters, and MySQL compares the string values against
            ' Invoice_Date.
            Da.SelectCommand.Parameters.AddWithValue("@fromdate", fromdate)
            Da.SelectCommand.Parameters.AddWithValue("@todate", todate)
            Da.Fill(Dt)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return Dt
    End Function
    ''' <summary>
    ''' Both pickers return to the current moment and the report area is hidden. A later Button1
    ''' click rebuilds the report from scratch.
    ''' </summary>
    Public Sub Clear()
        dateTimePicker1.Value = Date.Now
        DateTimePicker2.Value = Date.Now
        ReportViewer1.Visible = False
        Panel1.Hide()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Clear()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter moves focus forward to the next tab stop, wrapping past the last control, and Handled
    ''' stops further processing of the key.
    ''' </summary>
    Private Sub dateTimePicker1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dateTimePicker1.KeyPress
        Dim cntrl As DateTimePicker = DirectCast(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(Chr(Keys.Enter)) Then
                Me.SelectNextControl(cntrl, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same Enter-to-advance behaviour as the first picker.
    ''' </summary>
    Private Sub DateTimePicker2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DateTimePicker2.KeyPress
        Dim cntrl As DateTimePicker = DirectCast(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(Chr(Keys.Enter)) Then
                Me.SelectNextControl(cntrl, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

End Class
