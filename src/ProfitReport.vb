' Builds a day-by-day income, expense and profit report for a chosen date range and prints it.
' Button1 queries sales invoices and expenses for each day, fills DataGridView1 with one row per
' day, works out each day's profit or loss, and writes the totals to labels.
' PrintDocument1_PrintPage then reads the grid back page by page, so the grid is the shared state
' between the two. Losses are stored as positive numbers, and only the red fore colour of columns
' 3 and 4 tells the printer to negate them. Button2 stays disabled until a report has been
' generated.
Imports System.IO
Imports MySql.Data.MySqlClient
Public Class ProfitReport

    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)

    'Connection String to connection with database
    Dim con As New MySqlConnection()
    Dim con1 As New MySqlConnection()
    'Create Objects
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
    ''' Index of the next grid row to print. It is a field because PrintPage runs once per page and
    ''' each page continues from where the last stopped; it is reset to 0 after the final page so a
    ''' repeated preview starts again at the top.
    ''' </summary>
    Dim CNT As Integer = 0
    ''' <summary>
    ''' Printing stays disabled until Button1 has filled the grid.
    ''' </summary>
    Private Sub ProfitReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Button2.Enabled = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Button2.Enabled = True
        DataGridView1.Rows.Clear()
        Dim startDate As Date = Convert.ToDateTime(dateTimePicker1.Value)
        Dim endDate As Date = Convert.ToDateTime(DateTimePicker2.Value)
        Dim totalIncome As Double = Nothing
        Dim TotalExpense As Double = Nothing
        Dim aCount As Integer = 0
        Dim rowCnt As Integer = Nothing
        ' Days between the two dates; the loop runs from 0 to maxDay inclusive, one row per day.
        ' For example, the 1st to the 3rd gives maxDay 2 and three rows. If the end date is before
        ' the start date, maxDay is negative and no rows are added.
        Dim maxDay As Integer = DateDiff(DateInterval.DayOfYear, startDate, endDate)
        For day = aCount To maxDay
            Dim inc As Double = 0
            Dim exp As Double = 0
            ' The grid was cleared above, so the row just added is at index day, which the Item
            ' calls below rely on.
            DataGridView1.Rows.Add(1)
            DataGridView1.Item(0, day).Value = startDate.ToString("dd/MM/yyyy")
            Try
                ' The shared connection is opened and closed again for every day in the range.
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                ' Each result row is one bill, grouped by Bill_No. The day's income adds that
                ' bill's Cash_Received minus its summed P_Rate; for example, cash 500 with P_Rate
                ' total 350 adds 150.
                cmd.CommandText = "select Cash_Received, Sum(P_Rate) from salesinvoice Where Bill_Date = @billDate GROUP BY Bill_No"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@billDate", startDate.ToString("yyyy-MM-dd"))
                cmd.Connection = con
                dr = cmd.ExecuteReader
                Do While dr.Read = True
                    ' Rows whose Cash_Received is empty add nothing to inc.
                    If (dr.Item(0)).ToString <> "" Then
                        inc = inc + CDbl((dr.Item(0)).ToString) - CDbl((dr.Item(1)).ToString)
                        DataGridView1.Item(1, day).Value = inc
                        DataGridView1(1, day).Style.ForeColor = Color.Green
                    Else
                        DataGridView1.Item(1, day).Value = 0
                    End If
                Loop
                ' A day with no invoices still gets a numeric 0, so the comparisons and totals
                ' below have a value.
                If Not dr.HasRows Then
                    DataGridView1.Item(1, day).Value = 0
                End If
                ' The reader is disposed before cmd1 runs on the same connection, since a MySQL
                ' connection allows only one open reader at a time.
                dr.Dispose()
                cmd1.CommandText = "select Amt from expense Where Date = @expDate"
                cmd1.Parameters.Clear()
                cmd1.Parameters.AddWithValue("@expDate", startDate.ToString("yyyy-MM-dd"))
                cmd1.Connection = con
                dr1 = cmd1.ExecuteReader
                Do While dr1.Read = True
                    If (dr1.Item(0)).ToString <> "" Then
                        ' All expense amounts dated that day are summed; there is no grouping
                        ' here.
                        exp = exp + CDbl((dr1.Item(0)).ToString)
                        DataGridView1.Item(2, day).Value = exp
                        DataGridView1(2, day).Style.ForeColor = Color.Red
                    Else
                        DataGridView1.Item(2, day).Value = 0
                    End If
                Loop
                If Not dr1.HasRows Then
                    DataGridView1.Item(2, day).Value = 0
                End If
                dr1.Dispose()
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
            startDate = startDate.AddDays(1)
        Next
        ' The loop below covers indexes 0 to Rows.Count - 2.
        rowCnt = DataGridView1.Rows.Count - 1
        For i = 0 To rowCnt - 1
            ' A profit is measured against income: income 200 with expense 150 gives an amount of
            ' 50 and 25%.
            If DataGridView1.Item(1, i).Value > DataGridView1.Item(2, i).Value Then
                DataGridView1.Item(4, i).Value = Math.Round(DataGridView1.Item(1, i).Value - DataGridView1.Item(2, i).Value, 2)
                DataGridView1.Item(3, i).Value = Math.Round((DataGridView1.Item(4, i).Value * 100 / DataGridView1.Item(1, i).Value), 2)
                DataGridView1.Item(4, i).Style.ForeColor = Color.Green
                DataGridView1.Item(3, i).Style.ForeColor = Color.Green
            ElseIf DataGridView1.Item(1, i).Value < DataGridView1.Item(2, i).Value Then
                DataGridView1.Item(4, i).Value = Math.Round(DataGridView1.Item(2, i).Value - DataGridView1.Item(1, i).Value, 2)
                DataGridView1.Item(3, i).Value = Math.Round((DataGridView1.Item(4, i).Value * 100 / DataGridView1.Item(2, i).Value), 2)
                DataGridView1.Item(4, i).Style.ForeColor = Color.Red
                DataGridView1.Item(3, i).Style.ForeColor = Color.Red
            Else
                DataGridView1.Item(4, i).Value = 0
                DataGridView1.Item(3, i).Value = 0
            End If
            totalIncome = totalIncome + DataGridView1.Item(1, i).Value
            TotalExpense = TotalExpense + DataGridView1.Item(2, i).Value
        Next
        Label6.Text = totalIncome.ToString
        Label7.Text = TotalExpense.ToString
        ' The net result is total income minus total expense, so it is negative when expenses
        ' exceed income.
        Label8.Text = (totalIncome - TotalExpense).ToString
    End Sub

    ''' <summary>
    ''' Clears the report and disables printing until Button1 is used again.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Button2.Enabled = False
        DataGridView1.Rows.Clear()
        dateTimePicker1.Value = Date.Today
        DateTimePicker2.Value = Date.Today
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs once per printed page and repeats the settings and logo queries each time. It draws the
    ''' header and column titles, then rows from CNT onward until the page is full.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Y As Integer
        Dim FooterLine As String
        Dim HeaderLine2 As String
        Dim HeaderLine1 As String

        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Only the first printsetting row is read. If there is none, the header and footer
            ' variables stay unset.
            cmd.CommandText = "select Header_Line_1, Header_Line_2, Footer_Line from printsetting "
            cmd.Connection = con
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                HeaderLine1 = dr.Item(0)
                HeaderLine2 = dr.Item(1)
                FooterLine = dr.Item(2)
            End If
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        Dim logo As Byte()
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd = New MySqlCommand("select Logo from printsetting", con)
            ' TryCast gives Nothing when the Logo value is null or not a byte array, and in that
            ' case no logo is drawn.
            logo = TryCast(cmd.ExecuteScalar(), Byte())
            If logo IsNot Nothing Then
                Using mstream As New System.IO.MemoryStream(logo, 0, logo.Length)
                    mstream.Write(logo, 0, logo.Length)
                    Dim returnImage As Image = Image.FromStream(mstream, True)
                    Dim rePoint As New Point(10, 10)
                    ' The logo is drawn at its own size in the top-left corner, beside the header
                    ' text that starts at x 250.
                    e.Graphics.DrawImage(returnImage, rePoint)
                    returnImage.Dispose()
                End Using
            End If
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        Dim Font1 As Font = New Font("Calibri", 10, FontStyle.Bold)
        Dim Font2 As Font = New Font("Calibri", 11, FontStyle.Bold)
        Dim Font3 As Font = New Font("Calibri", 11, FontStyle.Regular)
        Dim Font4 As Font = New Font("Calibri", 10, FontStyle.Regular)
        Dim Font5 As Font = New Font("Calibri", 14, FontStyle.Bold)
        Dim Font6 As Font = New Font("Calibri", 22, FontStyle.Bold)
        ' The report body is laid out relative to this value: the title sits at 110, the column
        ' headings at 170, and the first data row at 190.
        Dim printFromY As Integer = 100

        e.Graphics.DrawString(HeaderLine1, Font6, Brushes.Black, 250, 20)
        e.Graphics.DrawString(HeaderLine2, Font4, Brushes.Black, 250, 60)
        e.Graphics.DrawString("Profit Report (Income-Expense) from " & dateTimePicker1.Text & " To " & DateTimePicker2.Text, Font5, Brushes.Black, 10, printFromY + 10)
        e.Graphics.DrawString("Date", Font1, Brushes.Black, 10, printFromY + 70)
        e.Graphics.DrawString("Income", Font1, Brushes.Black, 170, printFromY + 70)
        e.Graphics.DrawString("Expense", Font1, Brushes.Black, 360, printFromY + 70)
        e.Graphics.DrawString("Profit/Loss(%)", Font1, Brushes.Black, 510, printFromY + 70)
        e.Graphics.DrawString("Profit/Loss (Amt)", Font1, Brushes.Black, 680, printFromY + 70)

        Y = printFromY + 90
        ' Printing covers the same range of rows that Button1 filled with calculations.
        Dim rowCnt As Integer = DataGridView1.RowCount - 1


        While CNT < rowCnt
            ' Rows are 20 units apart and the page ends at 1070, so the first page holds (1070 -
            ' 190) / 20 = 44 rows.
            While Y < printFromY + 970
                Dim Col1 As String = CStr(DataGridView1.Item(0, CNT).Value)
                e.Graphics.DrawString(Col1, Font4, Brushes.Black, 10, Y)
                Dim Col2 As String = CStr(DataGridView1.Item(1, CNT).Value)
                e.Graphics.DrawString(Col2, Font4, Brushes.Black, 170, Y)
                Dim Col3 As String = CStr(DataGridView1.Item(2, CNT).Value)
                e.Graphics.DrawString(Col3, Font4, Brushes.Black, 360, Y)
                Dim Col4 As String = CStr(DataGridView1.Item(3, CNT).Value)
                Dim Col4Text As Double = 0
                ' A red cell marks a loss and is printed negated; for example, a stored 75 prints
                ' as -75.
                If DataGridView1.Item(3, CNT).Style.ForeColor = Color.Red Then
                    Col4Text = (DataGridView1.Item(3, CNT).Value * -1)
                    Col4 = Col4Text.ToString
                End If
                e.Graphics.DrawString(Col4, Font4, Brushes.Black, 510, Y)
                Dim Col5 As String = CStr(DataGridView1.Item(4, CNT).Value)
                Dim Col5Text As Double = 0
                If DataGridView1.Item(4, CNT).Style.ForeColor = Color.Red Then
                    Col5Text = (DataGridView1.Item(4, CNT).Value * -1)
                    Col5 = Col5Text.ToString
                End If
                e.Graphics.DrawString(Col5, Font4, Brushes.Black, 680, Y)
                Y = Y + 20
                CNT += 1
                ' Leaves the page loop as soon as the last row is printed, so a short final page
                ' does not read past the grid.
                If CNT = rowCnt Then
                    Exit While
                End If
            End While
            ' The footer, the frame and the column divider lines are drawn on every page, whether
            ' or not it is full.
            e.Graphics.DrawString(FooterLine, Font1, Brushes.Black, 10, printFromY + (1000))
            e.Graphics.DrawLine(Pens.Black, 5, printFromY + 995, 820, printFromY + 995)
            e.Graphics.DrawLine(Pens.Black, 5, printFromY + 5, 820, printFromY + 5)
            e.Graphics.DrawLine(Pens.Black, 5, printFromY + 990, 810, printFromY + 990)
            e.Graphics.DrawLine(Pens.Black, 5, printFromY + 65, 810, printFromY + 65)
            e.Graphics.DrawLine(Pens.Black, 5, printFromY + 88, 810, printFromY + 88)
            e.Graphics.DrawLine(Pens.Black, 5, printFromY + 65, 5, printFromY + 990)
            e.Graphics.DrawLine(Pens.Black, 165, printFromY + 65, 165, printFromY + 990)
            e.Graphics.DrawLine(Pens.Black, 355, printFromY + 65, 355, printFromY + 990)
            e.Graphics.DrawLine(Pens.Black, 505, printFromY + 65, 505, printFromY + 990)
            e.Graphics.DrawLine(Pens.Black, 675, printFromY + 65, 675, printFromY + 990)
            e.Graphics.DrawLine(Pens.Black, 810, printFromY + 65, 810, printFromY + 990)
            ' Rows remain, so another page is requested and the method returns. The next call
            ' resumes from the saved CNT.
            If CNT <> rowCnt Then
                e.HasMorePages = True
                Y = printFromY
                Font1.Dispose()
                Font2.Dispose()
                Font3.Dispose()
                Font4.Dispose()
                Font5.Dispose()
                Font6.Dispose()
                Return
            End If
        End While

        ' The last page is done, so CNT is reset for the next print or preview. If the grid is
        ' empty, this page shows only the headings and no table frame.
        e.HasMorePages = False
        CNT = 0
        Font1.Dispose()
        Font2.Dispose()
        Font3.Dispose()
        Font4.Dispose()
        Font5.Dispose()
        Font6.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Button2 is enabled only after Button1 has built the report.
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged

    End Sub

    Private Sub dateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles dateTimePicker1.ValueChanged

    End Sub

End Class
