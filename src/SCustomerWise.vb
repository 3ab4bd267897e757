' Builds a per-customer account report from a customer chosen by name or by mobile number. Either
' lookup puts the customer ID in TextBox1, and Button1 then runs six queries and binds their
' tables as named data sources to a local RDLC report; all but the print-settings query are keyed
' on that ID. The lookups and the report queries share the form-level connection, adapter and
' command, and each one opens and closes the connection around its own query. The skipNameLookup
' flag stops the name box's change handler from undoing a mobile lookup. TextBox1 is read when
' Button1 is clicked, so a customer must be resolved first.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports System
Imports System.Data
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

Public Class SCustomerWise

    Dim m_currentPageIndex As Integer
    Dim m_streams As IList(Of Stream)
    ''' <summary>
    ''' Shared by the Load* functions and both lookups; each one resets its connection string and
    ''' opens it, so each expects it closed on entry, because Open on an already open connection
    ''' throws.
    ''' </summary>
    Dim con As New MySqlConnection
    Dim con1 As New MySqlConnection
    Dim cmd As New MySqlCommand
    Dim cmd1 As New MySqlCommand
    Dim cmd2 As New MySqlCommand
    Dim cmd3 As New MySqlCommand
    Dim dr, dr1, dr2, dr3 As MySqlDataReader
    Dim ds As DataSet
    Dim Da As New MySqlDataAdapter
    Dim Dtab As New DataTable
    Dim Dtab1 As New DataTable
    Dim Dtab2 As New DataTable
    Dim Dtab3 As New DataTable
    Dim nextCounter As Integer
    ''' <summary>
    ''' True only while TextBox2_KeyUp writes the resolved name into textBox3; textBox3_TextChanged
    ''' checks it first and returns at once.
    ''' </summary>
    Dim skipNameLookup As Boolean

    ''' <summary>
    ''' Hides the viewer until a report is requested and fills the name suggestions before focus
    ''' goes to the name box.
    ''' </summary>
    Private Sub SalesCustomerWise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
        Call LoadCustomer()
        textBox3.Focus()
    End Sub

    Private Sub LoadCustomer()
        Dim conn As New MySqlConnection 'connection object 
        Try
            conn.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            ' Uses its own local connection instead of con; the adapter opens and closes it itself
            ' during Fill. Every row's name is added, so duplicate names are added more than once.
            Dim cmd As New MySqlCommand("SELECT Customer_Name FROM customer", conn) 'take the customer names from customer table 
            Dim DS As New DataSet
            Dim sda As New MySqlDataAdapter(cmd)
            sda.Fill(DS, "customer") 'fill the dataset with customer names  

            Dim coll2 As New AutoCompleteStringCollection
            For i = 0 To DS.Tables(0).Rows.Count - 1
                coll2.Add(DS.Tables(0).Rows(i).Item("Customer_Name").ToString)
            Next
            With textBox3
                .AutoCompleteCustomSource = coll2
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.CustomSource
                .Visible = True
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the print settings row whose ID is '1'. If Open or Fill throws, the error is shown and
    ''' the table is returned as filled so far, which is empty when the failure comes before any
    ''' row.
    ''' </summary>
    Private Function LoadPrintSetting() As DataTable
        Dim tb As New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Da = New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
            Da.Fill(tb)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return tb
    End Function

    Private Function LoadSalesData() As DataTable
        Dim tb As New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Grouping by Bill_No gives one row per bill, and Qty counts the rows that share it,
            ' so a bill stored as three rows gives Qty 3. Cancelled bills are left out.
            Da = New MySqlDataAdapter("select Bill_No, Bill_Date, Count(ID) Qty, Total_Value, Total_Dis, Total_Tax, Gross_Bill, Cash_Received, Adjust_Amt  from salesinvoice Where Customer_ID=@CustID AND Status<>'Cancel' GROUP BY Bill_No", con)
            ' The ID comes from TextBox1 as filled by the name or mobile lookup; the return,
            ' receipt, customer and point queries use the same value.
            Da.SelectCommand.Parameters.AddWithValue("@CustID", TextBox1.Text)
            Da.Fill(tb)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return tb
    End Function

    Private Function LoadSalesReturnData() As DataTable
        Dim tb As New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Grouped by credit note number in the same way, with Qty_Ret counting its rows.
            ' Unlike the sales query, no status filter is applied here.
            Da = New MySqlDataAdapter("select CN_No, Return_Date, Count(ID) Qty_Ret, Total_Value, Total_Ded, Total_Tax, Gross_Refund, Refund_Amt, Bal_Amt from salesreturn Where Customer_ID=@CustID GROUP BY CN_No", con)
            Da.SelectCommand.Parameters.AddWithValue("@CustID", TextBox1.Text)
            Da.Fill(tb)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return tb
    End Function

    Private Function LoadReceiptData() As DataTable
        Dim tb As New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Receipts are matched on the Cust_ID column, not Customer_ID, and cancelled receipts
            ' are excluded.
            Da = New MySqlDataAdapter("select * from creditreceipt Where Cust_ID=@CustID AND Status<>'Cancel'", con)
            Da.SelectCommand.Parameters.AddWithValue("@CustID", TextBox1.Text)
            Da.Fill(tb)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return tb
    End Function

    Private Function LoadCustomerData() As DataTable
        Dim tb As New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Da = New MySqlDataAdapter("select * from customer Where Customer_ID=@CustID", con)
            Da.SelectCommand.Parameters.AddWithValue("@CustID", TextBox1.Text)
            Da.Fill(tb)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return tb
    End Function

    Private Function LoadPointData() As DataTable
        Dim tb As New DataTable
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Da = New MySqlDataAdapter("select * from pointstrans Where Cust_ID=@CustID", con)
            Da.SelectCommand.Parameters.AddWithValue("@CustID", TextBox1.Text)
            Da.Fill(tb)
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Resets the form to its loaded state and reloads the suggestions, so customers added since
    ''' then are offered. Clearing textBox3 fires its TextChanged handler, which empties TextBox1
    ''' and skips the query because the text is empty.
    ''' </summary>
    Sub Clear()
        textBox3.Text = ""
        TextBox2.Text = ""
        TextBox1.Text = ""
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
        Call LoadCustomer()
        textBox3.Focus()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Clear()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub textBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles textBox3.KeyPress
        Dim t As TextBox = DirectCast(sender, TextBox)
        ' KeyDown handles Enter first and focuses TextBox2. This then selects the tab-stop control
        ' after textBox3, wrapping at the end, so where focus lands depends on the tab order.
        ' Marking the key handled keeps the Enter character out of the box.
        If Char.IsControl(e.KeyChar) = True Then
            If e.KeyChar.Equals(ChrW(Keys.Return)) Then
                Me.SelectNextControl(t, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.ReportViewer1.Visible = True
        ' Reset clears the previous report's path and data sources, so repeated clicks do not pile
        ' up duplicate sources.
        Me.ReportViewer1.Reset()
        ' Each name given to ReportDataSource must match a dataset name defined in the RDLC file,
        ' or the report cannot bind it.
        Dim MySalesData As ReportDataSource = New ReportDataSource("SalesInvoice", LoadSalesData)
        Dim MySalesReturnData As ReportDataSource = New ReportDataSource("SalesReturn", LoadSalesReturnData)
        Dim MyReceiptData As ReportDataSource = New ReportDataSource("CreditReceipt", LoadReceiptData)
        Dim MyCustomerData As ReportDataSource = New ReportDataSource("Customer", LoadCustomerData)
        Dim MyPrintData As ReportDataSource = New ReportDataSource("Print", LoadPrintSetting)
        Dim MyPointData As ReportDataSource = New ReportDataSource("Points", LoadPointData)
        ' The report file is read from a fixed install path; on a 64-bit OS the x86 Program Files
        ' folder is used.
        If Environment.Is64BitOperatingSystem Then
            Me.ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\SCustomerWise.rdlc"
        Else
            Me.ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\SCustomerWise.rdlc"
        End If
        Me.ReportViewer1.LocalReport.DataSources.Add(MySalesData)
        Me.ReportViewer1.LocalReport.DataSources.Add(MySalesReturnData)
        Me.ReportViewer1.LocalReport.DataSources.Add(MyReceiptData)
        Me.ReportViewer1.LocalReport.DataSources.Add(MyCustomerData)
        Me.ReportViewer1.LocalReport.DataSources.Add(MyPrintData)
        Me.ReportViewer1.LocalReport.DataSources.Add(MyPointData)
        ' Rendering happens here, after the path and all six sources are set.
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Runs a query on every keystroke. It fills the ID and mobile only when the typed text exactly
    ''' equals a stored name. Other text clears TextBox1 and leaves TextBox2 as it was.
    ''' </summary>
    Private Sub textBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBox3.TextChanged
        If skipNameLookup Then Exit Sub
        TextBox1.Text = ""
        If textBox3.Text <> "" Then
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.CommandText = "select Customer_ID, Mobile from customer Where Customer_Name=@Name"
                cmd.Parameters.Clear()
                ' The typed text is trimmed for the query, so a trailing space still matches the
                ' stored name.
                cmd.Parameters.AddWithValue("@Name", Trim(textBox3.Text))
                cmd.Connection = con
                dr = cmd.ExecuteReader
                ' Only the first returned row is used, so if two customers share a name, the
                ' database's row order decides whose ID is taken.
                If dr.Read Then
                    TextBox1.Text = dr(0).ToString
                    TextBox2.Text = dr(1).ToString
                End If
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
    End Sub

    Private Sub textBox3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textBox3.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Moves to the mobile box so the user can confirm or enter a number before running the
            ' report.
            TextBox2.Focus()
        End If
    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' A focused button is clicked by a further Enter press, so Enter, Enter runs the
            ' report.
            Button1.Focus()
        End If
    End Sub

    Private Sub TextBox2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyUp
        ' Runs a lookup on every key release while the box has text, using the trimmed number. An
        ' empty box runs nothing and leaves the ID and name untouched.
        If TextBox2.Text <> "" Then
            Dim name As String = ""
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.CommandText = "select Customer_Name, Customer_ID from customer Where Mobile=@Mobile"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Mobile", Trim(TextBox2.Text))
                cmd.Connection = con
                dr = cmd.ExecuteReader
                If dr.Read Then
                    ' Only the first matching row is used when several customers share one mobile
                    ' number.
                    name = dr(0).ToString
                    TextBox1.Text = dr(1).ToString
                End If
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
            ' This assignment fires textBox3_TextChanged, which skips its lookup while skipNameLookup
            ' is set, so TextBox1 and TextBox2 keep this customer's values. When no mobile matches,
            ' name stays empty, the name box is cleared, and TextBox1 keeps its earlier ID.
            skipNameLookup = True
            textBox3.Text = name
            skipNameLookup = False
        End If
    End Sub
End Class
