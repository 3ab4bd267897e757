' Shows a report of credit payments for a chosen date range in a WinForms report viewer. On load
' the viewer is hidden and the first date picker gets focus. The show button checks both pickers,
' then reads a print-settings row and the non-cancelled payments in range from MySQL. It binds
' both tables and the two dates to a local RDLC report and shows it. The reset button hides the
' viewer and sets both dates back to today.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Public Class PPaymentDetails
    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of System.IO.Stream)
    Private Sub PPaymentDetails_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
        dateTimePicker1.Focus()
    End Sub
    ''' <summary>
    ''' Returns the printsetting row whose ID is '1'. On any error it shows the message and returns
    ''' the table as filled so far, often empty, so the report still binds.
    ''' </summary>
    Private Function LoadPrintSetting() As DataTable
        Dim cnn As MySqlConnection = New MySqlConnection
        Dim dt As New DataTable
        Dim da As New MySqlDataAdapter
        Try
            cnn.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            cnn.Open()
            da = New MySqlDataAdapter("select * from printsetting Where ID='1'", cnn)
            da.Fill(dt)
            cnn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cnn.Close()
        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Reorders each picker's text from day/month/year into year-month-day strings, so "dd/MM/yyyy"
    ''' becomes "yyyy-MM-dd". Text without three slash-separated parts throws here, outside the Try.
    ''' </summary>
    Private Function LoadCP() As DataTable
        Dim df As String = dateTimePicker1.Text()
        Dim s1 As String() = df.Split("/")
        Dim FromDate As String = s1(2) + "-" + s1(1) + "-" + s1(0)
        Dim dt As String = DateTimePicker2.Text()
        Dim s2 As String() = dt.Split("/")
        Dim ToDate As String = s2(2) + "-" + s2(1) + "-" + s2(0)

        Dim cnn As MySqlConnection = New MySqlConnection
        Dim dtOUT As New DataTable
        Dim da As MySqlDataAdapter
        Try
            cnn.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            cnn.Open()
            da = New MySqlDataAdapter()
            ' Both bounds are inclusive, and rows whose Status is 'Cancel' are left out.
            da = New MySqlDataAdapter("select * from creditpayment Where Pay_Date >= @FromDate AND Pay_Date <= @ToDate AND Status<>'Cancel'", cnn)
            da.SelectCommand.Parameters.AddWithValue("@FromDate", FromDate)
            da.SelectCommand.Parameters.AddWithValue("@ToDate", ToDate)
            da.Fill(dtOUT)
            cnn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cnn.Close()
        End Try
        Return dtOUT
    End Function
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' An empty picker is marked red and focused, and no report is built until both have text.
        If dateTimePicker1.Text = "" Then
            dateTimePicker1.BackColor = Color.Red
            dateTimePicker1.Focus()
        ElseIf DateTimePicker2.Text = "" Then
            DateTimePicker2.BackColor = Color.Red
            DateTimePicker2.Focus()
        Else
            Me.ReportViewer1.Visible = True
            ' Reset clears the earlier report path and data sources, so repeated clicks do not add
            ' duplicate data sources.
            ReportViewer1.Reset()
            ' The names "Print" and "CreditPayment" must match the dataset names in the RDLC file,
            ' or the report cannot bind them.
            Dim datasource As New Microsoft.Reporting.WinForms.ReportDataSource("Print", LoadPrintSetting())
            Dim datasource1 As New Microsoft.Reporting.WinForms.ReportDataSource("CreditPayment", LoadCP())
            ' The report parameters take the pickers' raw display text, not the reordered query
            ' strings.
            Dim FromDate As New Microsoft.Reporting.WinForms.ReportParameter("FromDate", dateTimePicker1.Text, False)
            Dim ToD As New Microsoft.Reporting.WinForms.ReportParameter("ToDate", DateTimePicker2.Text, False)

            ' On a 64-bit OS the report is read from the Program Files (x86) install folder,
            ' otherwise from Program Files.
            If (Environment.Is64BitOperatingSystem) Then
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\PPaymentDetails.rdlc"
            Else
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\PPaymentDetails.rdlc"
            End If

            ReportViewer1.LocalReport.DataSources.Add(datasource)
            ReportViewer1.LocalReport.DataSources.Add(datasource1)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {FromDate, ToD})
            ReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' Refreshing and hiding the viewer leaves no stale report on screen before both dates are
    ''' reset to today.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
        dateTimePicker1.Value = Date.Now
        DateTimePicker2.Value = Date.Now
        dateTimePicker1.Focus()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub dateTimePicker1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dateTimePicker1.KeyPress
        Dim send = CType(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            ' Enter moves focus to the next tab stop, wrapping at the end. Marking the key handled
            ' stops further processing.
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
                Me.SelectNextControl(send, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same Enter-to-next-control handling as the first picker.
    ''' </summary>
    Private Sub dateTimePicker2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DateTimePicker2.KeyPress
        Dim send = CType(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
                Me.SelectNextControl(send, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
End Class
