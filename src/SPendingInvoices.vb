' Builds a report of unpaid sales invoices up to a chosen date. Button1 loads two data sets from
' MySQL, the print settings and the invoices, into the report's data sources. It also passes the
' picked date as the TillDate parameter and shows the viewer; Button3 hides the viewer and resets
' the picker. Both the query and the parameter are built from the picker's text, split on slashes
' and read in day/month/year order.
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports System.IO
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Data.OleDb

Public Class SPendingInvoices
    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)

    ''' <summary>
    ''' The viewer stays hidden until a report is requested.
    ''' </summary>
    Private Sub SPendingInvoices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
        dateTimePicker1.Focus()
    End Sub
    ''' <summary>
    ''' Returns the printsetting row whose ID is '1' for the "Print" data source. On any error the
    ''' message is shown and the table is returned with whatever was filled, possibly no rows.
    ''' </summary>
    Private Function LoadPrintSetting() As DataTable
        Dim con As MySqlConnection = New MySqlConnection
        Dim dt As DataTable = New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Dim da As MySqlDataAdapter = New MySqlDataAdapter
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
        Dim tdate As String = dateTimePicker1.Text
        Dim sp As String() = tdate.Split("/")
        ' Reorders the day/month/year parts into year-month-day, so text shaped "dd/MM/yyyy"
        ' becomes "yyyy-MM-dd" for comparison with Bill_Date.
        Dim till As String = sp(2) + "-" + sp(1) + "-" + sp(0)
        Dim con As MySqlConnection = New MySqlConnection
        Dim dt As DataTable = New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Dim da As MySqlDataAdapter = New MySqlDataAdapter
            ' Selects invoices dated on or before the cutoff that are still 'Unpaid', grouped so
            ' each Bill_No yields a single row.
            da = New MySqlDataAdapter("select * from salesinvoice Where Bill_Date <= @till AND Status='Unpaid' GROUP BY Bill_No", con)
            da.SelectCommand.Parameters.AddWithValue("@till", till)
            da.Fill(dt)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return dt
    End Function
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If dateTimePicker1.Text = "" Then
            dateTimePicker1.BackColor = Color.Red
            dateTimePicker1.Focus()
        Else
            Dim fdate As String = dateTimePicker1.Text
            Dim sp As String() = fdate.Split("/")
            ' Swaps day and month to give month/day/year, the order the invariant-culture
            ' conversion below expects.
            Dim datefrom As String = sp(1) + "/" + sp(0) + "/" + sp(2)
            ReportViewer1.Visible = True
            ' Resetting clears the data sources and parameters of a previous run, so repeated
            ' clicks do not add duplicate sources.
            Me.ReportViewer1.Reset()
            Dim p1 As ReportDataSource = New ReportDataSource("Print", LoadPrintSetting)
            Dim dataSource1 As ReportDataSource = New ReportDataSource("SalesInvoice", LoadSI)
            Dim p As New ReportParameter("TillDate", CStr(Convert.ToDateTime(datefrom, System.Globalization.CultureInfo.InvariantCulture)), False)
            ' On 64-bit Windows, 32-bit programs are installed under "Program Files (x86)", so the
            ' report file path depends on the OS bitness.
            If System.Environment.Is64BitOperatingSystem = True Then
                Me.ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\SPendingInvoices.rdlc"
            Else
                Me.ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\SPendingInvoices.rdlc"
            End If
            Me.ReportViewer1.LocalReport.DataSources.Add(p1)
            Me.ReportViewer1.LocalReport.DataSources.Add(dataSource1)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p})
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
        ' Sets the picker back to the current date for the next run.
        dateTimePicker1.Value = Date.Now
        dateTimePicker1.Focus()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub dateTimePicker1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dateTimePicker1.KeyPress
        Dim dt As DateTimePicker = CType(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            ' Enter moves focus to the next control in tab order, and the key is marked handled so
            ' it goes no further.
            If e.KeyChar.Equals(ChrW(Keys.Return)) Then
                Me.SelectNextControl(dt, True, True, True, True)
                e.Handled = True
            End If
        End If

    End Sub
End Class
