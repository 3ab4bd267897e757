' Builds a customer dues report as of a date chosen in the picker. On search, the picker text is
' split into day, month and year. The customer balances and the print-setting row are loaded
' through the shared connection and bound to the ReportViewer as the "Customer" and "Print" data
' sources. A hidden TillDate parameter is then set and the report refreshed. Load and Clear keep
' the viewer hidden until a search runs.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Data
Imports System.Globalization


Public Class SCustomerDues

    Dim m_currentPageIndex As Integer
    Dim m_streams As IList(Of Stream)
    ''' <summary>
    ''' Both loaders reuse this one connection, setting its string and opening it each time, so each
    ''' closes it on success and in Catch before the next loader can open it again.
    ''' </summary>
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

    Private Sub SCustomerDues_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()
        ' The viewer stays hidden until a search fills it.
        ReportViewer1.Visible = False
        dateTimePicker1.Focus()

    End Sub
    '**********************************************************************
    '***********FUNCTION FOR GETTING COMPANY DATA FOR REPORT***************
    '**********************************************************************
    Private Function LoadPrintSetting() As DataTable
        ' This local table shadows the field of the same name; if the query fails, the message is
        ' shown and an empty table is returned.
        Dim Dtab3 As New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Only the settings row with ID '1' is read.
            Da = New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
            Da.Fill(Dtab3)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        Return Dtab3
    End Function

    Private Function LoadCustomerData() As DataTable
        Dim tillText As String
        Dim tillParts() As String
        Dim TillDate As String

        tillText = dateTimePicker1.Text
        ' Expects day/month/year text with slashes: "05/03/2024" becomes "2024-03-05" for
        ' comparison against the stored dates. Text with fewer than three parts throws here,
        ' outside the Try.
        tillParts = tillText.Split("/")
        TillDate = tillParts(2) & "-" & tillParts(1) & "-" & tillParts(0)

        Dim Dtab As New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()

            ' TIN is each customer's gross billed minus cash received minus adjustments, on
            ' non-cancelled invoices up to the date. DISTINCT counts each repeated bill row's
            ' totals once. Stax sums return balances the same way. A customer with no matching
            ' rows gets NULL rather than zero.
            Da = New MySqlDataAdapter("select c.Customer_ID, c.Customer_Name, c.Email, c.Mobile, c.Mobile2, c.PAN, c.RW_Points, c.Address, " & _
                                      "(SELECT (Sum( x.Gross_Bill ) - Sum( x.Cash_Received ) - Sum( x.Adjust_Amt )) FROM (SELECT DISTINCT Bill_No, Customer_ID, Gross_Bill, Cash_Received, Adjust_Amt FROM salesinvoice where Status<>'Cancel' AND Bill_Date <= @TillDate) x where x.Customer_ID=c.Customer_ID) TIN, " & _
                                      "(SELECT Sum( y.Bal_Amt) FROM (SELECT DISTINCT CN_No, Customer_ID, Bal_Amt FROM salesreturn where Return_Date <= @TillDate) y where y.Customer_ID=c.Customer_ID ) Stax " & _
                                      "from customer c GROUP BY c.Customer_ID", con)
            Da.SelectCommand.Parameters.AddWithValue("@TillDate", TillDate)
            Da.Fill(Dtab)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return Dtab
    End Function

    Sub Clear()
        ' Resets the date to today and hides the report again.
        dateTimePicker1.Value = DateTime.Now
        Me.ReportViewer1.RefreshReport()
        ReportViewer1.Visible = False
        dateTimePicker1.Focus()
    End Sub
    '**********************************************************************
    '**********************CLEAR CONTROLS FUNCTION*************************
    '******************CALL ON RESET BUTTON CLICK**************************
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Clear()
    End Sub
    '**********************************************************************
    '**************CLOSE FORM ON CLOSE BUTTON CLICK K**********************
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub dateTimePicker1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles dateTimePicker1.KeyPress
        Dim picker As System.Windows.Forms.DateTimePicker = CType(sender, System.Windows.Forms.DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            ' Enter moves focus to the next control in tab order instead of being passed to the
            ' picker.
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Return)) Then
                Me.SelectNextControl(picker, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub dateTimePicker2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        Dim picker As System.Windows.Forms.DateTimePicker = CType(sender, System.Windows.Forms.DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Return)) Then
                Me.SelectNextControl(picker, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
    '**********************************************************************
    '***************SEARCH FUNCTION FOR PARTICULAR TRANSACTION*************
    '*****************CALL ON SEARCH BUTTON CLICK***************************
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' An empty date marks the picker red and stops the search.
        If dateTimePicker1.Text = "" Then
            dateTimePicker1.BackColor = Color.Red
            dateTimePicker1.Focus()
        Else
            Dim tillText As String
            Dim tillParts() As String
            Dim TillDate As String

            tillText = dateTimePicker1.Text
            tillParts = tillText.Split("/")
            ' Reordered to month/day/year for invariant-culture parsing: "05/03/2024" becomes
            ' "03/05/2024", read as 5 March 2024.
            TillDate = tillParts(1) & "/" & tillParts(0) & "/" & tillParts(2)
            ReportViewer1.Visible = True

            ' Reset clears data sources and parameters from the previous search, so the Add calls
            ' below do not stack duplicates on repeated clicks.
            ReportViewer1.Reset()


            ' These names must match the dataset names defined in the .rdlc file, or the report
            ' cannot bind them.
            Dim rdDataSource2 As New ReportDataSource("Customer", LoadCustomerData)
            Dim rdDataSource3 As New ReportDataSource("Print", LoadPrintSetting)
            ' The last argument False keeps the parameter out of the viewer's parameter prompt
            ' area.
            Dim rdDTillDate As New ReportParameter("TillDate", Convert.ToDateTime(TillDate, CultureInfo.InvariantCulture), False)


            ' The report file location depends on whether the OS is 64-bit.
            If Environment.Is64BitOperatingSystem = True Then
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\SCustomerDues.rdlc"
            Else
                ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\SCustomerDues.rdlc"
            End If
            ReportViewer1.LocalReport.DataSources.Add(rdDataSource2)
            ReportViewer1.LocalReport.DataSources.Add(rdDataSource3)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rdDTillDate})
            Me.ReportViewer1.RefreshReport()
        End If

    End Sub

End Class
