' Shows every recorded movement of one barcoded item, together with that item's master details.
' Button21_Click runs four queries in turn on the shared connection and appends each result to
' DataGridView6 in this order: purchases, purchase returns, sales, sales returns. A fifth query
' then fills the detail labels from the item table. Each reader is disposed before the next
' command runs, because a MySqlConnection allows only one open reader at a time. Button20 puts the
' form back to its empty state, and pressing Enter in the barcode box moves focus on.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Security.Permissions
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Public Class ItemTransaction
    Dim m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)
    ''' <summary>
    ''' Shared by every query in Button21_Click. Its connection string is read again from the
    ''' MySQLConn configuration entry at the start of each search, and it is closed at the end of
    ''' both the success path and the error path.
    ''' </summary>
    Dim con As New MySqlConnection
    Dim con1 As New MySqlConnection
    Dim cmd As New MySqlCommand
    Dim cmd1 As New MySqlCommand
    Dim cmd2 As New MySqlCommand
    Dim cmd3 As New MySqlCommand
    Dim cmd4 As New MySqlCommand
    Dim dr As MySqlDataReader
    Dim dr1 As MySqlDataReader
    Dim dr2 As MySqlDataReader
    Dim dr3 As MySqlDataReader
    Dim dr4 As MySqlDataReader
    Dim ds As DataSet
    Dim Da As New MySqlDataAdapter
    Dim Dtab As New DataTable
    Dim Dtab1 As New DataTable
    Dim Dtab2 As New DataTable
    Dim Dtab3 As New DataTable
    Dim Dtab4 As New DataTable
    Dim nextCounter As Integer
    Private Sub ItemTransaction_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Focus starts in the barcode box so the user can type or scan at once.
        TextBox47.Focus()

        Label94.Visible = False
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click

        ' The grid is emptied first, so the running index i always matches the index of the row
        ' that Rows.Add has just appended.
        DataGridView6.Rows.Clear()
        ' A blank barcode never reaches the database; the user gets a prompt instead.
        If TextBox47.Text <> "" Then
            Dim i As Integer = 0
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                ' Cancelled purchase invoices are excluded here and cancelled sales are excluded
                ' further down. The two return tables are queried without a status filter.
                cmd.CommandText = "select Item_Name, Invoice_No, Invoice_Date, Vendor_Name, Qty, Free_Qty from purchaseinvoice Where Barcode=@Barcode AND Status<>'Cancel'"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Barcode", Trim(TextBox47.Text))
                cmd.Connection = con
                dr = cmd.ExecuteReader
                ' The item-name label is shown only if at least one purchase row is read. It then
                ' holds the name from the last purchase row, even when returns or sales also
                ' exist.
                Label94.Visible = False
                While dr.Read
                    Label94.Visible = True
                    Label94.Text = dr(0).ToString
                    DataGridView6.Rows.Add(1)
                    ' Convert.ToDateTime or CDbl throws on a null column. The Catch then shows the
                    ' message, and any rows already added stay in the grid.
                    DataGridView6(0, i).Value = Convert.ToDateTime(dr(2)).ToString("dd/MM/yyyy")
                    DataGridView6(0, i).Style.ForeColor = Color.DarkBlue
                    DataGridView6(1, i).Value = dr(1).ToString
                    DataGridView6(1, i).Style.ForeColor = Color.DarkBlue
                    DataGridView6(2, i).Value = dr(3).ToString
                    DataGridView6(2, i).Style.ForeColor = Color.DarkBlue
                    ' The quantity shown is the billed quantity plus the free quantity, so Qty 10
                    ' with Free_Qty 2 appears as "12".
                    DataGridView6(3, i).Value = (CDbl(dr(4)) + CDbl(dr(5))).ToString
                    DataGridView6(3, i).Style.ForeColor = Color.DarkBlue
                    DataGridView6(4, i).Value = "Purchase"
                    DataGridView6(4, i).Style.ForeColor = Color.DarkBlue
                    i = i + 1
                End While
                dr.Dispose()
                ' Rows are colour-coded by type: purchases and sales returns are DarkBlue,
                ' purchase returns and sales are DarkRed.
                cmd1.CommandText = "select DN_No, Return_Date, Vendor_Name, Qty_Ret, Free_Qty from purchasereturn Where Barcode=@Barcode"
                cmd1.Parameters.Clear()
                cmd1.Parameters.AddWithValue("@Barcode", Trim(TextBox47.Text))
                cmd1.Connection = con
                dr1 = cmd1.ExecuteReader
                While dr1.Read
                    DataGridView6.Rows.Add(1)
                    DataGridView6(0, i).Value = Convert.ToDateTime(dr1(1)).ToString("dd/MM/yyyy")
                    DataGridView6(0, i).Style.ForeColor = Color.DarkRed
                    DataGridView6(1, i).Value = dr1(0).ToString
                    DataGridView6(1, i).Style.ForeColor = Color.DarkRed
                    DataGridView6(2, i).Value = dr1(2).ToString
                    DataGridView6(2, i).Style.ForeColor = Color.DarkRed
                    ' Returned and free quantities are added together, in the same way as for
                    ' purchases.
                    DataGridView6(3, i).Value = (CDbl(dr1(3)) + CDbl(dr1(4))).ToString
                    DataGridView6(3, i).Style.ForeColor = Color.DarkRed
                    DataGridView6(4, i).Value = "Purchase Return"
                    DataGridView6(4, i).Style.ForeColor = Color.DarkRed
                    i = i + 1
                End While
                dr1.Dispose()
                cmd2.CommandText = "select Bill_No, Bill_Date, Party_Name, Qty from salesinvoice Where Barcode=@Barcode AND Status<>'Cancel'"
                cmd2.Parameters.Clear()
                cmd2.Parameters.AddWithValue("@Barcode", Trim(TextBox47.Text))
                cmd2.Connection = con
                dr2 = cmd2.ExecuteReader
                While dr2.Read
                    DataGridView6.Rows.Add(1)
                    DataGridView6(0, i).Value = Convert.ToDateTime(dr2(1)).ToString("dd/MM/yyyy")
                    DataGridView6(0, i).Style.ForeColor = Color.DarkRed
                    DataGridView6(1, i).Value = dr2(0).ToString
                    DataGridView6(1, i).Style.ForeColor = Color.DarkRed
                    DataGridView6(2, i).Value = dr2(2).ToString
                    DataGridView6(2, i).Style.ForeColor = Color.DarkRed
                    ' Sales rows have no free quantity, so Qty is shown as text without being
                    ' added to anything.
                    DataGridView6(3, i).Value = dr2(3).ToString
                    DataGridView6(3, i).Style.ForeColor = Color.DarkRed
                    DataGridView6(4, i).Value = "Sale"
                    DataGridView6(4, i).Style.ForeColor = Color.DarkRed
                    i = i + 1
                End While
                dr2.Dispose()
                cmd3.CommandText = "select CN_No, Return_Date, Party_Name, Qty_Ret from salesreturn Where Barcode=@Barcode"
                cmd3.Parameters.Clear()
                cmd3.Parameters.AddWithValue("@Barcode", Trim(TextBox47.Text))
                cmd3.Connection = con
                dr3 = cmd3.ExecuteReader
                While dr3.Read
                    DataGridView6.Rows.Add(1)
                    DataGridView6(0, i).Value = Convert.ToDateTime(dr3(1)).ToString("dd/MM/yyyy")
                    DataGridView6(0, i).Style.ForeColor = Color.DarkBlue
                    DataGridView6(1, i).Value = dr3(0).ToString
                    DataGridView6(1, i).Style.ForeColor = Color.DarkBlue
                    DataGridView6(2, i).Value = dr3(2).ToString
                    DataGridView6(2, i).Style.ForeColor = Color.DarkBlue
                    DataGridView6(3, i).Value = dr3(3).ToString
                    DataGridView6(3, i).Style.ForeColor = Color.DarkBlue
                    DataGridView6(4, i).Value = "Sale Return"
                    DataGridView6(4, i).Style.ForeColor = Color.DarkBlue
                    i = i + 1
                End While
                dr3.Dispose()
                ' Only the first matching item row is used. The labels map in order to Rack,
                ' Stock, Group_Name, MRP, Custom3 and PCode, and all of them fall back to "--"
                ' when the barcode is not in the item table.
                cmd4.CommandText = "select Rack, Stock, Group_Name, MRP, Custom3, PCode from item Where Barcode=@Barcode"
                cmd4.Parameters.Clear()
                cmd4.Parameters.AddWithValue("@Barcode", Trim(TextBox47.Text))
                cmd4.Connection = con
                dr4 = cmd4.ExecuteReader
                If dr4.Read Then
                    Label104.Text = dr4(0).ToString
                    Label103.Text = dr4(1).ToString
                    Label102.Text = dr4(2).ToString
                    Label101.Text = dr4(3).ToString
                    Label100.Text = dr4(4).ToString
                    Label105.Text = dr4(5).ToString
                Else
                    Label104.Text = "--"
                    Label103.Text = "--"
                    Label102.Text = "--"
                    Label101.Text = "--"
                    Label100.Text = "--"
                    Label105.Text = "--"
                End If
                dr4.Dispose()
                con.Close()
            Catch ex As Exception
                ' Any failure while opening, querying or converting ends the search here. The grid
                ' keeps whatever rows were added before the failure, and the labels keep their
                ' previous text.
                MsgBox(ex.Message)
                con.Close()
            End Try
        Else
            MsgBox("Please Enter the Barcode !!!")
        End If
    End Sub

    ''' <summary>
    ''' Lets Enter, for example from a barcode scanner, move focus to the next control in tab order,
    ''' wrapping around at the end. The key is marked handled so the text box does not process it
    ''' further.
    ''' </summary>
    Private Sub TextBox47_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox47.KeyPress
        Dim buttonTextBox As TextBox = DirectCast(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(buttonTextBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        ' Restores the same blank state as a fresh form: empty barcode, hidden name label, "--"
        ' placeholders and an empty grid. Focus then returns to the barcode box for the next
        ' lookup.
        TextBox47.Text = ""
        Label94.Visible = False
        Label104.Text = "--"
        Label103.Text = "--"
        Label102.Text = "--"
        Label101.Text = "--"
        Label100.Text = "--"
        Label105.Text = "--"
        DataGridView6.Rows.Clear()
        TextBox47.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
