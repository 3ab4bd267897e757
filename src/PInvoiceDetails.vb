' Shows a report for one purchase invoice, chosen by number, with its print settings, invoice
' rows, purchase returns and credit payments. LoadInvoice fills the text box's suggestions with
' invoice numbers that are not cancelled, both when the form loads and when Button3 resets it.
' Button1 then calls four loaders. Each opens its own connection, uses the current TextBox1 text
' as the invoice number, and returns a DataTable that the local report binds by name. When a
' loader fails, it shows the error and returns the table it has, possibly empty, so the report
' still renders.
Imports System.IO
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports Spire.Barcode

Public Class PInvoiceDetails

    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)

    ''' <summary>
    ''' The viewer stays hidden until Button1 runs a search, so an empty report is never shown on
    ''' open.
    ''' </summary>
    Private Sub PInvoiceDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportViewer1.RefreshReport()

        ReportViewer1.Visible = False

        LoadInvoice()
        TextBox1.Focus()

    End Sub

    Private Sub LoadInvoice()

        Dim mysqlconn As MySqlConnection
        mysqlconn = New MySqlConnection
        Dim command As MySqlCommand
        Dim ds As DataSet
        Dim adapter As MySqlDataAdapter

        Try

            mysqlconn.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            ' GROUP BY collapses repeated invoice numbers into one suggestion each, and cancelled
            ' rows never appear in the list.
            command = New MySqlCommand("SELECT Invoice_No FROM purchaseinvoice Where Status<>'Cancel' GROUP BY Invoice_No", mysqlconn)
            ds = New DataSet
            adapter = New MySqlDataAdapter(command)
            ' The connection is never opened here because the adapter opens a closed connection
            ' for the fill and closes it again afterwards.
            adapter.Fill(ds, "purchaseinvoice")
            Dim Matches As New AutoCompleteStringCollection
            For k = 0 To ds.Tables(0).Rows.Count - 1
                Matches.Add(ds.Tables(0).Rows(k)("Invoice_No").ToString)
            Next
            ' A fresh collection is assigned on each call, replacing the old suggestions, so a
            ' reset through Button3 picks up newly added invoices.
            With TextBox1
                .AutoCompleteCustomSource = Matches
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.CustomSource
                .Visible = True
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Function LoadPrintSetting() As DataTable
        Dim mysqlconn As MySqlConnection
        mysqlconn = New MySqlConnection
        Dim command As MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim dt As New DataTable


        Try
            mysqlconn.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            mysqlconn.Open()

            ' Only the settings row whose ID is '1' is read. If that row is missing, the report
            ' gets an empty table.
            adapter = New MySqlDataAdapter("select * from printsetting Where ID='1'", mysqlconn)

            adapter.Fill(dt)

            mysqlconn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            mysqlconn.Close()
        End Try

        Return dt

    End Function

    Private Function LoadPI() As DataTable
        Dim mysqlconn As MySqlConnection
        mysqlconn = New MySqlConnection
        Dim command As MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim dt As New DataTable

        Try
            mysqlconn.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            mysqlconn.Open()

            adapter = New MySqlDataAdapter("select * from purchaseinvoice Where Invoice_No = @InvoiceNo AND Status<>'Cancel'", mysqlconn)
            ' The invoice number comes from the text box as typed, through a parameter rather than
            ' string concatenation, so the box must hold the chosen number before this loader
            ' runs.
            adapter.SelectCommand.Parameters.AddWithValue("@InvoiceNo", TextBox1.Text)

            adapter.Fill(dt)

            mysqlconn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            mysqlconn.Close()
        End Try

        Return dt

    End Function

    Private Function LoadPR() As DataTable
        Dim mysqlconn As MySqlConnection
        mysqlconn = New MySqlConnection
        Dim command As MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim dt As New DataTable

        Try
            mysqlconn.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            mysqlconn.Open()

            ' Unlike the invoice and payment queries, this one has no Status filter, so returns
            ' are included whatever their status.
            adapter = New MySqlDataAdapter("select * from purchasereturn Where Invoice_No = @InvoiceNo", mysqlconn)
            adapter.SelectCommand.Parameters.AddWithValue("@InvoiceNo", TextBox1.Text)

            adapter.Fill(dt)

            mysqlconn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            mysqlconn.Close()
        End Try

        Return dt

    End Function

    Private Function LoadPayment() As DataTable
        Dim mysqlconn As MySqlConnection
        mysqlconn = New MySqlConnection
        Dim command As MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim dt As New DataTable

        Try
            mysqlconn.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            mysqlconn.Open()

            adapter = New MySqlDataAdapter("select * from creditpayment Where Invoice_No = @InvoiceNo AND Status<>'Cancel'", mysqlconn)
            adapter.SelectCommand.Parameters.AddWithValue("@InvoiceNo", TextBox1.Text)

            adapter.Fill(dt)

            mysqlconn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            mysqlconn.Close()
        End Try

        Return dt

    End Function

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' Enter moves focus to Button1, so a further Enter runs the search without using the
        ' mouse.
        If e.KeyCode = Keys.Enter Then
            Button1.Focus()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only a completely empty box is rejected. The red background marks it until a valid
        ' search or a reset restores the window colour.
        If TextBox1.Text = "" Then
            TextBox1.BackColor = Color.Red
            TextBox1.Focus()
            Exit Sub
        End If

        TextBox1.BackColor = SystemColors.Window
        ReportViewer1.Visible = True

        ' Reset clears the previous report path and data sources, so the four sources added below
        ' do not pile up on top of those from an earlier search.
        ReportViewer1.Reset()

        ' These names must match the dataset names declared in the report definition, or the
        ' report cannot bind its data.
        Dim datasource1 As New ReportDataSource("Print", LoadPrintSetting())
        Dim datasource2 As New ReportDataSource("PurchaseInvoice", LoadPI())
        Dim datasource3 As New ReportDataSource("PurchaseReturn", LoadPR())
        Dim datasource4 As New ReportDataSource("Payment", LoadPayment())

        ' The report file path is chosen by operating-system bitness, using the x86 Program Files
        ' folder on 64-bit systems.
        If (Environment.Is64BitOperatingSystem) Then
            ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\PInvoiceDetails.rdlc"
        Else
            ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\PInvoiceDetails.rdlc"
        End If

        ReportViewer1.LocalReport.DataSources.Add(datasource1)
        ReportViewer1.LocalReport.DataSources.Add(datasource2)
        ReportViewer1.LocalReport.DataSources.Add(datasource3)
        ReportViewer1.LocalReport.DataSources.Add(datasource4)

        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Returns the form to its load-time state: the highlight is cleared, the viewer is hidden and
    ''' the suggestions are reloaded.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox1.BackColor = SystemColors.Window
        ReportViewer1.RefreshReport()

        ReportViewer1.Visible = False

        LoadInvoice()
        TextBox1.Focus()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

End Class
