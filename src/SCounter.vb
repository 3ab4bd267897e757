' Builds a per-login counter report for a chosen date range. On load and on reset, the form fills
' the login combo box from the login table and, unless the current user's type is Admin, locks the
' box to that user. Button1 reorders both pickers' text into year-month-day strings, sums the card
' part of that login's credit receipts, then binds three tables (sales invoices, print settings,
' credit receipts) and four parameters to a local RDLC report. Every query reuses the shared
' connection con, opening and closing it around a single command, so these calls run one after
' another and must not overlap.
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Public Class SCounter
    Inherits System.Windows.Forms.Form
    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)
    ''' <summary>
    ''' Shared by every query method; each one resets the connection string, opens it and closes it
    ''' again, also inside its Catch, so the next method can reopen it.
    ''' </summary>
    Dim con As MySqlConnection = New MySqlConnection
    Dim con1 As MySqlConnection = New MySqlConnection
    ''' <summary>
    ''' Reused by Login and Button1_Click; its parameters are cleared before each query so earlier
    ''' values do not remain.
    ''' </summary>
    Dim cmd As MySqlCommand = New MySqlCommand
    Dim cmd1 As MySqlCommand = New MySqlCommand
    Dim cmd2 As MySqlCommand = New MySqlCommand
    Dim cmd3 As MySqlCommand = New MySqlCommand
    Dim dr As MySqlDataReader
    Dim dr1 As MySqlDataReader
    Dim dr2 As MySqlDataReader
    Dim dr3 As MySqlDataReader
    Dim ds As DataSet
    ''' <summary>
    ''' Replaced with a new adapter by each Load function, so its state never carries from one
    ''' report table to the next.
    ''' </summary>
    Dim Da As MySqlDataAdapter = New MySqlDataAdapter
    Dim Dtab As DataTable = New DataTable
    Dim Dtab1 As DataTable = New DataTable
    Dim Dtab2 As DataTable = New DataTable
    Dim Dtab3 As DataTable = New DataTable
    Dim nextCounter As Integer
    ''' <summary>
    ''' The report viewer and Panel1 stay hidden until Button1 builds a report.
    ''' </summary>
    Private Sub SalesInvoiceReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Focus()
        Login()
        ReportViewer1.Visible = False
        Panel1.Hide()
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Runs two queries in turn on con: the first lists distinct login names, the second reads the
    ''' Login_Type of TortaLor.Login.Username. A failure shows a message and closes the connection
    ''' so the second query can still open it.
    ''' </summary>
    Public Sub Login()
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select Distinct(Login_Name) from login"
            cmd.Connection = con
            dr = cmd.ExecuteReader
            ' Cleared first so that repeated calls from Clear do not duplicate names.
            Me.ComboBox1.Items.Clear()
            While dr.Read
                Me.ComboBox1.Items.Add(dr.Item(0).ToString)
            End While
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        ' Stays empty if the user has no row or the query fails, which counts as non-Admin and
        ' disables the combo box.
        Dim [getType] As String = ""
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select Login_Name,Login_Type,Last_Login,Reg_Date FROM login Where Login_Name=@LoginName"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@LoginName", TortaLor.Login.Username)
            cmd.Connection = con
            dr = cmd.ExecuteReader
            ' If several rows match, the type from the last row read wins.
            While dr.Read
                [getType] = dr.Item(1).ToString
            End While
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Me.ComboBox1.Text = TortaLor.Login.Username
        If [getType] <> "Admin" Then
            Me.ComboBox1.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ReportViewer1.Visible = True
        ' Reset drops the previous report's data sources and parameters, so the Adds below do not
        ' pile up across clicks.
        ReportViewer1.Reset()
        Dim TotalLoyalty As Double = 0
        ' With no login name, a message is shown and the handler returns, leaving the viewer
        ' visible but empty.
        If ComboBox1.Text <> "" Then
            Dim fromText As String
            fromText = dateTimePicker1.Text
            Dim fromParts(), fromDate As String
            ' The picker text is expected as day/month/year. Parts 0, 1 and 2 are rejoined as
            ' 2-1-0, so a day/month/year text becomes year-month-day, matching the query's date
            ' comparison.
            fromParts = fromText.Split("/")
            fromDate = fromParts(2) & "-" & fromParts(1) & "-" & fromParts(0)

            Dim toText As String
            toText = DateTimePicker2.Text
            Dim toParts(), toDate As String
            toParts = toText.Split("/")
            toDate = toParts(2) & "-" & toParts(1) & "-" & toParts(0)
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                ' Bounds are inclusive and cancelled receipts are excluded; only CARD and CASH +
                ' CARD modes count toward the card total.
                cmd.CommandText = "select Bank_Amt from creditreceipt Where Recpt_Date >= @DateFrom AND Recpt_Date <= @DateTo AND (Mode='CARD' OR Mode='CASH + CARD') AND Login_Name=@LoginName AND Status<>'Cancel'"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@DateFrom", fromDate)
                cmd.Parameters.AddWithValue("@DateTo", toDate)
                cmd.Parameters.AddWithValue("@LoginName", Me.ComboBox1.Text)
                cmd.Connection = con
                dr = cmd.ExecuteReader
                While dr.Read
                    TotalLoyalty = TotalLoyalty + Convert.ToDouble(dr.Item(0).ToString)
                End While
                dr.Dispose()
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
                ' Returning here stops the report from being built with a partial or failed total.
                Exit Sub
            End Try
        Else
            MsgBox("Please Select Login Name..")
            Exit Sub
        End If
        Panel1.Show()
        ReportViewer1.Visible = True
        Panel1.Show()
        ' These names must match the dataset names inside the RDLC file; each Load function runs
        ' its own query on con as it is called here.
        Dim rds As ReportDataSource = New ReportDataSource("SalesInvoice", Me.LoadSalesData)
        Dim rds0 As ReportDataSource = New ReportDataSource("Print", Me.LoadPrintSetting)
        Dim rds13 As ReportDataSource = New ReportDataSource("CreditReceipt", Me.LoadCreditReceipt)

        ' The date parameters carry the picker text as displayed, not the reordered query form.
        Dim rptParameter1 As ReportParameter = New ReportParameter("DateFrom", Me.dateTimePicker1.Text, False)
        Dim rptParameter2 As ReportParameter = New ReportParameter("DateTo", Me.DateTimePicker2.Text, False)
        ' The card total is passed to the report as text via ToString.
        Dim rptParameter3 As ReportParameter = New ReportParameter("Card", TotalLoyalty.ToString, False)
        Dim rptParameter4 As ReportParameter = New ReportParameter("LoginName", Me.ComboBox1.Text, False)
        ' On 64-bit Windows the report file is looked for under Program Files (x86), otherwise
        ' under Program Files.
        If System.Environment.Is64BitOperatingSystem Then
            ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\SCounter.rdlc"
        Else
            ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\SCounter.rdlc"
        End If
        ReportViewer1.LocalReport.DataSources.Add(rds)
        ReportViewer1.LocalReport.DataSources.Add(rds0)
        ReportViewer1.LocalReport.DataSources.Add(rds13)
        ' Parameters are set after the report path and data sources are in place; RefreshReport
        ' then renders the report.
        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rptParameter1, rptParameter2, rptParameter3, rptParameter4})
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Loads the printsetting row whose ID is '1'; on error it shows a message and returns an empty
    ''' table.
    ''' </summary>
    Private Function LoadPrintSetting() As DataTable
        Dim table As DataTable
        table = New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Da = New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
            Da.Fill(table)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return table
    End Function
    ''' <summary>
    ''' Repeats the date reordering from Button1_Click. GROUP BY Bill_No returns one row per bill
    ''' for the selected login, skipping cancelled invoices.
    ''' </summary>
    Private Function LoadSalesData() As DataTable
        Dim fromText As String
        fromText = dateTimePicker1.Text
        Dim fromParts(), fromDate As String
        fromParts = fromText.Split("/")
        fromDate = fromParts(2) & "-" & fromParts(1) & "-" & fromParts(0)

        Dim toText As String
        toText = DateTimePicker2.Text
        Dim toParts(), toDate As String
        toParts = toText.Split("/")
        toDate = toParts(2) & "-" & toParts(1) & "-" & toParts(0)
        Dim table As DataTable
        table = New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Da = New MySqlDataAdapter("select * from salesinvoice Where Bill_Date >= @DateFrom AND Bill_Date <= @DateTo AND Login_Name=@LoginName AND Status<>'Cancel' GROUP BY Bill_No", con)
            Da.SelectCommand.Parameters.AddWithValue("@DateFrom", fromDate)
            Da.SelectCommand.Parameters.AddWithValue("@DateTo", toDate)
            Da.SelectCommand.Parameters.AddWithValue("@LoginName", Me.ComboBox1.Text)
            Da.Fill(table)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return table
    End Function
    ''' <summary>
    ''' Unlike the card total, this returns receipts of every mode in the range for the login,
    ''' skipping cancelled ones.
    ''' </summary>
    Private Function LoadCreditReceipt() As DataTable
        Dim fromText As String
        fromText = dateTimePicker1.Text
        Dim fromParts(), fromDate As String
        fromParts = fromText.Split("/")
        fromDate = fromParts(2) & "-" & fromParts(1) & "-" & fromParts(0)

        Dim toText As String
        toText = DateTimePicker2.Text
        Dim toParts(), toDate As String
        toParts = toText.Split("/")
        toDate = toParts(2) & "-" & toParts(1) & "-" & toParts(0)
        Dim table As DataTable
        table = New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Da = New MySqlDataAdapter("select * from creditreceipt Where Recpt_Date >= @DateFrom AND Recpt_Date <= @DateTo AND Login_Name=@LoginName AND Status<>'Cancel'", con)
            Da.SelectCommand.Parameters.AddWithValue("@DateFrom", fromDate)
            Da.SelectCommand.Parameters.AddWithValue("@DateTo", toDate)
            Da.SelectCommand.Parameters.AddWithValue("@LoginName", Me.ComboBox1.Text)
            Da.Fill(table)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return table
    End Function
    ''' <summary>
    ''' Resets both pickers to the current date and time, reloads the login list and lock state
    ''' through Login, and hides the report until Button1 is pressed again.
    ''' </summary>
    Sub Clear()
        dateTimePicker1.Value = Date.Now
        DateTimePicker2.Value = Date.Now
        ComboBox1.Focus()
        Login()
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
    ''' Enter moves focus to the next tab-stop control, searching nested controls and wrapping
    ''' around. Setting Handled stops the key from being processed further.
    ''' </summary>
    Private Sub dateTimePicker1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dateTimePicker1.KeyPress
        Dim dtp As DateTimePicker = DirectCast(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(dtp, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same Enter-to-next-control behaviour as the first date picker.
    ''' </summary>
    Private Sub DateTimePicker2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DateTimePicker2.KeyPress
        Dim dtp As DateTimePicker = DirectCast(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(dtp, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same Enter handling for the login box; the local name dtp here holds a ComboBox.
    ''' </summary>
    Private Sub ComboBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress
        Dim dtp As ComboBox = DirectCast(sender, ComboBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
                MyBase.SelectNextControl(dtp, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
End Class
