' Finds purchase invoices, loads a chosen one back into the entry form, and cancels invoices while
' taking their quantities back out of item stock. FilterInvoice lists matches in DataGridView3,
' and a click or Ctrl+S on that grid runs GetInvoiceData. GetInvoiceData fills the header controls
' and dataGridView1 from the invoice rows, adds tax and price codes per line from the item table,
' and then blocks editing if any purchase return exists. Button15 cancels the loaded invoice
' inside one transaction. The handlers share the form's connection and commands; most reset the
' connection string, open it and close it again before the next handler uses it.
Imports MySql.Data.MySqlClient
Imports System.Configuration

Partial Public Class PurchaseInvoice
    Inherits Form

    ''' <summary>
    ''' Looks up the current user's login type first, because that type decides whether the search
    ''' is limited to the user's own invoices.
    ''' </summary>
    Sub FilterInvoice()
        ' Stays empty when the user has no login row or the lookup throws, and then the whole
        ' search is skipped, leaving DataGridView3 as it was.
        Dim loginType As String = ""
        Try
            ' The connection string is read again from the "MySQLConn" entry before every Open in
            ' this class.
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            cmd.CommandText = "select Login_Type from login Where Login_Name=@Login_Name"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Login_Name", Trim(Login.Username))
            cmd.Connection = con
            ' If several login rows match, the value from the last one read is kept.
            dr = cmd.ExecuteReader
            While dr.Read
                loginType = dr(0).ToString
            End While
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Closing here as well lets the next handler call Open without finding the connection
            ' still open.
            con.Close()
        End Try

        Dim str As String = ""
        If loginType <> "" Then

            Dim dt As New DataTable
            Dim whereSql As String = ""
            ' Both patterns get wildcards on each side, so "12" matches invoice numbers such as
            ' "INV-120" and "A12".
            Dim invoiceLike As String = "%" & TextBox37.Text & "%"
            Dim vendorLike As String = "%" & TextBox42.Text & "%"
            If TextBox37.Text <> "" Then
                ' The clauses are chained onto a base query that ends in a space: with both boxes
                ' filled this gives "AND Invoice_No LIKE @Invoice_No AND Vendor_Name LIKE
                ' @Vendor_Name".
                whereSql = "AND Invoice_No LIKE @Invoice_No"
            End If

            If TextBox42.Text <> "" Then
                whereSql = whereSql & " AND" & " Vendor_Name LIKE @Vendor_Name"
            End If

            ' With both boxes empty the grid is cleared instead of listing every invoice.
            If whereSql <> "" Then
                ' Admin sees every invoice that is not cancelled, and other users see only rows
                ' whose Login_Name is their own. Each invoice is stored as one row per item, so
                ' GROUP BY Invoice_No shows one line per invoice, with the highest ID first.
                If loginType = "Admin" Then
                    str = "select Invoice_No, Invoice_Date, Vendor_Name, Purchase_Type, Tax_Type, Address, Total_Value, Total_Dis, Total_Tax, Total_Bill, Gross_Bill, Remark from purchaseinvoice Where Status<>'Cancel' " & whereSql & " GROUP BY Invoice_No ORDER BY ID DESC"
                Else
                    str = "select Invoice_No, Invoice_Date, Vendor_Name, Purchase_Type, Tax_Type, Address, Total_Value, Total_Dis, Total_Tax, Total_Bill, Gross_Bill, Remark from purchaseinvoice Where Status<>'Cancel' AND Login_Name=@Login_Name " & whereSql & " GROUP BY Invoice_No ORDER BY ID DESC"
                End If
                dt.Clear()
                ds = New DataSet
                Dim selCmd As New MySqlCommand(str, con)
                selCmd.Parameters.AddWithValue("@Invoice_No", invoiceLike)
                selCmd.Parameters.AddWithValue("@Vendor_Name", vendorLike)
                ' All three parameters are added every time, whichever of them the chosen query
                ' text actually uses.
                selCmd.Parameters.AddWithValue("@Login_Name", Login.Username)
                Da = New MySqlDataAdapter(selCmd)
                Da.Fill(ds, "purchaseinvoice")
                ' The same command fills both the dataset table and dt; only dt is bound to the
                ' grid.
                Da.Fill(dt)
                DataGridView3.DataSource = dt
            Else
                DataGridView3.DataSource = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes the search panel and returns focus to the invoice number box; Ctrl+X in the result
    ''' grid calls this as well.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Panel3.Hide()
        textBox1.Focus()
    End Sub

    ''' <summary>
    ''' Loads the invoice whose number is in column 0 of the current row of DataGridView3.
    ''' </summary>
    Sub GetInvoiceData()
        If DataGridView3.CurrentRow Is Nothing Then Exit Sub
        Dim fr As Integer = DataGridView3.CurrentRow.Index
        Dim selInvoice As String = DataGridView3.Item(0, fr).Value
        ' The purchase-return check and hiding the panel further down still run when the selected
        ' number is empty.
        If selInvoice <> "" Then

            ' The old lines are cleared first, so i can be used as both the line counter and the
            ' index of the row just added.
            dataGridView1.Rows.Clear()
            Dim i As Integer = 0
            Try

                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()
                cmd.CommandText = "select * from purchaseinvoice Where Invoice_No=@Invoice_No AND Status<>'Cancel'"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Invoice_No", Trim(selInvoice))
                cmd.Connection = con
                dr = cmd.ExecuteReader
                ' Every row of the invoice rewrites the header controls, so the values from the
                ' last row read remain, and each row also appends one grid line.
                While dr.Read
                    textBox1.Text = dr(1).ToString()
                    ' A null or unreadable date throws here. The Catch then shows the message,
                    ' keeps the lines added so far, and leaves the buttons below unchanged.
                    dateTimePicker1.Value = Convert.ToDateTime(dr(2))
                    ' LoadingDone is False only while ComboBox3 is being set from the record.
                    LoadingDone = False
                    ComboBox3.Text = dr(3).ToString()
                    LoadingDone = True
                    ' The record fields are not read in column order: field 28 goes to TextBox30,
                    ' before fields 4 to 6.
                    TextBox30.Text = dr(28).ToString()
                    comboBox1.Text = dr(4).ToString()
                    comboBox2.Text = dr(5).ToString()
                    textBox4.Text = dr(6).ToString()

                    dataGridView1.Rows.Add(1)
                    ' Column 0 holds a 1-based serial number. The other columns are mapped out of
                    ' order, for example grid column 7 takes field 15 and column 10 takes field
                    ' 17. Columns 14 to 17 stay empty until the item lookup below.
                    dataGridView1.Item(0, i).Value = i + 1
                    dataGridView1.Item(1, i).Value = dr(7).ToString()
                    dataGridView1.Item(2, i).Value = dr(8).ToString()
                    dataGridView1.Item(3, i).Value = dr(9).ToString()
                    dataGridView1.Item(4, i).Value = dr(10).ToString()
                    dataGridView1.Item(5, i).Value = dr(11).ToString()
                    dataGridView1.Item(6, i).Value = dr(12).ToString()
                    dataGridView1.Item(7, i).Value = dr(15).ToString()
                    dataGridView1.Item(8, i).Value = dr(13).ToString()
                    dataGridView1.Item(9, i).Value = dr(14).ToString()
                    dataGridView1.Item(10, i).Value = dr(17).ToString()
                    dataGridView1.Item(11, i).Value = dr(16).ToString()
                    dataGridView1.Item(12, i).Value = dr(18).ToString()
                    dataGridView1.Item(13, i).Value = dr(19).ToString()
                    ' Grid columns 18 to 24 take fields 35 to 41 in order.
                    dataGridView1.Item(18, i).Value = dr(35).ToString()
                    dataGridView1.Item(19, i).Value = dr(36).ToString()
                    dataGridView1.Item(20, i).Value = dr(37).ToString()
                    dataGridView1.Item(21, i).Value = dr(38).ToString()
                    dataGridView1.Item(22, i).Value = dr(39).ToString()
                    dataGridView1.Item(23, i).Value = dr(40).ToString()
                    dataGridView1.Item(24, i).Value = dr(41).ToString()

                    ' The labels and boxes here receive the invoice's summary fields, which are
                    ' again overwritten by each row.
                    label22.Text = dr(20).ToString()
                    label23.Text = dr(21).ToString()
                    label25.Text = dr(22).ToString()
                    TextBox23.Text = dr(23).ToString()
                    TextBox22.Text = dr(24).ToString()
                    TextBox18.Text = dr(25).ToString()
                    textBox19.Text = dr(26).ToString()
                    textBox21.Text = dr(27).ToString()
                    TextBox57.Text = dr(31).ToString()
                    TextBox58.Text = dr(32).ToString()

                    ' The invoice number, date, ComboBox3, TextBox32 and textBox4 are locked, so a
                    ' loaded invoice keeps its key fields.
                    dateTimePicker1.Enabled = False
                    ComboBox3.Enabled = False
                    TextBox32.Enabled = False
                    textBox4.Enabled = False
                    textBox1.Enabled = False
                    i += 1
                End While
                ' Once loading ends without an error, Button8 is turned off. Button24, Button15
                ' (cancel) and Button17 (which calls Run) are turned on.
                Button8.Enabled = False
                Button24.Enabled = True
                Button15.Enabled = True
                Button17.Enabled = True
                con.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try

            ' Second pass: one item query per grid line, each opening and closing the connection.
            ' The loop stops one short of Rows.Count, so the grid's last row is never looked up.
            i = 0
            While i < dataGridView1.Rows.Count - 1
                Try
                    con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                    con.Open()
                    cmd.CommandText = "select Tax_Per, PCode, SCode from item Where Item_Code=@Item_Code"
                    cmd.Parameters.Clear()
                    ' Column 2 holds the item code copied from field 8 above.
                    cmd.Parameters.AddWithValue("@Item_Code", Trim(CStr(dataGridView1.Item(2, i).Value)))
                    cmd.Connection = con
                    dr = cmd.ExecuteReader
                    While dr.Read
                        ' Column 14 receives the item's current tax percentage, not a value stored
                        ' on the invoice.
                        dataGridView1.Item(14, i).Value = dr(0).ToString()
                        ' The price codes are not stored on the invoice rows, so they come from the item.
                        dataGridView1.Item(16, i).Value = dr(1).ToString()
                        dataGridView1.Item(17, i).Value = dr(2).ToString()
                        ' Column 15 is column 10's share of the sum of columns 10 and 13, in
                        ' percent: 80 and 20 give 80 × 100 / 100 = 80. When both are 0, 0/0 on
                        ' Doubles yields NaN. An empty cell makes CDbl throw, and the Catch
                        ' reports it before the loop moves on.
                        dataGridView1.Item(15, i).Value = Convert.ToString(Math.Round(CDbl(dataGridView1.Item(10, i).Value) * 100 / (CDbl(dataGridView1.Item(10, i).Value) + CDbl(dataGridView1.Item(13, i).Value)), 2))
                    End While
                    con.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    con.Close()
                End Try
                i += 1
            End While
            ' TotalCal and AcntEntry run only after every line has its tax and price code columns
            ' filled.
            TotalCal()
            AcntEntry()
        End If

        ' textBox1 now holds the loaded invoice number. Each matching purchasereturn row shows the
        ' message and turns off Button24 and Button15 again, so three return rows give three
        ' messages.
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            cmd.CommandText = "select * from purchasereturn Where Invoice_No=@Invoice_No"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Invoice_No", Trim(textBox1.Text))
            cmd.Connection = con
            dr = cmd.ExecuteReader
            While dr.Read
                MsgBox("Inovice has some returned items...You can't update or delete this invoice!")
                Button24.Enabled = False
                Button15.Enabled = False
            End While
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        ' The panel is hidden on every path, including a failed load.
        Panel3.Hide()
        textBox1.Focus()
    End Sub

    Private Sub DataGridView3_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView3.KeyDown
        ' Modifiers must equal Control exactly, so Ctrl+Shift+S does not trigger a load.
        If e.KeyCode = Keys.S AndAlso e.Modifiers = Keys.Control Then
            GetInvoiceData()
        End If

        If e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control Then
            Button16_Click(sender, e)
        End If
    End Sub

    Private Sub DataGridView3_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        GetInvoiceData()
    End Sub

    ''' <summary>
    ''' Cancels the loaded invoice. It checks that an invoice number and at least one line are
    ''' present and that the user is allowed, then restores stock and marks the invoice rows and
    ''' their credit payment rows as Cancel in one transaction.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        textBox1.BackColor = SystemColors.Window
        If textBox1.Text = "" Then
            textBox1.BackColor = Color.Red
            textBox1.Focus()
        Else
            ' A loaded invoice has serial number 1 in the first cell, so an empty first cell means
            ' no line is loaded.
            Dim iSs As String = dataGridView1.Item(0, 0).Value
            If iSs = "" Then
                MsgBox("Select any item")
            Else
                ' Splits the picker's text on "/" and rejoins the three parts in reverse order, so
                ' a day/month/year text becomes year-month-day.
                Dim varDate As String = dateTimePicker1.Text
                Dim words As String() = varDate.Split("/"c)
                Dim vDt As String = words(2) & "-" & words(1) & "-" & words(0)
                Dim loginType As String = ""
                Try
                    con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                    con.Open()
                    cmd.CommandText = "select Login_Type from login Where Login_Name=@Login_Name"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@Login_Name", Trim(Login.Username))
                    cmd.Connection = con
                    dr = cmd.ExecuteReader
                    While dr.Read
                        loginType = dr(0).ToString
                    End While
                    dr.Dispose()
                    con.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    con.Close()
                End Try

                ' Only a found type other than Admin stops the cancel. If no login type was found,
                ' the code carries on.
                If loginType <> "" Then
                    If loginType <> "Admin" Then
                        MsgBox("Only Admin can delete...")
                        Exit Sub
                    End If
                End If
                Dim isFirst As Boolean = True
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()
                ' Every read and write below joins this transaction, so the stock changes and the
                ' status changes are committed or rolled back together.
                Dim trn As MySqlTransaction = con.BeginTransaction()
                Try
                    Dim codeList As String = ""
                    cmd.Connection = con
                    cmd.Transaction = trn
                    ' Gathers the invoice's item codes into a comma-joined string. Each reader is
                    ' disposed before the next command runs, because a MySQL connection allows
                    ' only one open reader at a time.
                    cmd.CommandText = "select Item_Code from purchaseinvoice Where Invoice_No=@Invoice_No"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@Invoice_No", Trim(textBox1.Text))
                    dr = cmd.ExecuteReader
                    While dr.Read
                        If isFirst = True Then
                            codeList = dr(0).ToString
                            isFirst = False
                        Else
                            codeList &= "," & dr(0).ToString
                        End If
                    End While
                    dr.Dispose()

                    ' An invoice with no rows gives one empty string, which the check below skips.
                    ' An item listed on two rows appears twice and is handled once per appearance,
                    ' each time with the quantity of the last matching row.
                    Dim codes As String() = codeList.Split(","c)
                    For Each itemCode In codes
                        Dim code As String = itemCode
                        If code <> "" Then
                            Dim newStock As Double = 0
                            cmd1.Connection = con
                            cmd1.Transaction = trn
                            cmd1.CommandText = "select Qty, Free_Qty from purchaseinvoice Where Invoice_No=@Invoice_No AND Item_Code=@Item_Code"
                            cmd1.Parameters.Clear()
                            cmd1.Parameters.AddWithValue("@Invoice_No", Trim(textBox1.Text))
                            cmd1.Parameters.AddWithValue("@Item_Code", code)
                            dr1 = cmd1.ExecuteReader
                            While dr1.Read
                                ' The quantity to take back is the bought quantity plus the free
                                ' quantity, for example 10 + 2 = 12.
                                newStock = CDbl(dr1(0)) + CDbl(dr1(1))
                            End While
                            dr1.Dispose()

                            cmd2.Connection = con
                            cmd2.Transaction = trn
                            cmd2.CommandText = "select Stock from item Where Item_Code=@Item_Code"
                            cmd2.Parameters.Clear()
                            cmd2.Parameters.AddWithValue("@Item_Code", code)
                            dr2 = cmd2.ExecuteReader
                            While dr2.Read
                                ' With a stock of 50 this gives 50 − 12 = 38. If the item row is
                                ' missing, newStock stays 12 and the update below matches no row.
                                newStock = CDbl(dr2(0)) - newStock
                            End While
                            dr2.Dispose()

                            cmd3.Connection = con
                            cmd3.Transaction = trn
                            cmd3.CommandText = "update item set Stock=@Stock where Item_Code=@Item_Code"
                            cmd3.Parameters.Clear()
                            cmd3.Parameters.AddWithValue("@Stock", Trim(CStr(newStock)))
                            cmd3.Parameters.AddWithValue("@Item_Code", Trim(code))
                            cmd3.ExecuteNonQuery()
                        End If
                    Next

                    Dim cmd5 As New MySqlCommand
                    cmd5.Connection = con
                    cmd5.Transaction = trn
                    ' The rows are kept and only flagged Cancel. FilterInvoice and GetInvoiceData
                    ' both leave out that status, so the invoice disappears from them.
                    cmd5.CommandText = "UPDATE purchaseinvoice SET Status='Cancel' Where Invoice_No=@Invoice_No"
                    cmd5.Parameters.AddWithValue("@Invoice_No", textBox1.Text)
                    cmd5.ExecuteNonQuery()

                    Dim cmd6 As New MySqlCommand
                    cmd6.Connection = con
                    cmd6.Transaction = trn
                    ' Credit payment rows for the same invoice number are flagged in the same
                    ' transaction.
                    cmd6.CommandText = "UPDATE creditpayment SET Status='Cancel' Where Invoice_No=@Invoice_No"
                    cmd6.Parameters.AddWithValue("@Invoice_No", textBox1.Text)
                    cmd6.ExecuteNonQuery()

                    trn.Commit()
                    con.Close()
                    MsgBox("Invoice No (" & textBox1.Text & ") Deleted..")
                    ' Clear runs only after a successful commit.
                    Call Clear()
                Catch ex1 As Exception
                    ' A failure in any step, including the commit, is reported and rolled back. A
                    ' failed rollback is reported separately, and the connection is closed either
                    ' way.
                    MsgBox("Commit Exception : " & ex1.Message)
                    Try
                        trn.Rollback()
                    Catch ex2 As Exception
                        MsgBox("Rollback Exception : " & ex2.Message)
                    End Try
                    con.Close()
                End Try
            End If
        End If
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Run()
    End Sub


    ''' <summary>
    ''' Returns the item rows whose Barcode equals textBox5's text exactly, or an empty table when
    ''' none match. Fill opens the closed connection itself and closes it afterwards.
    ''' </summary>
    Private Function LoadBarcodeData() As DataTable
        con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
        Dim dt As New DataTable
        Dim selCmd As New MySqlCommand("select * from item Where Barcode=@Barcode", con)
        selCmd.Parameters.AddWithValue("@Barcode", textBox5.Text)
        Da = New MySqlDataAdapter(selCmd)
        Da.Fill(dt)
        Return dt
    End Function

    ''' <summary>
    ''' Replacing an emptied box with "0" keeps later numeric reads working. Setting Text here
    ''' raises TextChanged once more, and that second call stops because the text is then "0".
    ''' </summary>
    Private Sub TextBox35_TextChanged(sender As Object, e As EventArgs) Handles TextBox35.TextChanged
        If TextBox35.Text = "" Then
            TextBox35.Text = "0"
        End If
    End Sub

    Private Sub textBox8_TextChanged(sender As Object, e As EventArgs) Handles textBox8.TextChanged
        If textBox8.Text = "" Then
            textBox8.Text = "0"
        End If
    End Sub

    Private Sub TextBox17_TextChanged(sender As Object, e As EventArgs) Handles TextBox17.TextChanged
        If TextBox17.Text = "" Then
            TextBox17.Text = "0"
        End If
    End Sub

    Private Sub textBox10_TextChanged(sender As Object, e As EventArgs) Handles textBox10.TextChanged
        If textBox10.Text = "" Then
            textBox10.Text = "0"
        End If
    End Sub

    Private Sub TextBox16_TextChanged(sender As Object, e As EventArgs) Handles TextBox16.TextChanged
        If TextBox16.Text = "" Then
            TextBox16.Text = "0"
        End If
    End Sub


    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        If TextBox3.Text = "" Then
            TextBox3.Text = "0"
        End If
    End Sub


    Private Sub textBox15_TextChanged(sender As Object, e As EventArgs) Handles textBox15.TextChanged
        If textBox15.Text = "" Then
            textBox15.Text = "0"
        End If
    End Sub

    Private Sub textBox14_TextChanged(sender As Object, e As EventArgs) Handles textBox14.TextChanged
        If textBox14.Text = "" Then
            textBox14.Text = "0"
        End If
    End Sub

    Private Sub TextBox36_TextChanged(sender As Object, e As EventArgs) Handles TextBox36.TextChanged
        If TextBox36.Text = "" Then
            TextBox36.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' TextBox22 is also filled by GetInvoiceData, so a blank stored value shows as "0".
    ''' </summary>
    Private Sub TextBox22_TextChanged(sender As Object, e As EventArgs) Handles TextBox22.TextChanged
        If TextBox22.Text = "" Then
            TextBox22.Text = "0"
        End If
    End Sub

    Private Sub textBox15_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox15.KeyUp
        ' Val reads only the number at the start of the text and gives 0 for text such as "abc",
        ' so Calculate runs unless the text starts with a minus sign.
        If Val(textBox15.Text) >= 0 Then
            Call Calculate()
        End If
    End Sub

    Private Sub TextBox16_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox16.KeyUp
        If Val(TextBox16.Text) >= 0 Then
            Call Calculate()
        End If
    End Sub

    Private Sub textBox13_TextChanged(sender As Object, e As EventArgs) Handles textBox13.TextChanged
        If textBox13.Text = "" Then
            textBox13.Text = "0"
        End If
    End Sub

    Private Sub textBox13_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox13.KeyUp
        If Val(textBox13.Text) >= 0 Then
            Call Calculate()
        End If
    End Sub

    ''' <summary>
    ''' Works from the discount amount typed here. With item amount 200, discount 20 and tax 5%, the
    ''' discount becomes 10%, the tax (200 − 20) × 0.05 = 9, and TextBox36 becomes 189. Nothing
    ''' changes for 0, and an item amount of 0 makes the percentage Infinity.
    ''' </summary>
    Private Sub textBox12_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox12.KeyUp
        If Val(textBox12.Text) > 0 Then
            Dim itemAmt As Double = CDbl(textBox11.Text)
            Dim disAmt As Double = CDbl(textBox12.Text)
            Dim disPer As Double = Math.Round((disAmt * 100) / itemAmt, 2)
            Dim taxPer As Double = CDbl(textBox15.Text)
            Dim taxAmt As Double = Math.Round(((itemAmt - disAmt) * (taxPer / 100)), 2)
            ' Setting these boxes in code raises their TextChanged handlers but not their KeyUp
            ' handlers, so Calculate is not started from here.
            textBox13.Text = Convert.ToString(disPer)
            textBox14.Text = Convert.ToString(taxAmt)
            TextBox36.Text = Convert.ToString(Math.Round(itemAmt - disAmt + taxAmt, 2))
        End If
    End Sub

    Private Sub textBox12_TextChanged(sender As Object, e As EventArgs) Handles textBox12.TextChanged
        If textBox12.Text = "" Then
            textBox12.Text = "0"
        End If
    End Sub

    Private Sub textBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles textBox1.KeyPress
        ' Enter moves focus to the next tab stop, wrapping at the end and entering nested
        ' containers, and marking the key handled stops the box from processing it. The KeyPress
        ' handlers below do the same for their own controls.
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub dateTimePicker1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dateTimePicker1.KeyPress
        Dim dttxtBox As DateTimePicker = CType(sender, DateTimePicker)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                SelectNextControl(dttxtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub ComboBox3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBox3.KeyPress
        Dim cbBox As ComboBox = CType(sender, ComboBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                SelectNextControl(cbBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox30_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox30.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub comboBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles comboBox1.KeyPress
        Dim cbBox As ComboBox = CType(sender, ComboBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                SelectNextControl(cbBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub comboBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles comboBox2.KeyPress
        Dim cbBox As ComboBox = CType(sender, ComboBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                SelectNextControl(cbBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub ComboBox4_KeyPress(sender As Object, e As KeyPressEventArgs)
        Dim cbBox As ComboBox = CType(sender, ComboBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                SelectNextControl(cbBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox31_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox31.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox32_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox32.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
        ' TextBox32 also accepts only digits, the dot and backspace. Any other typed character is
        ' replaced by ChrW(0) and dropped, while more than one dot is still accepted.
        Dim allow As String = "0123456789." & vbBack

        If allow.Contains(e.KeyChar) = False Then
            e.KeyChar = ChrW(0)
        End If

    End Sub

    Private Sub textBox4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles textBox4.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub textBox5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles textBox5.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub textBox6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles textBox6.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub textBox7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles textBox7.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub textBox9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles textBox9.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ControlChars.Cr) Then
                SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
End Class
