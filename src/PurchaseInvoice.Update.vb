' Updates an existing purchase invoice by undoing the stored invoice and writing it again from the
' form, and handles input for a few auxiliary fields. Button24_Click checks the header fields and
' the user's login type. It then runs one MySQL transaction: it subtracts the stock the stored
' invoice rows had added, deletes the invoice rows and their creditpayment rows, adds stock and
' writes item prices back from each grid row, reinserts the invoice rows, and writes a paid
' voucher for non-credit purchases. All handlers use the form's shared con, cmd and dr objects,
' opening and closing the connection within one call. The freight and other-charges boxes rerun
' TotalCal as the user types. ComboBox5 and ComboBox6 refresh LabelPreview, and TextBox61 applies
' a percentage to TextBox49.
Imports System.Configuration
Imports MySql.Data.MySqlClient
Partial Public Class PurchaseInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Readers for the stock-reversal loop in Button24_Click. dr1 holds the stored quantities read
    ''' through cmd1, and dr2 holds the item stock read through cmd2. Each reader is disposed before
    ''' the next command runs on the same connection.
    ''' </summary>
    Dim dr1 As MySqlDataReader
    Dim dr2 As MySqlDataReader
    Dim Barcode As String

    ''' <summary>
    ''' TextBox57 and TextBox58 supply the Freight and Other_Charges columns of every inserted
    ''' invoice row. Their handlers below filter keys and recompute totals.
    ''' </summary>
    Private WithEvents TextBox57 As TextBox
    Private WithEvents TextBox58 As TextBox
    ''' <summary>
    ''' TextBox59 receives a group's HSN code from ComboBox5. TextBox61 holds the percentage used in
    ''' its own KeyUp handler.
    ''' </summary>
    Private WithEvents TextBox59 As TextBox
    Private WithEvents TextBox61 As TextBox

    ''' <summary>
    ''' Edits the invoice named in textBox1 by reversing and rewriting it rather than changing rows
    ''' in place. Stock, invoice rows and voucher therefore all end up matching the current grid, or
    ''' nothing changes if any statement fails.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Colors are reset first so that only the first empty field found below turns red and
        ' takes focus. The ElseIf chain stops at that field.
        textBox1.BackColor = SystemColors.Window
        ComboBox3.BackColor = SystemColors.Window
        comboBox1.BackColor = SystemColors.Window
        comboBox2.BackColor = SystemColors.Window
        If textBox1.Text = "" Then
            textBox1.BackColor = Color.Red
            textBox1.Focus()
        ElseIf dateTimePicker1.Text = "" Then
            dateTimePicker1.BackColor = Color.Red
            dateTimePicker1.Focus()
        ElseIf ComboBox3.Text = "" Then
            ComboBox3.BackColor = Color.Red
            ComboBox3.Focus()
        ElseIf comboBox1.Text = "" Then
            comboBox1.BackColor = Color.Red
            comboBox1.Focus()
        ElseIf comboBox2.Text = "" Then
            comboBox2.BackColor = Color.Red
            comboBox2.Focus()
        Else
            Dim ch As String
            ' The first cell of the first grid row decides whether any item was entered. An empty
            ' value there stops the update with a prompt.
            ch = dataGridView1.Item(0, 0).Value
            If ch = "" Then
                MsgBox("Select any item")
            Else
                Dim str As String = dateTimePicker1.Text
                ' The picker text is split on slashes and reassembled in reverse order, so text
                ' a/b/c becomes c-b-a. This string is stored in Invoice_Date, Pay_Date and
                ' Mode_Date.
                Dim s As String() = str.Split("/")
                Dim PurchaseDate As String = s(2) & "-" & s(1) & "-" & s(0)

                Dim i, k As Integer
                i = 0
                ' k is one less than the row count, so the insert loop stops before the last grid
                ' row. With 4 rows, rows 0 to 2 are saved.
                k = dataGridView1.Rows.Count - 1
                Dim loginType As String = ""
                Try
                    ' The role lookup uses its own open and close of the connection, finished
                    ' before the transaction below begins.
                    con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                    con.Open()
                    cmd.CommandText = "select Login_Type from login Where Login_Name=@Login_Name"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@Login_Name", Trim(Login.Username))
                    cmd.Connection = con
                    dr = cmd.ExecuteReader
                    ' If several rows share the user name, the last one read decides the type.
                    While dr.Read
                        loginType = dr(0).ToString
                    End While
                    dr.Dispose()
                    con.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    con.Close()
                End Try

                ' Only a non-empty type other than "Admin" blocks the update. When no login row is
                ' found, loginType stays empty and the update proceeds.
                If loginType <> "" Then
                    If loginType <> "Admin" Then
                        MsgBox("Only Admin can update...")
                        Return
                    End If
                End If
                Dim isFirst As Boolean
                isFirst = True

                Dim Par_Status As String = "Paid"

                ' Only the purchase type CREDIT gives "Unpaid". Every other type counts as paid
                ' and later receives a creditpayment voucher.
                If comboBox1.Text = "CREDIT" Then
                    Par_Status = "Unpaid"
                End If

                Dim codeList As String

                ' From here every statement uses one connection and one transaction. A failure
                ' anywhere before the commit rolls back the stock changes, deletes and inserts
                ' together.
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                Dim trans As MySqlTransaction
                trans = con.BeginTransaction

                Try

                    codeList = ""
                    cmd.Connection = con
                    cmd.Transaction = trans
                    ' The item codes of the stored rows for this invoice are joined with commas.
                    ' They must be read before the DELETE below removes those rows.
                    cmd.CommandText = "select Item_Code from purchaseinvoice Where Invoice_No=@Invoice_No"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@Invoice_No", Trim(textBox1.Text))
                    dr = cmd.ExecuteReader
                    While dr.Read
                        If isFirst = True Then
                            codeList = dr(0).ToString
                            isFirst = False
                        Else
                            codeList = codeList + "," + dr(0).ToString
                        End If
                    End While
                    dr.Dispose()

                    ' An invoice with no stored rows yields a single empty string, which the empty
                    ' check skips.
                    Dim codes As String() = codeList.Split(",")
                    For Each itemCode As String In codes
                        If itemCode <> "" Then
                            Dim Qty As Double = 0

                            cmd1.Connection = con
                            cmd1.Transaction = trans
                            ' Qty is overwritten on each read. If several stored rows share a
                            ' code, the last row's Qty plus Free_Qty is used, and the code is
                            ' processed once per row in codeList.
                            cmd1.CommandText = "select Qty, Free_Qty from purchaseinvoice Where Invoice_No=@Invoice_No AND Item_Code=@Item_Code"
                            cmd1.Parameters.Clear()
                            cmd1.Parameters.AddWithValue("@Invoice_No", Trim(textBox1.Text))
                            cmd1.Parameters.AddWithValue("@Item_Code", itemCode)
                            dr1 = cmd1.ExecuteReader
                            While dr1.Read
                                Qty = CDbl(dr1(0)) + CDbl(dr1(1))
                            End While
                            dr1.Dispose()

                            cmd2.Connection = con
                            cmd2.Transaction = trans
                            cmd2.CommandText = "select Stock from item Where Item_Code=@Item_Code"
                            cmd2.Parameters.Clear()
                            cmd2.Parameters.AddWithValue("@Item_Code", itemCode)
                            dr2 = cmd2.ExecuteReader
                            While dr2.Read
                                ' This undoes the stored purchase. For example, stock 50 with
                                ' stored Qty 10 and Free_Qty 2 gives 50 - 12 = 38. If no item row
                                ' exists, the update below matches nothing.
                                Qty = CDbl(dr2(0)) - Qty
                            End While
                            dr2.Dispose()
                            cmd3.Connection = con
                            cmd3.Transaction = trans
                            cmd3.CommandText = "update item set Stock=@Stock where Item_Code=@Item_Code"
                            cmd3.Parameters.Clear()
                            ' Trim turns the Double into its string form for the parameter.
                            cmd3.Parameters.AddWithValue("@Stock", Trim(Qty))
                            cmd3.Parameters.AddWithValue("@Item_Code", Trim(itemCode))
                            cmd3.ExecuteNonQuery()
                        End If
                    Next

                    Dim cmdl As New MySqlCommand
                    Dim cmdl4 As New MySqlCommand
                    cmdl.Connection = con
                    cmdl.Transaction = trans
                    ' The delete comes after the reversal, which needed these rows. Voucher rows
                    ' are removed as well, so a voucher exists afterwards only if the block below
                    ' writes one.
                    cmdl.CommandText = "DELETE FROM purchaseinvoice Where Invoice_No=@Invoice_No"
                    cmdl.Parameters.AddWithValue("@Invoice_No", textBox1.Text)
                    cmdl.ExecuteNonQuery()
                    cmdl4.Connection = con
                    cmdl4.Transaction = trans
                    cmdl4.CommandText = "DELETE FROM creditpayment Where Invoice_No=@Invoice_No"
                    cmdl4.Parameters.AddWithValue("@Invoice_No", textBox1.Text)
                    cmdl4.ExecuteNonQuery()

                    ' Each saved grid row adds its quantity back to stock, overwrites the item's
                    ' prices, and becomes one new invoice row.
                    While i < k

                        Dim Item_Stock As Double
                        Item_Stock = 0
                        Dim Company_Name, Group_Name As String
                        Dim cmdl1 As New MySqlCommand
                        Company_Name = ""
                        Group_Name = ""
                        cmdl1.Connection = con
                        cmdl1.Transaction = trans
                        cmdl1.CommandText = "select Stock, Company_Name, Group_Name from item Where Item_Code=@Item_Code"
                        cmdl1.Parameters.AddWithValue("@Item_Code", Trim(dataGridView1.Item(2, i).Value))
                        Dim dr4 As MySqlDataReader = cmdl1.ExecuteReader
                        If dr4.Read Then
                            ' Continuing the example, 38 + grid Qty 8 + Free_Qty 1 = 47. If the
                            ' item is not found, Item_Stock stays 0, the update matches no row,
                            ' and the invoice row stores empty company and group names.
                            Item_Stock = CDbl(dr4(0)) + CDbl(dataGridView1.Item(5, i).Value) + CDbl(dataGridView1.Item(6, i).Value)
                            Company_Name = dr4(1).ToString
                            Group_Name = dr4(2).ToString
                        End If
                        dr4.Dispose()

                        Dim cmdl2 As New MySqlCommand
                        cmdl2.Connection = con
                        cmdl2.Transaction = trans
                        ' Grid columns map as 4 Unit, 7 MRP, 8 P_Rate, 9 S_Rate, 16 PCode and 17
                        ' SCode. The item record takes the values of the last grid row that
                        ' carries this code.
                        cmdl2.CommandText = "update item set Stock=@Stock, Unit=@Unit, MRP=@MRP, P_Rate=@P_Rate, S_Rate=@S_Rate, PCode=@PCode, SCode=@SCode where Item_Code=@Item_Code"
                        cmdl2.Parameters.AddWithValue("@Stock", Trim(Item_Stock))
                        cmdl2.Parameters.AddWithValue("@Unit", Trim(dataGridView1.Item(4, i).Value))
                        cmdl2.Parameters.AddWithValue("@MRP", Trim(dataGridView1.Item(7, i).Value))
                        cmdl2.Parameters.AddWithValue("@P_Rate", Trim(dataGridView1.Item(8, i).Value))
                        cmdl2.Parameters.AddWithValue("@S_Rate", Trim(dataGridView1.Item(9, i).Value))
                        cmdl2.Parameters.AddWithValue("@PCode", Trim(dataGridView1.Item(16, i).Value))
                        cmdl2.Parameters.AddWithValue("@SCode", Trim(dataGridView1.Item(17, i).Value))
                        cmdl2.Parameters.AddWithValue("@Item_Code", Trim(dataGridView1.Item(2, i).Value))
                        cmdl2.ExecuteNonQuery()

                        Dim cmdl3 As New MySqlCommand
                        cmdl3.Connection = con
                        cmdl3.Transaction = trans
                        ' Header fields and bill totals are repeated on every row of the invoice.
                        ' Item fields come from the grid row: 1 Barcode, 2 code, 3 name, 5 Qty, 6
                        ' Free_Qty, 10 to 13 amounts, and 18 to 24 HSN and GST figures.
                        cmdl3.CommandText = "insert into purchaseinvoice(Invoice_No, Invoice_Date, Vendor_Name, Purchase_Type, Tax_Type, Address, Barcode, Item_Code, Item_Name, Unit, Qty, Free_Qty, P_Rate, S_Rate, MRP, Item_Amt, Dis_Amt, Tax_Amt, Total_Amt, Total_Value, Total_Dis, Total_Tax, Total_Bill, Ex_Dis_Per, Ex_Dis_Amt, Gross_Bill, Remark, Vendor_ID, Login_Name, Status, Freight, Other_Charges, Company_Name, Group_Name,HSNCode, CGST_Per, CGST_Amt, SGST_Per, SGST_Amt, IGST_Per, IGST_Amt) values(@Invoice_No, @Invoice_Date, @Vendor_Name, @Purchase_Type, @Tax_Type, @Address, @Barcode, @Item_Code, @Item_Name, @Unit, @Qty, @Free_Qty, @P_Rate, @S_Rate, @MRP, @Item_Amt, @Dis_Amt, @Tax_Amt, @Total_Amt, @Total_Value, @Total_Dis, @Total_Tax, @Total_Bill, @Ex_Dis_Per, @Ex_Dis_Amt, @Gross_Bill, @Remark, @Vendor_ID, @Login_Name, @Status, @Freight, @Other_Charges, @Company_Name, @Group_Name, @HSNCode, @CGST_Per, @CGST_Amt, @SGST_Per, @SGST_Amt, @IGST_Per, @IGST_Amt)"
                        cmdl3.Parameters.AddWithValue("@Invoice_No", Trim(textBox1.Text))
                        cmdl3.Parameters.AddWithValue("@Invoice_Date", Trim(PurchaseDate))
                        cmdl3.Parameters.AddWithValue("@Vendor_Name", Trim(ComboBox3.Text))
                        cmdl3.Parameters.AddWithValue("@Purchase_Type", Trim(comboBox1.Text))
                        cmdl3.Parameters.AddWithValue("@Tax_Type", Trim(comboBox2.Text))
                        cmdl3.Parameters.AddWithValue("@Address", Trim(textBox4.Text))
                        cmdl3.Parameters.AddWithValue("@Barcode", Trim(dataGridView1.Item(1, i).Value))
                        cmdl3.Parameters.AddWithValue("@Item_Code", Trim(dataGridView1.Item(2, i).Value))
                        cmdl3.Parameters.AddWithValue("@Item_Name", Trim(dataGridView1.Item(3, i).Value))
                        cmdl3.Parameters.AddWithValue("@Unit", Trim(dataGridView1.Item(4, i).Value))
                        cmdl3.Parameters.AddWithValue("@Qty", Trim(dataGridView1.Item(5, i).Value))
                        cmdl3.Parameters.AddWithValue("@Free_Qty", Trim(dataGridView1.Item(6, i).Value))
                        cmdl3.Parameters.AddWithValue("@P_Rate", Trim(dataGridView1.Item(8, i).Value))
                        cmdl3.Parameters.AddWithValue("@S_Rate", Trim(dataGridView1.Item(9, i).Value))
                        cmdl3.Parameters.AddWithValue("@MRP", Trim(dataGridView1.Item(7, i).Value))
                        cmdl3.Parameters.AddWithValue("@Item_Amt", Trim(dataGridView1.Item(11, i).Value))
                        cmdl3.Parameters.AddWithValue("@Dis_Amt", Trim(dataGridView1.Item(10, i).Value))
                        cmdl3.Parameters.AddWithValue("@Tax_Amt", Trim(dataGridView1.Item(12, i).Value))
                        cmdl3.Parameters.AddWithValue("@Total_Amt", Trim(dataGridView1.Item(13, i).Value))
                        ' The totals are read from labels and text boxes as displayed, not
                        ' recomputed here, so they hold whatever TotalCal last wrote.
                        cmdl3.Parameters.AddWithValue("@Total_Value", Trim(label22.Text))
                        cmdl3.Parameters.AddWithValue("@Total_Dis", Trim(label23.Text))
                        cmdl3.Parameters.AddWithValue("@Total_Tax", Trim(label25.Text))
                        cmdl3.Parameters.AddWithValue("@Total_Bill", Trim(TextBox23.Text))
                        cmdl3.Parameters.AddWithValue("@Ex_Dis_Per", Trim(TextBox22.Text))
                        cmdl3.Parameters.AddWithValue("@Ex_Dis_Amt", Trim(TextBox18.Text))
                        cmdl3.Parameters.AddWithValue("@Gross_Bill", Trim(textBox19.Text))
                        cmdl3.Parameters.AddWithValue("@Remark", Trim(textBox21.Text))
                        cmdl3.Parameters.AddWithValue("@Vendor_ID", Trim(TextBox30.Text))
                        cmdl3.Parameters.AddWithValue("@Login_Name", Login.Username)
                        cmdl3.Parameters.AddWithValue("@Status", Par_Status)
                        cmdl3.Parameters.AddWithValue("@Freight", Trim(TextBox57.Text))
                        cmdl3.Parameters.AddWithValue("@Other_Charges", Trim(TextBox58.Text))
                        cmdl3.Parameters.AddWithValue("@Company_Name", Trim(Company_Name))
                        cmdl3.Parameters.AddWithValue("@Group_Name", Trim(Group_Name))
                        cmdl3.Parameters.AddWithValue("@HSNCode", Trim(dataGridView1.Item(18, i).Value))
                        cmdl3.Parameters.AddWithValue("@CGST_Per", Trim(dataGridView1.Item(19, i).Value))
                        cmdl3.Parameters.AddWithValue("@CGST_Amt", Trim(dataGridView1.Item(20, i).Value))
                        cmdl3.Parameters.AddWithValue("@SGST_Per", Trim(dataGridView1.Item(21, i).Value))
                        cmdl3.Parameters.AddWithValue("@SGST_Amt", Trim(dataGridView1.Item(22, i).Value))
                        cmdl3.Parameters.AddWithValue("@IGST_Per", Trim(dataGridView1.Item(23, i).Value))
                        cmdl3.Parameters.AddWithValue("@IGST_Amt", Trim(dataGridView1.Item(24, i).Value))
                        cmdl3.ExecuteNonQuery()

                        i = i + 1
                    End While

                    ' Paid purchases get a voucher that records the whole gross bill as paid.
                    If Par_Status = "Paid" Then
                        Dim ID As Integer = 0
                        Dim cmd6 As New MySqlCommand
                        cmd6.Connection = con
                        cmd6.Transaction = trans
                        ' MAX(ID) is read inside the transaction. On an empty table it returns
                        ' NULL, whose text is empty, so ID stays 0 and the first voucher becomes
                        ' PV000001.
                        cmd6.CommandText = "select Max(ID) from creditpayment"
                        Dim dr3 As MySqlDataReader = cmd6.ExecuteReader
                        If dr3.Read Then
                            If dr3(0).ToString <> "" Then
                                ID = dr3(0)
                            End If
                        End If
                        dr3.Dispose()
                        Dim Pno As String
                        Pno = "PV00000"
                        ' The number is padded to six digits. A maximum of 41 becomes 42 and
                        ' "PV000042". From 1000000 upward the digits are appended without padding.
                        ID = ID + 1
                        If ID < 10 Then
                            Pno = "PV00000" & ID
                        ElseIf ID < 100 Then
                            Pno = "PV0000" & ID
                        ElseIf ID < 1000 Then
                            Pno = "PV000" & ID
                        ElseIf ID < 10000 Then
                            Pno = "PV00" & ID
                        ElseIf ID < 100000 Then
                            Pno = "PV0" & ID
                        ElseIf ID < 1000000 Then
                            Pno = "PV" & ID
                        Else
                            Pno = "PV" & ID
                        End If

                        Dim cmd7 As New MySqlCommand
                        cmd7.Connection = con
                        cmd7.Transaction = trans
                        ' Bal_Amt is fixed at '0'. Gross_Amt and Pay_Amt both take textBox19, the
                        ' gross bill, and Mode takes the purchase type.
                        cmd7.CommandText = "insert into creditpayment(PVoucher, Pay_Date, Invoice_No, Vendor_ID, Vendor_Name, Gross_Amt, Pay_Amt, Bal_Amt, Mode, Mode_No, Mode_Date, Bank_Name, Remarks, Status, Login_Name) VALUES (@PVoucher, @Pay_Date, @Invoice_No, @Vendor_ID, @Vendor_Name, @Gross_Amt, @Pay_Amt, '0', @Mode, @Mode_No, @Mode_Date, @Bank_Name, @Remarks, @Status, @Login_Name)"
                        cmd7.Parameters.AddWithValue("@PVoucher", Trim(Pno))
                        cmd7.Parameters.AddWithValue("@Pay_Date", Trim(PurchaseDate))
                        cmd7.Parameters.AddWithValue("@Invoice_No", Trim(textBox1.Text))
                        cmd7.Parameters.AddWithValue("@Vendor_ID", Trim(TextBox30.Text))
                        cmd7.Parameters.AddWithValue("@Vendor_Name", Trim(ComboBox3.Text))
                        cmd7.Parameters.AddWithValue("@Gross_Amt", Trim(textBox19.Text))
                        cmd7.Parameters.AddWithValue("@Pay_Amt", Trim(textBox19.Text))
                        cmd7.Parameters.AddWithValue("@Mode", Trim(comboBox1.Text))
                        cmd7.Parameters.AddWithValue("@Mode_No", Trim(TextBox41.Text))
                        cmd7.Parameters.AddWithValue("@Mode_Date", Trim(PurchaseDate))
                        cmd7.Parameters.AddWithValue("@Bank_Name", Trim(ComboBox4.Text))
                        cmd7.Parameters.AddWithValue("@Remarks", Trim(textBox21.Text))
                        cmd7.Parameters.AddWithValue("@Status", Trim("Paid"))
                        cmd7.Parameters.AddWithValue("@Login_Name", Trim(Login.Username))
                        cmd7.ExecuteNonQuery()

                    End If

                    ' The commit runs only after every delete, update and insert above has
                    ' succeeded.
                    trans.Commit()

                    con.Close()
                    MsgBox("Purchase Invoice Updated..")
                    ' Run is called only when CheckBox1 is ticked. Clear then resets the form for
                    ' the next entry.
                    If CheckBox1.Checked = True Then
                        Run()
                    End If
                    Clear()
                Catch ex As Exception
                    ' Any exception before the commit is reported and the transaction is rolled
                    ' back. The nested Try reports a rollback failure separately instead of
                    ' letting it escape the handler.
                    MsgBox("Commit Exception : " & ex.Message)
                    Try
                        trans.Rollback()
                    Catch ex2 As Exception
                        MsgBox("Rollback Exception : " & ex2.Message)
                    End Try
                    con.Close()
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control in tab order. Other keys are limited to digits, the
    ''' dot and Backspace.
    ''' </summary>
    Private Sub TextBox57_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox57.KeyPress
        Dim t As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) AndAlso e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Return)) Then
            SelectNextControl(t, True, True, True, True)
            e.Handled = True
        End If
        Dim allowedChars As String = "0123456789." + Microsoft.VisualBasic.ChrW(Keys.Back)
        If Not allowedChars.Contains(e.KeyChar) Then
            ' Setting KeyChar to Nothing, character code 0, suppresses the key. Enter also reaches
            ' this line after focus has moved, because it is not in the list.
            e.KeyChar = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This handler applies the same Enter handling and filtering as TextBox57, for the
    ''' other-charges amount.
    ''' </summary>
    Private Sub TextBox58_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox58.KeyPress
        Dim t As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) AndAlso e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Return)) Then
            SelectNextControl(t, True, True, True, True)
            e.Handled = True
        End If
        Dim allowedChars As String = "0123456789." + Microsoft.VisualBasic.ChrW(Keys.Back)
        If Not allowedChars.Contains(e.KeyChar) Then
            e.KeyChar = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Totals are recomputed on every key release. Val reads the leading number, so "12.5" gives
    ''' 12.5 and "" gives 0, and both pass the check.
    ''' </summary>
    Private Sub TextBox57_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox57.KeyUp
        If Val(TextBox57.Text) >= 0 Then
            TotalCal()
        End If
    End Sub

    ''' <summary>
    ''' This handler recomputes totals the same way as TextBox57, on each key release in the
    ''' other-charges box.
    ''' </summary>
    Private Sub TextBox58_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox58.KeyUp
        If Val(TextBox58.Text) >= 0 Then
            TotalCal()
        End If
    End Sub

    ''' <summary>
    ''' Clearing the box puts "0" back, so Freight is never saved empty. The assignment raises
    ''' TextChanged again, which then finds "0" and does nothing.
    ''' </summary>
    Private Sub TextBox57_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox57.TextChanged
        If TextBox57.Text = "" Then
            TextBox57.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' The other-charges box gets the same "0" fallback, so Other_Charges is never saved empty.
    ''' </summary>
    Private Sub TextBox58_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox58.TextChanged
        If TextBox58.Text = "" Then
            TextBox58.Text = "0"
        End If
    End Sub

    Private Sub TextBox43_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox43.KeyDown
        ' Enter in TextBox43 jumps straight to TextBox45 rather than following tab order.
        If e.KeyCode = Keys.Enter Then
            TextBox45.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Fills TextBox59 with the HSN code of the chosen group. If no row matches, the previous value
    ''' stays; if several match, the last one wins. LabelPreview runs even when the lookup fails.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        Try
            ' The form's shared con, cmd and dr are reused here, which is why the parameters are
            ' cleared before the group name is added.
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select HSNCode FROM itemgroup Where Group_Name=@Group_Name"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Group_Name", Trim(ComboBox5.Text))
            cmd.Connection = con
            dr = cmd.ExecuteReader
            While dr.Read
                TextBox59.Text = dr(0).ToString
            End While
            dr.Dispose()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        LabelPreview()
    End Sub

    ''' <summary>
    ''' A selection change only refreshes the label preview. No database lookup runs.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        LabelPreview()
    End Sub

    ''' <summary>
    ''' Enter moves focus onward. Unlike TextBox57 and TextBox58 there is no character filter, so
    ''' any text can be typed as the HSN code.
    ''' </summary>
    Private Sub TextBox59_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox59.KeyPress
        Dim t As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) AndAlso e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Return)) Then
            SelectNextControl(t, True, True, True, True)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Adds r percent of TextBox49 and rounds to a whole number, writing the result to both
    ''' TextBox48 and TextBox47. For example, p 200 and r 18 give 236. Math.Round sends halves to
    ''' the even number, so p 50 and r 5 give 52.5, which becomes 52.
    ''' </summary>
    Private Sub TextBox61_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox61.KeyUp
        Dim p As Double = CDbl(TextBox49.Text)
        Dim r As Double = CDbl(TextBox61.Text)
        Dim it As Double = Math.Round(p + (p * r / 100))
        TextBox48.Text = it.ToString
        TextBox47.Text = it.ToString
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control. Other keys pass unfiltered, and each release triggers
    ''' the KeyUp calculation above.
    ''' </summary>
    Private Sub TextBox61_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox61.KeyPress
        Dim t As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) AndAlso e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Return)) Then
            SelectNextControl(t, True, True, True, True)
            e.Handled = True
        End If
    End Sub

End Class
