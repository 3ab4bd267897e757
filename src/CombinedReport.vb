' Builds a per-item report from a MySQL database of purchase, purchase-return, sale and
' sale-return quantities and amounts over a date range, shows it in DataGridView1 and prints it in
' landscape through PrintDocument1. Button1 fills the grid with every item through LoadItem, then
' runs four summing queries per row and drops rows with no activity; only after that does Button2
' open the print preview. The preview calls PrintPage once per page, and the class field CNT
' carries the next grid row from one call to the next. All database work shares one connection and
' one command field, opened and closed around each read.
Imports MySql.Data.MySqlClient

Public Class CombinedReport
    ''' <summary>
    ''' Every method shares this one connection. Each Try block sets the connection string, opens
    ''' the connection, and closes it on both success and failure, so the next block can call Open
    ''' again.
    ''' </summary>
    Dim con As New MySqlConnection
    ''' <summary>
    ''' cmd is reused by every query after its parameters are cleared. PrintPage replaces it with a
    ''' new command for the logo read, and later queries keep using that instance.
    ''' </summary>
    Dim cmd, cmd1 As New MySqlCommand
    Dim dr As MySqlDataReader
    Dim ds As DataSet
    Dim Da As New MySqlDataAdapter
    Dim Dtab, Dtab1, Dtab2, Dtab3 As New DataTable
    Dim nextCounter As Integer
    ''' <summary>
    ''' Index of the next grid row to print. It survives between PrintPage calls so that each page
    ''' resumes where the previous one stopped, and it is reset to 0 after the last page.
    ''' </summary>
    Dim CNT As Integer = 0
    Private Sub CombinedReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Printing stays off until Button1 has produced at least one row.
        Button2.Enabled = False
    End Sub
    ''' <summary>
    ''' Rebuilds the grid with one row per item. Columns 0 to 2 take name, barcode and group, and
    ''' column 11 takes stock. Columns 3 to 10 are seeded with the string "0" so that Button1 can
    ''' recognise rows with no movement and remove them. Any failure shows a message box and leaves
    ''' the rows read so far.
    ''' </summary>
    Public Sub LoadItem()
        DataGridView1.Rows.Clear()
        Dim cnt As Integer = 0

        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select Item_Name, Barcode, Group_Name, Stock from item"
            cmd.Connection = con
            dr = cmd.ExecuteReader
            While dr.Read
                ' cnt is the index of the row just added, so the Item calls below write into that
                ' row.
                DataGridView1.Rows.Add(1)
                DataGridView1.Item(0, cnt).Value = dr.Item(0)
                DataGridView1.Item(1, cnt).Value = dr.Item(1)
                DataGridView1.Item(2, cnt).Value = dr.Item(2)
                DataGridView1.Item(3, cnt).Value = "0"
                DataGridView1.Item(4, cnt).Value = "0"
                DataGridView1.Item(5, cnt).Value = "0"
                DataGridView1.Item(6, cnt).Value = "0"
                DataGridView1.Item(7, cnt).Value = "0"
                DataGridView1.Item(8, cnt).Value = "0"
                DataGridView1.Item(9, cnt).Value = "0"
                DataGridView1.Item(10, cnt).Value = "0"
                DataGridView1.Item(11, cnt).Value = dr.Item(3)
                cnt = cnt + 1
            End While

            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        LoadItem()
        Dim s As String = DateTimePicker1.Text
        Dim strArr() As String
        strArr = s.Split("/")
        ' Rebuilds the picker text, read as day/month/year, into year-month-day for comparison
        ' with the date columns, so "dd/MM/yyyy" becomes "yyyy-MM-dd". Text with fewer than three
        ' slash-separated parts makes strArr(2) throw, and no Try surrounds it.
        Dim DFrom As String = strArr(2) & "-" & strArr(1) & "-" & strArr(0)
        Dim s1 As String = DateTimePicker2.Text
        Dim strArr1() As String
        strArr1 = s1.Split("/")
        Dim DTo As String = strArr1(2) & "-" & strArr1(1) & "-" & strArr1(0)
        Dim count As Integer = 0
        ' The bound leaves out the grid's last row and is re-read on each pass. count advances
        ' only when a row is kept, because removing a row shifts the next one into the same index.
        Do While count < DataGridView1.Rows.Count - 1
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                ' Free quantity is added to paid quantity, and both date bounds are inclusive. SUM
                ' over no matching rows returns NULL, and NULL plus anything is NULL, so the
                ' quantity comes back as DBNull if either sum is NULL.
                cmd.CommandText = "select (Sum(Qty)+Sum(Free_Qty)), Sum(Total_Amt) from purchaseinvoice where Barcode=@Barcode AND Invoice_Date >= @DFrom AND Invoice_Date <= @DTo"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Barcode", Trim(DataGridView1.Item(1, count).Value))
                cmd.Parameters.AddWithValue("@DFrom", DFrom)
                cmd.Parameters.AddWithValue("@DTo", DTo)
                cmd.Connection = con
                dr = cmd.ExecuteReader
                If dr.Read Then
                    DataGridView1.Item(3, count).Value = dr.Item(0)
                    DataGridView1.Item(4, count).Value = dr.Item(1)
                    ' Convert.ToString turns DBNull into an empty string. In that case both the
                    ' quantity cell and the amount cell get "0", and the removal test below relies
                    ' on this.
                    If Convert.ToString(dr.Item(0)) = "" Then
                        DataGridView1.Item(3, count).Value = "0"
                        DataGridView1.Item(4, count).Value = "0"
                    End If
                End If
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                ' Same pattern as the purchase query, filtered by Return_Date on returns; the
                ' results go to columns 5 and 6.
                cmd.CommandText = "select (Sum(Qty_Ret)+Sum(Free_Qty)), Sum(Total_Amt) from purchasereturn where Barcode=@Barcode AND Return_Date >= @DFrom AND Return_Date <= @DTo"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Barcode", Trim(DataGridView1.Item(1, count).Value))
                cmd.Parameters.AddWithValue("@DFrom", DFrom)
                cmd.Parameters.AddWithValue("@DTo", DTo)
                cmd.Connection = con
                dr = cmd.ExecuteReader
                If dr.Read Then
                    DataGridView1.Item(5, count).Value = dr.Item(0)
                    DataGridView1.Item(6, count).Value = dr.Item(1)
                    If Convert.ToString(dr.Item(0)) = "" Then
                        DataGridView1.Item(5, count).Value = "0"
                        DataGridView1.Item(6, count).Value = "0"
                    End If
                End If
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                ' Sales count Qty alone, with no free quantity; the results go to columns 7 and 8.
                cmd.CommandText = "select Sum(Qty), Sum(Total_Amt) from salesinvoice where Barcode=@Barcode AND Bill_Date >= @DFrom AND Bill_Date <= @DTo"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Barcode", Trim(DataGridView1.Item(1, count).Value))
                cmd.Parameters.AddWithValue("@DFrom", DFrom)
                cmd.Parameters.AddWithValue("@DTo", DTo)
                cmd.Connection = con
                dr = cmd.ExecuteReader
                If dr.Read Then
                    DataGridView1.Item(7, count).Value = dr.Item(0)
                    DataGridView1.Item(8, count).Value = dr.Item(1)
                    If Convert.ToString(dr.Item(0)) = "" Then
                        DataGridView1.Item(7, count).Value = "0"
                        DataGridView1.Item(8, count).Value = "0"
                    End If
                End If
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                ' Sales returns use Qty_Ret filtered by Return_Date; the results go to columns 9
                ' and 10.
                cmd.CommandText = "select Sum(Qty_Ret), Sum(Total_Amt) from salesreturn where Barcode=@Barcode AND Return_Date >= @DFrom AND Return_Date <= @DTo"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Barcode", Trim(DataGridView1.Item(1, count).Value))
                cmd.Parameters.AddWithValue("@DFrom", DFrom)
                cmd.Parameters.AddWithValue("@DTo", DTo)
                cmd.Connection = con
                dr = cmd.ExecuteReader
                If dr.Read Then
                    DataGridView1.Item(9, count).Value = dr.Item(0)
                    DataGridView1.Item(10, count).Value = dr.Item(1)
                    If Convert.ToString(dr.Item(0)) = "" Then
                        DataGridView1.Item(9, count).Value = "0"
                        DataGridView1.Item(10, count).Value = "0"
                    End If
                End If
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
            ' A row is dropped only when all eight cells still compare equal to "0", meaning none
            ' of the four queries found data for it. Stock in column 11 is ignored, so an item
            ' with sales but no purchases stays.
            If DataGridView1.Item(3, count).Value = "0" And DataGridView1.Item(4, count).Value = "0" And DataGridView1.Item(5, count).Value = "0" And DataGridView1.Item(6, count).Value = "0" And DataGridView1.Item(7, count).Value = "0" And DataGridView1.Item(8, count).Value = "0" And DataGridView1.Item(9, count).Value = "0" And DataGridView1.Item(10, count).Value = "0" Then
                DataGridView1.Rows.RemoveAt(count)
            Else
                count = count + 1
            End If
            ' This is set inside the loop. When no row lies before the bound, the loop never runs
            ' and printing stays disabled.
            Button2.Enabled = True
        Loop
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The PrintPage layout places text out to x=990 and draws rules out to 1169, so the page
        ' is switched to landscape before the preview.
        PrintDocument1.DefaultPageSettings.Landscape = True
        ' The preview renders by raising PrintPage for each page. Printing from the preview raises
        ' those events again, which starts from the first row only because CNT was reset after the
        ' last page.
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Resets only the date range and the print button; the grid keeps its last contents.
        DateTimePicker1.Value = Date.Today
        DateTimePicker2.Value = Date.Today
        Button2.Enabled = False
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Draws one page. It draws the header lines and logo from printsetting, a title with the
    ''' picker texts and the column headings. It then draws grid rows from CNT at y=X+90 in steps of
    ''' 20 while y stays below X+690, which fits 30 rows, and ends with the page totals, footer and
    ''' rules. With 45 printable rows, the first call prints rows 0 to 29 and asks for another page;
    ''' the second prints rows 30 to 44 and finishes.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim HeaderLine1 As String
        Dim HeaderLine2 As String
        Dim FooterLine As String
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select Header_Line_1, Header_Line_2, Footer_Line from printsetting "
            cmd.Connection = con
            dr = cmd.ExecuteReader
            ' Only the first printsetting row is used. If the table has no row, the three strings
            ' stay Nothing.
            If dr.Read Then
                HeaderLine1 = dr.Item(0)
                HeaderLine2 = dr.Item(1)
                FooterLine = dr.Item(2)
            End If
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Dim Data() As Byte
            ' ExecuteScalar returns the Logo of the first printsetting row, or Nothing when the
            ' table is empty.
            cmd = New MySqlCommand("select Logo from printsetting", con)
            ' A NULL Logo is not a Byte array, so TryCast gives Nothing for it.
            Data = TryCast(cmd.ExecuteScalar, Byte())
            If Not Data Is Nothing Then
                Dim mstream As New System.IO.MemoryStream(Data, 0, Data.Length)
                Using mstream
                    mstream.Write(Data, 0, Data.Length)
                    Dim newImage As Image = Image.FromStream(mstream, True)
                    Dim newloc As New Point(10, 10)
                    ' The logo is drawn at its own size in the top-left corner, left of the header
                    ' text that starts at x=350.
                    e.Graphics.DrawImage(newImage, newloc)
                    newImage.Dispose()
                End Using
            End If
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Dim boldFont10 As New Font("Calibri", 10, FontStyle.Bold)
        Dim boldFont11 As New Font("Calibri", 11, FontStyle.Bold)
        Dim font11 As New Font("Calibri", 11, FontStyle.Regular)
        Dim font10 As New Font("Calibri", 10, FontStyle.Regular)
        Dim titleFont As New Font("Calibri", 14, FontStyle.Bold)
        Dim headFont As New Font("Calibri", 22, FontStyle.Bold)
        Dim X As Int32 = 100
        e.Graphics.DrawString(HeaderLine1, headFont, Brushes.Black, 350, 20)
        e.Graphics.DrawString(HeaderLine2, font10, Brushes.Black, 350, 60)
        e.Graphics.DrawString("Combined Sales-Purchase Report from " + DateTimePicker1.Text + " To " + DateTimePicker2.Text, titleFont, Brushes.Black, 10, X + 10)
        e.Graphics.DrawString("Item Name", boldFont10, Brushes.Black, 10, X + 70)
        e.Graphics.DrawString("Group Name", boldFont10, Brushes.Black, 250, X + 70)
        e.Graphics.DrawString("Pur. Qty", boldFont10, Brushes.Black, 350, X + 70)
        e.Graphics.DrawString("Pur. Amt", boldFont10, Brushes.Black, 430, X + 70)
        e.Graphics.DrawString("Pur.RetQty", boldFont10, Brushes.Black, 510, X + 70)
        e.Graphics.DrawString("Pur.RetAmt", boldFont10, Brushes.Black, 590, X + 70)
        e.Graphics.DrawString("Sale Qty", boldFont10, Brushes.Black, 670, X + 70)
        e.Graphics.DrawString("Sale Amt", boldFont10, Brushes.Black, 750, X + 70)
        e.Graphics.DrawString("SaleRetQty", boldFont10, Brushes.Black, 830, X + 70)
        e.Graphics.DrawString("SaleRetAmt", boldFont10, Brushes.Black, 910, X + 70)
        e.Graphics.DrawString("Current Stock", boldFont10, Brushes.Black, 990, X + 70)
        Dim cprint As Integer = X + 90
        ' Rows 0 to iRow - 1 are printed, which leaves out the same last row that Button1 skips.
        ' With at most one grid row the outer loop never runs, and the page gets headings but no
        ' totals, footer or table rules.
        Dim iRow As Int32 = DataGridView1.RowCount - 1
        ' These totals are locals, so they restart at zero on every PrintPage call and only cover
        ' the rows drawn on the current page. They are Doubles, so fractional amounts are kept.
        Dim TotalPurAmt, TotalPurQty, TotalPurRetAmt, TotalSaleAmt, TotalPurRetQty, TotalSaleQty, TotalSaleRetAmt, TotalSaleRetQty As Double
        TotalPurAmt = 0
        TotalPurQty = 0
        TotalPurRetAmt = 0
        TotalSaleAmt = 0
        TotalPurRetQty = 0
        TotalSaleQty = 0
        TotalSaleRetAmt = 0
        TotalSaleRetQty = 0
        ' The body runs at most once per call. The inner loop ends either on a full page, which
        ' returns below with HasMorePages set, or at CNT = iRow, which also ends this loop.
        Do While CNT <= iRow - 1
            Do While cprint < X + 690
                Dim ItemName As String = DataGridView1.Item(0, CNT).Value
                e.Graphics.DrawString(ItemName, font10, Brushes.Black, 10, cprint)
                Dim groupName As String = DataGridView1.Item(2, CNT).Value
                e.Graphics.DrawString(groupName, font10, Brushes.Black, 250, cprint)
                Dim purQty As String = DataGridView1.Item(3, CNT).Value
                e.Graphics.DrawString(purQty, font10, Brushes.Black, 350, cprint)
                Dim purAmt As String = DataGridView1.Item(4, CNT).Value
                e.Graphics.DrawString(purAmt, font10, Brushes.Black, 430, cprint)
                Dim purRetQty As String = DataGridView1.Item(5, CNT).Value
                e.Graphics.DrawString(purRetQty, font10, Brushes.Black, 510, cprint)
                Dim purRetAmt As String = DataGridView1.Item(6, CNT).Value
                e.Graphics.DrawString(purRetAmt, font10, Brushes.Black, 590, cprint)
                Dim saleQty As String = DataGridView1.Item(7, CNT).Value
                e.Graphics.DrawString(saleQty, font10, Brushes.Black, 670, cprint)
                Dim saleAmt As String = DataGridView1.Item(8, CNT).Value
                e.Graphics.DrawString(saleAmt, font10, Brushes.Black, 750, cprint)
                Dim saleRetQty As String = DataGridView1.Item(9, CNT).Value
                e.Graphics.DrawString(saleRetQty, font10, Brushes.Black, 830, cprint)
                Dim saleRetAmt As String = DataGridView1.Item(10, CNT).Value
                e.Graphics.DrawString(saleRetAmt, font10, Brushes.Black, 910, cprint)
                Dim stock As String = DataGridView1.Item(11, CNT).Value
                e.Graphics.DrawString(stock, font10, Brushes.Black, 990, cprint)

                ' Only the four amount totals are printed, as the "(Rs.)" totals below.
                TotalPurAmt = TotalPurAmt + Convert.ToDouble(purAmt)
                TotalPurQty = TotalPurQty + Convert.ToDouble(purQty)
                TotalSaleAmt = TotalSaleAmt + Convert.ToDouble(saleAmt)
                TotalSaleQty = TotalSaleQty + Convert.ToDouble(saleQty)
                TotalPurRetAmt = TotalPurRetAmt + Convert.ToDouble(purRetAmt)
                TotalPurRetQty = TotalPurRetQty + Convert.ToDouble(purRetQty)
                TotalSaleRetAmt = TotalSaleRetAmt + Convert.ToDouble(saleRetAmt)
                TotalSaleRetQty = TotalSaleRetQty + Convert.ToDouble(saleRetQty)
                cprint = cprint + 20
                CNT = CNT + 1
                ' Stops in the middle of the page once the last printable row is drawn, which
                ' leaves the rest of the table area blank.
                If CNT = iRow Then
                    Exit Do
                End If
            Loop
            ' The page totals sit in the band between the title and the column headings, at X+40.
            e.Graphics.DrawString("Total Purchase (Rs.) :", boldFont10, Brushes.Black, 10, X + 40)
            e.Graphics.DrawString(TotalPurAmt, font10, Brushes.Black, 140, X + 40)
            e.Graphics.DrawString("Total Pur Return (Rs.) :", boldFont10, Brushes.Black, 270, X + 40)
            e.Graphics.DrawString(TotalPurRetAmt, font10, Brushes.Black, 420, X + 40)
            e.Graphics.DrawString("Total Sale (Rs.) :", boldFont10, Brushes.Black, 510, X + 40)
            e.Graphics.DrawString(TotalSaleAmt, font10, Brushes.Black, 620, X + 40)
            e.Graphics.DrawString("Total Sale Ret (Rs.) :", boldFont10, Brushes.Black, 750, X + 40)
            e.Graphics.DrawString(TotalSaleRetAmt, font10, Brushes.Black, 880, X + 40)
            e.Graphics.DrawString(FooterLine, boldFont10, Brushes.Black, 10, X + 700)
            ' The first two horizontal rules run full width, one above the footer and one below
            ' the header area. The next three mark the table bottom, the heading top and the
            ' heading bottom. Each vertical rule sits 5 units left of its column's text x, and the
            ' last one closes the table at 1075.
            e.Graphics.DrawLine(Pens.Black, 5, X + 695, 1169, X + 695)
            e.Graphics.DrawLine(Pens.Black, 5, X + 5, 1169, X + 5)
            e.Graphics.DrawLine(Pens.Black, 5, X + 690, 1075, X + 690)
            e.Graphics.DrawLine(Pens.Black, 5, X + 65, 1075, X + 65)
            e.Graphics.DrawLine(Pens.Black, 5, X + 88, 1075, X + 88)
            e.Graphics.DrawLine(Pens.Black, 5, X + 65, 5, X + 690)
            e.Graphics.DrawLine(Pens.Black, 245, X + 65, 245, X + 690)
            e.Graphics.DrawLine(Pens.Black, 345, X + 65, 345, X + 690)
            e.Graphics.DrawLine(Pens.Black, 425, X + 65, 425, X + 690)
            e.Graphics.DrawLine(Pens.Black, 505, X + 65, 505, X + 690)
            e.Graphics.DrawLine(Pens.Black, 585, X + 65, 585, X + 690)
            e.Graphics.DrawLine(Pens.Black, 665, X + 65, 665, X + 690)
            e.Graphics.DrawLine(Pens.Black, 745, X + 65, 745, X + 690)
            e.Graphics.DrawLine(Pens.Black, 825, X + 65, 825, X + 690)
            e.Graphics.DrawLine(Pens.Black, 905, X + 65, 905, X + 690)
            e.Graphics.DrawLine(Pens.Black, 985, X + 65, 985, X + 690)
            e.Graphics.DrawLine(Pens.Black, 1075, X + 65, 1075, X + 690)
            ' Rows remain, so the page ends here. The fonts are disposed before Return because the
            ' disposal after the loop is skipped on this path, and the next call resumes at CNT.
            If Not CNT = iRow Then
                e.HasMorePages = True
                cprint = X
                boldFont10.Dispose()
                boldFont11.Dispose()
                font11.Dispose()
                font10.Dispose()
                titleFont.Dispose()
                headFont.Dispose()
                Return
            End If
        Loop
        e.HasMorePages = False
        ' Resetting CNT lets the same document be previewed or printed again from the first row.
        CNT = 0
        boldFont10.Dispose()
        boldFont11.Dispose()
        font11.Dispose()
        font10.Dispose()
        titleFont.Dispose()
        headFont.Dispose()
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next tab stop, wrapping at the end, and is marked handled so the
    ''' key goes no further.
    ''' </summary>
    Private Sub dateTimePicker1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles DateTimePicker1.KeyPress
        Dim dtp As DateTimePicker = CType(sender, DateTimePicker)
        If (Char.IsControl(e.KeyChar)) Then
            If (e.KeyChar.Equals(ChrW(Keys.Enter))) Then
                Me.SelectNextControl(dtp, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gives the end-date picker the same Enter-to-next-control behaviour as the start-date picker.
    ''' </summary>
    Private Sub DateTimePicker2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DateTimePicker2.KeyPress
        Dim dtp As DateTimePicker = CType(sender, DateTimePicker)
        If (Char.IsControl(e.KeyChar)) Then
            If (e.KeyChar.Equals(ChrW(Keys.Enter))) Then
                Me.SelectNextControl(dtp, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub
End Class
