' Builds a purchase-return list in dataGridView1 from the item entry boxes, merging a repeat of
' the same barcode and tax % into its existing row, and keeps totals and a per-rate summary in
' step with that grid. button1_Click checks the barcode, splits the tax into LOCAL or CENTRAL
' parts and, when an invoice number is given, asks before returning an item already returned on
' that bill. It then writes the row and calls TotalCal and AcntEntry, which both reread the whole
' grid. TextBox22 holds a percentage that both of them deduct, and editing it reruns both.
Imports MySql.Data.MySqlClient
Imports System.Configuration

Partial Public Class PurchaseReturn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The connection and command are shared by every call. The connection string is reassigned
    ''' before each Open, and parameters are cleared before each query.
    ''' </summary>
    Dim con As New MySqlConnection
    Dim cmd As New MySqlCommand
    Dim dr As MySqlDataReader

    ''' <summary>
    ''' Its text is copied into cell 15 of both merged and new rows.
    ''' </summary>
    Private WithEvents TextBox37 As TextBox

    Private Sub button1_Click(sender As Object, e As EventArgs) Handles button1.Click

        ' An empty barcode stops the add: the box turns red, takes focus, and nothing else runs.
        If TextBox18.Text = "" Then
            TextBox18.BackColor = Color.Red
            TextBox18.Focus()
            Exit Sub
        End If

        Dim cgstp, cgsta, sgstp, sgsta, igstp, igsta As Double
        cgstp = 0 : cgsta = 0 : sgstp = 0 : sgsta = 0 : igstp = 0 : igsta = 0

        If comboBox2.Text = "LOCAL" Then
            ' LOCAL splits each input in half: textBox15 feeds cells 16 and 18, and textBox14
            ' feeds cells 17 and 19. For example, 12 and 60.5 give 6, 6, 30.25 and 30.25. CENTRAL
            ' puts the whole values into igstp and igsta. Any other combo text leaves all six at
            ' zero.
            cgstp = Math.Round(textBox15.Text / 2, 2)
            sgstp = Math.Round(textBox15.Text / 2, 2)
            cgsta = Math.Round(textBox14.Text / 2, 2)
            sgsta = Math.Round(textBox14.Text / 2, 2)
        ElseIf comboBox2.Text = "CENTRAL" Then
            igstp = textBox15.Text
            igsta = textBox14.Text
        End If


        ' The earlier-return check runs only when an invoice number is filled in. Without one, the
        ' item is added without asking.
        If Not TextBox2.Text = "" Then
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                ' Any matching row for the trimmed barcode and invoice counts as an earlier
                ' return.
                cmd.CommandText = "select Item_Code from purchasereturn Where Barcode=@Barcode AND Invoice_No=@InvoiceNo"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Barcode", Trim(TextBox18.Text))
                cmd.Parameters.AddWithValue("@InvoiceNo", Trim(TextBox2.Text))
                cmd.Connection = con
                dr = cmd.ExecuteReader
                If dr.Read Then
                    Dim ans As Integer = MsgBox("Some Quantity of this item has already been returned against this bill. Do you want to return more : ", MsgBoxStyle.YesNo)
                    ' Answering No abandons this item. Answering Yes, or a database error (which
                    ' is shown in a message box), carries on to add it.
                    If ans = MsgBoxResult.No Then
                        ClearItem()
                        con.Close()
                        TextBox18.Focus()
                        Exit Sub
                    End If
                End If
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If

        Dim found As Boolean = False : Dim foundRow As Integer = 0
        ' The loop includes the last grid row, which the rest of the code treats as the empty
        ' entry row.
        For k As Integer = 0 To dataGridView1.RowCount - 1
            ' A row merges only when both the barcode (cell 1) and the tax % (cell 13) match. If
            ' several rows match, the last one wins because foundRow is overwritten.
            If dataGridView1.Rows(k).Cells(1).Value = TextBox18.Text And dataGridView1.Rows(k).Cells(13).Value = textBox15.Text Then
                found = True
                foundRow = k
            End If
        Next

        Dim totalminsdisc As Double = (TextBox34.Text * TextBox35.Text + textBox8.Text) * (TextBox16.Text / TextBox34.Text)
        ' When merging, cells 5, 6, 9, 10, 11, 12, 17, 19 and 21 accumulate, and the descriptive
        ' cells and rates (16, 18, 20) take the latest values. For example, existing cell 5 = 10
        ' with 2 × 4 + 1 gives 19.
        If found = True Then
            dataGridView1.Item(1, foundRow).Value = TextBox18.Text
            dataGridView1.Item(2, foundRow).Value = textBox6.Text
            dataGridView1.Item(3, foundRow).Value = textBox7.Text
            dataGridView1.Item(4, foundRow).Value = textBox9.Text
            dataGridView1.Item(5, foundRow).Value = Val(TextBox34.Text * TextBox35.Text + textBox8.Text) + Val(dataGridView1.Item(5, foundRow).Value)
            dataGridView1.Item(6, foundRow).Value = Val(TextBox17.Text) + Val(dataGridView1.Item(6, foundRow).Value)
            dataGridView1.Item(7, foundRow).Value = textBox10.Text
            dataGridView1.Item(8, foundRow).Value = TextBox16.Text
            dataGridView1.Item(9, foundRow).Value = Val(textBox12.Text) + Val(dataGridView1.Item(9, foundRow).Value)
            dataGridView1.Item(10, foundRow).Value = Val(TextBox25.Text) + Val(dataGridView1.Item(10, foundRow).Value)
            dataGridView1.Item(11, foundRow).Value = Val(textBox14.Text) + Val(dataGridView1.Item(11, foundRow).Value)
            dataGridView1.Item(12, foundRow).Value = Val(textBox11.Text) + Val(dataGridView1.Item(12, foundRow).Value)
            dataGridView1.Item(13, foundRow).Value = textBox15.Text
            ' The deduction % is recomputed from the merged totals rather than copied. For example,
            ' cell 9 = 50 and cell 10 = 500 gives 10.
            dataGridView1.Item(14, foundRow).Value = Math.Round(Val(dataGridView1.Item(9, foundRow).Value) / Val(dataGridView1.Item(10, foundRow).Value) * 100, 2)
            dataGridView1.Item(15, foundRow).Value = TextBox37.Text
            dataGridView1.Item(16, foundRow).Value = cgstp
            dataGridView1.Item(17, foundRow).Value = cgsta + Val(dataGridView1.Item(17, foundRow).Value)
            dataGridView1.Item(18, foundRow).Value = sgstp
            dataGridView1.Item(19, foundRow).Value = sgsta + Val(dataGridView1.Item(19, foundRow).Value)
            dataGridView1.Item(20, foundRow).Value = igstp
            dataGridView1.Item(21, foundRow).Value = igsta + Val(dataGridView1.Item(21, foundRow).Value)
        Else
            Try
                ' j indexes the entry row. Rows.Add inserts the new row before it, so the new row
                ' takes index j and the serial in cell 0 is j + 1, for example 1 for the first
                ' item.
                Dim j As Integer = dataGridView1.RowCount - 1
                dataGridView1.Rows.Add(1)
                dataGridView1.Item(0, j).Value = Convert.ToString(j + 1)
                dataGridView1.Item(1, j).Value = TextBox18.Text
                dataGridView1.Item(2, j).Value = textBox6.Text
                dataGridView1.Item(3, j).Value = textBox7.Text
                dataGridView1.Item(4, j).Value = textBox9.Text
                ' Cell 5 is TextBox34 × TextBox35 + textBox8. For example, 3, 12 and 2 give 38.
                dataGridView1.Item(5, j).Value = Convert.ToDouble(TextBox34.Text) * Convert.ToDouble(TextBox35.Text) + Convert.ToDouble(textBox8.Text)
                dataGridView1.Item(6, j).Value = TextBox17.Text
                dataGridView1.Item(7, j).Value = textBox10.Text
                dataGridView1.Item(8, j).Value = TextBox16.Text
                dataGridView1.Item(9, j).Value = textBox12.Text
                dataGridView1.Item(10, j).Value = TextBox25.Text
                dataGridView1.Item(11, j).Value = textBox14.Text
                dataGridView1.Item(12, j).Value = textBox11.Text
                dataGridView1.Item(13, j).Value = textBox15.Text
                dataGridView1.Item(14, j).Value = textBox13.Text
                dataGridView1.Item(15, j).Value = TextBox37.Text
                dataGridView1.Item(16, j).Value = cgstp
                dataGridView1.Item(17, j).Value = cgsta
                dataGridView1.Item(18, j).Value = sgstp
                dataGridView1.Item(19, j).Value = sgsta
                dataGridView1.Item(20, j).Value = igstp
                dataGridView1.Item(21, j).Value = igsta
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        ' TotalCal and AcntEntry both recompute from the full grid, so they run after the row is
        ' written and before ClearItem.
        TotalCal()
        AcntEntry()

        ClearItem()
        TextBox18.Focus()
    End Sub

    ''' <summary>
    ''' Rebuilds DataGridView4 from scratch, with one row per distinct tax % (cell 13). Column 1
    ''' sums cell 10 minus cell 9, and column 2 sums cell 11. For example, two 12% rows of 500−50
    ''' and 300−0 give 750, and taxes of 54 and 36 give 90.
    ''' </summary>
    Private Sub AcntEntry()

        Dim i As Integer = 0
        DataGridView4.Rows.Clear()
        ' Both loops stop before the last row of each grid, skipping the entry rows.
        While i < dataGridView1.Rows.Count - 1
            Dim j As Integer = 0
            Dim newGroup As Boolean = True
            While j < DataGridView4.Rows.Count - 1
                If DataGridView4.Item(0, j).Value = dataGridView1.Item(13, i).Value Then
                    DataGridView4.Item(0, j).Value = dataGridView1.Item(13, i).Value
                    DataGridView4.Item(1, j).Value = Convert.ToString(Math.Round(CDbl(DataGridView4.Item(1, j).Value) + (CDbl(dataGridView1.Item(10, i).Value) - CDbl(dataGridView1.Item(9, i).Value)), 2))
                    DataGridView4.Item(2, j).Value = Convert.ToString(Math.Round(CDbl(DataGridView4.Item(2, j).Value) + CDbl(dataGridView1.Item(11, i).Value), 2))
                    newGroup = False
                End If
                j = j + 1
            End While

            ' With no matching rate, j has reached the number of filled summary rows, so the added
            ' row sits at index j.
            If newGroup = True Then
                DataGridView4.Rows.Add(1)
                DataGridView4.Item(0, j).Value = dataGridView1.Item(13, i).Value
                DataGridView4.Item(1, j).Value = Convert.ToString(Math.Round(CDbl(dataGridView1.Item(10, i).Value) - CDbl(dataGridView1.Item(9, i).Value), 2))
                DataGridView4.Item(2, j).Value = Convert.ToString(Math.Round(CDbl(dataGridView1.Item(11, i).Value), 2))
            End If
            i = i + 1
        End While


        ' Both sums are then cut by the TextBox22 percentage, so 750 at 10% becomes 675. Because
        ' the grid is rebuilt on every call, the cut is never compounded.
        Dim row, Count As Integer
        row = 0
        Count = DataGridView4.Rows.Count - 1
        While (row < Count)
            DataGridView4.Item(1, row).Value = Convert.ToString(Math.Round(CDbl(DataGridView4.Item(1, row).Value) - (CDbl(DataGridView4.Item(1, row).Value) * (CDbl(TextBox22.Text) / 100)), 2))
            DataGridView4.Item(2, row).Value = Convert.ToString(Math.Round(CDbl(DataGridView4.Item(2, row).Value) - (CDbl(DataGridView4.Item(2, row).Value) * (CDbl(TextBox22.Text) / 100)), 2))
            row = row + 1


        End While

    End Sub

    ''' <summary>
    ''' Sums cells 10, 9, 11, 12 and 5 over all rows. Each If test skips empty or zero cells.
    ''' </summary>
    Private Sub TotalCal()
        Dim amt, ded, tax, total As Double
        Dim qty As Integer
        label22.Text = ""
        TextBox23.Text = 0
        textBox19.Text = 0
        amt = 0 : ded = 0 : tax = 0 : total = 0
        qty = 0

        For index As Integer = 0 To dataGridView1.RowCount - 1
            If dataGridView1.Rows.Item(index).Cells(10).Value Then amt += dataGridView1.Rows.Item(index).Cells(10).Value
            If dataGridView1.Rows.Item(index).Cells(9).Value Then ded += dataGridView1.Rows.Item(index).Cells(9).Value
            If dataGridView1.Rows.Item(index).Cells(11).Value Then tax += dataGridView1.Rows.Item(index).Cells(11).Value
            If dataGridView1.Rows.Item(index).Cells(12).Value Then total += dataGridView1.Rows.Item(index).Cells(12).Value
            ' qty is an Integer, so each row's cell 5 is rounded to a whole number as it is
            ' added.
            If dataGridView1.Rows.Item(index).Cells(5).Value Then qty += dataGridView1.Rows.Item(index).Cells(5).Value
        Next

        ' TextBox23 is the gross total, TextBox5 is TextBox22% of it, textBox19 is the net rounded
        ' to a whole number, and TextBox40 is the rounding difference. For example, 1234.56 at 10%
        ' gives 123.46, then 1111, then −0.1.
        TextBox23.Text = total
        TextBox5.Text = Math.Round(TextBox22.Text * TextBox23.Text / 100, 2)
        textBox19.Text = CInt(total - Val(TextBox5.Text))
        TextBox40.Text = Math.Round(Val(textBox19.Text) - (Val(TextBox23.Text) - Val(TextBox5.Text)), 2)
        label22.Text = Convert.ToString(amt)
        ' label23 adds to the row deductions the part of TextBox5 that does not fall on tax.
        ' label25 is the tax after the percentage, so 90 at 10% gives 81.
        label23.Text = Math.Round(ded + (TextBox5.Text - tax * (TextBox22.Text / 100)), 2).ToString
        label25.Text = Math.Round(tax - tax * (TextBox22.Text / 100), 2).ToString
        ' The count excludes the entry row.
        Label55.Text = "Total Items : " & (dataGridView1.RowCount - 1).ToString
        Label57.Text = "Total Qty : " & qty.ToString
    End Sub

    Private Sub TextBox22_TextChanged(sender As Object, e As EventArgs) Handles TextBox22.TextChanged
        ' Resetting an empty box to "0" raises TextChanged again, so the nested call recalculates
        ' as well.
        If TextBox22.Text = "" Then TextBox22.Text = "0"
        ' Negative values leave the totals and the summary as they were.
        If Val(TextBox22.Text) >= 0 Then TotalCal() : AcntEntry()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ClearAll()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Close()
    End Sub

End Class
