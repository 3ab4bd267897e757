' Looks up a sales invoice by bill number and shows it in a local RDLC report, together with its
' sales returns and credit receipts. On load and on reset, the non-cancelled bill numbers are read
' from MySQL into the text box's autocomplete list. Clicking the show button builds four report
' data sources, each filled by its own query that reads the bill number from TextBox1, so the text
' box must hold the bill before those loaders run. Each query opens its own connection from the
' MySQLConn connection string, shows any error in a message box and returns whatever rows it read.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Configuration
Imports Microsoft.Reporting.WinForms
Public Class SInvoiceDetails
    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of System.IO.Stream)
    Private Sub SInvoiceDetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReportViewer1.RefreshReport()
        ReportViewer1.Visible = False
        LoadInvoice()
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Fill opens and closes the connection itself, so no Open call is needed here. GROUP BY
    ''' collapses the several rows a bill can have into one suggestion per Bill_No, and cancelled
    ''' bills are left out.
    ''' </summary>
    Private Sub LoadInvoice()
        Dim con As New MySqlConnection
        Try

            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            Dim com As New MySqlCommand("SELECT Bill_No FROM salesinvoice Where Status<>'Cancel' GROUP BY Bill_No", con)
            Dim ds As New DataSet
            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(com)
            da.Fill(ds, "salesinvoice")
            Dim acsc As New AutoCompleteStringCollection()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                acsc.Add(ds.Tables(0).Rows(i)("Bill_No").ToString)
            Next
            With TextBox1
                .AutoCompleteCustomSource = acsc
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.CustomSource
                .Visible = True
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the print settings row with ID 1 for the report's Print data source, or an empty
    ''' table if the query fails.
    ''' </summary>
    Private Function LoadPrintSetting() As DataTable
        Dim con As New MySql.Data.MySqlClient.MySqlConnection
        Dim dt As New DataTable
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
            da = New MySql.Data.MySqlClient.MySqlDataAdapter("select * from printsetting Where ID='1'", con)
            da.Fill(dt)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Returns all non-cancelled salesinvoice rows for the bill typed in TextBox1. The parameter
    ''' keeps the typed text out of the SQL.
    ''' </summary>
    Private Function LoadSI() As DataTable
        Dim con As New MySql.Data.MySqlClient.MySqlConnection

        Dim dt As New DataTable
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
            da = New MySql.Data.MySqlClient.MySqlDataAdapter("select * from salesinvoice Where Bill_No = @billNo AND Status<>'Cancel'", con)
            da.SelectCommand.Parameters.AddWithValue("@billNo", TextBox1.Text)
            da.Fill(dt)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Unlike the invoice query, this one does not filter returns on Status.
    ''' </summary>
    Private Function LoadSR() As DataTable
        Dim con As New MySql.Data.MySqlClient.MySqlConnection

        Dim dt As New DataTable
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
            da = New MySql.Data.MySqlClient.MySqlDataAdapter("select * from salesreturn Where Bill_No = @billNo", con)
            da.SelectCommand.Parameters.AddWithValue("@billNo", TextBox1.Text)
            da.Fill(dt)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Gathers credit receipts into one table in two passes: first those booked directly against
    ''' the bill, then those booked against each credit note number that the bill's sales returns
    ''' carry.
    ''' </summary>
    Private Function LoadReceipt() As DataTable
        Dim con As New MySql.Data.MySqlClient.MySqlConnection
        Dim dt As New DataTable
        Dim com As New MySqlCommand
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            Dim da As MySqlDataAdapter
            da = New MySqlDataAdapter("select * from creditreceipt Where Bill_No = @billNo AND Status<>'Cancel'", con)
            da.SelectCommand.Parameters.AddWithValue("@billNo", TextBox1.Text)
            da.Fill(dt)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Try
            Dim str As String
            str = ""
            Dim firstTime As Boolean = True
            ' The first pass closed the connection, so it is opened again here. If the first pass
            ' failed, its rows are simply missing and this pass still runs.
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            com.CommandText = "select CN_No from salesreturn Where Bill_No=@billNo"
            com.Parameters.AddWithValue("@billNo", Trim(TextBox1.Text))
            com.Connection = con
            Dim rev As MySqlDataReader = com.ExecuteReader()
            ' Builds a comma-joined list, so returns CN5 and CN7 give "CN5,CN7".
            Do While rev.Read()
                If firstTime Then
                    str = rev(0).ToString
                    firstTime = False
                Else
                    str = str & "," & rev(0).ToString
                End If
            Loop
            ' The reader must be released before the adapter below can run a new command on the
            ' same connection.
            rev.Dispose()
            ' Splitting "CN5,CN7" gives two parts, so two more receipt queries run. With no
            ' returns, str stays empty, the split yields one empty part and the check skips it.
            Dim parts() As String = str.Split(","c)
            For Each part As String In parts
                If part <> "" Then
                    Dim da As MySqlDataAdapter
                    da = New MySqlDataAdapter("select * from creditreceipt Where Bill_No = @billNo AND Status<>'Cancel'", con)
                    da.SelectCommand.Parameters.AddWithValue("@billNo", part)
                    ' Fill appends to dt, so these receipts land after the bill's own.
                    da.Fill(dt)
                End If
            Next
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return dt
    End Function
    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        ' Enter moves focus to the show button, so a second Enter clicks it.
        If e.KeyCode = Keys.Enter Then
            Button1.Focus()
        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' An empty bill number is marked red and nothing is loaded.
        If TextBox1.Text = "" Then
            TextBox1.BackColor = Color.Red
            TextBox1.Focus()
            Exit Sub
        Else
            TextBox1.BackColor = SystemColors.Window
            Me.ReportViewer1.Visible = True
            ' Reset clears the previous bill's data sources. Without it, the Add calls below would
            ' stack a second set with the same names.
            Me.ReportViewer1.Reset()
            ' The names must match the datasets defined in the report file. Each loader queries
            ' the database when its argument is evaluated.
            Dim rds As New ReportDataSource("Print", LoadPrintSetting)
            Dim rds1 As New ReportDataSource("SalesInvoice", LoadSI)
            Dim rds2 As New ReportDataSource("SalesReturn", LoadSR)
            Dim rds5 As New ReportDataSource("Receipt", LoadReceipt)
            ' The report file is read from a fixed install folder, under Program Files (x86) on
            ' 64-bit Windows.
            If Environment.Is64BitOperatingSystem Then
                Me.ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\SInvoiceDetails.rdlc"
            Else
                Me.ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\SInvoiceDetails.rdlc"
            End If
            Me.ReportViewer1.LocalReport.DataSources.Add(rds)
            Me.ReportViewer1.LocalReport.DataSources.Add(rds1)
            Me.ReportViewer1.LocalReport.DataSources.Add(rds2)
            Me.ReportViewer1.LocalReport.DataSources.Add(rds5)
            Me.ReportViewer1.RefreshReport()
        End If

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ReportViewer1.RefreshReport()
        ReportViewer1.Visible = False
        ' Reloading refreshes the autocomplete list with bills added or cancelled since it was
        ' last built.
        LoadInvoice()
        TextBox1.Text = ""
        TextBox1.BackColor = SystemColors.Window
        TextBox1.Focus()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
