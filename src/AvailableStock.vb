' Lists items whose stock is above zero in a grid, narrowed by up to four filter boxes, and
' renders the same selection as a printable local report. On load, three lookup tables fill the
' autocomplete lists. Then the user's login type is read, which decides the grid columns and
' whether the total stock value and the print button appear. Every key release in a filter box
' reruns the grid query, and for admins the total is summed again from the grid. The shared
' connection `con` and adapter `Da` are reused by each query method, and `LoginType` must be set
' before `Itemdata` runs because it picks the column list.
Imports MySql.Data.MySqlClient
Imports System.Data
Imports System.Data.DataTable
Imports System.Configuration
Imports Microsoft.Reporting.WinForms
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.IO

Public Class AvailableStock
    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)
    ''' <summary>
    ''' Shared connection whose connection string is reassigned before each query; the adapter's
    ''' Fill opens and closes it when it is closed.
    ''' </summary>
    Dim con As New MySqlConnection
    Dim con1 As New MySqlConnection
    Dim cmd As New MySqlCommand
    Dim cmd1 As New MySqlCommand
    Dim dr As MySqlDataReader
    Dim dr1 As MySqlDataReader
    Dim ds As DataSet
    Dim Da As New MySqlDataAdapter
    Dim Dtab As New DataTable
    Dim Dtab1 As New DataTable
    Dim Dtab2 As New DataTable
    Dim Dtab3 As New DataTable
    Dim Dtab4 As New DataTable
    Dim nextCounter As Integer
    ''' <summary>
    ''' Holds the second column of the last matching login row; it stays empty when no row matches
    ''' or the lookup fails, which gives the non-admin view.
    ''' </summary>
    Dim LoginType As String = ""

    ''' <summary>
    ''' Autocomplete is loaded before `checklogin`, and `checklogin` also runs the first grid query,
    ''' so the grid is filled once the form appears.
    ''' </summary>
    Private Sub AvailableStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Focus()
        loaddata()
        checklogin()
        ReportViewer1.Visible = False
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Runs three independent blocks, so a failing table only loses its own suggestions: item names
    ''' feed TextBox3, group names feed TextBox2 and company names feed TextBox4.
    ''' </summary>
    Sub loaddata()
        '*********************************************************************************************************************************************
        'AUTO COMPLETE
        Dim conAutocomplete As New MySqlConnection
        Dim cmd As MySqlCommand
        Dim da As MySqlDataAdapter
        Dim ds As DataSet
        Dim i As Integer

        Try
            'SELECT Item_Name
            conAutocomplete.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            cmd = New MySqlCommand("SELECT Item_Name FROM item", conAutocomplete)
            ds = New DataSet
            da = New MySqlDataAdapter(cmd)
            ' Fill opens and closes `conAutocomplete` on its own, so the explicit Close below only
            ' matters when an error leaves it open.
            da.Fill(ds, "item")
            Dim namesData As New AutoCompleteStringCollection()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                namesData.Add(ds.Tables(0).Rows(i)("Item_Name").ToString)
            Next
            With TextBox3
                .AutoCompleteCustomSource = namesData
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.CustomSource
                .Visible = True
            End With
            conAutocomplete.Close()
        Catch myerror As Exception
            MsgBox(myerror.Message)
            conAutocomplete.Close()
        End Try

        Try
            'SELECT Group_Name
            conAutocomplete.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            cmd = New MySqlCommand("SELECT Group_Name FROM itemgroup", conAutocomplete)
            ds = New DataSet
            da = New MySqlDataAdapter(cmd)
            da.Fill(ds, "itemgroup")
            Dim namesData As New AutoCompleteStringCollection()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                namesData.Add(ds.Tables(0).Rows(i)("Group_Name").ToString)
            Next
            With TextBox2
                .AutoCompleteCustomSource = namesData
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.CustomSource
                .Visible = True
            End With
            conAutocomplete.Close()
        Catch myerror As Exception
            MsgBox(myerror.Message)
            conAutocomplete.Close()
        End Try

        Try
            'SELECT Company_Name
            conAutocomplete.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            cmd = New MySqlCommand("SELECT Company_Name FROM company", conAutocomplete)
            ds = New DataSet
            da = New MySqlDataAdapter(cmd)
            da.Fill(ds, "company")
            Dim namesData As New AutoCompleteStringCollection()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                namesData.Add(ds.Tables(0).Rows(i)("Company_Name").ToString)
            Next
            With TextBox4
                .AutoCompleteCustomSource = namesData
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.CustomSource
                .Visible = True
            End With
            conAutocomplete.Close()
        Catch myerror As Exception
            MsgBox(myerror.Message)
            conAutocomplete.Close()
        End Try
        '*********************************************************************************************************************************************
    End Sub

    ''' <summary>
    ''' Looks up `Login.Username` with a bound parameter, then shows the total label and print
    ''' button only for the exact text "Admin", which is case-sensitive.
    ''' </summary>
    Sub checklogin()
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select Login_Name,Login_Type,Last_Login,Reg_Date FROM login Where Login_Name=@LoginName"
            cmd.Connection = con
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@LoginName", Login.Username)
            dr = cmd.ExecuteReader
            ' If several rows match, the loop keeps overwriting, so the last row read wins.
            While dr.Read
                LoginType = dr.Item(1).ToString
            End While
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        If LoginType = "Admin" Then
            Label4.Visible = True
            Button1.Visible = True
            ' `TotalStock` must run after `Itemdata`, because it reads the grid that `Itemdata`
            ' just bound.
            Itemdata()
            TotalStock()
        Else
            Label4.Visible = False
            Button1.Visible = False
            Itemdata()
        End If
    End Sub

    Sub Itemdata()
        Dim _selection As String = ""

        If TextBox1.Text <> "" Then
            ' The missing leading space is harmless here, because the base query already ends with
            ' a space after `'0'`.
            _selection = "AND Barcode =@Barcode"
        End If

        If TextBox2.Text <> "" Then
            _selection = _selection & " AND Group_Name =@GroupName"
        End If

        If TextBox3.Text <> "" Then
            _selection = _selection & " AND Item_Name =@ItemName"
        End If

        If TextBox4.Text <> "" Then
            _selection = _selection & " AND Company_Name =@CompanyName"
        End If
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim

            DataGridView1.DataSource = Nothing ' Mono's grid keeps stale rows when its bound table is cleared and refilled
            Dtab.Clear()
            ds = New DataSet
            ' Admins get two extra columns, PRate and StockValue (Stock times P_Rate). StockValue
            ' is the twelfth column, at index 11, and `TotalStock` reads it.
            If LoginType = "Admin" Then
                Da = New MySqlDataAdapter("select Barcode, Item_Code ItemCode, Item_Name ItemName, Company_Name Company, Group_Name ItemGroup, Stock, Unit, Rack, P_Rate PRate, S_Rate SRate, MRP, ((Stock)*(P_Rate)) StockValue from item Where Stock > '0' " & _selection & " Order By Stock DESC", con)
            Else
                Da = New MySqlDataAdapter("select Barcode, Item_Code ItemCode, Item_Name ItemName, Company_Name Company, Group_Name ItemGroup, Stock, Unit, Rack, S_Rate SRate, MRP from item Where Stock > '0' " & _selection & " Order By Stock DESC", con)
            End If
            ' All four parameters are always bound, even those the query text does not use; only
            ' the ones named in `_selection` affect the result.
            Da.SelectCommand.Parameters.AddWithValue("@Barcode", TextBox1.Text)
            Da.SelectCommand.Parameters.AddWithValue("@GroupName", TextBox2.Text)
            Da.SelectCommand.Parameters.AddWithValue("@ItemName", TextBox3.Text)
            Da.SelectCommand.Parameters.AddWithValue("@CompanyName", TextBox4.Text)
            ' The same query runs twice: once into the form-level DataSet, and once into `Dtab`,
            ' the table the grid shows. `Dtab` is cleared first so rows don't pile up across key
            ' presses.
            Da.Fill(ds, "item")
            Da.Fill(Dtab)
            DataGridView1.DataSource = Dtab
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Walks grid rows from 0 up to `Rows.Count - 2`, so the last grid row is left out. Each
    ''' StockValue is rounded to 2 places before adding, using .NET's default round-half-to-even.
    ''' For example, values 2.5 and 3.125 sum to 2.5 + 3.12 = 5.62.
    ''' </summary>
    Sub TotalStock()
        Dim Amt As Double = 0
        Dim row As Integer = 0

        While row < DataGridView1.Rows.Count - 1
            Amt = Amt + Math.Round(Convert.ToDouble(DataGridView1.Item(11, row).Value), 2)
            row += 1
        End While
        Label4.Text = "Total Stock Value : " & Amt.ToString
    End Sub

    ''' <summary>
    ''' Each key release re-queries the database, so the grid narrows as the user types. The four
    ''' KeyUp handlers are identical.
    ''' </summary>
    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        Itemdata()
        If LoginType = "Admin" Then
            TotalStock()
        End If
    End Sub
    Private Sub TextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyUp
        Itemdata()
        If LoginType = "Admin" Then
            TotalStock()
        End If
    End Sub
    Private Sub TextBox3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3.KeyUp
        Itemdata()
        If LoginType = "Admin" Then
            TotalStock()
        End If
    End Sub
    Private Sub TextBox4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox4.KeyUp
        Itemdata()
        If LoginType = "Admin" Then
            TotalStock()
        End If
    End Sub

    ''' <summary>
    ''' Empties every filter and hides any shown report before re-querying, so the grid returns to
    ''' all items with stock above zero.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        ReportViewer1.Visible = False
        Itemdata()
        If LoginType = "Admin" Then
            TotalStock()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns the printsetting row with ID 1 as a table, and the report receives it as its "Print"
    ''' data source. The call is not wrapped in Try, so a database error goes to the caller.
    ''' </summary>
    Private Function LoadPrintSetting() As DataTable

        '******************************PRINT SETTING******************************
        con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
        Dim Dtab2 As New DataTable
        Da = New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
        Da.Fill(Dtab2)
        Return Dtab2
        '******************************PRINT SETTING******************************

    End Function

#Region "Load Items Data"
    ''' <summary>
    ''' Repeats the same filter building as `Itemdata`, but selects every item column so the report
    ''' can use any field. On failure it shows the message and returns an empty table, which gives a
    ''' report with no item rows.
    ''' </summary>
    Private Function LoadStockData() As DataTable

        Dim _selection As String = ""

        If TextBox1.Text <> "" Then
            _selection = "AND Barcode =@Barcode"
        End If

        If TextBox2.Text <> "" Then
            _selection = _selection & " AND Group_Name =@GroupName"
        End If

        If TextBox3.Text <> "" Then
            _selection = _selection & " AND Item_Name =@ItemName"
        End If

        If TextBox4.Text <> "" Then
            _selection = _selection & " AND Company_Name =@CompanyName"
        End If

        Dim Dtab3 As New DataTable
        Try
            'SELECT *
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            Da = New MySqlDataAdapter("select * from item Where Stock > '0' " & _selection & " Order By Stock DESC", con)
            Da.SelectCommand.Parameters.AddWithValue("@Barcode", TextBox1.Text)
            Da.SelectCommand.Parameters.AddWithValue("@GroupName", TextBox2.Text)
            Da.SelectCommand.Parameters.AddWithValue("@ItemName", TextBox3.Text)
            Da.SelectCommand.Parameters.AddWithValue("@CompanyName", TextBox4.Text)
            Da.Fill(Dtab3)
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Return Dtab3

    End Function
    '******************************************************************
#End Region

    ''' <summary>
    ''' Builds a caption for the report from the non-empty filters. For example, barcode "8901" and
    ''' company "Delta" give " ( BARCODE : 8901 COMPANY : Delta )". With no filters the caption
    ''' stays empty.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim _filter As String = ""
        If TextBox1.Text <> "" Or TextBox2.Text <> "" Or TextBox3.Text <> "" Or TextBox4.Text <> "" Then
            _filter = " ("
            If TextBox1.Text <> "" Then
                _filter = _filter & " BARCODE : " & TextBox1.Text
            End If
            If TextBox2.Text <> "" Then
                _filter = _filter & " GROUP : " & TextBox2.Text
            End If
            If TextBox3.Text <> "" Then
                _filter = _filter & " NAME : " & TextBox3.Text
            End If
            If TextBox4.Text <> "" Then
                _filter = _filter & " COMPANY : " & TextBox4.Text
            End If
            _filter = _filter & " )"
        End If

        ReportViewer1.Visible = True
        ' Reset clears the previous report state, including its data sources, so the two Add calls
        ' below don't stack up on repeated clicks.
        ReportViewer1.Reset()
        '*************************************************************

        Dim rdsMain As New ReportDataSource("Item", LoadStockData) 'to pass dataTable
        Dim rdsMain2 As New ReportDataSource("Print", LoadPrintSetting) 'to pass dataTable

        ' The third argument, False, keeps the parameter visible. The report must declare a
        ' parameter named "filter", or SetParameters raises an error.
        Dim rp1 As New ReportParameter("filter", _filter, False) 'pass parameter values to report

        '*************************************************************
        ' On a 64-bit OS a 32-bit install goes under Program Files (x86), so the path is chosen by
        ' the OS bitness.
        If System.Environment.Is64BitOperatingSystem Then
            ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\AvailableStockReport.rdlc"
        Else
            ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\AvailableStockReport.rdlc"
        End If
        ReportViewer1.LocalReport.DataSources.Add(rdsMain)
        ReportViewer1.LocalReport.DataSources.Add(rdsMain2)

        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rp1}) 'pass perameters to report

        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' On Enter, moves to the next control in tab order and marks the key handled, so the box does
    ''' not process the carriage return itself. TextBox1 has no KeyDown handler, so this tab-order
    ''' move is its only Enter navigation.
    ''' </summary>
    Private Sub textBox1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim txt As TextBox = CType(sender, TextBox)

        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                Me.SelectNextControl(txt, True, True, False, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub textBox2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox2.KeyPress
        Dim txt As TextBox = CType(sender, TextBox)

        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                Me.SelectNextControl(txt, True, True, False, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub textBox3_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox3.KeyPress
        Dim txt As TextBox = CType(sender, TextBox)

        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                Me.SelectNextControl(txt, True, True, False, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub textBox4_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox4.KeyPress
        Dim txt As TextBox = CType(sender, TextBox)

        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                Me.SelectNextControl(txt, True, True, False, True)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter walks the filter boxes in a fixed chain, TextBox2 to TextBox3 to TextBox4, regardless
    ''' of tab order.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            TextBox3.Focus()
        End If
    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3.KeyDown
        If e.KeyCode = Keys.Enter Then
            TextBox4.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The chain ends on the print button, which is hidden for non-admins.
    ''' </summary>
    Private Sub TextBox4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox4.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.Focus()
        End If
    End Sub

End Class
