' Builds a purchase statement for one vendor. The user picks the vendor by name, with
' autocomplete, or by mobile number, and either lookup puts the vendor ID into TextBox1. Button1
' then runs five queries, four of them filtered by that ID, and binds each result to a named data
' source of a local RDLC report. The lookup handlers and the filtered loaders share the con
' connection and the Da and cmd fields. Each opens and closes con within its own call, so one call
' must finish before the next starts. Clear brings the form back to its state after loading.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Configuration
Imports System.IO


Public Class PVendorWise

    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)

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
    ''' <summary>
    ''' Set only around the name assignment in TextBox2_KeyUp, so that textBox3_TextChanged does not
    ''' run a second lookup over the ID just found by mobile.
    ''' </summary>
    Dim skipNameLookup As Boolean

    ''' <summary>
    ''' The viewer stays hidden until Button1 builds a report, and focus starts in the name box so
    ''' typing can begin at once.
    ''' </summary>
    Private Sub PVendorWise_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
        Call LoadVendor()
        Me.textBox3.Focus()
    End Sub

    ''' <summary>
    ''' Uses its own local connection, which the adapter opens and closes during Fill, so the shared
    ''' con is left alone. Each call replaces the whole suggestion list, so vendors added since the
    ''' last call appear after Clear. Duplicate names are added as they are.
    ''' </summary>
    Private Sub LoadVendor()
        Try
            Dim conn As New MySqlConnection
            conn.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            Dim cmd As New MySqlCommand("SELECT Vendor_Name FROM vendor", conn)
            Dim ds As DataSet = New DataSet
            Dim adp As New MySqlDataAdapter(cmd)
            adp.Fill(ds, "vendor")

            Dim searchdata As AutoCompleteStringCollection = New AutoCompleteStringCollection
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                searchdata.Add(ds.Tables(0).Rows(i)("Vendor_Name").ToString())
            Next

            With Me.textBox3
                .AutoCompleteCustomSource = searchdata
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.CustomSource
                .Visible = True
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the print-setting row whose ID is '1' for the report's "Print" source. On an error the
    ''' message is shown and the caller still gets an empty table rather than Nothing.
    ''' </summary>
    Private Function LoadPrintSetting() As DataTable
        Dim Dta As New DataTable
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            Call con.Open()
            Da = New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
            Da.Fill(Dta)
            Call con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Call con.Close()
        End Try
        Return Dta
    End Function

    Private Function LoadPurchaseData() As DataTable
        Dim Dta As New DataTable
        Try

            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            Call con.Open()
            ' Groups invoice lines by Invoice_No, so Qty counts the rows of each invoice. The
            ' subquery sums the non-cancelled credit payments for that invoice into Ex_Dis_Amt.
            ' Example: an invoice with 3 rows and payments of 500, 200 and a cancelled 100 gives
            ' Qty 3 and Ex_Dis_Amt 700. An invoice with no payments gets NULL.
            Da = New MySqlDataAdapter("select Invoice_No, Invoice_Date, Count(ID) Qty, Total_Value, Total_Dis, Total_Tax, Gross_Bill, (Select Sum(cp.Pay_Amt) from creditpayment cp Where cp.Invoice_No=purchaseinvoice.Invoice_No AND cp.Status<>'Cancel') Ex_Dis_Amt " & _
                 " from purchaseinvoice Where Vendor_ID=@VendorID AND Status<>'Cancel' GROUP BY Invoice_No", con)
            ' The vendor ID is the text in TextBox1, filled by one of the lookups. If neither
            ' lookup found a vendor, it is an empty string.
            Da.SelectCommand.Parameters.AddWithValue("@VendorID", TextBox1.Text)
            Da.Fill(Dta)
            Call con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Call con.Close()
        End Try
        Return Dta
    End Function

    Private Function LoadPurchaseReturnData() As DataTable
        Dim Dta As New DataTable
        Try

            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            Call con.Open()
            ' Groups debit notes by DN_No, and Qty_Ret counts the rows of each note. Unlike the
            ' invoice query, this one has no Status filter.
            Da = New MySqlDataAdapter("select DN_No, Return_Date, Count(ID) Qty_Ret, Total_Value, Total_Ded, Total_Tax, Gross_Refund from purchasereturn Where Vendor_ID=@VendorID GROUP BY DN_No", con)
            Da.SelectCommand.Parameters.AddWithValue("@VendorID", TextBox1.Text)
            Da.Fill(Dta)
            Call con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Call con.Close()
        End Try
        Return Dta
    End Function

    Private Function LoadPaymentData() As DataTable
        Dim Dta As New DataTable
        Try

            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            Call con.Open()
            ' Returns one row for each non-cancelled payment of the vendor, with all columns.
            Da = New MySqlDataAdapter("select * from creditpayment Where Vendor_ID=@VendorID AND Status<>'Cancel'", con)
            Da.SelectCommand.Parameters.AddWithValue("@VendorID", TextBox1.Text)
            Da.Fill(Dta)
            Call con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Call con.Close()
        End Try
        Return Dta
    End Function

    Private Function LoadVendorData() As DataTable
        Dim Dta As New DataTable
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            Call con.Open()
            ' Returns the vendor's own record for the report's "Vendor" source.
            Da = New MySqlDataAdapter("select * from vendor Where Vendor_ID=@VendorID", con)
            Da.SelectCommand.Parameters.AddWithValue("@VendorID", TextBox1.Text)
            Da.Fill(Dta)
            Call con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Call con.Close()
        End Try
        Return Dta
    End Function

    ''' <summary>
    ''' Public, so other code can also reset the form. The autocomplete list is reloaded as part of
    ''' the reset.
    ''' </summary>
    Public Sub Clear()
        Me.textBox3.Text = ""
        Me.TextBox2.Text = ""
        Me.TextBox1.Text = ""
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
        Call LoadVendor()
        Me.textBox3.Focus()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Call Clear()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next tab-stop control. Marking the key handled keeps Enter from
    ''' being processed further by the text box.
    ''' </summary>
    Private Sub textBox3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles textBox3.KeyPress
        Dim frm As TextBox = DirectCast(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(frm, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Me.ReportViewer1.Visible = True
        ' Reset clears the report path and data sources from the last run, so sources added below
        ' do not build up over repeated clicks.
        Me.ReportViewer1.Reset()

        ' Each name must match a dataset name in the RDLC file, because the report binds sources
        ' by name and not by the order they are added. All five queries run before the path is
        ' set.
        Dim rd0 As New ReportDataSource("PurchaseInvoice", LoadPurchaseData())
        Dim rd1 As New ReportDataSource("PurchaseReturn", LoadPurchaseReturnData())
        Dim rd2 As New ReportDataSource("CreditPayment", LoadPaymentData())
        Dim rd4 As New ReportDataSource("Vendor", LoadVendorData())
        Dim rd3 As New ReportDataSource("Print", LoadPrintSetting())

        ' Picks the install folder by OS bitness. A 64-bit system uses the "Program Files (x86)"
        ' folder.
        If Environment.Is64BitOperatingSystem = True Then
            Me.ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\PVendorWise.rdlc"
        Else
            ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\PVendorWise.rdlc"
        End If
        Me.ReportViewer1.LocalReport.DataSources.Add(rd0)
        Me.ReportViewer1.LocalReport.DataSources.Add(rd1)
        Me.ReportViewer1.LocalReport.DataSources.Add(rd2)
        Me.ReportViewer1.LocalReport.DataSources.Add(rd4)
        Me.ReportViewer1.LocalReport.DataSources.Add(rd3)
        ' Renders the report with the five sources attached above.
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub textBox3_TextChanged(sender As System.Object, e As System.EventArgs) Handles textBox3.TextChanged
        ' Runs on every keystroke and matches the exact name only. When nothing matches, TextBox1
        ' is cleared and TextBox2 keeps its value. When several vendors share a name, the first
        ' row read wins.
        If skipNameLookup Then Exit Sub
        ' Cleared before the lookup so a partial or changed name never leaves an older vendor's ID
        ' behind.
        TextBox1.Text = ""
        If textBox3.Text <> "" Then
            Try

                ' Uses the same shared con and cmd as TextBox2_KeyUp.
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.CommandText = "select Vendor_ID, Mobile from vendor Where Vendor_Name=@VendorName"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@VendorName", Trim(textBox3.Text))
                cmd.Connection = con
                dr = cmd.ExecuteReader()
                If dr.Read = True Then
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

    ''' <summary>
    ''' Handles Enter alongside textBox3_KeyPress and sends focus to the mobile box.
    ''' </summary>
    Private Sub textBox3_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles textBox3.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.TextBox2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter in the mobile box moves on to Button1, so the report can be built from the keyboard.
    ''' </summary>
    Private Sub TextBox2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.Button1.Focus()
        End If
    End Sub

    Private Sub TextBox2_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyUp
        ' Runs after every key release, Enter included, so the vendor is looked up again for each
        ' partial mobile number typed. An empty box skips the lookup and changes nothing.
        If TextBox2.Text <> "" Then
            Dim str As String = ""
            Try

                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.CommandText = "select Vendor_Name, Vendor_ID from vendor Where Mobile=@Mobile"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Mobile", Trim(TextBox2.Text))
                cmd.Connection = con
                dr = cmd.ExecuteReader()
                ' Only the first vendor with this mobile is used. str stays empty when no row
                ' matches.
                If dr.Read = True Then
                    str = dr(0).ToString
                    TextBox1.Text = dr(1).ToString
                End If
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
            ' The shared connection is closed before this assignment. Setting the name fires
            ' textBox3_TextChanged, which is told to skip its name lookup here. When no vendor has
            ' this mobile, the name box is cleared and TextBox1 keeps its previous ID.
            skipNameLookup = True
            Me.textBox3.Text = str
            skipNameLookup = False
        End If
    End Sub
End Class
