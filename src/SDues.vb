' Builds a sales-dues report as of a date picked on the form. Clicking Button1 runs three queries
' (outstanding invoice balances per customer, refund balances per customer, and the print settings
' row) and hands each result to the local RDLC report as a named data source, along with a
' TillDate parameter. All three loaders reuse the shared connection field `con`, opening and
' closing it on each call.
Imports System.Configuration
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Drawing.Imaging
Imports Microsoft.Reporting.WinForms


Public Class SDues
    Dim m_currentPageIndex As Integer
    Dim m_streams As IList(Of Stream)

    Dim con, con1 As New MySqlConnection
    Dim cmd, cmd1, cmd2, cmd3 As New MySqlCommand
    Dim dr, dr1, dr2, dr3 As MySqlDataReader
    Dim ds As DataSet
    Dim Da As New MySqlDataAdapter
    Dim Dtab, Dtab1, Dtab2, Dtab3 As New DataTable
    Dim nextCounter As Integer


    Private Sub SDues_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.ReportViewer1.RefreshReport()
        ReportViewer1.Visible = False
        dateTimePicker1.Focus()
    End Sub

    ''' <summary>
    ''' On any failure the error is shown and the empty or partly filled table is still returned, so
    ''' the report renders without that data instead of aborting.
    ''' </summary>
    Private Function LoadPrintSetting() As DataTable
        Dim Dtab As New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Da = New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
            Da.Fill(Dtab)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return Dtab
    End Function
    Private Function LoadCustomerData() As DataTable
        ' The picker text is expected as dd/MM/yyyy, so splitting on "/" gives day, month, year,
        ' and the parts are reordered into yyyy-MM-dd for the MySQL comparison.
        Dim a = dateTimePicker1.Text
        Dim c() = a.Split("/")
        Dim SelectedDate As String = c(2) + "-" + c(1) + "-" + c(0)

        Dim Dtab As New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Picks customers with at least one Unpaid bill up to the date. Their balance is
            ' summed over all non-cancelled bills, with identical bill rows counted once by
            ' DISTINCT. For example, gross 1000, cash 600 and adjust 50 give a balance of 350.
            Da = New MySqlDataAdapter("select c.Customer_ID Customer_ID, c.Party_Name Party_Name, c.Mobile Mobile, (SELECT (Sum( x.Gross_Bill ) - Sum( x.Cash_Received ) - Sum( x.Adjust_Amt )) FROM (SELECT DISTINCT Bill_No, Customer_ID, Gross_Bill, Cash_Received, Adjust_Amt FROM salesinvoice where Status<>'Cancel' AND Bill_Date <= @TillDate) x where x.Customer_ID=c.Customer_ID) Gross_Bill from salesinvoice c  where c.Status='Unpaid' AND c.Bill_Date <= @TillDate GROUP BY c.Customer_ID", con)
            Da.SelectCommand.Parameters.AddWithValue("@TillDate", SelectedDate)
            Da.Fill(Dtab)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        Return Dtab

    End Function
    Private Function LoadReturnData() As DataTable
        Dim a = dateTimePicker1.Text
        Dim c() = a.Split("/")
        Dim SelectedDate As String = c(2) + "-" + c(1) + "-" + c(0)
        Dim Dtab As New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Picks customers having any return with a positive balance up to the date. It then
            ' sums Bal_Amt over their distinct credit-note rows up to that date, which includes
            ' returns already at zero.
            Da = New MySqlDataAdapter("select c.Customer_ID Customer_ID, c.Party_Name Party_Name, (SELECT Sum( y.Bal_Amt) FROM (SELECT DISTINCT CN_No, Customer_ID, Bal_Amt FROM salesreturn where Return_Date <= @TillDate) y where y.Customer_ID=c.Customer_ID ) Gross_Refund from salesreturn c  where c.Bal_Amt>0 AND c.Return_Date <= @TillDate GROUP BY c.Customer_ID", con)
            Da.SelectCommand.Parameters.AddWithValue("@TillDate", SelectedDate)
            Da.Fill(Dtab)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        Return Dtab

    End Function


    Sub Clear()

        ' Resetting to today and hiding the viewer returns the form to its state after loading.
        dateTimePicker1.Value = Date.Now

        Me.ReportViewer1.RefreshReport()
        ReportViewer1.Visible = False
        dateTimePicker1.Focus()

    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Call Clear()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Enter moves focus to the next control in tab order. Marking the key handled stops the picker
    ''' from processing it further.
    ''' </summary>
    Private Sub dateTimePicker1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles dateTimePicker1.KeyPress
        Dim dtp As DateTimePicker = CType(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(dtp, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub dateTimePicker2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        Dim dtp As DateTimePicker = CType(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(dtp, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty date marks the picker red and skips building the report.
        If dateTimePicker1.Text = ("") Then
            dateTimePicker1.BackColor = Color.Red
            dateTimePicker1.Focus()
        Else

            Dim a = dateTimePicker1.Text

            Dim c() = a.Split("/")
            ' Reorders dd/MM/yyyy into MM/dd/yyyy, because the invariant-culture parse below reads
            ' month first.
            Dim SelectedDate As String = c(1) + "/" + c(0) + "/" + c(2)

            ReportViewer1.Visible = True
            ' Reset clears data sources and parameters from any earlier run, so repeated clicks
            ' don't add duplicate sources.
            ReportViewer1.Reset()

            ' The names "Customer", "Refund" and "Print" must match the dataset names defined
            ' inside the .rdlc file, or the report can't bind them.
            Dim DataSource As New Microsoft.Reporting.WinForms.ReportDataSource("Customer", LoadCustomerData)
            Dim DataSource2 As New Microsoft.Reporting.WinForms.ReportDataSource("Refund", LoadReturnData)
            Dim DataSource1 As New Microsoft.Reporting.WinForms.ReportDataSource("Print", LoadPrintSetting)


            Dim p1 As New ReportParameter("TillDate", Convert.ToDateTime(SelectedDate, System.Globalization.CultureInfo.InvariantCulture), False)

            ' On a 64-bit OS the report is looked up under the 32-bit Program Files folder.
            If Environment.Is64BitOperatingSystem = True Then
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\SDues.rdlc"
            Else
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\SDues.rdlc"
            End If


            ReportViewer1.LocalReport.DataSources.Add(DataSource)
            ReportViewer1.LocalReport.DataSources.Add(DataSource1)
            ReportViewer1.LocalReport.DataSources.Add(DataSource2)

            ' The parameter must be set after ReportPath, because it has to match a parameter
            ' declared in the loaded report definition.
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p1})

            ReportViewer1.RefreshReport()
        End If
    End Sub

End Class
