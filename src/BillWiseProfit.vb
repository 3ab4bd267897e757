' Builds a profit report per bill and per item for a chosen date range, and prints it. Button1
' queries the sales invoice lines between the two picker dates and fills the grid with quantity,
' purchase cost, sale value and profit. It also enables Button2, which opens a print preview. The
' PrintPage handler reads the grid back out and prints it page by page, so the grid is the only
' hand-off between the query and the printout. The form-level CNT counter holds the next row to
' print across successive PrintPage calls, and Button3 clears the grid and the dates and disables
' printing again.
Imports MySql.Data.MySqlClient
Imports System.Configuration
Imports System.IO

Public Class BillWiseProfit

    Private m_currentPageIndex As Integer
    Dim m_streams As IList(Of Stream)
    ''' <summary>
    ''' Both the query and the print handler reuse this one connection. Each time, they reassign its
    ''' connection string, open it and close it.
    ''' </summary>
    Private con As New MySqlConnection
    Private con1 As New MySqlConnection
    Private cmd As New MySqlCommand
    Private cmd1 As New MySqlCommand
    Private cmd2 As New MySqlCommand
    Private cmd3 As New MySqlCommand
    Private dr As MySqlDataReader
    Private dr1 As MySqlDataReader
    Private dr2 As MySqlDataReader
    Private dr3 As MySqlDataReader
    Dim ds As DataSet
    Dim Da As New MySqlDataAdapter
    Dim Dtab As New DataTable
    Dim Dtab1 As New DataTable
    Dim Dtab2 As New DataTable
    Dim Dtab3 As New DataTable
    Dim nextCounter As Integer
    Private Sub BillWiseProfit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Printing stays disabled until a report has been loaded into the grid.
        Button2.Enabled = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Button2.Enabled = True
        ' Clearing the grid makes a rerun replace the old rows, so row index i can start at 0 for
        ' the new rows.
        DataGridView1.Rows.Clear()
        Dim d1 As Date = Convert.ToDateTime(dateTimePicker1.Value)
        Dim d2 As Date = Convert.ToDateTime(DateTimePicker2.Value)
        Dim i As Integer
        Dim a, b As Double
        a = 0
        b = 0
        i = 0
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Returns one row per bill and item whose Bill_Date falls in the inclusive range.
            ' Column 4 is the item's P_Rate from the item table times the summed quantity. Column
            ' 5 is the summed line amount minus the discount.
            cmd.CommandText = "select s.Bill_Date, s.Bill_No, s.Item_Name, Sum(s.Qty), ((Select P_Rate from item where Item_Code=s.Item_Code)*Sum(s.Qty)), Sum((s.Item_Amt)-(s.Dis_Amt)) from salesinvoice s Where s.Bill_Date >= @d1 AND s.Bill_Date <= @d2 Group By s.Bill_No, s.Item_Code, s.Bill_Date, s.Item_Name"
            cmd.Parameters.Clear()
            ' The dates are sent as yyyy-MM-dd text, so any time of day on the pickers has no
            ' effect.
            cmd.Parameters.AddWithValue("@d1", d1.ToString("yyyy-MM-dd"))
            cmd.Parameters.AddWithValue("@d2", d2.ToString("yyyy-MM-dd"))
            cmd.Connection = con
            dr = cmd.ExecuteReader
            While (dr.Read)

                DataGridView1.Rows.Add(1)
                ' The date is stored in the grid as dd/MM/yyyy text, and the printout copies that
                ' string as it is.
                DataGridView1(0, i).Value = Format(dr(0), "dd/MM/yyyy")
                DataGridView1(1, i).Value = dr(1)
                DataGridView1(2, i).Value = dr(2)
                DataGridView1(3, i).Value = dr(3)
                DataGridView1(4, i).Value = dr(4)
                DataGridView1(5, i).Value = dr(5)
                ' A zero sale value gives 0 percent, which avoids dividing by zero.
                If DataGridView1(5, i).Value = 0 Then
                    DataGridView1(6, i).Value = 0
                Else
                    ' Profit is a percentage of the sale value. For example, purchase 150 and sale
                    ' 200 give (200-150)*100/200 = 25.
                    DataGridView1(6, i).Value = Math.Round((((DataGridView1(5, i).Value - DataGridView1(4, i).Value) * 100) / DataGridView1(5, i).Value), 2)
                End If
                ' Absolute profit, rounded to two places: 50 in the same example. It is negative
                ' when cost exceeds sale.
                DataGridView1(7, i).Value = Math.Round((DataGridView1(5, i).Value - DataGridView1(4, i).Value), 2)
                i = i + 1

            End While
            dr.Dispose()
            con.Close()
        Catch ex As Exception
            ' Any failure is shown in a message box. Closing the connection lets the next click
            ' open it again.
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Resets the form to its starting state, with printing disabled until Button1 is run
        ' again.
        Button2.Enabled = False
        DataGridView1.Rows.Clear()
        dateTimePicker1.Value = Date.Today
        DateTimePicker2.Value = Date.Today
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The index of the next grid row to print. It keeps its value between PrintPage calls so that
    ''' each page continues where the last one stopped.
    ''' </summary>
    Dim CNT As Integer = 0

    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim FooterLine, HeaderLine2, HeaderLine1 As String
        Try
            ' The header and footer text come from the first printsetting row. They are re-read on
            ' every page.
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select Header_Line_1, Header_Line_2, Footer_Line from printsetting "
            cmd.Connection = con
            dr = cmd.ExecuteReader
            If dr.Read Then
                HeaderLine1 = dr(0)
                HeaderLine2 = dr(1)
                FooterLine = dr(2)
            End If
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd = New MySqlCommand("select Logo from printsetting", con)
            ' TryCast gives Nothing when the first Logo value is not a byte array, and in that
            ' case no logo is drawn.
            Dim img As Byte() = TryCast(cmd.ExecuteScalar(), Byte())
            If Not img Is Nothing Then
                Using mstream As New System.IO.MemoryStream(img, 0, img.Length)
                    mstream.Write(img, 0, img.Length)
                    Dim logo As Image = Image.FromStream(mstream, True)
                    Dim p As New Point(10, 10)
                    e.Graphics.DrawImage(logo, p)
                    logo.Dispose()
                End Using

            End If
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Dim f1 As System.Drawing.Font = New System.Drawing.Font("Calibri", 10, FontStyle.Bold)
        Dim f2 As System.Drawing.Font = New System.Drawing.Font("Calibri", 11, FontStyle.Bold)
        Dim f4 As System.Drawing.Font = New System.Drawing.Font("Calibri", 11, FontStyle.Regular)
        Dim f3 As System.Drawing.Font = New System.Drawing.Font("Calibri", 10, FontStyle.Regular)
        Dim f5 As System.Drawing.Font = New System.Drawing.Font("Calibri", 14, FontStyle.Bold)
        Dim f6 As System.Drawing.Font = New System.Drawing.Font("Calibri", 22, FontStyle.Bold)

        ' The vertical origin for the title, the column headings, the row area and the frame lines
        ' below.
        Dim top As Integer = 100

        e.Graphics.DrawString(HeaderLine1, f6, Brushes.Black, 250, 20)
        e.Graphics.DrawString(HeaderLine2, f3, Brushes.Black, 250, 60)
        e.Graphics.DrawString("Profit Report (Bill Wise) from " & dateTimePicker1.Text & " To " & DateTimePicker2.Text, f5, Brushes.Black, 10, top + 10)

        e.Graphics.DrawString("Date", f1, Brushes.Black, 10, top + 70)
        e.Graphics.DrawString("Bill No.", f1, Brushes.Black, 100, top + 70)
        e.Graphics.DrawString("Item Name", f1, Brushes.Black, 180, top + 70)
        e.Graphics.DrawString("Qty", f1, Brushes.Black, 380, top + 70)
        e.Graphics.DrawString("Purchase", f1, Brushes.Black, 450, top + 70)
        e.Graphics.DrawString("Sale", f1, Brushes.Black, 550, top + 70)
        e.Graphics.DrawString("Profit (%)", f1, Brushes.Black, 650, top + 70)
        e.Graphics.DrawString("Profit (Rs)", f1, Brushes.Black, 750, top + 70)

        Dim i As Integer
        Dim billNo, profitAmt, itemName, purchaseAmt, billDate, profitPer, saleAmt, qty As String
        i = top + 90
        ' Only rows with an index below cnt1 (the row count minus one) are printed.
        Dim cnt1 As Integer = DataGridView1.RowCount - 1
        ' The outer loop runs once per page. It either finishes all rows or returns early to
        ' request another page.
        While CNT < cnt1
            ' Rows are drawn 20 units apart, starting at top+90. With top at 100, y runs from 190
            ' to 1050, which fits 44 rows on a page.
            While i < top + 970

                billDate = DataGridView1(0, CNT).Value
                e.Graphics.DrawString(billDate, f3, Brushes.Black, 10, i)

                billNo = DataGridView1(1, CNT).Value
                e.Graphics.DrawString(billNo, f3, Brushes.Black, 100, i)

                itemName = DataGridView1(2, CNT).Value
                e.Graphics.DrawString(itemName, f3, Brushes.Black, 180, i)

                qty = DataGridView1(3, CNT).Value
                e.Graphics.DrawString(qty, f3, Brushes.Black, 380, i)

                purchaseAmt = DataGridView1(4, CNT).Value
                e.Graphics.DrawString(purchaseAmt, f3, Brushes.Black, 450, i)

                saleAmt = DataGridView1(5, CNT).Value
                e.Graphics.DrawString(saleAmt, f3, Brushes.Black, 550, i)

                profitPer = DataGridView1(6, CNT).Value
                e.Graphics.DrawString(profitPer, f3, Brushes.Black, 650, i)

                profitAmt = DataGridView1(7, CNT).Value
                e.Graphics.DrawString(profitAmt, f3, Brushes.Black, 750, i)

                i = i + 20
                CNT = CNT + 1

                ' Stops mid-page once the last printable row has been drawn.
                If CNT = cnt1 Then
                    Exit While
                End If
            End While
            ' The footer, the frame and the column separators are drawn on every page. The
            ' separator x positions sit just left of each text column.
            e.Graphics.DrawString(FooterLine, f1, Brushes.Black, 10, top + 1000)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 5, top + 995, 820, top + 995)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 5, top + 5, 820, top + 5)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 5, top + 990, 815, top + 990)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 5, top + 65, 815, top + 65)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 5, top + 88, 815, top + 88)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 5, top + 65, 5, top + 990)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 95, top + 65, 95, top + 990)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 175, top + 65, 175, top + 990)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 375, top + 65, 375, top + 990)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 445, top + 65, 445, top + 990)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 545, top + 65, 545, top + 990)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 645, top + 65, 645, top + 990)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 745, top + 65, 745, top + 990)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 815, top + 65, 815, top + 990)
            ' If rows remain, another page is requested. The fonts are disposed first because each
            ' call creates new ones.
            If CNT <> cnt1 Then
                e.HasMorePages = True
                i = top
                f1.Dispose()
                f2.Dispose()
                f3.Dispose()
                f4.Dispose()
                f5.Dispose()
                f6.Dispose()
                Return
            End If
        End While
        e.HasMorePages = False
        ' Resetting CNT makes the next preview or print start again from the first row.
        CNT = 0
        f1.Dispose()
        f2.Dispose()
        f3.Dispose()
        f4.Dispose()
        f5.Dispose()
        f6.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        PrintPreviewDialog1.ShowDialog()
    End Sub
End Class
