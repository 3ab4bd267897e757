' Builds a report of the company names whose items appear in sales invoices up to a date the user
' picks. The generate button turns the picker text into two date strings, runs two MySQL queries
' (a print settings row and the grouped company names) and binds them as the report's "Print" and
' "SalesInvoice" sources together with a TillDate parameter. The other handlers hide and reset the
' viewer, close the form, or move focus on Enter. Both queries read the "MySQLConn" connection
' string from the application config.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports System.Configuration
Imports System.IO
Imports System.Drawing.Imaging

Public Class SCompanyWise
    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)

    Private Sub SCompanyWise_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
        dateTimePicker1.Focus()
    End Sub

    Private Function LoadPrintSetting() As DataTable
        Dim con As New MySqlConnection
        Dim dt As New DataTable
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Dim da As MySqlDataAdapter
            ' Only the row with ID 1 is read. On any failure, a message box is shown and an empty
            ' or partly filled table is returned, so the report still renders.
            da = New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
            da.Fill(dt)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return dt
    End Function

    Private Function LoadSI() As DataTable
        Dim tillText As String = (dateTimePicker1.Text)
        Dim tillParts As String() = tillText.Split("/")
        ' The picker text is assumed to be day/month/year, so dd/MM/yyyy becomes yyyy-MM-dd for
        ' the SQL comparison.
        Dim tillDate As String = tillParts(2) & "-" & tillParts(1) & "-" & tillParts(0)
        Dim con As New MySqlConnection
        Dim dt As New DataTable
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Dim da As MySqlDataAdapter
            ' GROUP BY lists each company once, under the column name PartyName that the report
            ' reads.
            da = New MySqlDataAdapter("select i.Company_Name PartyName from salesinvoice s, item i Where s.Barcode = i.Barcode AND s.Bill_Date <= @BillDate GROUP BY i.Company_Name", con)
            da.SelectCommand.Parameters.AddWithValue("@BillDate", tillDate)
            da.Fill(dt)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return dt
    End Function

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' A blank picker is flagged red and no report is built.
        If dateTimePicker1.Text = "" Then
            dateTimePicker1.BackColor = Color.Red
            dateTimePicker1.Focus()
        Else
            Dim tillText As String = dateTimePicker1.Text
            Dim tillParts As String() = tillText.Split("/")
            ' Reorders the parts to MM/dd/yyyy so the invariant-culture parse below reads the
            ' month first.
            Dim tillDate As String = tillParts(1) & "/" & tillParts(0) & "/" & tillParts(2)
            Me.ReportViewer1.Visible = True

            ' Reset clears earlier data sources and parameters, so repeated clicks do not stack
            ' duplicate sources.
            ReportViewer1.Reset()

            Dim rptDataSource As New Microsoft.Reporting.WinForms.ReportDataSource("Print", LoadPrintSetting)
            Dim rptDataSourceSI As New Microsoft.Reporting.WinForms.ReportDataSource("SalesInvoice", LoadSI)
            ' CStr formats the parsed date in the current culture, and False keeps the parameter
            ' hidden from the user.
            Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("TillDate", CStr(Convert.ToDateTime(tillDate, System.Globalization.CultureInfo.InvariantCulture)), False)

            ' On a 64-bit OS the report file is looked up under Program Files (x86).
            If Environment.Is64BitOperatingSystem = True Then
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\SCompanyWise.rdlc"
            Else
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\SCompanyWise.rdlc"
            End If
            ReportViewer1.LocalReport.DataSources.Add(rptDataSource)
            ReportViewer1.LocalReport.DataSources.Add(rptDataSourceSI)
            ReportViewer1.LocalReport.SetParameters( _
               New Microsoft.Reporting.WinForms.ReportParameter() {p1})
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
        ' Clearing puts the picker back on the current date.
        dateTimePicker1.Value = Date.Now()
        dateTimePicker1.Focus()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub dateTimePicker1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dateTimePicker1.KeyPress
        Dim ctl As DateTimePicker = DirectCast(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            ' Enter moves focus to the next control, and Handled stops further processing of the
            ' key.
            If e.KeyChar.Equals(Convert.ToChar(Keys.Enter)) Then
                Me.SelectNextControl(ctl, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
 
End Class
