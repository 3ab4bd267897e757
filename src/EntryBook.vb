' A form that lists ledger entries from the MySQL table entry between two picker dates, either for
' one voucher type or for a set of types, and prints the same selection as a local RDLC report.
' Picking a book in ComboBox1 decides the query and, for SELECTED BOOK, unlocks the checkboxes
' that choose the types. Button1 reads the rows into DataGridView1, sums credit and debit into
' Label6 and Label7, and enables Button2. Button2 then builds report data through LoadEntryData
' and LoadPrintSetting. All handlers share one connection field and reset its connection string
' before each use. Button3 puts the form back to its start state.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

Public Class EntryBook
    ''' <summary>
    ''' One connection object shared by every handler. Each path assigns ConnectionString first, and
    ''' that is only allowed while the connection is closed, so every Button1 branch closes it both
    ''' after its loop and in its Catch.
    ''' </summary>
    Dim con As New MySqlConnection
    Dim cmd As New MySqlCommand
    Dim cmd1 As New MySqlCommand
    Dim dr As MySqlDataReader
    Dim ds As DataSet
    ''' <summary>
    ''' LoadEntryData and LoadPrintSetting each assign a new adapter here before calling Fill, so
    ''' the instance created at declaration is replaced before use.
    ''' </summary>
    Dim Da As New MySqlDataAdapter
    Dim Dtab As New DataTable
    Dim Dtab1 As New DataTable
    Dim Dtab2 As New DataTable
    Dim Dtab3 As New DataTable
    Dim nextCounter As Integer

    ''' <summary>
    ''' Sets the idle state. The checkbox group stays locked until SELECTED BOOK is chosen, printing
    ''' stays off until Button1 has produced a list, the total labels start blank, and the viewer
    ''' stays hidden until Button2 shows it.
    ''' </summary>
    Private Sub EntryBook_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        GroupBox1.Enabled = False
        Button2.Enabled = False
        Label6.Text = ""
        Label7.Text = ""
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
    End Sub

    ''' <summary>
    ''' Only the exact, case-sensitive text SELECTED BOOK unlocks the checkboxes. Every other
    ''' choice, including each single-type book, locks them again, but their checked state is kept,
    ''' so earlier ticks still apply once SELECTED BOOK is picked again.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text = "SELECTED BOOK" Then
            GroupBox1.Enabled = True
        Else
            GroupBox1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid for the chosen book and date range. At most one of the If blocks below
    ''' runs, because ComboBox1.Text can equal only one of the compared strings. Button2 is enabled
    ''' before any query runs, so printing is offered even if the query fails or the text matches no
    ''' block and the grid stays empty.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        DataGridView1.Rows.Clear()
        Button2.Enabled = True

        Dim crTotal As Double = 0
        Dim drTotal As Double = 0

        ' The picker text is split on slashes and the pieces are rejoined in reverse order with
        ' dashes, so a text shaped dd/MM/yyyy becomes yyyy-MM-dd for comparison with Voucher_Date.
        ' The result depends on the picker displaying exactly three slash-separated parts in day,
        ' month, year order.
        Dim fd1 As String = DateTimePicker1.Text
        Dim arrfd() As String
        arrfd = fd1.Split("/")
        ' This split runs before any Try block. A picker text with fewer than three parts raises
        ' an index error that none of the Catch blocks below handle.
        Dim fd As String = arrfd(2) & "-" & arrfd(1) & "-" & arrfd(0)

        Dim td1 As String = DateTimePicker2.Text
        Dim arrtd() As String
        arrtd = td1.Split("/")
        Dim td As String = arrtd(2) & "-" & arrtd(1) & "-" & arrtd(0)

        ' The parameters are set once here and shared by whichever branch runs, because every
        ' query text below uses the same @fd and @td names.
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@fd", fd)
        cmd.Parameters.AddWithValue("@td", td)

        ' DAY BOOK reads every voucher type in the range and filters rows in the loop, not in SQL.
        If ComboBox1.Text = "DAY BOOK" Then
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()

                ' Both ends of the range are inclusive. The loop reads columns by ordinal: 0 date,
                ' 1 number, 2 type, 3 ledger, 4 narration, 5 Cr_Amt, 6 Dr_Amt. Reordering this
                ' select list would shift every dr(n) below.
                cmd.CommandText = "select Voucher_Date, Voucher_No, Voucher_Type, Ledger_Name, Narration, Cr_Amt, Dr_Amt from entry where Voucher_Date >= @fd AND Voucher_Date <= @td"
                cmd.Connection = con

                dr = cmd.ExecuteReader()

                While dr.Read()

                    Dim j As Integer
                    ' j is read before Rows.Add. When the grid keeps its blank new-entry row last,
                    ' RowCount - 1 is that row's index, and Rows.Add inserts the new row at that
                    ' index, so the cells written below land in the added row.
                    j = DataGridView1.RowCount - 1
                    ' Type decides which amount must be positive. RECEIPT, CREDIT NOTE, CONTRA and
                    ' PURCHASE need Cr_Amt above 0; PAYMENT, DEBIT NOTE, JOURNAL and SALES need
                    ' Dr_Amt above 0; any other type is never listed. For example, a JOURNAL row
                    ' with Cr 500 and Dr 0 is skipped, while one with Cr 0 and Dr 500 is listed
                    ' and adds 0 to crTotal and 500 to drTotal.
                    If dr(2) = "RECEIPT" And dr(5) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        ' Grid columns differ from the query order: 0 date, 1 voucher number, 2
                        ' ledger, 3 narration, 4 credit, 5 debit, 6 voucher type. Type moves to
                        ' the last column. The date is written as dd/MM/yyyy text rather than as a
                        ' date value.
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    ElseIf dr(2) = "PAYMENT" And dr(6) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    ElseIf dr(2) = "DEBIT NOTE" And dr(6) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    ElseIf dr(2) = "CREDIT NOTE" And dr(5) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    ElseIf dr(2) = "CONTRA" And dr(5) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    ElseIf dr(2) = "JOURNAL" And dr(6) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    ElseIf dr(2) = "PURCHASE" And dr(5) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    ElseIf dr(2) = "SALES" And dr(6) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    End If

                End While
                ' crTotal sums Cr_Amt and drTotal sums Dr_Amt of the listed rows only. Skipped rows
                ' add nothing to either total. With no matching rows both totals show 0.
                Label6.Text = Convert.ToString(crTotal)
                ' The totals are written only after the whole reader has been consumed. A failure
                ' partway through leaves the labels showing the previous run's values.
                Label7.Text = Convert.ToString(drTotal)
                ' Closing here lets the next click, or LoadEntryData, assign ConnectionString
                ' again without error.
                con.Close()
            Catch ex As Exception
                ' Shows the error text and closes the connection. Rows added to the grid before
                ' the failure stay visible.
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If

        ' The single-type books filter by type in SQL, so their loops only test the amount side.
        ' Each uses the same side as the DAY BOOK rule for that type, so a single-type list
        ' matches that type's rows in a day book for the same range.
        If ComboBox1.Text = "RECEIPT" Then
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()

                cmd.CommandText = "select Voucher_Date, Voucher_No, Voucher_Type, Ledger_Name, Narration, Cr_Amt, Dr_Amt from entry where Voucher_Type='RECEIPT' AND Voucher_Date >= @fd AND Voucher_Date <= @td"
                cmd.Connection = con

                dr = cmd.ExecuteReader()

                While dr.Read()

                    Dim j As Integer
                    j = DataGridView1.RowCount - 1
                    ' RECEIPT rows are listed only with a credit above 0. A receipt row whose
                    ' Cr_Amt is 0 is skipped, even if Dr_Amt is positive.
                    If dr(5) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    End If

                End While
                Label6.Text = Convert.ToString(crTotal)
                Label7.Text = Convert.ToString(drTotal)
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If

        If ComboBox1.Text = "PAYMENT" Then
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()

                cmd.CommandText = "select Voucher_Date, Voucher_No, Voucher_Type, Ledger_Name, Narration, Cr_Amt, Dr_Amt from entry where Voucher_Type='PAYMENT' AND Voucher_Date >= @fd AND Voucher_Date <= @td"
                cmd.Connection = con

                dr = cmd.ExecuteReader()

                While dr.Read()

                    Dim j As Integer
                    j = DataGridView1.RowCount - 1
                    ' PAYMENT rows are listed only with a debit above 0. Their Cr_Amt is still
                    ' added to crTotal whenever the row passes.
                    If dr(6) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    End If

                End While
                Label6.Text = Convert.ToString(crTotal)
                Label7.Text = Convert.ToString(drTotal)
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If

        If ComboBox1.Text = "DEBIT NOTE" Then
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()

                cmd.CommandText = "select Voucher_Date, Voucher_No, Voucher_Type, Ledger_Name, Narration, Cr_Amt, Dr_Amt from entry where Voucher_Type='DEBIT NOTE' AND Voucher_Date >= @fd AND Voucher_Date <= @td"
                cmd.Connection = con

                dr = cmd.ExecuteReader()

                While dr.Read()

                    Dim j As Integer
                    j = DataGridView1.RowCount - 1
                    ' DEBIT NOTE is tested on the debit column, the same side as PAYMENT.
                    If dr(6) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    End If

                End While
                Label6.Text = Convert.ToString(crTotal)
                Label7.Text = Convert.ToString(drTotal)
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If

        If ComboBox1.Text = "CREDIT NOTE" Then
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()

                cmd.CommandText = "select Voucher_Date, Voucher_No, Voucher_Type, Ledger_Name, Narration, Cr_Amt, Dr_Amt from entry where Voucher_Type='CREDIT NOTE' AND Voucher_Date >= @fd AND Voucher_Date <= @td"
                cmd.Connection = con

                dr = cmd.ExecuteReader()

                While dr.Read()

                    Dim j As Integer
                    j = DataGridView1.RowCount - 1
                    ' CREDIT NOTE is tested on the credit column, the same side as RECEIPT.
                    If dr(5) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    End If

                End While
                Label6.Text = Convert.ToString(crTotal)
                Label7.Text = Convert.ToString(drTotal)
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If

        If ComboBox1.Text = "CONTRA" Then
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()

                cmd.CommandText = "select Voucher_Date, Voucher_No, Voucher_Type, Ledger_Name, Narration, Cr_Amt, Dr_Amt from entry where Voucher_Type='CONTRA' AND Voucher_Date >= @fd AND Voucher_Date <= @td"
                cmd.Connection = con

                dr = cmd.ExecuteReader()

                While dr.Read()

                    Dim j As Integer
                    j = DataGridView1.RowCount - 1
                    ' CONTRA is tested on the credit column. A contra row with only a debit amount
                    ' never appears in this list.
                    If dr(5) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    End If

                End While
                Label6.Text = Convert.ToString(crTotal)
                Label7.Text = Convert.ToString(drTotal)
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If

        If ComboBox1.Text = "JOURNAL" Then
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()

                cmd.CommandText = "select Voucher_Date, Voucher_No, Voucher_Type, Ledger_Name, Narration, Cr_Amt, Dr_Amt from entry where Voucher_Type='JOURNAL' AND Voucher_Date >= @fd AND Voucher_Date <= @td"
                cmd.Connection = con

                dr = cmd.ExecuteReader()

                While dr.Read()

                    Dim j As Integer
                    j = DataGridView1.RowCount - 1
                    ' JOURNAL is tested on the debit column, so journal lines holding only credit
                    ' amounts are left out of both the grid and the totals.
                    If dr(6) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    End If

                End While
                Label6.Text = Convert.ToString(crTotal)
                Label7.Text = Convert.ToString(drTotal)
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If

        If ComboBox1.Text = "SALES" Then
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()

                cmd.CommandText = "select Voucher_Date, Voucher_No, Voucher_Type, Ledger_Name, Narration, Cr_Amt, Dr_Amt from entry where Voucher_Type='SALES' AND Voucher_Date >= @fd AND Voucher_Date <= @td"
                cmd.Connection = con

                dr = cmd.ExecuteReader()

                While dr.Read()

                    Dim j As Integer
                    j = DataGridView1.RowCount - 1
                    ' SALES is tested on the debit column, matching the SALES branch of the DAY
                    ' BOOK loop.
                    If dr(6) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    End If

                End While
                Label6.Text = Convert.ToString(crTotal)
                Label7.Text = Convert.ToString(drTotal)
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If

        If ComboBox1.Text = "PURCHASE" Then
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()

                cmd.CommandText = "select Voucher_Date, Voucher_No, Voucher_Type, Ledger_Name, Narration, Cr_Amt, Dr_Amt from entry where Voucher_Type='PURCHASE' AND Voucher_Date >= @fd AND Voucher_Date <= @td"
                cmd.Connection = con

                dr = cmd.ExecuteReader()

                While dr.Read()

                    Dim j As Integer
                    j = DataGridView1.RowCount - 1
                    ' PURCHASE is tested on the credit column, matching the PURCHASE branch of the
                    ' DAY BOOK loop.
                    If dr(5) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    End If

                End While
                Label6.Text = Convert.ToString(crTotal)
                Label7.Text = Convert.ToString(drTotal)
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If

        ' SELECTED BOOK runs the same unfiltered range query as DAY BOOK and lets the checkboxes
        ' decide per row. With no box ticked, every row is skipped and both totals show 0.
        If ComboBox1.Text = "SELECTED BOOK" Then
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()

                cmd.CommandText = "select Voucher_Date, Voucher_No, Voucher_Type, Ledger_Name, Narration, Cr_Amt, Dr_Amt from entry where Voucher_Date >= @fd AND Voucher_Date <= @td"
                cmd.Connection = con

                dr = cmd.ExecuteReader()

                While dr.Read()

                    Dim j As Integer
                    j = DataGridView1.RowCount - 1
                    ' Each branch adds a checkbox test in front of the DAY BOOK rule: CheckBox3
                    ' receipt, CheckBox4 payment, CheckBox6 debit note, CheckBox7 credit note,
                    ' CheckBox8 contra, CheckBox5 journal, CheckBox2 purchase, CheckBox1 sales. A
                    ' ticked type still needs its amount side above 0.
                    If CheckBox3.Checked = True And dr(2) = "RECEIPT" And dr(5) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    ElseIf CheckBox4.Checked = True And dr(2) = "PAYMENT" And dr(6) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    ElseIf CheckBox6.Checked = True And dr(2) = "DEBIT NOTE" And dr(6) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    ElseIf CheckBox7.Checked = True And dr(2) = "CREDIT NOTE" And dr(5) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    ElseIf CheckBox8.Checked = True And dr(2) = "CONTRA" And dr(5) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    ElseIf CheckBox5.Checked = True And dr(2) = "JOURNAL" And dr(6) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    ElseIf CheckBox2.Checked = True And dr(2) = "PURCHASE" And dr(5) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    ElseIf CheckBox1.Checked = True And dr(2) = "SALES" And dr(6) > 0 Then
                        crTotal = crTotal + dr(5)
                        drTotal = drTotal + dr(6)
                        DataGridView1.Rows.Add(1)
                        DataGridView1.Item(0, j).Value = Format(dr(0), "dd/MM/yyyy")
                        DataGridView1.Item(1, j).Value = dr(1)
                        DataGridView1.Item(2, j).Value = dr(3)
                        DataGridView1.Item(3, j).Value = dr(4)
                        DataGridView1.Item(4, j).Value = dr(5)
                        DataGridView1.Item(5, j).Value = dr(6)
                        DataGridView1.Item(6, j).Value = dr(2)
                    End If

                End While
                ' The totals cover only the rows that passed both the checkbox test and the amount
                ' test.
                Label6.Text = Convert.ToString(crTotal)
                Label7.Text = Convert.ToString(drTotal)
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns the form to its Load state: printing is disabled, all eight type boxes are unticked,
    ''' the book is cleared, both pickers are set to today, and the grid and viewer are emptied and
    ''' hidden.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Button2.Enabled = False
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox7.Checked = False
        CheckBox8.Checked = False
        ' With the text blank, a later Button1 click matches none of its blocks and queries
        ' nothing until a book is picked again.
        ComboBox1.Text = ""
        DateTimePicker1.Value = Date.Today
        DateTimePicker2.Value = Date.Today
        GroupBox1.Enabled = False
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Visible = False
        DataGridView1.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Closing the form ends the screen. The shared connection is already closed after each handler
    ''' finishes.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns every column of the entry rows for the chosen book, which becomes the report's Entry
    ''' dataset. It rebuilds the range from the pickers' current text, so changing a picker after
    ''' Button1 makes the report use the new range rather than the grid's. Rows are not filtered by
    ''' amount here.
    ''' </summary>
    Private Function LoadEntryData() As DataTable

        Dim fd1 As String = DateTimePicker1.Text
        Dim arrfd() As String
        arrfd = fd1.Split("/")
        Dim fd As String = arrfd(2) & "-" & arrfd(1) & "-" & arrfd(0)

        Dim td1 As String = DateTimePicker2.Text
        Dim arrtd() As String
        arrtd = td1.Split("/")
        Dim td As String = arrtd(2) & "-" & arrtd(1) & "-" & arrtd(0)

        ' No explicit Open is needed. DataAdapter.Fill opens a closed connection itself and closes
        ' it again afterwards.
        con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
        Dim dt As New DataTable
        If ComboBox1.Text = "DAY BOOK" Then
            Da = New MySqlDataAdapter("select * from entry Where Voucher_Date >= @fd AND Voucher_Date <= @td", con)
            Da.SelectCommand.Parameters.AddWithValue("@fd", fd)
            Da.SelectCommand.Parameters.AddWithValue("@td", td)
            Da.Fill(dt)
            Return dt
        Else
            If ComboBox1.Text = "SELECTED BOOK" Then
                Da = New MySqlDataAdapter("select * from entry Where FIND_IN_SET(Voucher_Type, @type) AND Voucher_Date >= @fd AND Voucher_Date <= @td", con)
                ' FIND_IN_SET matches Voucher_Type against a comma list made from the upper-cased
                ' text of each ticked checkbox in the group. For example, ticked boxes reading
                ' Sales and Purchase give SALES,PURCHASE. The match therefore depends on the
                ' checkbox captions spelling the stored type names. With none ticked, the list is
                ' empty and no rows come back.
                Da.SelectCommand.Parameters.AddWithValue("@type", String.Join(",", GroupBox1.Controls.OfType(Of CheckBox)().Where(Function(c) c.Checked).Select(Function(c) c.Text.ToUpper())))
                Da.SelectCommand.Parameters.AddWithValue("@fd", fd)
                Da.SelectCommand.Parameters.AddWithValue("@td", td)
                Da.Fill(dt)
                Return dt
            Else
                Da = New MySqlDataAdapter("select * from entry Where Voucher_Type=@type AND Voucher_Date >= @fd AND Voucher_Date <= @td", con)
                ' Covers every other book, including an empty choice. The trimmed combo text is
                ' compared directly with Voucher_Type, so the book names must equal the stored
                ' type values.
                Da.SelectCommand.Parameters.AddWithValue("@type", Trim(ComboBox1.Text))
                Da.SelectCommand.Parameters.AddWithValue("@fd", fd)
                Da.SelectCommand.Parameters.AddWithValue("@td", td)
                Da.Fill(dt)
                Return dt
            End If
        End If

    End Function

    ''' <summary>
    ''' Loads the printsetting row whose ID is 1 for the report's Print dataset. Like LoadEntryData,
    ''' it relies on Fill to open and close the shared connection.
    ''' </summary>
    Private Function LoadPrintSetting() As DataTable
        con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
        Dim dt As New DataTable
        Da = New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
        Da.Fill(dt)
        Return dt

    End Function

    ''' <summary>
    ''' Builds the report from fresh queries, not from the grid, so the printout reflects the table
    ''' at print time. Button2 is reachable only after Button1 has enabled it.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        Me.ReportViewer1.Visible = True
        ' The names Entry and Print must match the dataset names defined in the RDLC file.
        ' LoadEntryData runs first and then LoadPrintSetting, each reassigning the shared Da.
        Dim datasource As New ReportDataSource("Entry", LoadEntryData)
        Dim datasource2 As New ReportDataSource("Print", LoadPrintSetting)

        ' The parameters pass the pickers' display text and the book name unchanged. The False
        ' argument hides them from the viewer's parameter prompt area. The report must declare
        ' DateFrom, DateTo and Ledger, or SetParameters below fails.
        Dim pm1 As New ReportParameter("DateFrom", DateTimePicker1.Text, False)
        Dim pm2 As New ReportParameter("DateTo", DateTimePicker2.Text, False)
        Dim pm3 As New ReportParameter("Ledger", ComboBox1.Text, False)

        ' On a 64-bit Windows the report file is looked for under the x86 program-files folder,
        ' and otherwise under the plain program-files folder, so the file must be installed at the
        ' matching place.
        If Environment.Is64BitOperatingSystem Then
            Me.ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\EntryBook.rdlc"
        Else
            Me.ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\EntryBook.rdlc"
        End If
        ' Clearing first keeps repeated prints from piling up duplicate data sources with the same
        ' names.
        Me.ReportViewer1.LocalReport.DataSources.Clear()
        Me.ReportViewer1.LocalReport.DataSources.Add(datasource)
        Me.ReportViewer1.LocalReport.DataSources.Add(datasource2)
        ' Parameters and data sources must be set before RefreshReport, which renders the report
        ' with them.
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {pm1, pm2, pm3})
        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
