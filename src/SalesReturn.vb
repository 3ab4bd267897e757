' Records a return of items from an earlier sales bill, using the rows of a grid. On save, Button8
' checks the header fields. Then, inside one MySQL transaction, it adds each returned quantity
' back to item stock and writes one salesreturn line per grid row. It may write a negative credit
' receipt, and it writes a negative commission entry, a points reversal and the credit-note
' counter. After commit it can call Run and send an SMS through a URL built from smsconfig. The
' connection and the reused commands are shared across these steps, so parameters are cleared
' before each reuse and each reader is disposed before the next command runs.
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Data.Sql
Imports MySql.Data
Imports System.Web
Imports System.Net
Imports System.Drawing.Text
Imports System.Configuration
Partial Public Class SalesReturn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One connection serves the save and, after commit, the SMS lookup. Its connection string is
    ''' reassigned from the MySQLConn setting before each Open.
    ''' </summary>
    Dim con As New MySqlConnection
    ''' <summary>
    ''' cmd to cmd3 are reused for every grid row. Each use clears Parameters first, so values from
    ''' the previous row are not carried into the next statement. cmd is used again later for the
    ''' smsconfig read.
    ''' </summary>
    Dim cmd As New MySqlCommand, cmd1 As New MySqlCommand, cmd2 As New MySqlCommand, cmd3 As New MySqlCommand
    ''' <summary>
    ''' Shared reader, disposed after each read so the same connection can run the next command,
    ''' because MySQL allows one open reader per connection.
    ''' </summary>
    Dim dr As MySqlDataReader
    ''' <summary>
    ''' Written into generateid.CreditNote as the last statement of the save transaction.
    ''' </summary>
    Dim nextCounter As Integer

    ''' <summary>
    ''' label22, label23 and label25 hold the bill totals. Their text is copied unchanged into every
    ''' salesreturn row of the return.
    ''' </summary>
    Private WithEvents label25 As System.Windows.Forms.Label

    Private WithEvents label23 As System.Windows.Forms.Label

    Private WithEvents label22 As System.Windows.Forms.Label

    ''' <summary>
    ''' Remark text, saved on every return line and on the credit receipt.
    ''' </summary>
    Private WithEvents textBox21 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Gross refund. It is stored as text on each line and negated on the receipt. It is parsed
    ''' with CInt for commission and points, where empty text throws and rolls the whole save back.
    ''' </summary>
    Private WithEvents textBox19 As System.Windows.Forms.TextBox

    Private WithEvents TextBox5 As System.Windows.Forms.TextBox

    Private WithEvents TextBox22 As System.Windows.Forms.TextBox

    Private WithEvents TextBox23 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' When checked, Run is called after the transaction commits.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Grid columns used by the save: 1 barcode, 2 item code, 3 item name, 5 returned quantity, 6
    ''' MRP, 7 sale rate, 8 deduction, 9 item amount, 10 tax, 11 line total, and 14 to 20 HSN code
    ''' with CGST, SGST and IGST percent and amount.
    ''' </summary>
    Private WithEvents dataGridView1 As System.Windows.Forms.DataGridView

    Private WithEvents TextBox3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Original bill number. It is used to look up purchase rates and the commission employee, and
    ''' it is stored as Bill_No on lines, commission and points.
    ''' </summary>
    Private WithEvents TextBox2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Customer ID. It is required only for CREDIT returns, and it keys the receipt, the points
    ''' lookup and the points update.
    ''' </summary>
    Private WithEvents TextBox30 As System.Windows.Forms.TextBox

    Private WithEvents comboBox2 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Sales type. CASH needs nothing more, CREDIT needs a customer ID, and any other value needs a
    ''' bank name in ComboBox3.
    ''' </summary>
    Private WithEvents comboBox1 As System.Windows.Forms.ComboBox

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click

        ClearAll()

    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Validates the form, then saves the whole return in one transaction and runs the optional
    ''' follow-up steps once the commit succeeds.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' Only the two combo boxes are reset here, so a text box left red by an earlier attempt
        ' keeps that color.
        comboBox1.BackColor = SystemColors.Window
        ComboBox3.BackColor = SystemColors.Window
        ' Checks stop at the first empty field. That field is painted red and focused, and nothing
        ' is saved.
        If textBox1.Text = "" Then
            textBox1.BackColor = Color.Red
            textBox1.Focus()
        ElseIf TextBox2.Text = "" Then
            TextBox2.BackColor = Color.Red
            TextBox2.Focus()
        ElseIf dateTimePicker1.Text = "" Then
            dateTimePicker1.BackColor = Color.Red
            dateTimePicker1.Focus()
        ElseIf comboBox1.Text = "" Then
            comboBox1.BackColor = Color.Red
            comboBox1.Focus()
        Else
            ' A null cell assigns Nothing, and Nothing = "" is True in Visual Basic, so an empty
            ' first cell also counts as no item selected.
            Dim st As String = dataGridView1.Item(0, 0).Value

            If st = "" Then
                MsgBox("Select any item", vbOKOnly)
            Else
                ' The CASH branch is empty on purpose, so that neither the customer nor the bank
                ' check applies to cash returns.
                If comboBox1.Text = "CASH" Then
                ElseIf comboBox1.Text = "CREDIT" Then
                    If TextBox30.Text = "" Then
                        TextBox30.BackColor = Color.Red
                        TextBox30.Focus()
                        Exit Sub
                    End If
                ElseIf ComboBox3.Text = "" Then
                    ComboBox3.BackColor = Color.Red
                    ComboBox3.Focus()
                    Exit Sub
                End If
                ' The picker text is split on slashes as day/month/year and reassembled as
                ' year-month-day, so dd/MM/yyyy text becomes yyyy-MM-dd. Text with fewer than
                ' three parts throws before the connection opens.
                Dim dateText As String = dateTimePicker1.Text
                Dim dateParts() As String = dateText.Split(New Char() {"/"c})
                ' use final date format for mysql 
                Dim returnDate As String = dateParts(2) + "-" + dateParts(1) + "-" + dateParts(0)

                Dim row As Integer = 0
                Dim ptrate As Double = 0

                ' k excludes the last grid row, so a grid of 4 rows saves rows 0 to 2.
                Dim k As Integer = dataGridView1.Rows.Count - 1

                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                ' The connection is opened only after validation passes, so a failed check leaves
                ' nothing open.
                con.Open()
                ' Every command below is bound to trans. Stock, return lines, receipt, commission,
                ' points and the counter are therefore saved together or not at all.
                Dim trans As MySqlTransaction = con.BeginTransaction

                Try
                    ' Each row follows the same order: read stock, write the increased stock, read
                    ' the original purchase rate, then insert the return line.
                    While row < k
                        Dim newStock As Double = 0
                        Dim company As String = ""
                        Dim group As String = ""

                        cmd.Connection = con
                        cmd.Transaction = trans
                        cmd.Parameters.Clear()
                        cmd.CommandText = "select Stock, Company_Name, Group_Name from item Where Item_Code=@Item_Code"
                        cmd.Parameters.AddWithValue("@Item_Code", Trim(dataGridView1.Item(2, row).Value))
                        dr = cmd.ExecuteReader
                        ' An unknown item code leaves newStock at 0 and company and group empty.
                        ' The update below then matches no row, so stock is unchanged for that
                        ' code.
                        If dr.Read Then
                            newStock = Convert.ToDouble(dr(0)) + Convert.ToDouble(dataGridView1.Item(5, row).Value)
                            company = dr(1).ToString()
                            group = dr(2).ToString()
                        End If
                        dr.Dispose()

                        cmd1.Connection = con
                        cmd1.Transaction = trans
                        cmd1.Parameters.Clear()
                        cmd1.CommandText = "update item set Stock=@Stock where Item_Code=@Item_Code"
                        cmd1.Parameters.AddWithValue("@Stock", Trim(newStock))
                        cmd1.Parameters.AddWithValue("@Item_Code", Trim(dataGridView1.Item(2, row).Value))
                        cmd1.ExecuteNonQuery()

                        cmd2.Connection = con
                        cmd2.Transaction = trans
                        cmd2.Parameters.Clear()
                        ' P_Rate comes from the original bill's line for the same item, multiplied
                        ' by the returned quantity, so rate 40 and quantity 3 give 120. With no
                        ' matching line it stays 0.
                        cmd2.CommandText = "select P_Rate from salesinvoice Where Bill_No=@Bill_No AND Item_Code=@Item_Code"
                        cmd2.Parameters.AddWithValue("@Bill_No", Trim(TextBox2.Text))
                        cmd2.Parameters.AddWithValue("@Item_Code", Trim(dataGridView1.Item(2, row).Value))
                        Dim drpr As MySqlDataReader = cmd2.ExecuteReader
                        ptrate = 0
                        If drpr.Read Then
                            ptrate = Convert.ToDouble(drpr(0)) * Convert.ToDouble(dataGridView1.Item(5, row).Value)
                        End If
                        drpr.Dispose()

                        '---------- INSERT INTO salesreturn table  -----------

                        cmd3.Connection = con
                        cmd3.Transaction = trans
                        cmd3.Parameters.Clear()
                        cmd3.CommandText = "insert into salesreturn(CN_No, Bill_No, Party_Name, Return_Date, Sales_Type, Tax_Type, Barcode, Item_Code, Item_Name, MRP, Qty_Ret, S_Rate, Item_Amt, Ded_Amt, Tax_Amt, Total_Amt, Total_Value, Total_Ded, Total_Tax, Total_Refund, Ex_Ded_Per, Ex_Ded_Amt, Gross_Refund, Remark, Login_Name, Customer_ID, Refund_Amt, Bal_Amt, Company_Name, Group_Name, P_Rate, Return_Time, HSNCode, CGST_Per, CGST_Amt, SGST_Per, SGST_Amt, IGST_Per, IGST_Amt) values(@CN_No, @Bill_No, @Party_Name, @Return_Date, @Sales_Type, @Tax_Type, @Barcode, @Item_Code, @Item_Name, @MRP, @Qty_Ret, @S_Rate, @Item_Amt, @Ded_Amt, @Tax_Amt, @Total_Amt, @Total_Value, @Total_Ded, @Total_Tax, @Total_Refund, @Ex_Ded_Per, @Ex_Ded_Amt, @Gross_Refund, @Remark, @Login_Name, @Customer_ID, @Refund_Amt, @Bal_Amt, @Company_Name, @Group_Name, @P_Rate, @Return_Time, @HSNCode, @CGST_Per, @CGST_Amt, @SGST_Per, @SGST_Amt, @IGST_Per, @IGST_Amt)"
                        ' Header values such as the CN number, bill, party, totals, refund and
                        ' balance repeat on every line. Only the grid columns, company, group and
                        ' P_Rate change from row to row.
                        cmd3.Parameters.AddWithValue("@CN_No", Trim(textBox1.Text))
                        cmd3.Parameters.AddWithValue("@Bill_No", Trim(TextBox2.Text))
                        cmd3.Parameters.AddWithValue("@Party_Name", Trim(TextBox3.Text))
                        cmd3.Parameters.AddWithValue("@Return_Date", Trim(returnDate))
                        cmd3.Parameters.AddWithValue("@Sales_Type", Trim(comboBox1.Text))
                        cmd3.Parameters.AddWithValue("@Tax_Type", Trim(comboBox2.Text))
                        cmd3.Parameters.AddWithValue("@Barcode", Trim(dataGridView1.Item(1, row).Value))
                        cmd3.Parameters.AddWithValue("@Item_Code", Trim(dataGridView1.Item(2, row).Value))
                        cmd3.Parameters.AddWithValue("@Item_Name", Trim(dataGridView1.Item(3, row).Value))
                        cmd3.Parameters.AddWithValue("@MRP", Trim(dataGridView1.Item(6, row).Value))
                        cmd3.Parameters.AddWithValue("@Qty_Ret", Trim(dataGridView1.Item(5, row).Value))
                        cmd3.Parameters.AddWithValue("@S_Rate", Trim(dataGridView1.Item(7, row).Value))
                        cmd3.Parameters.AddWithValue("@Item_Amt", Trim(dataGridView1.Item(9, row).Value))
                        cmd3.Parameters.AddWithValue("@Ded_Amt", Trim(dataGridView1.Item(8, row).Value))
                        cmd3.Parameters.AddWithValue("@Tax_Amt", Trim(dataGridView1.Item(10, row).Value))
                        cmd3.Parameters.AddWithValue("@Total_Amt", Trim(dataGridView1.Item(11, row).Value))
                        cmd3.Parameters.AddWithValue("@Total_Value", Trim(label22.Text))
                        cmd3.Parameters.AddWithValue("@Total_Ded", Trim(label23.Text))
                        cmd3.Parameters.AddWithValue("@Total_Tax", Trim(label25.Text))
                        cmd3.Parameters.AddWithValue("@Total_Refund", Trim(TextBox23.Text))
                        cmd3.Parameters.AddWithValue("@Ex_Ded_Per", Trim(TextBox22.Text))
                        cmd3.Parameters.AddWithValue("@Ex_Ded_Amt", Trim(TextBox5.Text))
                        cmd3.Parameters.AddWithValue("@Gross_Refund", Trim(textBox19.Text))
                        cmd3.Parameters.AddWithValue("@Remark", Trim(textBox21.Text))
                        cmd3.Parameters.AddWithValue("@Login_Name", Login.Username)
                        cmd3.Parameters.AddWithValue("@Customer_ID", Trim(TextBox30.Text))
                        cmd3.Parameters.AddWithValue("@Refund_Amt", Trim(TextBox27.Text))
                        cmd3.Parameters.AddWithValue("@Bal_Amt", Trim(TextBox28.Text))
                        cmd3.Parameters.AddWithValue("@Company_Name", Trim(company))
                        cmd3.Parameters.AddWithValue("@Group_Name", Trim(group))
                        cmd3.Parameters.AddWithValue("@P_Rate", Trim(ptrate))
                        ' The time is taken per row, so lines of one return can differ by a
                        ' second.
                        cmd3.Parameters.AddWithValue("@Return_Time", Now.ToString("HH:mm:ss"))
                        cmd3.Parameters.AddWithValue("@HSNCode", Trim(dataGridView1.Item(14, row).Value))
                        cmd3.Parameters.AddWithValue("@CGST_Per", Trim(dataGridView1.Item(15, row).Value))
                        cmd3.Parameters.AddWithValue("@CGST_Amt", Trim(dataGridView1.Item(16, row).Value))
                        cmd3.Parameters.AddWithValue("@SGST_Per", Trim(dataGridView1.Item(17, row).Value))
                        cmd3.Parameters.AddWithValue("@SGST_Amt", Trim(dataGridView1.Item(18, row).Value))
                        cmd3.Parameters.AddWithValue("@IGST_Per", Trim(dataGridView1.Item(19, row).Value))
                        cmd3.Parameters.AddWithValue("@IGST_Amt", Trim(dataGridView1.Item(20, row).Value))

                        cmd3.ExecuteNonQuery()
                        row = row + 1
                    End While

                    ' A receipt is written only for a nonzero refund amount. Val reads leading
                    ' numeric text and gives 0 for empty or non-numeric text.
                    If Val(TextBox27.Text) <> 0 Then
                        Dim recptno As Integer = 0

                        Dim cmdrc As New MySqlCommand
                        cmdrc.Connection = con
                        cmdrc.Transaction = trans
                        ' The next number is the highest ID plus 1. On an empty table the max is
                        ' null, the empty-string check skips it, and numbering starts at 1.
                        cmdrc.CommandText = "select Max(ID) from creditreceipt"
                        Dim drrc As MySqlDataReader = cmdrc.ExecuteReader
                        If drrc.Read Then
                            If drrc(0).ToString <> "" Then
                                recptno = drrc(0)
                            End If
                        End If
                        drrc.Dispose()

                        Dim CRecpt As String
                        CRecpt = "R00000"
                        recptno = recptno + 1

                        ' The number is padded to six digits after R, so 42 gives R000042 and
                        ' 123456 gives R123456.
                        If recptno < 10 Then
                            CRecpt = "R00000" & recptno
                        ElseIf recptno < 100 Then
                            CRecpt = "R0000" & recptno
                        ElseIf recptno < 1000 Then
                            CRecpt = "R000" & recptno
                        ElseIf recptno < 10000 Then
                            CRecpt = "R00" & recptno
                        ElseIf recptno < 100000 Then
                            CRecpt = "R0" & recptno
                        ElseIf recptno < 1000000 Then
                            CRecpt = "R" & recptno
                        Else
                            MsgBox("Your Limit is Over", vbOKOnly)
                        End If

                        Dim cmdcr As New MySqlCommand
                        cmdcr.Connection = con
                        cmdcr.Transaction = trans
                        ' Amounts are negated so the return reduces totals: a refund of 500 is
                        ' stored as Recpt_Amt -500 and Cash_Amt -500. Bill_No here takes the
                        ' credit note number from textBox1. Status is fixed to Paid and Bank_Amt
                        ' to 0.
                        cmdcr.CommandText = "insert into creditreceipt" & _
                                         "(Recpt_No, Recpt_Date, Bill_No, Cust_ID, Customer_Name, Gross_Amt, Recpt_Amt, Bal_Amt, Mode, Mode_No, Mode_Date, Bank_Name, Remarks, Status, Login_Name, Cash_Amt, Bank_Amt) VALUES " & _
                                         "(@Recpt_No, @Recpt_Date, @Bill_No, @Cust_ID, @Customer_Name, @Gross_Amt, @Recpt_Amt, @Bal_Amt, @Mode, @Mode_No, @Mode_Date, @Bank_Name, @Remarks, 'Paid', @Login_Name, @Cash_Amt, '0')"
                        cmdcr.Parameters.AddWithValue("@Recpt_No", Trim(CRecpt))
                        cmdcr.Parameters.AddWithValue("@Recpt_Date", Trim(returnDate))
                        cmdcr.Parameters.AddWithValue("@Bill_No", Trim(textBox1.Text))
                        cmdcr.Parameters.AddWithValue("@Cust_ID", Trim(TextBox30.Text))
                        cmdcr.Parameters.AddWithValue("@Customer_Name", Trim(TextBox3.Text))
                        cmdcr.Parameters.AddWithValue("@Gross_Amt", Trim(-Val(textBox19.Text)))
                        cmdcr.Parameters.AddWithValue("@Recpt_Amt", Trim(-Val(TextBox27.Text)))
                        cmdcr.Parameters.AddWithValue("@Bal_Amt", Trim(-Val(TextBox28.Text)))
                        cmdcr.Parameters.AddWithValue("@Mode", Trim(comboBox1.Text))
                        cmdcr.Parameters.AddWithValue("@Mode_No", Trim(TextBox33.Text))
                        cmdcr.Parameters.AddWithValue("@Mode_Date", Trim(returnDate))
                        cmdcr.Parameters.AddWithValue("@Bank_Name", Trim(ComboBox3.Text))
                        cmdcr.Parameters.AddWithValue("@Remarks", Trim(textBox21.Text))
                        cmdcr.Parameters.AddWithValue("@Login_Name", Trim(Login.Username))
                        cmdcr.Parameters.AddWithValue("@Cash_Amt", Trim(-Val(TextBox27.Text)))

                        cmdcr.ExecuteNonQuery()
                    End If

                    '--------------code to INSERT IN salescomm table   
                    Dim empid, empname As String
                    empid = ""
                    empname = ""
                    Dim cmdcm1 As New MySqlCommand
                    cmdcm1.Connection = con
                    cmdcm1.Transaction = trans
                    ' The loop keeps the last row matched for the original bill. With no
                    ' commission row, both values stay empty and the return entry carries no
                    ' employee.
                    cmdcm1.CommandText = "SELECT Emp_ID, Emp_Name FROM salescomm where Bill_No=@Bill_No"
                    cmdcm1.Parameters.AddWithValue("@Bill_No", TextBox2.Text)
                    Dim drcm As MySqlDataReader = cmdcm1.ExecuteReader

                    Do While drcm.Read
                        empid = drcm(0).ToString()
                        empname = drcm(1).ToString()
                    Loop

                    drcm.Dispose()

                    ' totalQty sums the returned quantities from column 5. For example, quantities
                    ' 2 and 3 store Tot_Item as -5. Fractional quantities are rounded into the
                    ' Integer.
                    Dim i As Integer = 0
                    Dim totalQty As Integer = 0

                    While i < dataGridView1.Rows.Count - 1
                        totalQty = totalQty + dataGridView1.Item(5, i).Value
                        i = i + 1
                    End While

                    Dim cmdcm As New MySqlCommand
                    cmdcm.Connection = con
                    cmdcm.Transaction = trans
                    cmdcm.CommandText = "INSERT INTO salescomm(Bill_Date, Bill_No, Emp_ID, Emp_Name, Tot_Item, Tot_Amt, Recvd_Amt, Type, Status) VALUES (@Bill_Date, @Bill_No, @Emp_ID, @Emp_Name, @Tot_Item, @Tot_Amt, @Recvd_Amt, 'Return', 'Active')"
                    cmdcm.Parameters.AddWithValue("@Bill_Date", returnDate)
                    cmdcm.Parameters.AddWithValue("@Bill_No", TextBox2.Text)
                    cmdcm.Parameters.AddWithValue("@Emp_ID", empid)
                    cmdcm.Parameters.AddWithValue("@Emp_Name", empname)
                    cmdcm.Parameters.AddWithValue("@Tot_Item", (-1 * totalQty).ToString())
                    ' CInt rounds fractional text and throws on empty text. An empty TextBox27,
                    ' which skipped the receipt above, still fails here and undoes the whole save.
                    cmdcm.Parameters.AddWithValue("@Tot_Amt", (-1 * CInt(textBox19.Text)).ToString())
                    cmdcm.Parameters.AddWithValue("@Recvd_Amt", (-1 * CInt(TextBox27.Text)).ToString())

                    cmdcm.ExecuteNonQuery()

                    '--------------------code to UPDATE IN POINTSTRANS table
                    'GET REWARDZ PERCENT
                    Dim rewardPer As Double = 0.0

                    Dim cmdrz As New MySqlCommand
                    cmdrz.Connection = con
                    cmdrz.Transaction = trans
                    ' Every rewardzpoint row is read and the last RW_Per is kept. With no row,
                    ' rewardPer stays 0 and no points are reversed.
                    cmdrz.CommandText = "SELECT RW_Per FROM rewardzpoint"
                    cmdrz.Connection = con
                    Dim drrs As MySqlDataReader = cmdrz.ExecuteReader

                    While drrs.Read
                        rewardPer = drrs(0)
                    End While

                    drrs.Dispose()

                    'CALCULATE REWARDZ POINTS AGAINST THE GROSS BILL VALUE
                    Dim hundreds As Integer = 0
                    ' Points are reversed only for each whole 100 of the gross refund. For
                    ' example, a gross of 1250 leaves 50, giving (1250 - 50) / 100 = 12; at an
                    ' RW_Per of 2, rewardPoints is -24. The product is rounded into an Integer.
                    hundreds = CInt(textBox19.Text) Mod 100
                    ' The remainder has already been removed, so the division is exact before it
                    ' is assigned to the Integer.
                    hundreds = (CInt(textBox19.Text) - hundreds) / 100
                    Dim rewardPoints As Integer = -1 * (hundreds * rewardPer)

                    Dim openPoints As Integer = 0
                    Dim closePoints As Integer = 0

                    Dim cmdpt1 As New MySqlCommand
                    cmdpt1.Connection = con
                    cmdpt1.Transaction = trans
                    ' The customer's current balance is read here. It becomes Open_Pt in the
                    ' ledger and is then replaced by closePoints on the customer row.
                    cmdpt1.CommandText = "SELECT RW_Points FROM customer where Customer_ID=@Customer_ID"
                    cmdpt1.Parameters.AddWithValue("@Customer_ID", TextBox30.Text)
                    Dim drpt1 As MySqlDataReader = cmdpt1.ExecuteReader

                    While drpt1.Read
                        openPoints = drpt1(0)
                    End While

                    drpt1.Dispose()

                    ' Nothing stops the closing balance from going below zero. An unknown
                    ' Customer_ID opens at 0 and closes at rewardPoints.
                    closePoints = openPoints + rewardPoints
                    Dim cmd4 As New MySqlCommand
                    cmd4.Connection = con
                    cmd4.Transaction = trans
                    ' Redeem_Pt is fixed at 0 for a return, and Rewardz_Pt carries the negative
                    ' reversal.
                    cmd4.CommandText = "INSERT INTO pointstrans(Bill_Date, Bill_No, Cust_ID, Cust_Name, Open_Pt, Rewardz_Pt, Redeem_Pt, Close_Pt) VALUES (@Bill_Date, @Bill_No, @Cust_ID, @Cust_Name, @Open_Pt, @Rewardz_Pt, '0', @Close_Pt)"
                    cmd4.Parameters.AddWithValue("@Bill_Date", returnDate)
                    cmd4.Parameters.AddWithValue("@Bill_No", TextBox2.Text)
                    cmd4.Parameters.AddWithValue("@Cust_ID", TextBox30.Text)
                    cmd4.Parameters.AddWithValue("@Cust_Name", TextBox3.Text)
                    cmd4.Parameters.AddWithValue("@Open_Pt", openPoints.ToString())
                    cmd4.Parameters.AddWithValue("@Rewardz_Pt", rewardPoints.ToString())
                    cmd4.Parameters.AddWithValue("@Close_Pt", closePoints.ToString())
                    cmd4.ExecuteNonQuery()

                    Dim cmd5 As New MySqlCommand
                    cmd5.Connection = con
                    cmd5.Transaction = trans
                    ' The customer row gets the same closePoints written to pointstrans, so the
                    ' ledger and the balance agree.
                    cmd5.CommandText = "Update customer set RW_Points=@RW_Points where Customer_ID=@Customer_ID"
                    cmd5.Parameters.AddWithValue("@RW_Points", closePoints.ToString())
                    cmd5.Parameters.AddWithValue("@Customer_ID", TextBox30.Text)
                    cmd5.ExecuteNonQuery()

                    Dim cmd6 As New MySqlCommand
                    cmd6.Connection = con
                    cmd6.Transaction = trans
                    ' nextCounter is an Integer, so only digits and a sign can enter the statement
                    ' text.
                    cmd6.CommandText = "UPDATE generateid SET CreditNote='" & Convert.ToString(nextCounter) & "' Where ID='1'"
                    cmd6.ExecuteNonQuery()

                    ' Reached only when every statement above has succeeded. Stock, return lines,
                    ' receipt, commission, points and counter become visible together.
                    trans.Commit()
                    con.Close()
                    MsgBox("Bill Returned.. (" & TextBox2.Text & ") CN No (" & textBox1.Text & ")", vbOKOnly)

                    ' Run and the SMS happen after commit, so an error in them cannot undo the
                    ' saved return.
                    If CheckBox1.Checked = True Then
                        Run()
                    End If

                    'START CODE TO SEND SMS AFTER COMPLETION OF BILL RETURN
                    If CheckBox2.Checked = True And TextBox32.Text <> "" Then
                        If My.Computer.Network.IsAvailable Then
                            Try
                                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                                con.Open()
                                cmd.Parameters.Clear()
                                cmd.CommandText = "select * from smsconfig Where ID='1'"
                                cmd.Connection = con
                                dr = cmd.ExecuteReader
                                Dim webReq As HttpWebRequest
                                ' Each smsconfig row with ID 1 sends one message. Its columns 2, 3
                                ' and 4 are used as pieces of the request URL, in the order shown
                                ' below.
                                Do While dr.Read()
                                    Dim webResp As HttpWebResponse = Nothing
                                    Dim senderid As String = dr(2).ToString()
                                    Dim pass As String = dr(3).ToString()
                                    Dim apiid As String = dr(4).ToString()

                                    Dim firstItem As String = dataGridView1.Item(3, 0).Value
                                    ' The first item name is cut to 15 characters. A grid of 4
                                    ' rows (3 items) gives the name followed by " + 2 Items".
                                    Dim chars() As Char = firstItem.Take(15).ToArray()
                                    Dim itemText As String
                                    If dataGridView1.Rows.Count - 1 > 1 Then
                                        itemText = New String(chars) & " + " & (dataGridView1.Rows.Count - 2).ToString & " Items"
                                    Else
                                        itemText = New String(chars)
                                    End If

                                    ' Label18 text is placed before the gross amount, and
                                    ' closePoints is the balance just saved.
                                    Dim message As String = "Hi " & TextBox3.Text & ", You Returned " & itemText & " Worth " & Label18.Text & " " & textBox19.Text & " from us. Available Points " & closePoints & " Inconvinience caused is regretted. HAPPY SHOPPING.. Visit Again!"

                                    Try
                                        ' Only the textBox4 text and the message are URL-encoded.
                                        ' The config pieces are joined as stored.
                                        Dim myurl As String = senderid & pass & WebUtility.UrlEncode(textBox4.Text) & apiid & WebUtility.UrlEncode(message)
                                        webReq = System.Net.WebRequest.Create(myurl)
                                        ' The response is closed without being read. An error is
                                        ' shown and the loop moves on to the next config row.
                                        webResp = webReq.GetResponse()
                                        webResp.Close()
                                    Catch ex As Exception
                                        MsgBox(ex.Message, vbOKOnly)
                                    End Try

                                Loop
                                con.Close()
                            Catch ex As Exception
                                MsgBox(ex.Message, vbOKOnly)
                                con.Close()
                            End Try
                        End If
                    End If

                    ' The form is cleared only after a successful commit, whether or not the SMS
                    ' went through.
                    ClearAll()

                Catch ex As Exception
                    ' Any failure before the commit lands here. Rollback undoes every stock change
                    ' and insert of this save, and because ClearAll is skipped, the form keeps its
                    ' entries for another attempt.
                    MsgBox("Commit Exception : " & ex.Message, vbOKOnly)
                    Try
                        trans.Rollback()

                    Catch ex2 As Exception
                        MsgBox("Rollback Exception : " & ex2.Message, vbOKOnly)
                    End Try
                    con.Close()
                End Try
            End If
        End If
    End Sub
End Class
