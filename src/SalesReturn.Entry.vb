Imports MySql.Data.MySqlClient
Imports System.Configuration
Imports Microsoft.Reporting.WinForms
Partial Public Class SalesReturn
    Inherits System.Windows.Forms.Form

    Dim Dtab1 As New DataTable
    Dim ds As DataSet
    Dim da As MySqlDataAdapter
    Dim Query3 As String
    ''' <summary>
    ''' While False, a change of the bill number (TextBox2) does not load the bill; LoadReturnData
    ''' clears it around filling TextBox2 from a saved credit note.
    ''' </summary>
    Dim LoadingDone As Boolean = True
    ''' <summary>
    ''' The item's STax_Included of the loaded bill line; "Included" takes the tax out of the refund
    ''' base in Calculate.
    ''' </summary>
    Dim TI As String = ""

    ''' <summary>
    ''' The psr setting is read once per opening, from the first settings row, into CheckBox1.
    ''' ClearAll runs first and opens and closes the same connection itself, so it is closed again
    ''' before this Open.
    ''' </summary>
    Private Sub SalesReturn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClearAll()
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' cmd is shared with the other handlers, so parameters left from an earlier bill or
            ' barcode lookup are cleared before this plain query runs.
            cmd.Parameters.Clear()
            cmd.CommandText = "select psr from setting"
            cmd.Connection = con
            dr = cmd.ExecuteReader
            If dr.Read Then
                CheckBox1.Checked = CBool(dr(0))
            End If
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Resets the screen for a new credit note: nextCounter and textBox1 get the next number after
    ''' generateid.CreditNote (Button8 saves nextCounter back), and the credit-note list is reloaded.
    ''' </summary>
    Private Sub ClearAll()
        ' If generateid has no row, or CreditNote is null, Convert.ToString gives an empty string,
        ' Val reads 0 and the counter starts at 1.
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.Parameters.Clear()
            cmd.CommandText = "select CreditNote from generateid Where ID='1'"
            cmd.Connection = con
            nextCounter = Val(Convert.ToString(cmd.ExecuteScalar)) + 1
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        ' The "00000" format pads to five digits: a counter of 42 shows "CN00042", and 123456
        ' keeps all six digits.
        textBox1.Text = "CN" & nextCounter.ToString("00000")
        ' The flag is cleared before blanking TextBox2 so that its TextChanged handler does no
        ' bill lookup during the reset.
        LoadingDone = False
        TextBox2.Text = ""
        LoadingDone = True
        dateTimePicker1.Value = Date.Now
        TextBox3.Text = ""
        TextBox3.BackColor = SystemColors.Window
        TextBox30.Text = ""
        TextBox30.BackColor = SystemColors.Window
        TextBox32.Text = ""
        TextBox32.BackColor = SystemColors.Window
        TextBox31.Text = ""
        TextBox31.BackColor = SystemColors.Window
        textBox4.Text = ""
        textBox4.BackColor = SystemColors.Window
        TextBox33.Text = ""
        TextBox33.BackColor = SystemColors.Window
        textBox21.Text = ""
        textBox21.BackColor = SystemColors.Window
        TextBox2.BackColor = SystemColors.Window
        textBox1.BackColor = SystemColors.Window
        comboBox1.Text = ""
        comboBox2.Text = ""
        ComboBox3.Text = ""
        ' ClearItem resets the entry row before the grid is emptied, so TotalCal then sees no
        ' lines and sets every total to zero.
        ClearItem()
        dataGridView1.Rows.Clear()
        ' The deduction percent and the paid amount are set back to 0 before TotalCal, because
        ' TotalCal reads both to work out the balance.
        TextBox22.Text = "0"
        textBox19.Text = "0"
        TextBox27.Text = "0"
        TotalCal()
        Panel1.Hide()
        Panel2.Hide()
        Panel3.Hide()
        Button3.Enabled = True
        TextBox18.Enabled = True
        textBox7.Enabled = True
        Button12.Enabled = False
        LoadCN()
        TextBox2.Focus()
    End Sub

    ''' <summary>
    ''' Empties the entry row after a line is added or the screen is reset; the pack becomes 1 and
    ''' the box, loose and percent boxes become "0" so later Val reads stay defined.
    ''' </summary>
    Private Sub ClearItem()
        TextBox18.Text = ""
        textBox6.Text = ""
        textBox7.Text = ""
        textBox9.Text = ""
        textBox10.Text = ""
        TextBox16.Text = ""
        textBox12.Text = ""
        textBox14.Text = ""
        TextBox25.Text = ""
        textBox11.Text = ""
        TextBox18.BackColor = SystemColors.Window
        TextBox34.Text = "1"
        TextBox35.Text = "0"
        textBox8.Text = "0"
        TextBox17.Text = "0"
        textBox13.Text = "0"
        textBox15.Text = "0"
        Label34.Text = "0"
        Label35.Text = "0"
        ' TI is cleared here as well, so a line added without a fresh barcode lookup carries no
        ' tax-included flag from the last item.
        TI = ""
    End Sub

    ''' <summary>
    ''' Sums the return lines (all grid rows but the empty new-row line) into the totals, takes the
    ''' extra deduction percent off, and recomputes the balance against the refund.
    ''' </summary>
    Private Sub TotalCal()
        Dim amt, ded, tax, total, qty As Double
        ' RowCount - 2 stops before the new-row line. With three return lines RowCount is 4, and
        ' rows 0 to 2 are summed.
        For i As Integer = 0 To dataGridView1.RowCount - 2
            amt += Val(dataGridView1.Item(9, i).Value)
            ded += Val(dataGridView1.Item(8, i).Value)
            tax += Val(dataGridView1.Item(10, i).Value)
            total += Val(dataGridView1.Item(11, i).Value)
            qty += Val(dataGridView1.Item(5, i).Value)
        Next
        label22.Text = Math.Round(amt, 2)
        label23.Text = Math.Round(ded, 2)
        label25.Text = Math.Round(tax, 2)
        TextBox23.Text = Math.Round(total, 2)
        ' For example, a total of 1000 with TextBox22 at 2 gives a deduction of 20 in TextBox5.
        TextBox5.Text = Math.Round(total * Val(TextBox22.Text) / 100, 2)
        ' CInt rounds the refund to a whole number, halves going to the even number: 1050.5
        ' becomes 1050 and 1051.5 becomes 1052.
        textBox19.Text = CInt(total - Val(TextBox5.Text))
        ' The balance is the rounded refund less the amount in TextBox27: a refund of 980 with 500
        ' entered leaves 480.
        TextBox28.Text = Math.Round(Val(textBox19.Text) - Val(TextBox27.Text), 2)
        Label47.Text = "Total Items : " & (dataGridView1.RowCount - 1).ToString
        Label48.Text = "Total Qty : " & qty.ToString
    End Sub

    ''' <summary>
    ''' Fills the item list (Panel2) with the lines of bill TextBox2 whose name contains TextBox24.
    ''' </summary>
    Private Sub LoadItem()
        Try
            Dim dt As New DataTable
            ' Fill opens the closed shared connection itself and closes it again, so no Open is
            ' needed here. Bill_No must match exactly, while the name is matched anywhere by the
            ' surrounding % signs.
            da = New MySqlDataAdapter("select Barcode, Item_Code, Item_Name, Qty, S_Rate, MRP from salesinvoice Where Bill_No=@BillNo AND Status<>'Cancel' AND Item_Name like @ItemName", con)
            da.SelectCommand.Parameters.AddWithValue("@BillNo", Trim(TextBox2.Text))
            da.SelectCommand.Parameters.AddWithValue("@ItemName", "%" & TextBox24.Text & "%")
            da.Fill(dt)
            DataGridView3.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the bill list (Panel1) with the bills whose number contains TextBox20.
    ''' </summary>
    Private Sub LoadBill()
        Try
            Dim dt As New DataTable
            ' DISTINCT over these header columns folds a bill's item rows into one row, as long as
            ' the header values repeat on every line. The newest bill numbers come first.
            da = New MySqlDataAdapter("select distinct Bill_No, Bill_Date, Party_Name, Sales_Type, Gross_Bill from salesinvoice Where Status<>'Cancel' AND Bill_No like @BillNo Order By Bill_No Desc", con)
            da.SelectCommand.Parameters.AddWithValue("@BillNo", "%" & TextBox20.Text & "%")
            da.Fill(dt)
            DataGridView2.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds the entry row as a return line. Columns: 0 S.No, 1 barcode, 2 code, 3 name, 4 pack,
    ''' 5 qty, 6 MRP, 7 rate, 8 deduction, 9 item amount, 10 tax, 11 total, 12 tax %, 13 deduction
    ''' %, 14 HSN, 15-20 GST percent and amount (LOCAL halves the tax into CGST and SGST, CENTRAL
    ''' puts it all in IGST).
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Both the barcode and the item code loaded from the bill must be present; otherwise the
        ' barcode box turns red and no line is added.
        If TextBox18.Text = "" Or textBox6.Text = "" Then
            TextBox18.BackColor = Color.Red
            TextBox18.Focus()
            Exit Sub
        End If
        Dim cgstp, cgsta, sgstp, sgsta, igstp, igsta As Double
        ' A tax type other than LOCAL or CENTRAL leaves all six GST columns at 0. For LOCAL, 18
        ' percent and a tax of 54 give 9 percent and 27 to both CGST and SGST.
        If comboBox2.Text = "LOCAL" Then
            cgstp = Math.Round(Val(textBox15.Text) / 2, 2)
            sgstp = cgstp
            cgsta = Math.Round(Val(textBox14.Text) / 2, 2)
            sgsta = cgsta
        ElseIf comboBox2.Text = "CENTRAL" Then
            igstp = Val(textBox15.Text)
            igsta = Val(textBox14.Text)
        End If
        ' j is the index of the new-row line. Rows.Add inserts ahead of it, so the added line
        ' takes index j and its serial number is j + 1.
        Dim j As Integer = dataGridView1.RowCount - 1
        dataGridView1.Rows.Add(1)
        dataGridView1.Item(0, j).Value = Convert.ToString(j + 1)
        dataGridView1.Item(1, j).Value = TextBox18.Text
        dataGridView1.Item(2, j).Value = textBox6.Text
        dataGridView1.Item(3, j).Value = textBox7.Text
        dataGridView1.Item(4, j).Value = TextBox34.Text
        ' The returned quantity in units is pack times boxes plus loose units: a pack of 12, 2
        ' boxes and 1 loose gives 25.
        dataGridView1.Item(5, j).Value = Val(TextBox34.Text) * Val(TextBox35.Text) + Val(textBox8.Text)
        dataGridView1.Item(6, j).Value = textBox9.Text
        ' TextBox16 holds the box rate, so dividing by the pack gives the unit rate: 144 / 12 =
        ' 12.
        dataGridView1.Item(7, j).Value = Math.Round(Val(TextBox16.Text) / Val(TextBox34.Text), 2)
        dataGridView1.Item(8, j).Value = textBox12.Text
        dataGridView1.Item(9, j).Value = TextBox25.Text
        dataGridView1.Item(10, j).Value = textBox14.Text
        dataGridView1.Item(11, j).Value = textBox11.Text
        dataGridView1.Item(12, j).Value = textBox15.Text
        dataGridView1.Item(13, j).Value = textBox13.Text
        dataGridView1.Item(14, j).Value = textBox10.Text
        dataGridView1.Item(15, j).Value = cgstp
        dataGridView1.Item(16, j).Value = cgsta
        dataGridView1.Item(17, j).Value = sgstp
        dataGridView1.Item(18, j).Value = sgsta
        dataGridView1.Item(19, j).Value = igstp
        dataGridView1.Item(20, j).Value = igsta
        ' The totals are recomputed before ClearItem empties the entry boxes, and the cursor goes
        ' back to the barcode box for the next line.
        TotalCal()
        ClearItem()
        TextBox18.Focus()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Closing the bill list returns the cursor to the bill number without changing it.
        Panel1.Hide()
        TextBox2.Focus()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Panel2.Hide()
        TextBox18.Focus()
    End Sub

    ''' <summary>
    ''' Shows credit note textBox1 in a report window: the print settings and its salesreturn rows.
    ''' </summary>
    Private Sub Run()
        Dim rv As New ReportViewer
        rv.Dock = DockStyle.Fill
        rv.ProcessingMode = ProcessingMode.Local
        ' The report file is looked up next to the executable. The data source names "Print" and
        ' "SalesReturn" must match the dataset names inside that report.
        rv.LocalReport.ReportPath = IO.Path.Combine(Application.StartupPath, "SalesReturn.rdlc")
        Try
            Dim dtp As New DataTable
            Dim dtr As New DataTable
            Dim dap As New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
            dap.Fill(dtp)
            ' Only rows already saved under this CN number are printed, so lines still in the grid
            ' and not yet saved do not appear.
            Dim dar As New MySqlDataAdapter("select * from salesreturn Where CN_No=@CNNo", con)
            dar.SelectCommand.Parameters.AddWithValue("@CNNo", Trim(textBox1.Text))
            dar.Fill(dtr)
            rv.LocalReport.DataSources.Add(New ReportDataSource("Print", dtp))
            rv.LocalReport.DataSources.Add(New ReportDataSource("SalesReturn", dtr))
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        ' The window is built even if the queries failed, in which case the report has no data. It
        ' joins the same MDI parent as this form.
        Dim f As New Form
        f.Text = "Credit Note " & textBox1.Text
        f.Size = New Size(900, 600)
        f.Controls.Add(rv)
        f.MdiParent = Me.MdiParent
        f.Show()
        rv.RefreshReport()
    End Sub

    ''' <summary>
    ''' Loads the bill's header when its number is entered (not while LoadingDone is False).
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        If LoadingDone = True And TextBox2.Text <> "" Then
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.Parameters.Clear()
                ' salesinvoice holds one row per item line, as LoadItem lists, so only the first
                ' matching row is read for the header.
                cmd.CommandText = "select Party_Name, Customer_ID, Sales_Type, Tax_Type, Mobile, Email from salesinvoice Where Bill_No=@BillNo AND Status<>'Cancel'"
                cmd.Parameters.AddWithValue("@BillNo", Trim(TextBox2.Text))
                cmd.Connection = con
                dr = cmd.ExecuteReader
                If dr.Read Then
                    TextBox3.Text = dr(0).ToString
                    TextBox30.Text = dr(1).ToString
                    comboBox1.Text = dr(2).ToString
                    comboBox2.Text = dr(3).ToString
                    textBox4.Text = dr(4).ToString
                    ' The Mobile column fills both textBox4 and TextBox32.
                    TextBox32.Text = dr(4).ToString
                    TextBox31.Text = dr(5).ToString
                End If
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Loads the bill's line with this barcode into the entry row: the sold quantity as boxes
    ''' (Label34) and loose units (Label35) of the item's pack, the box rate, the bill's discount
    ''' as deduction percent and its GST percent.
    ''' </summary>
    Private Sub TextBox18_TextChanged(sender As Object, e As EventArgs) Handles TextBox18.TextChanged
        ' This handler runs on every keystroke. Because the barcode must match exactly, a partly
        ' typed barcode finds no row and leaves the entry boxes as they were.
        If TextBox18.Text <> "" And TextBox2.Text <> "" Then
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.Parameters.Clear()
                cmd.CommandText = "select s.Item_Code, s.Item_Name, s.MRP, s.Qty, s.S_Rate, s.Dis_Amt, s.HSNCode, s.CGST_Per + s.SGST_Per + s.IGST_Per, i.Box_Pack, i.STax_Included from salesinvoice s left join item i on i.Item_Code=s.Item_Code Where s.Bill_No=@BillNo AND s.Barcode=@Barcode AND s.Status<>'Cancel'"
                cmd.Parameters.AddWithValue("@BillNo", Trim(TextBox2.Text))
                cmd.Parameters.AddWithValue("@Barcode", Trim(TextBox18.Text))
                cmd.Connection = con
                dr = cmd.ExecuteReader
                If dr.Read Then
                    ' With the left join, a bill line whose item is missing gives a null Box_Pack.
                    ' Val reads that as 0, and the pack falls back to 1 so the divisions below are
                    ' safe.
                    Dim pack As Double = Val(dr(8).ToString)
                    If pack <= 0 Then
                        pack = 1
                    End If
                    Dim qty As Double = Val(dr(3).ToString)
                    textBox6.Text = dr(0).ToString
                    textBox7.Text = dr(1).ToString
                    textBox9.Text = dr(2).ToString
                    textBox10.Text = dr(6).ToString
                    TextBox34.Text = pack
                    ' With 25 sold and a pack of 12, Label34 shows 2 boxes and Label35 shows 1
                    ' loose unit.
                    Label34.Text = Math.Floor(qty / pack)
                    Label35.Text = qty - Math.Floor(qty / pack) * pack
                    TextBox16.Text = Math.Round(Val(dr(4).ToString) * pack, 2)
                    ' The deduction percent is the bill's discount over the line's value: a
                    ' discount of 30 on 25 units at 12 gives 30 / 300 × 100 = 10. When the
                    ' quantity or rate is 0, the box keeps its previous value.
                    If qty * Val(dr(4).ToString) <> 0 Then
                        textBox13.Text = Math.Round(Val(dr(5).ToString) / (qty * Val(dr(4).ToString)) * 100, 2)
                    End If
                    ' The three GST percent columns are summed into one rate, which Button1 later
                    ' splits by tax type.
                    textBox15.Text = Val(dr(7).ToString)
                    TI = dr(9).ToString
                End If
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
    End Sub

    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown
        ' Ctrl opens the bill list, as Ctrl in TextBox18 opens the item list.
        If e.KeyCode = Keys.ControlKey Then
            Panel1.Show()
            Panel2.Hide()
            Panel3.Hide()
            LoadBill()
            TextBox20.Focus()
        End If
    End Sub

    Private Sub TextBox20_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox20.KeyUp
        ' The bill list is queried again on each key release, so it follows the filter as it is
        ' typed.
        LoadBill()
    End Sub

    Private Sub TextBox24_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox24.KeyUp
        LoadItem()
    End Sub

    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If e.RowIndex >= 0 Then
            ' Column 0 is Bill_No. Setting TextBox2 raises its TextChanged handler, which loads
            ' the bill header, because LoadingDone is True here.
            TextBox2.Text = DataGridView2.Item(0, e.RowIndex).Value.ToString
            Panel1.Hide()
            TextBox2.Focus()
        End If
    End Sub

    Private Sub DataGridView3_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        If e.RowIndex >= 0 Then
            ' Column 0 is Barcode. Setting TextBox18 runs the line lookup, and the cursor then
            ' moves to the box count.
            TextBox18.Text = DataGridView3.Item(0, e.RowIndex).Value.ToString
            Panel2.Hide()
            TextBox35.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Filters the credit-note list by CN number; an Admin sees every credit note, others their own.
    ''' </summary>
    Private Sub TextBox29_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox29.KeyUp
        Try
            ' The subquery reads the login type of the current user, so an Admin matches every
            ' row; anyone else matches only rows saved under their own login name.
            Query3 = "select CN_No, Bill_No, Party_Name, Sales_Type, Return_Date, Tax_Type, Total_Value, Total_Ded, Total_Tax, Gross_Refund, Remark from salesreturn Where CN_No like @CNNo AND (Login_Name=@LoginName OR (select Login_Type from login Where Login_Name=@LoginName LIMIT 1)='Admin') ORDER BY ID DESC"
            ' The same DataTable stays bound to DataGridView5. Its rows are cleared and filled
            ' again rather than a new table being bound.
            Dtab1.Clear()
            da = New MySqlDataAdapter(Query3, con)
            da.SelectCommand.Parameters.AddWithValue("@CNNo", "%" & TextBox29.Text & "%")
            da.SelectCommand.Parameters.AddWithValue("@LoginName", Login.Username)
            da.Fill(Dtab1)
            DataGridView5.DataSource = Dtab1
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    Private Sub NumberKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox35.KeyPress, textBox8.KeyPress, textBox13.KeyPress, textBox12.KeyPress, TextBox17.KeyPress
        ' Enter moves on; only digits, '.' and Backspace reach the box.
        If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
            SelectNextControl(DirectCast(sender, Control), True, True, True, True)
            e.Handled = True
        End If
        Dim chars As String = "0123456789." & ControlChars.Back
        If Not chars.Contains(e.KeyChar) Then
            ' Setting KeyChar to character 0 drops the key. The Enter key is also dropped after
            ' focus has moved on.
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub ZeroWhenEmpty(sender As Object, e As EventArgs) Handles TextBox35.TextChanged, textBox8.TextChanged, textBox13.TextChanged, TextBox17.TextChanged
        Dim t As TextBox = DirectCast(sender, TextBox)
        ' Writing "0" here raises TextChanged once more; since the box is then no longer empty,
        ' the handler stops there.
        If t.Text = "" Then
            t.Text = "0"
        End If
    End Sub

    Private Sub EnterKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox33.KeyPress, dateTimePicker1.KeyPress
        ' The same Enter handling as NumberKeyPress, but every other key is let through.
        If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
            SelectNextControl(DirectCast(sender, Control), True, True, True, True)
            e.Handled = True
        End If
    End Sub

    Private Sub EndKeyDown(sender As Object, e As KeyEventArgs) Handles TextBox33.KeyDown, dateTimePicker1.KeyDown
        ' End jumps to the remark, as in the item entry boxes.
        If e.KeyCode = Keys.End Then
            textBox21.Focus()
        End If
    End Sub
End Class
