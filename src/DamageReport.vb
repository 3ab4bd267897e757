' Searches damage records between the two picked dates, shows them in a grid with a summed loss
' total, and prints them through a local report. The Load and Clear routines keep printing
' disabled and the viewer hidden until a search has run. The search button fills the grid first
' and then the total. The print button queries the rows again, loads the print settings, refreshes
' the total and passes all of these to the report. Every query opens and closes the one shared
' connection itself.
Imports MySql.Data.MySqlClient
Imports System.IO
Imports Microsoft.Reporting.WinForms

Public Class DamageReport

    Dim m_currentPageIndex As Integer
    Dim m_streams As IList(Of Stream)
    ''' <summary>
    ''' Shared by all the query methods, which set its connection string, open it and close it
    ''' again, so they run one after another and never overlap.
    ''' </summary>
    Private con As New MySqlConnection
    Private con1 As New MySqlConnection
    Private cmd As New MySqlCommand
    Private cmd1 As New MySqlCommand
    Private dr As MySqlDataReader
    Private dr1 As MySqlDataReader
    Private ds As DataSet
    Private Da As New MySqlDataAdapter
    Private Dtab As New DataTable
    Private Dtab1 As New DataTable
    Private Dtab2 As New DataTable
    Private Dtab3 As New DataTable
    Dim nextCounter As Integer

    Private Sub DamageReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Printing stays disabled and the viewer hidden until Button1 has run a search.
        Button2.Enabled = False
        ReportViewer1.Visible = False
        ReportViewer1.RefreshReport()
    End Sub

    Public Sub DamageData()
        Dim a As String = dateTimePicker1.Text
        Dim Date1() As String = a.Split("/")
        ' The picker text is split on slashes and its three parts are rejoined in reverse order
        ' with hyphens, so a picker showing day/month/year gives year-month-day for the query.
        Dim FromDate As String = Date1(2) + "-" + Date1(1) + "-" + Date1(0)

        Dim b As String = DateTimePicker2.Text
        Dim Date2() As String = b.Split("/")
        Dim ToDate As String = Date2(2) + "-" + Date2(1) + "-" + Date2(0)

        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            DataGridView1.DataSource = Nothing ' Mono's grid keeps stale rows when its bound table is cleared and refilled
            ' Clearing the bound table before refilling keeps repeated searches from appending to
            ' the previous rows.
            Dtab.Clear()
            ds = New DataSet()
            Da = New MySqlDataAdapter("select Date, Barcode, Item_Code, Item_Name, P_Rate, No_Damage, Loss_Amt, Remarks from damage Where Date >= @FromDate AND Date <= @ToDate", con)
            Da.SelectCommand.Parameters.AddWithValue("@FromDate", FromDate)
            Da.SelectCommand.Parameters.AddWithValue("@ToDate", ToDate)
            ' The adapter runs the query twice: once into the fresh DataSet and once into Dtab,
            ' which is the table the grid shows.
            Da.Fill(ds, "damage")
            Da.Fill(Dtab)
            DataGridView1.DataSource = Dtab

            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    Public Sub Total()
        Dim a As String = dateTimePicker1.Text
        Dim Date1() As String = a.Split("/")
        Dim FromDate As String = Date1(2) + "-" + Date1(1) + "-" + Date1(0)

        Dim b As String = DateTimePicker2.Text
        Dim Date2() As String = b.Split("/")
        Dim ToDate As String = Date2(2) + "-" + Date2(1) + "-" + Date2(0)
        Dim tot1 As Double

        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            cmd.CommandText = "select Loss_Amt from damage Where Date >= @FromDate AND Date <= @ToDate"
            ' The command object is reused on every call, so old parameters must be removed before
            ' the two dates are added again.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@FromDate", FromDate)
            cmd.Parameters.AddWithValue("@ToDate", ToDate)
            cmd.Connection = con
            dr = cmd.ExecuteReader
            While dr.Read
                ' Rows whose Loss_Amt gives empty text, as a database NULL does, are skipped
                ' rather than passed to the conversion.
                If CStr(dr.Item(0).ToString) <> "" Then
                    tot1 = tot1 + Convert.ToDouble(dr.Item(0).ToString)
                End If
            End While
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        ' This runs after the Try block, so if reading fails partway the label still shows the sum
        ' built up to that point.
        Label8.Text = Convert.ToString(tot1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The grid is filled before the total is summed, and printing is enabled only after both
        ' have run.
        DamageData()
        Total()
        Button2.Enabled = True
    End Sub

    Private Function LoadPrintSetting() As DataTable
        Dim a As New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            ' The settings row with ID 1 becomes the report's "Print" data source. If the query
            ' fails, an empty table is returned.
            Da = New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
            Da.Fill(a)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return a
    End Function

    ''' <summary>
    ''' Returns every column of the damage rows in the picked range for the report's "Damage" data
    ''' source, or an empty table if the query fails.
    ''' </summary>
    Private Function Damage() As DataTable
        Dim dat As New DataTable
        Dim a As String = dateTimePicker1.Text
        Dim Date1() As String = a.Split("/")
        Dim FromDate As String = Date1(2) + "-" + Date1(1) + "-" + Date1(0)

        Dim b As String = DateTimePicker2.Text
        Dim Date2() As String = b.Split("/")
        Dim ToDate As String = Date2(2) + "-" + Date2(1) + "-" + Date2(0)
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            ' The rows are queried again with the pickers' current dates, and the total in Label8
            ' is recomputed for the same dates before printing.
            Da = New MySqlDataAdapter("select * from damage Where Date >= @FromDate AND Date <= @ToDate", con)
            Da.SelectCommand.Parameters.AddWithValue("@FromDate", FromDate)
            Da.SelectCommand.Parameters.AddWithValue("@ToDate", ToDate)
            Da.Fill(dat)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return dat
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ReportViewer1.Visible = True
            ' The names "Damage", "Print", "DateFrom", "DateTo" and "TotalBill" have to match
            ' those declared in the report definition.
            Dim rds As New ReportDataSource("Damage", Me.Damage())
            Dim rds2 As New ReportDataSource("Print", LoadPrintSetting())
            Total()
            ' The date parameters take the pickers' displayed text, not the reordered query dates.
            ' Passing False keeps each parameter out of the viewer's prompt area.
            Dim rparam As New ReportParameter("DateFrom", dateTimePicker1.Text, False)
            Dim rparam1 As New ReportParameter("DateTo", DateTimePicker2.Text, False)
            Dim rparam2 As New ReportParameter("TotalBill", Label8.Text, False)
            ReportViewer1.ProcessingMode = ProcessingMode.Local
            ' On a 64-bit system the report file is looked for under the x86 program folder, and
            ' under the plain program folder otherwise.
            If Environment.Is64BitOperatingSystem = True Then
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\DamageReport.rdlc"
            Else
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\DamageReport.rdlc"
            End If
            ' Old data sources are removed before the new ones are added, so repeated prints do
            ' not stack duplicate entries.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(rds)
            ReportViewer1.LocalReport.DataSources.Add(rds2)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rparam, rparam1, rparam2})
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form to its starting state. The grid is only unbound; Dtab keeps its rows until
    ''' the next search clears it.
    ''' </summary>
    Public Sub Clear()
        dateTimePicker1.Value = Date.Now
        DateTimePicker2.Value = Date.Now
        Label8.Text = "0"
        DataGridView1.DataSource = Nothing
        Button2.Enabled = False
        ReportViewer1.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Clear()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub dateTimePicker1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dateTimePicker1.KeyPress
        Dim dtp As DateTimePicker = CType(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(Convert.ToChar(Keys.Enter)) Then
                ' Enter moves focus forward to the next tab stop, wrapping to the first control
                ' after the last one. Marking the key handled stops its default handling.
                Me.SelectNextControl(dtp, True, True, True, True)
                e.Handled = True
            End If
        End If

    End Sub
    Private Sub DateTimePicker2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DateTimePicker2.KeyPress
        Dim dtp As DateTimePicker = CType(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(Convert.ToChar(Keys.Enter)) Then
                Me.SelectNextControl(dtp, True, True, True, True)
                e.Handled = True
            End If
        End If

    End Sub

End Class
