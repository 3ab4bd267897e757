Imports MySql.Data.MySqlClient
Imports System.Configuration

Partial Public Class PurchaseInvoice
    Inherits System.Windows.Forms.Form

    ' Objects InitializeComponent creates that are declared nowhere else.
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    Dim ds As DataSet

    ''' <summary>
    ''' Fills the vendor, group and company lists; a failure in any of them shows its message and
    ''' leaves the lists after it empty.
    ''' </summary>
    Private Sub PurchaseInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' LoadCustom runs before the Try, so the list fills below start only after it returns.
        LoadCustom()
        Try
            ' LoadVendors opens and closes con itself, so con is closed again before the next
            ' lines set it up and reopen it for the group and company lists.
            LoadVendors()
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select Group_Name from itemgroup"
            ' cmd is one command object shared by every query on the form, so the parameters from
            ' its previous use are cleared before each new command text.
            cmd.Parameters.Clear()
            cmd.Connection = con
            dr = cmd.ExecuteReader
            While dr.Read
                ' Entries are appended, one per itemgroup row, so the item panel's group list
                ' comes straight from that table.
                ComboBox5.Items.Add(dr(0).ToString)
            End While
            ' The reader must be closed before another ExecuteReader runs on the same connection.
            dr.Close()

            cmd.CommandText = "select Company_Name from company"
            cmd.Parameters.Clear()
            cmd.Connection = con
            dr = cmd.ExecuteReader
            While dr.Read
                ComboBox6.Items.Add(dr(0).ToString)
            End While
            dr.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        ' Clear runs whether or not the lists loaded, so the screen always starts on an empty
        ' invoice.
        Clear()
    End Sub

    ''' <summary>
    ''' Refills the vendor list. The list is emptied while con is closed: emptying it can change the
    ''' selection, and ComboBox3_SelectedIndexChanged opens con itself. A failure is left to the
    ''' caller's Catch, which closes con.
    ''' </summary>
    Private Sub LoadVendors()
        ComboBox3.Items.Clear()
        con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
        con.Open()
        cmd.CommandText = "select Vendor_Name from vendor"
        cmd.Parameters.Clear()
        cmd.Connection = con
        dr = cmd.ExecuteReader
        While dr.Read
            ComboBox3.Items.Add(dr(0).ToString)
        End While
        dr.Close()
        ' con is left closed on return, so callers can open it again for their own queries.
        con.Close()
    End Sub

    ''' <summary>Empties the whole invoice and returns the screen to entering a new one.</summary>
    Sub Clear()
        ' LoadingDone is False while the vendor box is emptied, so ComboBox3_SelectedIndexChanged
        ' returns at once instead of querying for a blank vendor name.
        LoadingDone = False
        textBox1.Text = ""
        ComboBox3.Text = ""
        LoadingDone = True
        dateTimePicker1.Value = Date.Today
        ' The vendor detail boxes are emptied here by hand, because the guard above kept the
        ' vendor lookup from touching them.
        TextBox30.Text = ""
        TextBox31.Text = ""
        TextBox32.Text = ""
        textBox4.Text = ""
        textBox21.Text = ""
        TextBox41.Text = ""
        ComboBox4.Text = ""
        ' With these defaults a fresh invoice is a cash purchase, which Button8 saves as Paid with
        ' a voucher, and a local one, whose tax button1 splits into CGST and SGST halves.
        comboBox1.Text = "CASH"
        comboBox2.Text = "LOCAL"
        ' Both the line grid and the per-tax summary grid are emptied, and every total box is
        ' reset to the text "0" that Val reads as zero.
        dataGridView1.Rows.Clear()
        DataGridView4.Rows.Clear()
        label22.Text = "0"
        label23.Text = "0"
        label25.Text = "0"
        TextBox23.Text = "0"
        TextBox22.Text = "0"
        TextBox18.Text = "0"
        TextBox40.Text = "0"
        TextBox57.Text = "0"
        TextBox58.Text = "0"
        textBox19.Text = "0"
        Label79.Text = "Total Items : 0"
        Label80.Text = "Total Qty : 0"
        ' The header fields and Button8 are enabled again; Button24, Button15 and Button17 start
        ' disabled on a new invoice.
        dateTimePicker1.Enabled = True
        ComboBox3.Enabled = True
        TextBox32.Enabled = True
        textBox4.Enabled = True
        textBox1.Enabled = True
        Button8.Enabled = True
        Button24.Enabled = False
        Button15.Enabled = False
        Button17.Enabled = False
        ' button2_Click empties the entry row; the focus it puts on textBox5 is moved to textBox1
        ' by the last line.
        button2_Click(button2, EventArgs.Empty)
        ' Panel1 holds the item search, Panel2 the new vendor form, Panel3 the invoice find and
        ' Panel4 the new item form; all start hidden.
        Panel1.Hide()
        Panel2.Hide()
        Panel3.Hide()
        Panel4.Hide()
        textBox1.Focus()
    End Sub

    ''' <summary>Shows invoice textBox1 with its print settings and payments in a report window.</summary>
    Private Sub Run()
        Dim viewer As New Microsoft.Reporting.WinForms.ReportViewer
        ' Local processing means the viewer renders the report file itself from the data tables
        ' added below.
        viewer.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        ' On a 64-bit operating system the report file is looked for under Program Files (x86),
        ' otherwise under Program Files; the rest of the path is the same.
        If (Environment.Is64BitOperatingSystem) Then
            viewer.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\PurchaseInvoice.rdlc"
        Else
            viewer.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\PurchaseInvoice.rdlc"
        End If
        ' Each preview keeps its own three tables, so a later print does not change an open one.
        Dim PrintTable As New DataTable
        Dim InvoiceTable As New DataTable
        Dim PaymentTable As New DataTable
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Only printsetting row ID 1 feeds the report's print settings.
            Da = New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
            Da.Fill(PrintTable)
            ' The name given to each ReportDataSource must match a dataset name inside the report
            ' file for the report to bind it.
            viewer.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("Print", PrintTable))

            ' Lines and payments with Status Cancel are left out. The invoice number comes from
            ' textBox1, so Button8 calls Run before Clear empties that box.
            Da = New MySqlDataAdapter("select * from purchaseinvoice Where Invoice_No=@Invoice_No AND Status<>'Cancel'", con)
            Da.SelectCommand.Parameters.AddWithValue("@Invoice_No", textBox1.Text)
            Da.Fill(InvoiceTable)
            viewer.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("PurchaseInvoice", InvoiceTable))

            Da = New MySqlDataAdapter("select * from creditpayment Where Invoice_No=@Invoice_No AND Status<>'Cancel'", con)
            Da.SelectCommand.Parameters.AddWithValue("@Invoice_No", textBox1.Text)
            Da.Fill(PaymentTable)
            viewer.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("Payment", PaymentTable))
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        ' The preview is a plain form shown without waiting, so the invoice screen stays usable
        ' and several previews can be open at once.
        Dim preview As New Form
        preview.Text = "Purchase Invoice " & textBox1.Text
        preview.Size = New Size(900, 600)
        viewer.Dock = DockStyle.Fill
        preview.Controls.Add(viewer)
        preview.Show()
        ' The report is rendered after the viewer has been placed on the shown form.
        viewer.RefreshReport()
    End Sub

    ''' <summary>
    ''' Totals the grid: value, discount, tax and bill; the extra discount % (TextBox22) gives the
    ''' amount TextBox18; freight and other charges are added, and the gross is rounded to a whole
    ''' number with the difference in TextBox40.
    ''' </summary>
    Private Sub TotalCal()
        ' Columns are read by position: 5 quantity, 10 discount, 11 item amount, 12 tax, 13 line
        ' total. Val turns an empty or non-numeric cell into 0.
        Dim amt, dis, tax, total, qty As Double
        Dim count As Integer = 0
        For Each row As DataGridViewRow In dataGridView1.Rows
            ' The grid's empty row for new entries is skipped, so count is the number of real
            ' lines.
            If row.IsNewRow Then Continue For
            amt += Val(row.Cells(11).Value)
            dis += Val(row.Cells(10).Value)
            tax += Val(row.Cells(12).Value)
            total += Val(row.Cells(13).Value)
            qty += Val(row.Cells(5).Value)
            count += 1
        Next
        Dim pct As Double = Val(TextBox22.Text)
        TextBox23.Text = Math.Round(total, 2)
        ' Example: lines totalling 1012.35 with 2% give 20.247, shown as 20.25.
        TextBox18.Text = Math.Round(pct * total / 100, 2)
        ' The net uses the rounded amount read back from TextBox18. Continuing the example with
        ' 10.40 freight and no other charges: 1012.35 - 20.25 + 10.40 = 1002.50.
        Dim net As Double = Math.Round(total - Val(TextBox18.Text) + Val(TextBox57.Text) + Val(TextBox58.Text), 2)
        ' The round off is written first: its TextChanged rewrites textBox19 without the charges.
        TextBox40.Text = Math.Round(CInt(net) - net, 2)
        ' CInt rounds halves to the even number, so 1002.50 becomes 1002 and TextBox40 shows -0.5;
        ' 1003.50 would become 1004 with a round off of 0.5.
        textBox19.Text = CInt(net)
        label22.Text = Math.Round(amt, 2)
        ' The extra discount amount counts in the total discount, less its share of the tax.
        ' Example: line discounts 30, extra amount 50 and tax 100 at 5% give 30 + 50 - 5 = 75, and
        ' label25 shows 100 - 5 = 95.
        label23.Text = Math.Round(dis + (Val(TextBox18.Text) - tax * pct / 100), 2)
        label25.Text = Math.Round(tax - tax * pct / 100, 2)
        ' Total Items counts lines, not units; Total Qty sums column 5 only, so free quantity in
        ' column 6 is not in it.
        Label79.Text = "Total Items : " & count
        Label80.Text = "Total Qty : " & qty
    End Sub

    ''' <summary>
    ''' One summary row per tax %: taxable amount (Amt - Dis) and tax, less the extra discount %.
    ''' </summary>
    Private Sub AcntEntry()
        ' The summary is rebuilt from scratch on each call, so it follows the grid exactly as it
        ' stands.
        DataGridView4.Rows.Clear()
        Dim pct As Double = Val(TextBox22.Text)
        For Each row As DataGridViewRow In dataGridView1.Rows
            If row.IsNewRow Then Continue For
            Dim found As DataGridViewRow = Nothing
            For Each s As DataGridViewRow In DataGridView4.Rows
                ' Summary rows are matched on the tax % text of column 14, so "5" and "5.00" would
                ' form separate rows.
                If Not s.IsNewRow AndAlso CStr(s.Cells(0).Value) = CStr(row.Cells(14).Value) Then found = s
            Next
            If found Is Nothing Then
                ' Rows.Add returns the index of the new row, which is used to fetch it; its
                ' taxable amount and tax start at 0.
                found = DataGridView4.Rows(DataGridView4.Rows.Add(row.Cells(14).Value, 0, 0))
            End If
            ' Each line adds Amt minus Dis. Example: two 12% lines, 100 less 10 and 50 less 0,
            ' give 140, and their taxes 10.80 and 6 give 16.80.
            found.Cells(1).Value = Val(found.Cells(1).Value) + Val(row.Cells(11).Value) - Val(row.Cells(10).Value)
            found.Cells(2).Value = Val(found.Cells(2).Value) + Val(row.Cells(12).Value)
        Next
        For Each s As DataGridViewRow In DataGridView4.Rows
            If s.IsNewRow Then Continue For
            ' The extra discount % comes off both figures after grouping. Continuing with 5%: 140
            ' becomes 133 and 16.80 becomes 15.96. The results are stored as text.
            s.Cells(1).Value = Convert.ToString(Math.Round(Val(s.Cells(1).Value) * (1 - pct / 100), 2))
            s.Cells(2).Value = Convert.ToString(Math.Round(Val(s.Cells(2).Value) * (1 - pct / 100), 2))
        Next
    End Sub

    ''' <summary>
    ''' Adds the entry row to the grid, or adds its quantities and amounts to the line with the same
    ''' barcode and tax %. Also called from the Insert key with KeyEventArgs.
    ''' </summary>
    Private Sub button1_Click(sender As Object, e As EventArgs) Handles button1.Click
        ' The barcode and the item code its lookup fills are both required; either missing turns
        ' the barcode box red.
        If textBox5.Text = "" Or textBox6.Text = "" Then
            textBox5.BackColor = Color.Red
            textBox5.Focus()
            Exit Sub
        End If
        textBox5.BackColor = SystemColors.Window
        Dim cgstp, cgsta, sgstp, sgsta, igstp, igsta As Double
        ' LOCAL splits the tax % and tax amount into equal CGST and SGST halves, each rounded to
        ' two places: 18% on 45.30 gives 9% and 22.65 twice. CENTRAL puts the whole into IGST. Any
        ' other text leaves all six at 0.
        If comboBox2.Text = "LOCAL" Then
            cgstp = Math.Round(Val(textBox15.Text) / 2, 2)
            sgstp = cgstp
            cgsta = Math.Round(Val(textBox14.Text) / 2, 2)
            sgsta = cgsta
        ElseIf comboBox2.Text = "CENTRAL" Then
            igstp = Val(textBox15.Text)
            igsta = Val(textBox14.Text)
        End If
        ' Units are boxes times pack size plus loose units: a pack of 12 with 3 boxes and 5 loose
        ' gives 41.
        Dim qty As Double = Val(TextBox34.Text) * Val(TextBox35.Text) + Val(textBox8.Text)
        Dim row As DataGridViewRow = Nothing
        For Each r As DataGridViewRow In dataGridView1.Rows
            ' A line merges only with one that has the same barcode and the same numeric tax %;
            ' when several match, the last one found is used.
            If Not r.IsNewRow AndAlso CStr(r.Cells(1).Value) = textBox5.Text AndAlso Val(r.Cells(14).Value) = Val(textBox15.Text) Then row = r
        Next
        If row Is Nothing Then
            ' A new line gets 0 in every numeric cell, so the additions below start from a number.
            row = dataGridView1.Rows(dataGridView1.Rows.Add())
            row.Cells(5).Value = 0
            row.Cells(6).Value = 0
            row.Cells(7).Value = 0
            row.Cells(8).Value = 0
            row.Cells(9).Value = 0
            row.Cells(10).Value = 0
            row.Cells(11).Value = 0
            row.Cells(12).Value = 0
            row.Cells(13).Value = 0
            row.Cells(14).Value = 0
            row.Cells(15).Value = 0
            row.Cells(16).Value = 0
            row.Cells(17).Value = 0
            row.Cells(18).Value = 0
            row.Cells(19).Value = 0
            row.Cells(20).Value = 0
            row.Cells(21).Value = 0
            row.Cells(22).Value = 0
            row.Cells(23).Value = 0
            row.Cells(24).Value = 0
        End If
        ' Barcode, code, name and unit are replaced from the entry row, while quantity, free
        ' quantity, discount, amount, tax, total and the three GST amounts accumulate on a merged
        ' line. Rates, percentages and codes take the latest entry.
        row.Cells(1).Value = textBox5.Text
        row.Cells(2).Value = textBox6.Text
        row.Cells(3).Value = textBox7.Text
        row.Cells(4).Value = textBox9.Text
        row.Cells(5).Value = Val(row.Cells(5).Value) + qty
        row.Cells(6).Value = Val(row.Cells(6).Value) + Val(TextBox17.Text)
        row.Cells(7).Value = textBox10.Text
        row.Cells(8).Value = TextBox16.Text
        row.Cells(9).Value = TextBox3.Text
        row.Cells(10).Value = Math.Round(Val(row.Cells(10).Value) + Val(textBox12.Text), 2)
        row.Cells(11).Value = Math.Round(Val(row.Cells(11).Value) + Val(textBox11.Text), 2)
        row.Cells(12).Value = Math.Round(Val(row.Cells(12).Value) + Val(textBox14.Text), 2)
        row.Cells(13).Value = Math.Round(Val(row.Cells(13).Value) + Val(TextBox36.Text), 2)
        ' The tax % is stored as the typed text; AcntEntry groups by it as text, while the merge
        ' check above compares it as a number.
        row.Cells(14).Value = textBox15.Text
        row.Cells(15).Value = textBox13.Text
        row.Cells(16).Value = TextBox38.Text
        row.Cells(17).Value = TextBox39.Text
        row.Cells(18).Value = TextBox60.Text
        row.Cells(19).Value = cgstp
        row.Cells(20).Value = Math.Round(Val(row.Cells(20).Value) + cgsta, 2)
        row.Cells(21).Value = sgstp
        row.Cells(22).Value = Math.Round(Val(row.Cells(22).Value) + sgsta, 2)
        row.Cells(23).Value = igstp
        row.Cells(24).Value = Math.Round(Val(row.Cells(24).Value) + igsta, 2)
        ' Order matters: lines are numbered, totals recomputed from the grid, the tax summary
        ' rebuilt, and only then the entry row emptied.
        Renumber()
        TotalCal()
        AcntEntry()
        button2_Click(button2, EventArgs.Empty)
        textBox5.Focus()
    End Sub

    ''' <summary>
    ''' Gives each real line its 1-based position as text in column 0; called after every add,
    ''' removal or import so the numbers have no gaps.
    ''' </summary>
    Private Sub Renumber()
        For Each r As DataGridViewRow In dataGridView1.Rows
            If Not r.IsNewRow Then r.Cells(0).Value = Convert.ToString(r.Index + 1)
        Next
    End Sub

    ''' <summary>Empties the item entry row.</summary>
    Private Sub button2_Click(sender As Object, e As EventArgs) Handles button2.Click
        ' Emptying the barcode fires textBox5_TextChanged with no barcode, which finds no item;
        ' ClearItem then empties the rest whatever that handler did.
        textBox5.Text = ""
        ClearItem()
        textBox5.BackColor = SystemColors.Window
        textBox5.Focus()
    End Sub

    ''' <summary>
    ''' Rates, amounts and quantities go back to "0" rather than blank, so the KeyUp handlers and
    ''' Calculate read numbers.
    ''' </summary>
    Private Sub ClearItem()
        textBox6.Text = ""
        textBox7.Text = ""
        textBox9.Text = ""
        TextBox38.Text = ""
        TextBox39.Text = ""
        TextBox60.Text = ""
        TextBox34.Text = "0"
        TextBox35.Text = "0"
        textBox8.Text = "0"
        TextBox17.Text = "0"
        textBox10.Text = "0"
        TextBox16.Text = "0"
        TextBox3.Text = "0"
        textBox12.Text = "0"
        textBox13.Text = "0"
        textBox11.Text = "0"
        textBox15.Text = "0"
        textBox14.Text = "0"
        TextBox36.Text = "0"
        ' TI holds the item's Tax_Included text from the last lookup and is blanked with the entry
        ' row.
        TI = ""
    End Sub

    ''' <summary>Looks the barcode up and fills the entry row from the item.</summary>
    Private Sub textBox5_TextChanged(sender As Object, e As EventArgs) Handles textBox5.TextChanged
        ' Runs on every change of the barcode text, so each keystroke is a lookup; only the first
        ' row LoadBarcodeData returns is used.
        Dim dt As New DataTable
        If textBox5.Text <> "" Then
            Try
                ' If the lookup throws, its message shows and dt stays the new empty table, so the
                ' barcode is handled as not found.
                dt = LoadBarcodeData()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        If dt.Rows.Count = 0 Then
            ' The entry row is emptied only while it still holds an item, so typing an unknown
            ' barcode does not reset it on every key.
            If textBox6.Text <> "" Then
                ClearItem()
            End If
            Exit Sub
        End If
        Dim r As DataRow = dt.Rows(0)
        ' Fields are filled from the item master, including its current rates and tax %, before
        ' Calculate works on them.
        textBox6.Text = r("Item_Code").ToString
        textBox7.Text = r("Item_Name").ToString
        textBox9.Text = r("Unit").ToString
        TextBox34.Text = r("Box_Pack").ToString
        textBox10.Text = r("MRP").ToString
        TextBox16.Text = r("P_Rate").ToString
        TextBox3.Text = r("S_Rate").ToString
        TextBox38.Text = r("PCode").ToString
        TextBox39.Text = r("SCode").ToString
        textBox15.Text = r("Tax_Per").ToString
        TextBox60.Text = r("HSNCode").ToString
        TI = r("Tax_Included").ToString
        Calculate()
    End Sub

    Private Sub textBox7_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox7.KeyUp
        ' Typing a name while no item is loaded opens the search panel with that text as the
        ' filter; the caret goes to the end so typing carries on there.
        If textBox7.Text <> "" AndAlso textBox6.Text = "" Then
            Panel1.Show()
            Panel1.BringToFront()
            TextBox2.Text = textBox7.Text
            LoadItems()
            TextBox2.Focus()
            TextBox2.SelectionStart = TextBox2.TextLength
        End If
    End Sub

    ''' <summary>Lists the items whose name holds the text of TextBox2.</summary>
    Private Sub LoadItems()
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            ' Mono's grid mislays rows refilled into the table it shows, so it is unbound first.
            DataGridView2.DataSource = Nothing
            Dtab.Clear()
            ' Fill opens the closed shared connection itself and closes it again.
            Da = New MySqlDataAdapter("select Barcode, Item_Code, Item_Name, Company_Name, Group_Name, Stock, P_Rate, S_Rate, MRP from item Where Item_Name LIKE @Item_Name", con)
            ' The text is wrapped in % on both sides, so any item whose name contains it matches;
            ' an empty box lists every item, which Button23 relies on.
            Da.SelectCommand.Parameters.AddWithValue("@Item_Name", "%" & TextBox2.Text & "%")
            Da.Fill(Dtab)
            ' Column 0 of the result is Barcode, which PickItem reads.
            DataGridView2.DataSource = Dtab
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    Private Sub TextBox2_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyUp
        ' The list is queried again on every key release in the search box.
        LoadItems()
    End Sub

    Private Sub TextBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox2.KeyPress
        ' Enter moves to the result grid and is swallowed so it does not reach the text box.
        If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
            DataGridView2.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Panel1.Show()
        Panel1.BringToFront()
        ' An empty filter lists all items.
        TextBox2.Text = ""
        LoadItems()
        TextBox2.Focus()
    End Sub

    Private Sub PickItem()
        ' Nothing happens when no row is current or the current row is the grid's empty new row.
        If DataGridView2.CurrentRow Is Nothing OrElse DataGridView2.CurrentRow.IsNewRow Then Exit Sub
        ' Writing the barcode fires textBox5_TextChanged, which fills the entry row from the item;
        ' focus then goes to the box count.
        textBox5.Text = CStr(DataGridView2.CurrentRow.Cells(0).Value)
        Panel1.Hide()
        TextBox35.Focus()
    End Sub

    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If e.RowIndex >= 0 Then PickItem()
    End Sub

    Private Sub DataGridView2_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView2.KeyDown
        ' Ctrl+S picks the current item and Ctrl+X closes the panel, both from the keyboard.
        If e.KeyCode = Keys.S AndAlso e.Modifiers = Keys.Control Then PickItem()
        If e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control Then Button9_Click(sender, e)
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Panel1.Hide()
        ' Closing the search returns focus to the barcode box.
        textBox5.Focus()
    End Sub

    Private Sub TextBox35_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox35.KeyUp
        ' A value Val reads as negative, such as -5, does not trigger Calculate; text that is not
        ' a number reads as 0 and does.
        If Val(TextBox35.Text) >= 0 Then Calculate()
    End Sub

    Private Sub textBox8_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox8.KeyUp
        ' The same non-negative check guards the loose quantity here and the tax amount below.
        If Val(textBox8.Text) >= 0 Then Calculate()
    End Sub

    Private Sub textBox14_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox14.KeyUp
        If Val(textBox14.Text) >= 0 Then Calculate()
    End Sub

    Private Sub TextBox22_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox22.KeyUp
        ' A new extra discount % changes the net, the round off and every summary row, so both are
        ' recomputed.
        If Val(TextBox22.Text) >= 0 Then
            TotalCal()
            AcntEntry()
        End If
    End Sub

    ''' <summary>An extra discount typed as an amount: the % follows from the bill total.</summary>
    Private Sub TextBox18_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox18.KeyUp
        ' Runs only while the bill total is above 0, so the division is never by zero. Example: 50
        ' off a bill of 1000 gives 5%.
        If Val(TextBox18.Text) >= 0 AndAlso Val(TextBox23.Text) > 0 Then
            TextBox22.Text = Math.Round(Val(TextBox18.Text) * 100 / Val(TextBox23.Text), 2)
            ' Same net and round off as TotalCal, taken straight from the typed amount; label23
            ' and label25 stay as TotalCal last set them.
            Dim net As Double = Math.Round(Val(TextBox23.Text) - Val(TextBox18.Text) + Val(TextBox57.Text) + Val(TextBox58.Text), 2)
            TextBox40.Text = Math.Round(CInt(net) - net, 2)
            textBox19.Text = CInt(net)
            ' The summary is rebuilt with the % just derived.
            AcntEntry()
        End If
    End Sub

    ''' <summary>A grid line clicked goes back into the entry row for editing.</summary>
    Private Sub dataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dataGridView1.CellClick
        ' Header clicks (row index -1) and the grid's empty new row are ignored.
        If e.RowIndex < 0 OrElse dataGridView1.Rows(e.RowIndex).IsNewRow Then Exit Sub
        If MsgBox("Do you want to edit this item?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Dim row As DataGridViewRow = dataGridView1.Rows(e.RowIndex)
        ' The barcode is set first: its lookup fills the entry row from the item master, and the
        ' lines after it overwrite quantities, rates and codes with the line's own values.
        textBox5.Text = CStr(row.Cells(1).Value)
        textBox9.Text = CStr(row.Cells(4).Value)
        ' The whole quantity goes into the loose box with 0 boxes, so boxes times pack plus loose
        ' gives back the line's quantity.
        TextBox35.Text = "0"
        textBox8.Text = CStr(row.Cells(5).Value)
        TextBox17.Text = CStr(row.Cells(6).Value)
        textBox10.Text = CStr(row.Cells(7).Value)
        TextBox16.Text = CStr(row.Cells(8).Value)
        TextBox3.Text = CStr(row.Cells(9).Value)
        textBox15.Text = CStr(row.Cells(14).Value)
        textBox13.Text = CStr(row.Cells(15).Value)
        TextBox38.Text = CStr(row.Cells(16).Value)
        TextBox39.Text = CStr(row.Cells(17).Value)
        Calculate()
        ' The line leaves the grid here and returns only when the entry row is added again;
        ' declining the question above leaves it untouched.
        dataGridView1.Rows.Remove(row)
        Renumber()
        TotalCal()
        AcntEntry()
        textBox8.Focus()
    End Sub

    Private Sub comboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboBox1.SelectedIndexChanged
        ' Any purchase type other than CASH and CREDIT shows the reference number and bank fields,
        ' which Button8 saves as Mode_No and Bank_Name on the voucher.
        Dim mode As Boolean = comboBox1.Text <> "CASH" And comboBox1.Text <> "CREDIT"
        Label52.Visible = mode
        TextBox41.Visible = mode
        Label42.Visible = mode
        ComboBox4.Visible = mode
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' LoadingDone is False while Clear empties the box, and the lookup is skipped then.
        If Not LoadingDone Then Exit Sub
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Vendor_ID, email, mobile and address fill TextBox30, TextBox31, TextBox32 and
            ' textBox4 in that order.
            cmd.CommandText = "select Vendor_ID, Email, Mobile, Address from vendor Where Vendor_Name=@Vendor_Name"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Vendor_Name", ComboBox3.Text)
            cmd.Connection = con
            dr = cmd.ExecuteReader
            ' Only the first vendor of that name fills the boxes.
            If dr.Read Then
                TextBox30.Text = dr(0).ToString
                TextBox31.Text = dr(1).ToString
                TextBox32.Text = dr(2).ToString
                textBox4.Text = dr(3).ToString
            End If
            dr.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    Private Sub button3_Click(sender As Object, e As EventArgs) Handles button3.Click
        Clear()
    End Sub

    Private Sub button6_Click(sender As Object, e As EventArgs) Handles button6.Click
        Me.Close()
    End Sub

#Region "Find"
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' The find boxes and result grid start empty each time; FilterInvoice runs on each key in
        ' either box.
        TextBox37.Text = ""
        TextBox42.Text = ""
        DataGridView3.DataSource = Nothing
        Panel3.Show()
        Panel3.BringToFront()
        TextBox37.Focus()
    End Sub

    Private Sub TextBox37_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox37.KeyUp
        FilterInvoice()
    End Sub

    Private Sub TextBox42_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox42.KeyUp
        FilterInvoice()
    End Sub
#End Region

#Region "Save"
    ''' <summary>
    ''' Saves a new invoice in one transaction: stock and rates of every item, one purchaseinvoice
    ''' row per line and, unless bought on credit, a payment voucher.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' All highlight colours are reset first; the checks then run in order and stop at the
        ' first failure: invoice number, vendor, purchase type, tax type, then at least one line.
        ComboBox3.BackColor = SystemColors.Window
        comboBox1.BackColor = SystemColors.Window
        comboBox2.BackColor = SystemColors.Window
        If textBox1.Text = "" Then
            textBox1.BackColor = Color.Red
            textBox1.Focus()
        ElseIf ComboBox3.Text = "" Then
            ComboBox3.BackColor = Color.Red
            ComboBox3.Focus()
        ElseIf comboBox1.Text = "" Then
            comboBox1.BackColor = Color.Red
            comboBox1.Focus()
        ElseIf comboBox2.Text = "" Then
            comboBox2.BackColor = Color.Red
            comboBox2.Focus()
        ElseIf dataGridView1.Rows.Count = 0 OrElse dataGridView1.Rows(0).IsNewRow Then
            MsgBox("Select any item")
        Else
            Dim found As Boolean = False
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                ' The duplicate check runs before the transaction, with the same trimmed number
                ' that is saved.
                cmd.CommandText = "select Invoice_No from purchaseinvoice Where Invoice_No=@Invoice_No"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Invoice_No", Trim(textBox1.Text))
                cmd.Connection = con
                dr = cmd.ExecuteReader
                If dr.Read Then
                    found = True
                End If
                dr.Close()
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
                ' A failed check stops the save before anything is written.
                Exit Sub
            End Try
            If found = True Then
                MsgBox("Invoice No (" & textBox1.Text & ") already exists..")
                textBox1.BackColor = Color.Red
                textBox1.Focus()
                Exit Sub
            End If
            textBox1.BackColor = SystemColors.Window
            ' The date is sent as yyyy-MM-dd text and reused as invoice date, payment date and
            ' mode date.
            Dim PurchaseDate As String = dateTimePicker1.Value.ToString("yyyy-MM-dd")
            Dim Par_Status As String = "Paid"
            ' Only the CREDIT purchase type is stored as Unpaid.
            If comboBox1.Text = "CREDIT" Then
                Par_Status = "Unpaid"
            End If

            ' Every write from here to the commit shares this one transaction.
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Dim trans As MySqlTransaction
            ' The transaction belongs to con; each command below is given both the connection and
            ' the transaction before it runs.
            trans = con.BeginTransaction
            Try
                For Each row As DataGridViewRow In dataGridView1.Rows
                    If row.IsNewRow Then Continue For
                    ' Column 2 holds the item code, used for the lookup, the stock update and the
                    ' saved line.
                    Dim code As String = Trim(CStr(row.Cells(2).Value))
                    Dim Company_Name As String = ""
                    Dim Group_Name As String = ""
                    cmd.Connection = con
                    cmd.Transaction = trans
                    ' Company and group are copied from the item onto each saved line; they stay
                    ' empty when no item has that code.
                    cmd.CommandText = "select Company_Name, Group_Name from item Where Item_Code=@Item_Code"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@Item_Code", code)
                    ' The reader is closed before the update and insert below run on the same
                    ' connection.
                    dr = cmd.ExecuteReader
                    If dr.Read Then
                        Company_Name = dr(0).ToString
                        Group_Name = dr(1).ToString
                    End If
                    dr.Close()

                    cmd1.Connection = con
                    cmd1.Transaction = trans
                    cmd1.CommandText = "update item set Stock=Stock+@Qty, Unit=@Unit, MRP=@MRP, P_Rate=@P_Rate, S_Rate=@S_Rate, PCode=@PCode, SCode=@SCode where Item_Code=@Item_Code"
                    cmd1.Parameters.Clear()
                    ' Stock rises by bought plus free units: 41 bought and 5 free add 46. The
                    ' item's unit, MRP, rates and codes take this line's values; with no matching
                    ' item the update changes nothing and the line is still saved.
                    cmd1.Parameters.AddWithValue("@Qty", Val(row.Cells(5).Value) + Val(row.Cells(6).Value))
                    cmd1.Parameters.AddWithValue("@Unit", Trim(CStr(row.Cells(4).Value)))
                    cmd1.Parameters.AddWithValue("@MRP", Trim(CStr(row.Cells(7).Value)))
                    cmd1.Parameters.AddWithValue("@P_Rate", Trim(CStr(row.Cells(8).Value)))
                    cmd1.Parameters.AddWithValue("@S_Rate", Trim(CStr(row.Cells(9).Value)))
                    cmd1.Parameters.AddWithValue("@PCode", Trim(CStr(row.Cells(16).Value)))
                    cmd1.Parameters.AddWithValue("@SCode", Trim(CStr(row.Cells(17).Value)))
                    cmd1.Parameters.AddWithValue("@Item_Code", code)
                    cmd1.ExecuteNonQuery()

                    cmd2.Connection = con
                    cmd2.Transaction = trans
                    ' One row per grid line; the header, vendor and invoice totals are repeated on
                    ' every row, so Total_Bill and Gross_Bill hold the whole invoice, not the
                    ' line.
                    cmd2.CommandText = "insert into purchaseinvoice(Invoice_No, Invoice_Date, Vendor_Name, Purchase_Type, Tax_Type, Address, Barcode, Item_Code, Item_Name, Unit, Qty, Free_Qty, P_Rate, S_Rate, MRP, Item_Amt, Dis_Amt, Tax_Amt, Total_Amt, Total_Value, Total_Dis, Total_Tax, Total_Bill, Ex_Dis_Per, Ex_Dis_Amt, Gross_Bill, Remark, Vendor_ID, Login_Name, Status, Freight, Other_Charges, Company_Name, Group_Name, HSNCode, CGST_Per, CGST_Amt, SGST_Per, SGST_Amt, IGST_Per, IGST_Amt) values(@Invoice_No, @Invoice_Date, @Vendor_Name, @Purchase_Type, @Tax_Type, @Address, @Barcode, @Item_Code, @Item_Name, @Unit, @Qty, @Free_Qty, @P_Rate, @S_Rate, @MRP, @Item_Amt, @Dis_Amt, @Tax_Amt, @Total_Amt, @Total_Value, @Total_Dis, @Total_Tax, @Total_Bill, @Ex_Dis_Per, @Ex_Dis_Amt, @Gross_Bill, @Remark, @Vendor_ID, @Login_Name, @Status, @Freight, @Other_Charges, @Company_Name, @Group_Name, @HSNCode, @CGST_Per, @CGST_Amt, @SGST_Per, @SGST_Amt, @IGST_Per, @IGST_Amt)"
                    cmd2.Parameters.Clear()
                    cmd2.Parameters.AddWithValue("@Invoice_No", Trim(textBox1.Text))
                    cmd2.Parameters.AddWithValue("@Invoice_Date", PurchaseDate)
                    cmd2.Parameters.AddWithValue("@Vendor_Name", Trim(ComboBox3.Text))
                    cmd2.Parameters.AddWithValue("@Purchase_Type", Trim(comboBox1.Text))
                    cmd2.Parameters.AddWithValue("@Tax_Type", Trim(comboBox2.Text))
                    cmd2.Parameters.AddWithValue("@Address", Trim(textBox4.Text))
                    cmd2.Parameters.AddWithValue("@Barcode", Trim(CStr(row.Cells(1).Value)))
                    cmd2.Parameters.AddWithValue("@Item_Code", code)
                    cmd2.Parameters.AddWithValue("@Item_Name", Trim(CStr(row.Cells(3).Value)))
                    cmd2.Parameters.AddWithValue("@Unit", Trim(CStr(row.Cells(4).Value)))
                    cmd2.Parameters.AddWithValue("@Qty", Val(row.Cells(5).Value))
                    cmd2.Parameters.AddWithValue("@Free_Qty", Val(row.Cells(6).Value))
                    cmd2.Parameters.AddWithValue("@P_Rate", Val(row.Cells(8).Value))
                    cmd2.Parameters.AddWithValue("@S_Rate", Val(row.Cells(9).Value))
                    cmd2.Parameters.AddWithValue("@MRP", Val(row.Cells(7).Value))
                    cmd2.Parameters.AddWithValue("@Item_Amt", Val(row.Cells(11).Value))
                    cmd2.Parameters.AddWithValue("@Dis_Amt", Val(row.Cells(10).Value))
                    cmd2.Parameters.AddWithValue("@Tax_Amt", Val(row.Cells(12).Value))
                    cmd2.Parameters.AddWithValue("@Total_Amt", Val(row.Cells(13).Value))
                    ' The totals are what TotalCal or TextBox18_KeyUp last wrote; nothing is
                    ' recomputed here.
                    cmd2.Parameters.AddWithValue("@Total_Value", Val(label22.Text))
                    cmd2.Parameters.AddWithValue("@Total_Dis", Val(label23.Text))
                    cmd2.Parameters.AddWithValue("@Total_Tax", Val(label25.Text))
                    cmd2.Parameters.AddWithValue("@Total_Bill", Val(TextBox23.Text))
                    cmd2.Parameters.AddWithValue("@Ex_Dis_Per", Val(TextBox22.Text))
                    cmd2.Parameters.AddWithValue("@Ex_Dis_Amt", Val(TextBox18.Text))
                    cmd2.Parameters.AddWithValue("@Gross_Bill", Val(textBox19.Text))
                    cmd2.Parameters.AddWithValue("@Remark", Trim(textBox21.Text))
                    cmd2.Parameters.AddWithValue("@Vendor_ID", Trim(TextBox30.Text))
                    ' Login.Username is the shared name set at login.
                    cmd2.Parameters.AddWithValue("@Login_Name", Login.Username)
                    cmd2.Parameters.AddWithValue("@Status", Par_Status)
                    cmd2.Parameters.AddWithValue("@Freight", Val(TextBox57.Text))
                    cmd2.Parameters.AddWithValue("@Other_Charges", Val(TextBox58.Text))
                    cmd2.Parameters.AddWithValue("@Company_Name", Company_Name)
                    cmd2.Parameters.AddWithValue("@Group_Name", Group_Name)
                    cmd2.Parameters.AddWithValue("@HSNCode", Trim(CStr(row.Cells(18).Value)))
                    cmd2.Parameters.AddWithValue("@CGST_Per", Val(row.Cells(19).Value))
                    cmd2.Parameters.AddWithValue("@CGST_Amt", Val(row.Cells(20).Value))
                    cmd2.Parameters.AddWithValue("@SGST_Per", Val(row.Cells(21).Value))
                    cmd2.Parameters.AddWithValue("@SGST_Amt", Val(row.Cells(22).Value))
                    cmd2.Parameters.AddWithValue("@IGST_Per", Val(row.Cells(23).Value))
                    cmd2.Parameters.AddWithValue("@IGST_Amt", Val(row.Cells(24).Value))
                    cmd2.ExecuteNonQuery()
                Next

                ' Only non-credit purchases get a payment voucher; a CREDIT invoice is stored
                ' Unpaid with none.
                If Par_Status = "Paid" Then
                    cmd3.Connection = con
                    cmd3.Transaction = trans
                    ' The voucher number follows the highest ID in creditpayment, read inside the
                    ' same transaction.
                    cmd3.CommandText = "select Max(ID) from creditpayment"
                    cmd3.Parameters.Clear()
                    Dim last As Object = cmd3.ExecuteScalar
                    ' On an empty table Max gives NULL, so the first voucher is PV000001.
                    Dim ID As Integer = 0
                    If IsDBNull(last) = False And last IsNot Nothing Then
                        ' Example: a largest ID of 41 gives ID 42 and voucher PV000042; the format
                        ' pads to six digits.
                        ID = CInt(last)
                    End If
                    ID = ID + 1
                    ' The voucher pays the whole gross bill: Gross_Amt and Pay_Amt both take
                    ' textBox19, the balance is '0' and the status 'Paid'. The purchase type goes
                    ' into Mode.
                    cmd3.CommandText = "insert into creditpayment(PVoucher, Pay_Date, Invoice_No, Vendor_ID, Vendor_Name, Gross_Amt, Pay_Amt, Bal_Amt, Mode, Mode_No, Mode_Date, Bank_Name, Remarks, Status, Login_Name) VALUES (@PVoucher, @Pay_Date, @Invoice_No, @Vendor_ID, @Vendor_Name, @Gross_Amt, @Pay_Amt, '0', @Mode, @Mode_No, @Mode_Date, @Bank_Name, @Remarks, 'Paid', @Login_Name)"
                    cmd3.Parameters.Clear()
                    cmd3.Parameters.AddWithValue("@PVoucher", "PV" & ID.ToString("000000"))
                    cmd3.Parameters.AddWithValue("@Pay_Date", PurchaseDate)
                    cmd3.Parameters.AddWithValue("@Invoice_No", Trim(textBox1.Text))
                    cmd3.Parameters.AddWithValue("@Vendor_ID", Trim(TextBox30.Text))
                    cmd3.Parameters.AddWithValue("@Vendor_Name", Trim(ComboBox3.Text))
                    cmd3.Parameters.AddWithValue("@Gross_Amt", Val(textBox19.Text))
                    cmd3.Parameters.AddWithValue("@Pay_Amt", Val(textBox19.Text))
                    cmd3.Parameters.AddWithValue("@Mode", Trim(comboBox1.Text))
                    cmd3.Parameters.AddWithValue("@Mode_No", Trim(TextBox41.Text))
                    cmd3.Parameters.AddWithValue("@Mode_Date", PurchaseDate)
                    cmd3.Parameters.AddWithValue("@Bank_Name", Trim(ComboBox4.Text))
                    cmd3.Parameters.AddWithValue("@Remarks", Trim(textBox21.Text))
                    cmd3.Parameters.AddWithValue("@Login_Name", Login.Username)
                    cmd3.ExecuteNonQuery()
                End If
                ' Nothing is kept until Commit, and the success message shows only after it.
                trans.Commit()
                con.Close()
            Catch ex As Exception
                ' Any failure in the loop or the voucher rolls back every stock update, line and
                ' voucher of this save; a failed rollback shows its own message.
                MsgBox("Commit Exception : " & ex.Message)
                Try
                    trans.Rollback()
                Catch ex2 As Exception
                    MsgBox("Rollback Exception : " & ex2.Message)
                End Try
                con.Close()
                Exit Sub
            End Try
            MsgBox("Purchase Invoice Saved..")
            ' Run reads textBox1, so the invoice is printed before Clear empties the screen.
            If CheckBox1.Checked = True Then
                Run()
            End If
            Clear()
        End If
    End Sub
#End Region

#Region "Vendor panel"
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Opens the new vendor form over the invoice with focus on the name.
        Panel2.Show()
        Panel2.BringToFront()
        TextBox20.Focus()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Panel2.Hide()
        ComboBox3.Focus()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Empties every vendor field and clears any red highlight left by the checks in
        ' Button12_Click.
        TextBox20.Text = ""
        TextBox20.BackColor = SystemColors.Window
        TextBox24.Text = ""
        TextBox24.BackColor = SystemColors.Window
        TextBox25.Text = ""
        TextBox25.BackColor = SystemColors.Window
        TextBox26.Text = ""
        TextBox26.BackColor = SystemColors.Window
        TextBox27.Text = ""
        TextBox27.BackColor = SystemColors.Window
        TextBox28.Text = ""
        TextBox28.BackColor = SystemColors.Window
        TextBox29.Text = ""
        TextBox29.BackColor = SystemColors.Window
        TextBox20.Focus()
    End Sub

    ''' <summary>Saves the new vendor under the next Vendor code and selects it on the invoice.</summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click, Button14.Click
        ' Handles both Button12 and Button14. Name and contact person are required; the first
        ' empty one turns red and stops the save.
        If TextBox20.Text = "" Then
            TextBox20.BackColor = Color.Red
            TextBox20.Focus()
            Exit Sub
        ElseIf TextBox24.Text = "" Then
            TextBox24.BackColor = Color.Red
            TextBox24.Focus()
            Exit Sub
        End If
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select Vendor from generateid Where ID='1'"
            cmd.Parameters.Clear()
            cmd.Connection = con
            ' The last number used sits in generateid row 1, column Vendor. Appending "" turns a
            ' missing value into empty text, which Val reads as 0, so the first vendor gets
            ' 000001; a stored 7 gives 000008.
            Dim n As Integer = CInt(Val(cmd.ExecuteScalar & "")) + 1

            cmd.CommandText = "insert into vendor(Vendor_ID, Vendor_Name, Contact_Person, Phone, Mobile, Email, Address, Remark) values(@Vendor_ID, @Vendor_Name, @Contact_Person, @Phone, @Mobile, @Email, @Address, @Remark)"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Vendor_ID", n.ToString("000000"))
            cmd.Parameters.AddWithValue("@Vendor_Name", Trim(TextBox20.Text))
            cmd.Parameters.AddWithValue("@Contact_Person", Trim(TextBox24.Text))
            cmd.Parameters.AddWithValue("@Phone", Trim(TextBox25.Text))
            cmd.Parameters.AddWithValue("@Mobile", Trim(TextBox26.Text))
            cmd.Parameters.AddWithValue("@Email", Trim(TextBox27.Text))
            cmd.Parameters.AddWithValue("@Address", Trim(TextBox28.Text))
            cmd.Parameters.AddWithValue("@Remark", Trim(TextBox29.Text))
            cmd.ExecuteNonQuery()

            ' The counter is advanced only after the insert has run, so a failed insert leaves it
            ' as it was.
            cmd.CommandText = "update generateid set Vendor=@Vendor Where ID='1'"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Vendor", n)
            cmd.ExecuteNonQuery()
            ' con is closed before LoadVendors, which opens it again itself.
            con.Close()
            MsgBox("New Vendor Added..")
            Dim name As String = Trim(TextBox20.Text)
            LoadVendors()
            ' FindStringExact gives -1 when the name is not in the list, which leaves nothing
            ' selected. A match fires ComboBox3_SelectedIndexChanged, which fills the vendor's ID
            ' and contact boxes.
            ComboBox3.SelectedIndex = ComboBox3.FindStringExact(name)
            ' The panel fields are emptied for the next vendor before the panel hides.
            Button13_Click(sender, e)
            Panel2.Hide()
            comboBox1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
#End Region

#Region "Item panel"
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        ' Opens the new item form with focus on the barcode.
        Panel4.Show()
        Panel4.BringToFront()
        TextBox33.Focus()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        TextBox33.Text = ""
        TextBox33.BackColor = SystemColors.Window
        TextBox43.Text = ""
        TextBox43.BackColor = SystemColors.Window
        TextBox45.Text = ""
        TextBox45.BackColor = SystemColors.Window
        TextBox46.Text = ""
        TextBox46.BackColor = SystemColors.Window
        TextBox59.Text = ""
        TextBox59.BackColor = SystemColors.Window
        TextBox51.Text = ""
        TextBox51.BackColor = SystemColors.Window
        TextBox50.Text = ""
        TextBox50.BackColor = SystemColors.Window
        TextBox56.Text = ""
        TextBox56.BackColor = SystemColors.Window
        TextBox55.Text = ""
        TextBox55.BackColor = SystemColors.Window
        TextBox54.Text = ""
        TextBox54.BackColor = SystemColors.Window
        ' Numeric fields reset to "0", box pack and reorder to "1"; Label76 shows its caption
        ' until a code is assigned on save.
        TextBox49.Text = "0"
        TextBox61.Text = "0"
        TextBox48.Text = "0"
        TextBox47.Text = "0"
        TextBox53.Text = "0"
        TextBox44.Text = "1"
        TextBox52.Text = "1"
        ComboBox5.Text = ""
        ComboBox6.Text = ""
        ComboBox7.Text = ""
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        Label76.Text = "Item Code"
        ' With TextBox33 now empty, LabelPreview returns at once.
        LabelPreview()
        TextBox33.Focus()
    End Sub

    ''' <summary>Saves the new item under the next Item code and puts it on the entry row.</summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' Highlights are reset, then the fields are checked in order: barcode, group, company,
        ' name, box pack, purchase rate, sale rate, MRP, tax type and tax %; the first empty one
        ' turns red and stops the save. Unit, rack, codes and custom fields may stay empty.
        ComboBox5.BackColor = SystemColors.Window
        ComboBox6.BackColor = SystemColors.Window
        TextBox44.BackColor = SystemColors.Window
        TextBox49.BackColor = SystemColors.Window
        TextBox48.BackColor = SystemColors.Window
        TextBox47.BackColor = SystemColors.Window
        ComboBox7.BackColor = SystemColors.Window
        TextBox53.BackColor = SystemColors.Window
        If TextBox33.Text = "" Then
            TextBox33.BackColor = Color.Red
            TextBox33.Focus()
            Exit Sub
        End If
        If ComboBox5.Text = "" Then
            ComboBox5.BackColor = Color.Red
            ComboBox5.Focus()
            Exit Sub
        End If
        If ComboBox6.Text = "" Then
            ComboBox6.BackColor = Color.Red
            ComboBox6.Focus()
            Exit Sub
        End If
        If TextBox43.Text = "" Then
            TextBox43.BackColor = Color.Red
            TextBox43.Focus()
            Exit Sub
        End If
        If TextBox44.Text = "" Then
            TextBox44.BackColor = Color.Red
            TextBox44.Focus()
            Exit Sub
        End If
        If TextBox49.Text = "" Then
            TextBox49.BackColor = Color.Red
            TextBox49.Focus()
            Exit Sub
        End If
        If TextBox48.Text = "" Then
            TextBox48.BackColor = Color.Red
            TextBox48.Focus()
            Exit Sub
        End If
        If TextBox47.Text = "" Then
            TextBox47.BackColor = Color.Red
            TextBox47.Focus()
            Exit Sub
        End If
        If ComboBox7.Text = "" Then
            ComboBox7.BackColor = Color.Red
            ComboBox7.Focus()
            Exit Sub
        End If
        If TextBox53.Text = "" Then
            TextBox53.BackColor = Color.Red
            TextBox53.Focus()
            Exit Sub
        End If
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select Item from generateid Where ID='1'"
            cmd.Parameters.Clear()
            cmd.Connection = con
            ' The item counter in generateid row 1 gives the next code the same way as the vendor
            ' counter: a stored 41 gives 000042.
            Dim n As Integer = CInt(Val(cmd.ExecuteScalar & "")) + 1
            con.Close()
            ' The new code is shown before the insert, and the insert reads it back from Label76.
            Label76.Text = n.ToString("000000")
            ' LabelPreview runs its own queries on con, so con is closed while it draws.
            LabelPreview()

            ' CheckBox3 sets Tax_Included and CheckBox2 sets STax_Included.
            Dim TaxIncluded As String = "Excluded"
            If CheckBox3.Checked = True Then
                TaxIncluded = "Included"
            End If
            Dim STaxIncluded As String = "Excluded"
            If CheckBox2.Checked = True Then
                STaxIncluded = "Included"
            End If
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' A new item starts with Stock '0'; purchases saved by Button8 raise it. Rates and
            ' percentages are passed as the typed text.
            cmd.CommandText = "INSERT INTO item(Barcode, Item_Code, Item_Name, Company_Name, Unit, Stock, Rack, Group_Name, P_Rate, S_Rate, MRP, Reorder, Tax_Type, Tax_Per, Tax_Included, Box_Pack, PCode, SCode, Custom1, Custom2, Custom3, STax_Included, HSNCode) VALUES (@Barcode, @ItemCode, @ItemName, @CompanyName, @Unit, '0', @Rack, @GroupName, @PRate, @SRate, @MRP, @Reorder, @TaxType, @TaxPer, @TaxIncluded, @BoxPack, @PCode, @SCode, @Custom1, @Custom2, @Custom3, @STaxIncluded, @HSNCode)"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Barcode", Trim(TextBox33.Text))
            cmd.Parameters.AddWithValue("@ItemCode", Label76.Text)
            cmd.Parameters.AddWithValue("@ItemName", Trim(TextBox43.Text))
            cmd.Parameters.AddWithValue("@CompanyName", ComboBox6.Text)
            cmd.Parameters.AddWithValue("@Unit", TextBox46.Text)
            cmd.Parameters.AddWithValue("@Rack", TextBox45.Text)
            cmd.Parameters.AddWithValue("@GroupName", ComboBox5.Text)
            cmd.Parameters.AddWithValue("@PRate", TextBox49.Text)
            cmd.Parameters.AddWithValue("@SRate", TextBox48.Text)
            cmd.Parameters.AddWithValue("@MRP", TextBox47.Text)
            cmd.Parameters.AddWithValue("@Reorder", TextBox52.Text)
            cmd.Parameters.AddWithValue("@TaxType", ComboBox7.Text)
            cmd.Parameters.AddWithValue("@TaxPer", TextBox53.Text)
            cmd.Parameters.AddWithValue("@TaxIncluded", TaxIncluded)
            cmd.Parameters.AddWithValue("@BoxPack", TextBox44.Text)
            cmd.Parameters.AddWithValue("@PCode", TextBox51.Text)
            cmd.Parameters.AddWithValue("@SCode", TextBox50.Text)
            cmd.Parameters.AddWithValue("@Custom1", TextBox56.Text)
            cmd.Parameters.AddWithValue("@Custom2", TextBox55.Text)
            cmd.Parameters.AddWithValue("@Custom3", TextBox54.Text)
            cmd.Parameters.AddWithValue("@STaxIncluded", STaxIncluded)
            cmd.Parameters.AddWithValue("@HSNCode", TextBox59.Text)
            cmd.Connection = con
            cmd.ExecuteNonQuery()

            ' As with vendors, the counter moves only after the insert has run.
            cmd.CommandText = "update generateid set Item=@Item Where ID='1'"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Item", n)
            cmd.ExecuteNonQuery()
            con.Close()
            MsgBox("New Item Added..")
            ' The barcode is kept before Button19_Click empties TextBox33; writing it to textBox5
            ' then fires the lookup, which puts the new item on the entry row.
            Dim barcode As String = Trim(TextBox33.Text)
            Button19_Click(sender, e)
            Panel4.Hide()
            textBox5.Text = barcode
            TextBox35.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Draws the label of the item in Panel4 on BarCodeControl1, with the fields the label setting
    ''' (set under Master > Item) prints, in the style of barcodesetting row 1.
    ''' </summary>
    Public Sub LabelPreview()
        If TextBox33.Text = "" Then Exit Sub
        ' The label prints at most the first 15 characters of the item name.
        Dim result As String = Microsoft.VisualBasic.Left(TextBox43.Text, 15)
        Dim currentcurrency As String = ""
        Dim ShowName As Boolean = False
        Dim ShowPCode As Boolean = False
        Dim ShowSCode As Boolean = False
        Dim ShowRate As Boolean = False
        Dim ShowC1 As Boolean = False
        Dim ShowC2 As Boolean = False
        Dim ShowC3 As Boolean = False
        Dim ShowMRP As Boolean = False
        Dim ShowGroup As Boolean = False
        Dim ShowCCode As Boolean = False
        Dim companyCodes As String = ""
        Dim style As DataRow = Nothing
        ' Emptied first, so a failed lookup leaves no style from an earlier preview.
        Dtab1.Clear()
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select Code FROM currency"
            cmd.Parameters.Clear()
            cmd.Connection = con
            dr = cmd.ExecuteReader
            While dr.Read
                ' Every currency row is read and the last one's code is kept.
                currentcurrency = dr(0).ToString()
            End While
            dr.Close()

            cmd.CommandText = "select iname,pc,sc,sr,c1,c2,c3,mrp,gname,ccode FROM setting"
            cmd.Parameters.Clear()
            cmd.Connection = con
            dr = cmd.ExecuteReader
            ' Each row sets every flag again, so the last row read decides; an empty value is off.
            While dr.Read
                ShowName = False
                If dr(0).ToString <> "" Then
                    ' CBool reads the stored value, so "True"/"False" text or a number works;
                    ' other text throws into the Catch below.
                    ShowName = CBool(dr(0))
                End If
                ShowPCode = False
                If dr(1).ToString <> "" Then
                    ShowPCode = CBool(dr(1))
                End If
                ShowSCode = False
                If dr(2).ToString <> "" Then
                    ShowSCode = CBool(dr(2))
                End If
                ShowRate = False
                If dr(3).ToString <> "" Then
                    ShowRate = CBool(dr(3))
                End If
                ShowC1 = False
                If dr(4).ToString <> "" Then
                    ShowC1 = CBool(dr(4))
                End If
                ShowC2 = False
                If dr(5).ToString <> "" Then
                    ShowC2 = CBool(dr(5))
                End If
                ShowC3 = False
                If dr(6).ToString <> "" Then
                    ShowC3 = CBool(dr(6))
                End If
                ShowMRP = False
                If dr(7).ToString <> "" Then
                    ShowMRP = CBool(dr(7))
                End If
                ShowGroup = False
                If dr(8).ToString <> "" Then
                    ShowGroup = CBool(dr(8))
                End If
                ShowCCode = False
                If dr(9).ToString <> "" Then
                    ShowCCode = CBool(dr(9))
                End If
            End While
            dr.Close()

            ' Company codes are looked up only when a company is chosen.
            If ComboBox6.Text <> "" Then
                cmd.CommandText = "select Company_ID FROM company where Company_Name=@Company_Name"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Company_Name", ComboBox6.Text)
                cmd.Connection = con
                dr = cmd.ExecuteReader
                While dr.Read
                    ' Each matching company ID is added with spaces around it; several companies
                    ' of that name give several codes.
                    companyCodes = companyCodes & " " & dr(0).ToString() + " "
                End While
                dr.Close()
            End If

            Da = New MySqlDataAdapter("select * FROM barcodesetting Where ID='1'", con)
            ' Only barcodesetting row ID 1 is used; with no such row, style stays Nothing and only
            ' the barcode data is set.
            Da.Fill(Dtab1)
            If Dtab1.Rows.Count > 0 Then
                style = Dtab1.Rows(0)
            End If
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        ' The code INR is shown as the en-IN currency symbol; any other code is printed as stored.
        If currentcurrency = "INR" Then
            currentcurrency = New System.Globalization.RegionInfo("en-IN").CurrencySymbol
        End If
        Dim barstring As String = ""
        Dim barstring2 As String = ""
        Dim barstring3 As String = ""
        ' Three lines of label text: name, purchase code, sale code and group on the first; rate,
        ' MRP and company codes on the second; custom fields, captioned by the upper-cased texts
        ' of Label74, Label75 and Label73, on the third. Each field needs its setting on and a
        ' value.
        If ShowName = True And result <> "" Then
            barstring = result + " " + " "
        End If
        If ShowPCode = True And TextBox51.Text <> "" Then
            barstring = barstring + TextBox51.Text + " "
        End If
        If ShowSCode = True And TextBox50.Text <> "" Then
            barstring = barstring + TextBox50.Text + " "
        End If
        If ShowRate = True And TextBox48.Text <> "" Then
            barstring2 = barstring2 + "RATE:" & currentcurrency & TextBox48.Text + " "
        End If
        If ShowMRP = True And TextBox47.Text <> "" Then
            barstring2 = barstring2 + "MRP:" & currentcurrency & TextBox47.Text + " "
        End If
        If ShowCCode = True Then
            barstring2 = barstring2 & companyCodes
        End If
        If ShowGroup = True And ComboBox5.Text <> "" Then
            barstring = barstring & " " & ComboBox5.Text & " "
        End If
        If ShowC2 = True And TextBox55.Text <> "" Then
            barstring3 = barstring3 + Label74.Text.ToUpper + ":" + TextBox55.Text + " "
        End If
        If ShowC1 = True And TextBox56.Text <> "" Then
            barstring3 = barstring3 + Label75.Text.ToUpper + ":" + TextBox56.Text + " "
        End If
        If ShowC3 = True And TextBox54.Text <> "" Then
            barstring3 = barstring3 + Label73.Text.ToUpper + ":" + TextBox54.Text + " "
        End If
        If style IsNot Nothing Then
            Try
                Spire.Barcode.BarcodeSettings.ApplyKey("YOUR-SPIRE-BARCODE-LICENSE-KEY")
                ' The style row is read by column position: 2 barcode type name, 3 border dash
                ' style, 4 text colour, 5 font name, 6 font size, 7 X, 8 bar height, 9 show top
                ' text, 10 border, 11 checksum, 12 heading, 22 DPI. A name that does not parse as
                ' its enum throws, and the rest of the style is skipped.
                BarCodeControl1.Type = CType([Enum].Parse(GetType(Spire.Barcode.BarCodeType), style(2).ToString()), Spire.Barcode.BarCodeType)
                ' Flags are compared with the text "True", so any other stored value leaves the
                ' feature off.
                If style(10).ToString() = "True" Then
                    BarCodeControl1.HasBorder = True
                    BarCodeControl1.BorderDashStyle = CType([Enum].Parse(GetType(Drawing2D.DashStyle), style(3).ToString()), Drawing2D.DashStyle)
                End If
                BarCodeControl1.TopTextColor = BarcodeSetting.SavedColor(style(4).ToString())
                Dim fontSize As Int16 = Convert.ToInt16(style(6).ToString())
                ' The barcode text and the top text share one font name and size.
                BarCodeControl1.TextFont = New Font(style(5).ToString(), fontSize)
                BarCodeControl1.TopTextFont = New Font(style(5).ToString(), fontSize)
                BarCodeControl1.X = style(7).ToString()
                BarCodeControl1.BarHeight = Convert.ToInt32(style(8).ToString())
                If style(9).ToString() = "True" Then
                    BarCodeControl1.ShowTopText = True
                    ' The heading from column 12 comes first, then each non-empty label line on a
                    ' line of its own.
                    Dim topText As String = style(12).ToString()
                    If barstring <> "" Then
                        topText = topText & Environment.NewLine & barstring
                    End If
                    If barstring2 <> "" Then
                        topText = topText & Environment.NewLine & barstring2
                    End If
                    If barstring3 <> "" Then
                        topText = topText & Environment.NewLine & barstring3
                    End If
                    BarCodeControl1.TopText = topText
                    BarCodeControl1.TopTextAligment = StringAlignment.Center
                End If
                If style(11).ToString() = "True" Then
                    BarCodeControl1.ShowCheckSumChar = True
                End If
                ' The same DPI value is used for both axes.
                BarCodeControl1.DpiX = CInt(style(22).ToString())
                BarCodeControl1.DpiY = CInt(style(22).ToString())
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' The barcode data is set outside the Try, so it updates even when styling fails or no
        ' style row exists.
        BarCodeControl1.Data = TextBox33.Text
        BarCodeControl1.Data2D = TextBox33.Text
    End Sub

    Private Sub PreviewKeyUp(sender As Object, e As KeyEventArgs) Handles TextBox43.KeyUp, TextBox47.KeyUp, TextBox48.KeyUp, TextBox49.KeyUp, TextBox50.KeyUp, TextBox51.KeyUp, TextBox54.KeyUp, TextBox55.KeyUp, TextBox56.KeyUp
        ' Redraws the preview on each key in the name, price, code and custom fields.
        LabelPreview()
    End Sub

    ''' <summary>Enter moves to the next field.</summary>
    Private Sub PanelText_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox33.KeyPress, TextBox45.KeyPress, TextBox46.KeyPress, TextBox50.KeyPress, TextBox51.KeyPress, TextBox54.KeyPress, TextBox55.KeyPress, TextBox56.KeyPress, ComboBox7.KeyPress
        If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
            ' Moves forward in tab order among tab-stop controls, into nested containers, wrapping
            ' at the end; Enter itself is swallowed.
            SelectNextControl(CType(sender, Control), True, True, True, True)
            e.Handled = True
        End If
    End Sub

    ''' <summary>Enter moves to the next field; only digits, '.' and Backspace are typed.</summary>
    Private Sub PanelNumber_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox44.KeyPress, TextBox47.KeyPress, TextBox48.KeyPress, TextBox49.KeyPress, TextBox52.KeyPress, TextBox53.KeyPress
        If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
            SelectNextControl(CType(sender, Control), True, True, True, True)
            e.Handled = True
        End If
        ' Any other key is replaced with character 0, which the text box ignores; a second '.' can
        ' still be typed, and Val stops reading at it.
        If Not ("0123456789." & ControlChars.Back).Contains(e.KeyChar) Then e.KeyChar = ChrW(0)
    End Sub

    ''' <summary>These move on in their KeyDown handlers, so Enter only stops here.</summary>
    Private Sub EnterHandled_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox43.KeyPress, ComboBox5.KeyPress, ComboBox6.KeyPress
        If e.KeyChar.Equals(ChrW(Keys.Enter)) Then e.Handled = True
    End Sub

    Private Sub ComboBox5_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox5.KeyDown
        ' Enter in the group box moves to the company box, and from there to the item name.
        If e.KeyCode = Keys.Enter Then ComboBox6.Focus()
    End Sub

    Private Sub ComboBox6_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox6.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox43.Focus()
    End Sub
#End Region

#Region "Export / Import"
    ''' <summary>
    ''' Writes the invoice lines to purchaseitems.xml in the chosen folder, one column per grid
    ''' column in grid order; Button22 reads the same column names back.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ' Every column is text, so cell values are written as they appear in the grid.
            Dim dt As New DataTable("Items")
            dt.Columns.Add("SNo", GetType(String))
            dt.Columns.Add("Barcode", GetType(String))
            dt.Columns.Add("ItemCode", GetType(String))
            dt.Columns.Add("ItemName", GetType(String))
            dt.Columns.Add("Unit", GetType(String))
            dt.Columns.Add("Qty", GetType(String))
            dt.Columns.Add("Free", GetType(String))
            dt.Columns.Add("MRP", GetType(String))
            dt.Columns.Add("PRate", GetType(String))
            dt.Columns.Add("SRate", GetType(String))
            dt.Columns.Add("Dis", GetType(String))
            dt.Columns.Add("Amt", GetType(String))
            dt.Columns.Add("Tax", GetType(String))
            dt.Columns.Add("Total", GetType(String))
            dt.Columns.Add("TaxPer", GetType(String))
            dt.Columns.Add("DisPer", GetType(String))
            dt.Columns.Add("PCode", GetType(String))
            dt.Columns.Add("SCode", GetType(String))
            dt.Columns.Add("HSNCode", GetType(String))
            dt.Columns.Add("CGSTPer", GetType(String))
            dt.Columns.Add("CGST", GetType(String))
            dt.Columns.Add("SGSTPer", GetType(String))
            dt.Columns.Add("SGST", GetType(String))
            dt.Columns.Add("IGSTPer", GetType(String))
            dt.Columns.Add("IGST", GetType(String))
            For Each row As DataGridViewRow In dataGridView1.Rows
                If row.IsNewRow Then Continue For
                Dim r As DataRow = dt.NewRow()
                r("SNo") = CStr(row.Cells(0).Value)
                r("Barcode") = CStr(row.Cells(1).Value)
                r("ItemCode") = CStr(row.Cells(2).Value)
                r("ItemName") = CStr(row.Cells(3).Value)
                r("Unit") = CStr(row.Cells(4).Value)
                r("Qty") = CStr(row.Cells(5).Value)
                r("Free") = CStr(row.Cells(6).Value)
                r("MRP") = CStr(row.Cells(7).Value)
                r("PRate") = CStr(row.Cells(8).Value)
                r("SRate") = CStr(row.Cells(9).Value)
                r("Dis") = CStr(row.Cells(10).Value)
                r("Amt") = CStr(row.Cells(11).Value)
                r("Tax") = CStr(row.Cells(12).Value)
                r("Total") = CStr(row.Cells(13).Value)
                r("TaxPer") = CStr(row.Cells(14).Value)
                r("DisPer") = CStr(row.Cells(15).Value)
                r("PCode") = CStr(row.Cells(16).Value)
                r("SCode") = CStr(row.Cells(17).Value)
                r("HSNCode") = CStr(row.Cells(18).Value)
                r("CGSTPer") = CStr(row.Cells(19).Value)
                r("CGST") = CStr(row.Cells(20).Value)
                r("SGSTPer") = CStr(row.Cells(21).Value)
                r("SGST") = CStr(row.Cells(22).Value)
                r("IGSTPer") = CStr(row.Cells(23).Value)
                r("IGST") = CStr(row.Cells(24).Value)
                dt.Rows.Add(r)
            Next
            ' The schema goes into the file, so the table name and column types come back on
            ' import; a file of that name in the folder is replaced.
            dt.WriteXml(IO.Path.Combine(FolderBrowserDialog1.SelectedPath, "purchaseitems.xml"), XmlWriteMode.WriteSchema, False)
            MsgBox("Export Completed..")
        End If
    End Sub

    ''' <summary>Adds the lines of an exported file to the grid.</summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        OpenFileDialog1.Filter = "XML Document | *.xml"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim dsx As New DataSet
            Dim settings As New Xml.XmlReaderSettings()
            ' DTDs are refused and no resolver is set, so the reader fetches no external entities
            ' or schemas.
            settings.DtdProcessing = Xml.DtdProcessing.Prohibit
            settings.XmlResolver = Nothing
            Dim reader As Xml.XmlReader = Nothing
            Try
                reader = Xml.XmlReader.Create(OpenFileDialog1.FileName, settings)
                dsx.ReadXml(reader)
                reader.Close()
                ' Only the first table is read. Each row becomes a new grid line, appended without
                ' merging with lines of the same barcode; SNo is ignored since Renumber numbers
                ' the lines. A missing column throws, and rows added before it stay.
                For Each r As DataRow In dsx.Tables(0).Rows
                    Dim Y As Integer = dataGridView1.Rows.Add()
                    dataGridView1.Item(1, Y).Value = r("Barcode").ToString
                    dataGridView1.Item(2, Y).Value = r("ItemCode").ToString
                    dataGridView1.Item(3, Y).Value = r("ItemName").ToString
                    dataGridView1.Item(4, Y).Value = r("Unit").ToString
                    dataGridView1.Item(5, Y).Value = r("Qty").ToString
                    dataGridView1.Item(6, Y).Value = r("Free").ToString
                    dataGridView1.Item(7, Y).Value = r("MRP").ToString
                    dataGridView1.Item(8, Y).Value = r("PRate").ToString
                    dataGridView1.Item(9, Y).Value = r("SRate").ToString
                    dataGridView1.Item(10, Y).Value = r("Dis").ToString
                    dataGridView1.Item(11, Y).Value = r("Amt").ToString
                    dataGridView1.Item(12, Y).Value = r("Tax").ToString
                    dataGridView1.Item(13, Y).Value = r("Total").ToString
                    dataGridView1.Item(14, Y).Value = r("TaxPer").ToString
                    dataGridView1.Item(15, Y).Value = r("DisPer").ToString
                    dataGridView1.Item(16, Y).Value = r("PCode").ToString
                    dataGridView1.Item(17, Y).Value = r("SCode").ToString
                    dataGridView1.Item(18, Y).Value = r("HSNCode").ToString
                    dataGridView1.Item(19, Y).Value = r("CGSTPer").ToString
                    dataGridView1.Item(20, Y).Value = r("CGST").ToString
                    dataGridView1.Item(21, Y).Value = r("SGSTPer").ToString
                    dataGridView1.Item(22, Y).Value = r("SGST").ToString
                    dataGridView1.Item(23, Y).Value = r("IGSTPer").ToString
                    dataGridView1.Item(24, Y).Value = r("IGST").ToString
                Next
            Catch ex As Exception
                ' The file is closed before the message, so it is not held open while the box shows.
                If reader IsNot Nothing Then
                    reader.Close()
                End If
                MsgBox(ex.Message)
            End Try
            ' These run after the Try in either case, so any lines added before a failure are
            ' numbered and counted in the totals.
            Renumber()
            TotalCal()
            AcntEntry()
            MsgBox("Import Completed..")
        End If
    End Sub
#End Region

End Class
