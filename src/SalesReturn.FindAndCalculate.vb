' Computes one returned item's deduction, tax and refund from the quantity, rate and percent
' boxes, and re-checks the returned quantity against the purchased quantity on every key up before
' recalculating. It also lets the user search saved returns by bill number in Panel3 and reload a
' chosen return into the form. A row picked in DataGridView5, by click or Ctrl+S, puts its first
' column (CN_No, by the select order used by LoadCN and the TextBox26 search) into textBox1 and
' calls LoadReturnData. Every query shares the class-level con, cmd, dr, da, ds and Dtab1: each
' method resets the connection string, opens, and closes con in both its success and catch paths,
' so one call finishes with con before the next reuses it.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports MySql.Data.MySqlClient
Imports System.Configuration
Partial Public Class SalesReturn
    Inherits Form

    ''' <summary>
    ''' Pressing Ctrl alone shows Panel2 over Panel1 and reruns LoadItem. End jumps to TextBox21,
    ''' and Insert calls Button1_Click with this key event. TextBox35, textBox8 and textBox13 repeat
    ''' the same End and Insert pair, so the shortcuts work from any of these boxes.
    ''' </summary>
    Private Sub TextBox18_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox18.KeyDown
        If e.KeyCode = Keys.ControlKey Then
            Panel2.Show()
            Panel1.Hide()
            LoadItem()
        End If
        If e.KeyCode = Keys.End Then
            TextBox21.Focus()
        End If
        If e.KeyCode = Keys.Insert Then
            Call Button1_Click(sender, e)
        End If
    End Sub
    Private Sub TextBox35_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox35.KeyDown
        If e.KeyCode = Keys.End Then
            TextBox21.Focus()
        End If
        If e.KeyCode = Keys.Insert Then
            Call Button1_Click(sender, e)
        End If
    End Sub
    Private Sub textBox8_KeyDown(sender As Object, e As KeyEventArgs) Handles textBox8.KeyDown
        If e.KeyCode = Keys.End Then
            TextBox21.Focus()
        End If
        If e.KeyCode = Keys.Insert Then
            Call Button1_Click(sender, e)
        End If
    End Sub

    Private Sub textBox13_KeyDown(sender As Object, e As KeyEventArgs) Handles textBox13.KeyDown
        If e.KeyCode = Keys.End Then
            TextBox21.Focus()
        End If
        If e.KeyCode = Keys.Insert Then
            Call Button1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Each step rounds to 2 places before the next uses it, so changing the order or dropping a
    ''' round moves the totals by a paisa or more. Example: TextBox34=10, TextBox35=2, textBox8=3,
    ''' TextBox16=150, textBox13=10, textBox15=12 gives qty=23, pieceRate=15, grossAmt=345, dedAmt=34.5, taxableAmt=310.5,
    ''' taxAmt=37.26. With TI="Included", itemAmt=307.74 and textBox11=310.5. Otherwise itemAmt=345 and
    ''' textBox11=347.76.
    ''' </summary>
    Public Sub Calculate()
        Dim qty As Double = 0
        Dim pieceRate As Double = 0
        Dim grossAmt As Double = 0
        Dim dedAmt As Double = 0
        Dim taxableAmt As Double = 0
        Dim taxAmt As Double = 0
        Dim itemAmt As Double = 0

        qty = Val(TextBox34.Text) * Val(TextBox35.Text) + Val(textBox8.Text)
        ' A blank or zero TextBox34 skips the division, so pieceRate stays 0 and every total below is
        ' 0.
        If Val(TextBox34.Text) <> 0 Then
            pieceRate = Math.Round(Val(TextBox16.Text) / Val(TextBox34.Text), 2)
        End If
        grossAmt = Math.Round(qty * pieceRate, 2)
        dedAmt = Math.Round(grossAmt * (Val(textBox13.Text) / 100), 2)
        taxableAmt = Math.Round(grossAmt - dedAmt, 2)
        taxAmt = Math.Round(taxableAmt * (Val(textBox15.Text) / 100), 2)
        ' Only the exact string "Included" takes the tax out of the refund base. Any other value,
        ' including blank, leaves itemAmt equal to grossAmt.
        If TI = "Included" Then
            itemAmt = grossAmt - taxAmt
        Else
            itemAmt = grossAmt
        End If

        ' The Doubles are converted to text implicitly, so trailing zeros are dropped: 34.5 shows
        ' as 34.5, not 34.50.
        textBox12.Text = dedAmt
        textBox14.Text = taxAmt
        TextBox25.Text = itemAmt
        ' With "Included", tax is subtracted from itemAmt and added back here, so textBox11 equals
        ' taxableAmt. In any other case textBox11 is taxableAmt plus taxAmt.
        textBox11.Text = (itemAmt - dedAmt) + taxAmt
    End Sub
    Private Sub TextBox35_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox35.KeyUp
        Dim PQ As Integer = 0
        Dim RQ As Integer = 0
        ' PQ and RQ use the same unit as qty in Calculate: the count times TextBox34, plus the
        ' loose count. Example: Label34=2, Label35=5, TextBox34=10 gives PQ=25. Assigning to
        ' Integer rounds any fraction.
        PQ = Val(Label34.Text) * Val(TextBox34.Text) + Val(Label35.Text)
        RQ = Val(TextBox35.Text) * Val(TextBox34.Text) + Val(textBox8.Text)

        ' A negative count skips both the check and the recalculation. When the check fails, the
        ' box is reset to "0" but Calculate is not called, so the amount boxes keep the values
        ' from the last key that passed.
        If Val(TextBox35.Text) >= 0 Then
            ' Equality passes, so the whole purchase can be returned. With PQ=25 and TextBox34=10,
            ' TextBox35=2 with textBox8=5 gives RQ=25 and recalculates, while textBox8=6 gives 26
            ' and shows the message.
            If RQ <= PQ Then
                Calculate()
            ElseIf RQ > PQ Then
                MessageBox.Show("Returned Quantity Should Not Be Greater Than Purchased Quantity")
                TextBox35.Text() = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same PQ/RQ check as TextBox35_KeyUp, but the sign guard and the reset apply to
    ''' textBox8.
    ''' </summary>
    Private Sub textBox8_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox8.KeyUp

        Dim PQ As Integer = 0
        Dim RQ As Integer = 0
        PQ = Val(Label34.Text) * Val(TextBox34.Text) + Val(Label35.Text)
        RQ = Val(TextBox35.Text) * Val(TextBox34.Text) + Val(textBox8.Text)

        If Val(textBox8.Text) >= 0 Then
            If RQ <= PQ Then
                Calculate()
            ElseIf RQ > PQ Then
                MessageBox.Show("Returned Quantity Should Not Be Greater Than Purchased Quantity")
                textBox8.Text() = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The deduction percent recalculates without the quantity check. Val reads a cleared box as 0,
    ''' so clearing it recalculates with no deduction, while a negative entry leaves the totals
    ''' unchanged.
    ''' </summary>
    Private Sub textBox13_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox13.KeyUp
        If Val(textBox13.Text) >= 0 Then
            Calculate()
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+X on the focused button runs its own click handler, and Button11 below does the same.
    ''' </summary>
    Private Sub Button9_KeyDown(sender As Object, e As KeyEventArgs) Handles Button9.KeyDown
        If (e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control) Then
            Call Button9_Click(sender, e)
        End If
    End Sub

    Private Sub Button11_KeyDown(sender As Object, e As KeyEventArgs) Handles Button11.KeyDown
        If (e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control) Then
            Call Button11_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+X runs Button11_Click. Ctrl+S copies the current row's first cell into TextBox18 and
    ''' closes Panel2.
    ''' </summary>
    Private Sub DataGridView3_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView3.KeyDown
        If (e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control) Then
            Call Button11_Click(sender, e)
        End If
        If (e.KeyCode = Keys.S AndAlso e.Modifiers = Keys.Control) Then
            Dim rowindex As Integer
            If DataGridView3.CurrentRow Is Nothing Then Exit Sub
            rowindex = DataGridView3.CurrentRow.Index

            ' A blank cell fails the <> "" test, which leaves TextBox18 unchanged and Panel2 open.
            If DataGridView3.Item(0, rowindex).Value <> "" Then
                TextBox18.Text = DataGridView3.Item(0, rowindex).Value
                Panel2.Hide()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl+S has no blank-cell test here: the first cell of the current row always goes into
    ''' TextBox2, Panel1 closes, and focus returns to TextBox2.
    ''' </summary>
    Private Sub DataGridView2_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView2.KeyDown
        If (e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control) Then
            Call Button9_Click(sender, e)
        End If
        If (e.KeyCode = Keys.S AndAlso e.Modifiers = Keys.Control) Then
            Dim rowindex As Integer
            If DataGridView2.CurrentRow Is Nothing Then Exit Sub
            rowindex = DataGridView2.CurrentRow.Index

            TextBox2.Text = DataGridView2.Item(0, rowindex).Value
            Panel1.Hide()
            TextBox2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' SelectNextControl moves forward through tab stops, including nested controls, and wraps past
    ''' the last one. Setting e.Handled keeps the Enter character out of the box.
    ''' </summary>
    Private Sub TextBox20_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox20.KeyPress
        Dim txtQty As TextBox = DirectCast(sender, TextBox)
        If Char.IsControl(e.KeyChar) = True Then

            If (e.KeyChar.Equals(ChrW(Keys.Enter))) Then
                SelectNextControl(txtQty, True, True, True, True)
                e.Handled = True
            End If

        End If
    End Sub
    Private Sub TextBox24_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox24.KeyPress
        Dim txtQty As TextBox = DirectCast(sender, TextBox)
        If Char.IsControl(e.KeyChar) = True Then

            If (e.KeyChar.Equals(ChrW(Keys.Enter))) Then
                SelectNextControl(txtQty, True, True, True, True)
                e.Handled = True
            End If

        End If
    End Sub

    Private Sub TextBox24_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox24.KeyDown

        If (e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control) Then
            Call Button11_Click(sender, e)
        End If

    End Sub
    Private Sub ComboBox3_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles ComboBox3.KeyPress
        Dim txtQty As ComboBox = DirectCast(sender, ComboBox)
        If Char.IsControl(e.KeyChar) = True Then
            ' If the pressed key is RETURN on the keyboard (enter key id 13), move the cursor to the next form element by emulating the TAB key
            If (e.KeyChar.Equals(ChrW(Keys.Enter))) Then
                ' The fourth argument is False, unlike the textbox handlers, so controls inside
                ' child containers are not considered when picking the next stop.
                SelectNextControl(txtQty, True, True, False, True)
                e.Handled = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' While textBox7 has text, each key up reopens Panel2, reruns LoadItem, and moves the text
    ''' into TextBox24. The caret is placed at the end, so typing carries on in TextBox24.
    ''' </summary>
    Private Sub textBox7_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox7.KeyUp
        If textBox7.Text <> "" Then
            Panel2.Show()
            Panel1.Hide()
            LoadItem()
            TextBox24.Focus()
            TextBox24.Text = textBox7.Text
            TextBox24.SelectionStart = TextBox24.TextLength
        End If
    End Sub

    ''' <summary>
    ''' Run is reached only while textBox1 holds a CN number. LoadReturnData enables this button
    ''' after a load.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If textBox1.Text <> "" Then
            Call Run()

        End If
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Panel1.Hide()
        Panel2.Hide()
        Panel3.Show()
        TextBox26.Focus()
    End Sub
    ''' <summary>
    ''' The grid's contents depend on the login type. Admin sees every return, and other users see
    ''' only rows with their own Login_Name. If the login type lookup fails or finds no row, loginType stays
    ''' empty and the grid is left unchanged.
    ''' </summary>
    Public Sub LoadCN()
        Dim loginType As String = ""
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            cmd.CommandText = "select Login_Type from login Where Login_Name=@LoginName"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@LoginName", Trim(Login.Username))
            cmd.Connection = con
            dr = cmd.ExecuteReader
            ' If several login rows share the name, the last one read sets loginType.
            While dr.Read
                loginType = dr.Item(0).ToString
            End While
            con.Close()
        Catch myerror As Exception
            MsgBox(myerror.Message)
            con.Close()
        End Try
        If loginType <> "" Then
            If loginType = "Admin" Then
                Try
                    con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                    ' Dtab1 is cleared before the fill because DataTable.Fill appends rows;
                    ' without the clear, repeated calls would stack duplicates. The query runs
                    ' twice, once into the new ds and once into Dtab1, and only Dtab1 is bound to
                    ' the grid.
                    Dtab1.Clear()
                    ds = New DataSet
                    ' Rows come highest ID first. con is not opened here because DataAdapter.Fill
                    ' opens a closed connection and closes it again.
                    da = New MySqlDataAdapter("select CN_No, Bill_No, Party_Name, Sales_Type, Return_Date, Tax_Type,Total_Value, Total_Ded, Total_Tax, Gross_Refund, Remark from salesreturn Order By ID Desc", con)
                    da.Fill(ds, "salesreturn")
                    da.Fill(Dtab1)
                    DataGridView5.DataSource = Dtab1

                    TextBox26.Focus()
                    con.Close()
                Catch myerror As Exception
                    MsgBox(myerror.Message)
                    con.Close()
                End Try
            Else
                Try
                    con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                    Dtab1.Clear()
                    ds = New DataSet
                    da = New MySqlDataAdapter("select CN_No, Bill_No, Party_Name, Sales_Type, Return_Date, Tax_Type,Total_Value, Total_Ded, Total_Tax, Gross_Refund, Remark from salesreturn Where Login_Name=@LoginName Order By ID Desc", con)
                    da.SelectCommand.Parameters.AddWithValue("@LoginName", Login.Username)
                    da.Fill(ds, "salesreturn")
                    da.Fill(Dtab1)
                    DataGridView5.DataSource = Dtab1

                    TextBox26.Focus()
                    con.Close()
                Catch myerror As Exception
                    MsgBox(myerror.Message)
                    con.Close()
                End Try

                End If
        End If
    End Sub

    ''' <summary>
    ''' Every keystroke repeats the login-type lookup and then reruns the search. The pattern wraps
    ''' the text in %, so "12" matches any Bill_No containing 12, and a % or _ typed by the user
    ''' also acts as a wildcard. Clearing the box unbinds the grid instead of reloading the full
    ''' list.
    ''' </summary>
    Private Sub TextBox26_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox26.KeyUp
        If TextBox26.Text <> "" Then
            Dim loginType As String = ""
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()
                cmd.CommandText = "select Login_Type from login Where Login_Name=@LoginName"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@LoginName", Trim(Login.Username))
                cmd.Connection = con
                dr = cmd.ExecuteReader
                While dr.Read
                    loginType = dr.Item(0).ToString
                End While
                con.Close()
            Catch myerror As Exception
                MsgBox(myerror.Message)
                con.Close()
            End Try
            If loginType <> "" Then
                If loginType = "Admin" Then
                    'Admin Start
                    Try
                        Dim billPattern As String = ""
                        billPattern += "%" + TextBox26.Text + "%"
                        Query3 = "select CN_No, Bill_No, Party_Name, Sales_Type, Return_Date, Tax_Type, Total_Value, Total_Ded, Total_Tax, Gross_Refund, Remark from salesreturn Where Bill_No  like @BillNo ORDER BY ID DESC"
                        Dtab1.Clear()
                        ds = New DataSet
                        da = New MySqlDataAdapter(Query3, con)
                        da.SelectCommand.Parameters.AddWithValue("@BillNo", billPattern)
                        da.Fill(ds, "salesreturn")
                        da.Fill(Dtab1)
                        DataGridView5.DataSource = Dtab1
                        con.Close()
                    Catch myerror As Exception
                        MsgBox(myerror.Message)
                        con.Close()
                    End Try
                Else
                    Try
                        Dim billPattern As String = ""
                        billPattern += "%" + TextBox26.Text + "%"
                        Query3 = "select CN_No, Bill_No, Party_Name, Sales_Type, Return_Date, Tax_Type, Total_Value, Total_Ded, Total_Tax, Gross_Refund, Remark from salesreturn Where Login_Name=@LoginName AND Bill_No  like @BillNo ORDER BY ID DESC"
                        Dtab1.Clear()
                        ds = New DataSet
                        da = New MySqlDataAdapter(Query3, con)
                        da.SelectCommand.Parameters.AddWithValue("@LoginName", Login.Username)
                        da.SelectCommand.Parameters.AddWithValue("@BillNo", billPattern)
                        da.Fill(ds, "salesreturn")
                        da.Fill(Dtab1)
                        DataGridView5.DataSource = Dtab1
                        con.Close()
                    Catch myerror As Exception
                        MsgBox(myerror.Message)
                        con.Close()
                    End Try
                    'OtherUser End
                End If
            End If
        Else
            DataGridView5.DataSource = Nothing
        End If
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Panel3.Hide()
    End Sub

    ''' <summary>
    ''' Column 0 is CN_No, so the click reloads that return and closes the search panel, the same as
    ''' Ctrl+S in DataGridView5_KeyDown.
    ''' </summary>
    Private Sub DataGridView5_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView5.CellClick
        Dim rowindex As Integer
        If DataGridView5.CurrentRow Is Nothing Then Exit Sub
        rowindex = DataGridView5.CurrentRow.Index
        textBox1.Text = DataGridView5.Item(0, rowindex).Value
        LoadReturnData()
        Panel3.Hide()
        textBox1.Focus()
    End Sub
    ''' <summary>
    ''' Each salesreturn row with this CN_No becomes one item line in dataGridView1, read by column
    ''' position from select *, so the index mapping follows the table's column order. The header
    ''' boxes are rewritten on every row, and the last row's values remain. The customer's contact
    ''' details and payment details are then looked up from the boxes this load has just filled.
    ''' </summary>
    Public Sub LoadReturnData()
        Dim N As Double = 0
        If textBox1.Text <> "" Then
            ' The grid is emptied first so that Y, which starts at 0, matches the index of each
            ' row added.
            dataGridView1.Rows.Clear()
            Dim Y As Integer = 0
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()
                cmd.CommandText = "select * from salesreturn Where CN_No=@CNNo"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@CNNo", Trim(textBox1.Text))
                cmd.Connection = con
                dr = cmd.ExecuteReader
                While dr.Read
                    dataGridView1.Rows.Add(1)
                    ' LoadingDone is False only while TextBox2 is assigned, so code that reads the
                    ' flag during TextBox2's change events sees a load in progress.
                    LoadingDone = False
                    TextBox2.Text = dr.Item(2).ToString
                    LoadingDone = True

                    ' The stored date goes through ToString and is converted back to Date
                    ' implicitly, so both steps depend on the same culture format.
                    dateTimePicker1.Value = dr.Item(4).ToString
                    TextBox30.Text = dr.Item(26).ToString
                    comboBox1.Text = dr.Item(5).ToString
                    TextBox3.Text = dr.Item(3).ToString
                    comboBox2.Text = dr.Item(6).ToString
                    dataGridView1.Item(0, Y).Value = Y + 1
                    dataGridView1.Item(1, Y).Value = dr.Item(7).ToString
                    dataGridView1.Item(2, Y).Value = dr.Item(8).ToString
                    dataGridView1.Item(3, Y).Value = dr.Item(9).ToString
                    dataGridView1.Item(5, Y).Value = dr.Item(11).ToString
                    ' N sums column 11, the value shown in grid column 5, to give the Total Qty
                    ' label. For example, rows of 3 and 2 give 5.
                    N += dr.Item(11)
                    dataGridView1.Item(6, Y).Value = dr.Item(10).ToString
                    dataGridView1.Item(7, Y).Value = dr.Item(12).ToString
                    dataGridView1.Item(8, Y).Value = dr.Item(14).ToString
                    dataGridView1.Item(9, Y).Value = dr.Item(13).ToString
                    dataGridView1.Item(10, Y).Value = dr.Item(15).ToString
                    dataGridView1.Item(11, Y).Value = dr.Item(16).ToString
                    ' Both ratios are computed in Double. With item 13=100, item 14=12 and item
                    ' 15=336, column 12 gets 336/112=3 and column 13 gets 12/100=0.12. A zero
                    ' divisor yields Infinity or NaN, not an exception.
                    dataGridView1.Item(12, Y).Value = Math.Round(CDbl(dr.Item(15)) / (CDbl(dr.Item(13)) + CDbl(dr.Item(14))), 2)
                    dataGridView1.Item(13, Y).Value = Math.Round(CDbl(dr.Item(14)) / CDbl(dr.Item(13)), 2)
                    dataGridView1.Item(14, Y).Value = dr.Item(33).ToString
                    dataGridView1.Item(15, Y).Value = dr.Item(34).ToString
                    dataGridView1.Item(16, Y).Value = dr.Item(35).ToString
                    dataGridView1.Item(17, Y).Value = dr.Item(36).ToString
                    dataGridView1.Item(18, Y).Value = dr.Item(37).ToString
                    dataGridView1.Item(19, Y).Value = dr.Item(38).ToString
                    dataGridView1.Item(20, Y).Value = dr.Item(39).ToString
                    ' Y is advanced only after every cell of the row is set, so it always points
                    ' at the row just added.
                    Y = Y + 1

                    label22.Text = dr.Item(17).ToString
                    label23.Text = dr.Item(18).ToString
                    label25.Text = dr.Item(19).ToString
                    TextBox23.Text = dr.Item(20).ToString
                    TextBox22.Text = dr.Item(21).ToString
                    TextBox5.Text = dr.Item(22).ToString
                    textBox19.Text = dr.Item(23).ToString
                    textBox21.Text = dr.Item(24).ToString
                    TextBox27.Text = dr.Item(27).ToString
                    ' TextBox28 is set after TextBox27, so the stored value replaces the one that
                    ' TextBox27's TextChanged handler has just computed from textBox19.
                    TextBox28.Text = dr.Item(28).ToString


                End While
                con.Close()
            Catch myerror As Exception
                MsgBox(myerror.Message)
                con.Close()
            End Try
            ' The button is enabled after any attempt with a non-empty textBox1, even when no rows
            ' were found or the query failed.
            Button12.Enabled = True
        End If

        Label47.Text = "Total Items : " & (dataGridView1.RowCount - 1).ToString
        Label48.Text = "Total Qty : " & N.ToString

        ' TextBox30 holds the customer ID taken from column 26 of the return row.
        If TextBox30.Text <> "" Then
            'Load Customer Mobile No and Email
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()
                cmd.CommandText = "select Mobile, Email from customer Where Customer_ID=@CustomerID"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@CustomerID", Trim(TextBox30.Text))
                cmd.Connection = con
                dr = cmd.ExecuteReader
                While dr.Read
                    TextBox32.Text = dr.Item(0).ToString
                    TextBox31.Text = dr.Item(1).ToString
                End While
                con.Close()
            Catch myerror As Exception
                MsgBox(myerror.Message)
                con.Close()
            End Try
        End If

        ' Any mode other than CASH or CREDIT, blank included, pulls Mode_No and Bank_Name from
        ' creditreceipt, matching Bill_No against the CN number in textBox1.
        If comboBox1.Text <> "CASH" And comboBox1.Text <> "CREDIT" Then
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()
                cmd.CommandText = "select Mode_No, Bank_Name from creditreceipt Where Bill_No=@BillNo"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@BillNo", Trim(textBox1.Text))
                cmd.Connection = con
                dr = cmd.ExecuteReader
                While dr.Read
                    TextBox33.Text = dr.Item(0).ToString
                    ComboBox3.Text = dr.Item(1).ToString
                End While
                con.Close()
            Catch myerror As Exception
                MsgBox(myerror.Message)
                con.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Ctrl+X closes the search panel, and Ctrl+S loads the current row exactly as
    ''' DataGridView5_CellClick does.
    ''' </summary>
    Private Sub DataGridView5_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView5.KeyDown
        If (e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control) Then
            Call Button14_Click(sender, e)
        End If
        If (e.KeyCode = Keys.S AndAlso e.Modifiers = Keys.Control) Then
            Dim rowindex As Integer
            If DataGridView5.CurrentRow Is Nothing Then Exit Sub
            rowindex = DataGridView5.CurrentRow.Index

            textBox1.Text = DataGridView5.Item(0, rowindex).Value
            LoadReturnData()
            Panel3.Hide()
            textBox1.Focus()
        End If
    End Sub

    Private Sub TextBox26_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox26.KeyPress
        Dim txtQty As TextBox = DirectCast(sender, TextBox)
        If Char.IsControl(e.KeyChar) = True Then

            If (e.KeyChar.Equals(ChrW(Keys.Enter))) Then
                SelectNextControl(txtQty, True, True, True, True)
                e.Handled = True
            End If

        End If
    End Sub

    Private Sub TextBox26_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox26.KeyDown
        If (e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control) Then
            Call Button14_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Once textBox1 has a CN number, Button3, TextBox18 and textBox7 are disabled. Clearing
    ''' textBox1 later does not re-enable them here.
    ''' </summary>
    Private Sub textBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox1.KeyUp
        If textBox1.Text <> "" Then
            Button3.Enabled = False
            TextBox18.Enabled = False
            textBox7.Enabled = False
        End If
    End Sub

    Private Sub TextBox27_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox27.KeyPress
        Dim txtQty As TextBox = DirectCast(sender, TextBox)
        If Char.IsControl(e.KeyChar) = True Then

            If (e.KeyChar.Equals(ChrW(Keys.Enter))) Then
                SelectNextControl(txtQty, True, True, True, True)
                e.Handled = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' This also runs when LoadReturnData sets TextBox27. For example, textBox19=500 and
    ''' TextBox27=120.5 gives 379.5.
    ''' </summary>
    Private Sub TextBox27_TextChanged(sender As Object, e As EventArgs) Handles TextBox27.TextChanged
        If TextBox27.Text <> "" Then
            ' Val reads blank or non-numeric text in textBox19 as 0. Example: textBox19=500 and
            ' TextBox27=120.5 gives 379.5.
            TextBox28.Text = Math.Round(Val(textBox19.Text) - Val(TextBox27.Text), 2)
        End If
    End Sub

    ''' <summary>
    ''' TextChanged has already recomputed on each edit, so this repeats the same result for nonzero
    ''' values only.
    ''' </summary>
    Private Sub TextBox27_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox27.KeyUp
        If Val(TextBox27.Text) <> 0 Then
            TextBox28.Text = Math.Round(Val(textBox19.Text) - Val(TextBox27.Text), 2)
        End If
    End Sub

    ''' <summary>
    ''' For an auto-check box, Checked already holds the new state when Click fires. The UPDATE has
    ''' no WHERE clause, so psr is written to every row of setting.
    ''' </summary>
    Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles CheckBox1.Click
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            If (CheckBox1.Checked = True) Then
                cmd.CommandText = "UPDATE setting SET psr='1'"
            Else
                cmd.CommandText = "UPDATE setting SET psr='0'"
            End If

            cmd.Connection = con
            cmd.ExecuteNonQuery()
            con.Close()
        Catch myerror As Exception
            MsgBox(myerror.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next tab stop, the same as the TextBox20 handler.
    ''' </summary>
    Private Sub TextBox29_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox29.KeyPress
        Dim txtQty As TextBox = DirectCast(sender, TextBox)
        If Char.IsControl(e.KeyChar) = True Then

            If (e.KeyChar.Equals(ChrW(Keys.Enter))) Then
                SelectNextControl(txtQty, True, True, True, True)
                e.Handled = True
            End If

        End If
    End Sub

End Class
