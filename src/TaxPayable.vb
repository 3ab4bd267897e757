' Shows a tax-payable report for a chosen date range in an embedded report viewer. Button1 loads
' grouped sales rows and one print-settings row from MySQL and binds them to the report as the
' SalesInvoice and Print data sources. It also passes the two pickers' text as the DateFrom and
' DateTo parameters. Both loaders share one form-level connection, each opening and closing it, so
' they run one after the other. The load handler and Clear keep the viewer and Panel1 hidden until
' a report is requested.
Imports System.Data.SqlClient
Imports System.Data.DataTable
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.IO
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Configuration


Public Class TaxPayable

    Inherits System.Windows.Forms.Form
    Dim m_currentPageIndex As Integer
    Dim m_streams As IList(Of Stream)

    ''' <summary>
    ''' Shared by LoadPrintSetting and LoadSalesData. Each assigns its connection string, opens it,
    ''' fills a table and closes it before returning.
    ''' </summary>
    Dim con As New MySqlConnection
    Dim con1 As New MySqlConnection

    Dim cmd, cmd1, cmd2, cmd3 As New MySqlCommand
    Dim dr, dr1, dr2, dr3 As MySqlDataReader
    Dim ds As DataSet
    Dim Da As New MySqlDataAdapter
    Dim Dtab As New DataTable
    Dim Dtab1 As New DataTable
    Dim Dtab2 As New DataTable
    Dim Dtab3 As New DataTable
    Dim nextCounter As Integer

    Private Sub TaxPayable_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReportViewer1.Visible = False
        Panel1.Hide()
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ReportViewer1.Visible = True
        ' Reset drops the previous report's data sources and parameters, so repeated clicks do not
        ' stack duplicate sources.
        ReportViewer1.Reset()
        Panel1.Show()
        ReportViewer1.Visible = True
        ' These names must match the dataset names in the report definition. The parameters take
        ' the pickers' display text, not the reformatted dates used in the query.
        Dim rds As New ReportDataSource("SalesInvoice", LoadSalesData())
        Dim rdsb As New ReportDataSource("Print", LoadPrintSetting())
        Dim rp1 As New ReportParameter("DateFrom", dateTimePicker1.Text, False)
        Dim rp2 As New ReportParameter("DateTo", DateTimePicker2.Text, False)
        ' Picks the install folder by operating system bitness, since a 32-bit install on a 64-bit
        ' system sits under Program Files (x86).
        If Environment.Is64BitOperatingSystem = True Then
            ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\TaxPayable.rdlc"
        Else
            ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\TaxPayable.rdlc"
        End If
        ReportViewer1.LocalReport.DataSources.Add(rds)
        ReportViewer1.LocalReport.DataSources.Add(rdsb)
        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rp1, rp2})
        ReportViewer1.RefreshReport()
    End Sub
    Private Function LoadPrintSetting() As DataTable
        Dim dt As New DataTable
        Try
            ' Reads the MySQLConn entry from configuration on every call. On any error the message
            ' is shown and the empty or partly filled table is still returned.
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            ' The filter keeps only the settings row whose ID is 1.
            Da = New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
            Da.Fill(dt)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return dt
    End Function
    Private Function LoadSalesData() As DataTable
        Dim fromText As String = dateTimePicker1.Text
        ' Expects the picker text as day/month/year separated by slashes. For example,
        ' "DD/MM/YYYY" splits into parts DD, MM, YYYY and is rebuilt as "YYYY-MM-DD" for
        ' comparison with Bill_Date.
        Dim fromParts() = fromText.Split(New Char() {"/"c})
        Dim fromDate As String = fromParts(2) & "-" & fromParts(1) & "-" & fromParts(0)

        Dim toText As String = DateTimePicker2.Text
        Dim toParts() = toText.Split(New Char() {"/"c})
        Dim toDate As String = toParts(2) & "-" & toParts(1) & "-" & toParts(0)

        Dim dt As New DataTable
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            ' Both date bounds are inclusive and cancelled bills are left out. Rows sharing
            ' Barcode, Customer_ID and Bill_No come back as one row, with their quantities and
            ' amounts summed.
            Dim selCmd As New MySqlCommand("select si.Bill_No, MAX(si.Bill_Date) Bill_Date, MAX(si.Party_Name) Party_Name, MAX(c.TIN) Tax_Type, MAX(si.HSNCode) HSNCode, MAX(si.Item_Name) Item_Name, SUM(si.Qty) Qty, MAX(si.S_Rate) S_Rate, SUM(si.Dis_Amt) Dis_Amt, " & _
                                      "MAX(si.CGST_Per) CGST_Per, SUM(si.CGST_Amt) CGST_Amt, MAX(si.SGST_Per) SGST_Per, SUM(si.SGST_Amt) SGST_Amt, MAX(si.IGST_Per) IGST_Per, SUM(si.IGST_Amt) IGST_Amt " & _
                                      "from salesinvoice si, customer c Where si.Customer_ID=c.Customer_ID AND si.Bill_Date >= @DateFrom AND si.Bill_Date <= @DateTo AND si.Status<>'Cancel' " & _
                                      "GROUP BY si.Barcode, si.Customer_ID, si.Bill_No", con)
            ' Both bounds are bound as parameters rather than spliced into the SQL text.
            selCmd.Parameters.AddWithValue("@DateFrom", fromDate)
            selCmd.Parameters.AddWithValue("@DateTo", toDate)
            Da = New MySqlDataAdapter(selCmd)
            Da.Fill(dt)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Resets both pickers to the current moment and hides the report until Button1 is pressed
    ''' again.
    ''' </summary>
    Public Sub Clear()
        dateTimePicker1.Value = Date.Now
        DateTimePicker2.Value = Date.Now
        ReportViewer1.Visible = False
        Panel1.Hide()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Clear()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter moves focus forward to the next tab-stop control, wrapping at the end. Marking the key
    ''' handled stops further processing, and other keys pass through unchanged.
    ''' </summary>
    Private Sub dateTimePicker1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dateTimePicker1.KeyPress
        Dim dtp As DateTimePicker = CType(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(dtp, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same Enter-to-next-control handling as the first picker.
    ''' </summary>
    Private Sub DateTimePicker2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DateTimePicker2.KeyPress
        Dim dtp As DateTimePicker = CType(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(dtp, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
End Class
