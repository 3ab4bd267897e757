Partial Public Class PurchaseInvoice
    Inherits System.Windows.Forms.Form

    ' Objects InitializeComponent creates that no other piece declares.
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

    Private Function OpenCon() As MySqlConnection
        Dim c As New MySqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim())
        c.Open()
        Return c
    End Function

    ''' <summary>Runs a select with @p0, @p1 ... and returns its rows.</summary>
    Private Function Table(ByVal sql As String, ParamArray args() As Object) As DataTable
        Dim dt As New DataTable
        Using c = OpenCon(), q As New MySqlCommand(sql, c)
            For i = 0 To args.Length - 1
                q.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Using a As New MySqlDataAdapter(q)
                a.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    Private Sub PurchaseInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadCustom()
        Try
            LoadVendors()
            For Each r As DataRow In Table("select Group_Name from itemgroup").Rows
                ComboBox5.Items.Add(r(0).ToString)
            Next
            For Each r As DataRow In Table("select Company_Name from company").Rows
                ComboBox6.Items.Add(r(0).ToString)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Clear()
    End Sub

    Private Sub LoadVendors()
        ComboBox3.Items.Clear()
        For Each r As DataRow In Table("select Vendor_Name from vendor").Rows
            ComboBox3.Items.Add(r(0).ToString)
        Next
    End Sub

    ''' <summary>Empties the whole invoice and returns the screen to entering a new one.</summary>
    Sub Clear()
        VSts = False
        textBox1.Text = ""
        ComboBox3.Text = ""
        VSts = True
        dateTimePicker1.Value = Date.Today
        TextBox30.Text = ""
        TextBox31.Text = ""
        TextBox32.Text = ""
        textBox4.Text = ""
        textBox21.Text = ""
        TextBox41.Text = ""
        ComboBox4.Text = ""
        comboBox1.Text = "CASH"
        comboBox2.Text = "LOCAL"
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
        dateTimePicker1.Enabled = True
        ComboBox3.Enabled = True
        TextBox32.Enabled = True
        textBox4.Enabled = True
        textBox1.Enabled = True
        Button8.Enabled = True
        Button24.Enabled = False
        Button15.Enabled = False
        Button17.Enabled = False
        button2_Click(button2, EventArgs.Empty)
        Panel1.Hide()
        Panel2.Hide()
        Panel3.Hide()
        Panel4.Hide()
        textBox1.Focus()
    End Sub

    ''' <summary>Shows invoice textBox1 with its print settings and payments in a report window.</summary>
    Private Sub Run()
        Dim viewer As New Microsoft.Reporting.WinForms.ReportViewer
        viewer.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        If (Environment.Is64BitOperatingSystem) Then
            viewer.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\PurchaseInvoice.rdlc"
        Else
            viewer.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\PurchaseInvoice.rdlc"
        End If
        Try
            viewer.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("Print", Table("select * from printsetting Where ID='1'")))
            viewer.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("PurchaseInvoice", Table("select * from purchaseinvoice Where Invoice_No=@p0 AND Status<>'Cancel'", textBox1.Text)))
            viewer.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("Payment", Table("select * from creditpayment Where Invoice_No=@p0 AND Status<>'Cancel'", textBox1.Text)))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Dim preview As New Form With {.Text = "Purchase Invoice " & textBox1.Text, .Size = New Size(900, 600)}
        viewer.Dock = DockStyle.Fill
        preview.Controls.Add(viewer)
        preview.Show()
        viewer.RefreshReport()
    End Sub

    ''' <summary>
    ''' Totals the grid: value, discount, tax and bill; the extra discount % (TextBox22) gives the
    ''' amount TextBox18; freight and other charges are added, and the gross is rounded to a whole
    ''' number with the difference in TextBox40.
    ''' </summary>
    Private Sub TotalCal()
        Dim amt, dis, tax, total, qty As Double
        Dim count As Integer = 0
        For Each row As DataGridViewRow In dataGridView1.Rows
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
        TextBox18.Text = Math.Round(pct * total / 100, 2)
        Dim net As Double = Math.Round(total - Val(TextBox18.Text) + Val(TextBox57.Text) + Val(TextBox58.Text), 2)
        ' The round off is written first: its TextChanged rewrites textBox19 without the charges.
        TextBox40.Text = Math.Round(CInt(net) - net, 2)
        textBox19.Text = CInt(net)
        label22.Text = Math.Round(amt, 2)
        label23.Text = Math.Round(dis + (Val(TextBox18.Text) - tax * pct / 100), 2)
        label25.Text = Math.Round(tax - tax * pct / 100, 2)
        Label79.Text = "Total Items : " & count
        Label80.Text = "Total Qty : " & qty
    End Sub

    ''' <summary>
    ''' One summary row per tax %: taxable amount (Amt - Dis) and tax, less the extra discount %.
    ''' </summary>
    Private Sub AcntEntry()
        DataGridView4.Rows.Clear()
        Dim pct As Double = Val(TextBox22.Text)
        For Each row As DataGridViewRow In dataGridView1.Rows
            If row.IsNewRow Then Continue For
            Dim found As DataGridViewRow = Nothing
            For Each s As DataGridViewRow In DataGridView4.Rows
                If Not s.IsNewRow AndAlso CStr(s.Cells(0).Value) = CStr(row.Cells(14).Value) Then found = s
            Next
            If found Is Nothing Then
                found = DataGridView4.Rows(DataGridView4.Rows.Add(row.Cells(14).Value, 0, 0))
            End If
            found.Cells(1).Value = Val(found.Cells(1).Value) + Val(row.Cells(11).Value) - Val(row.Cells(10).Value)
            found.Cells(2).Value = Val(found.Cells(2).Value) + Val(row.Cells(12).Value)
        Next
        For Each s As DataGridViewRow In DataGridView4.Rows
            If s.IsNewRow Then Continue For
            s.Cells(1).Value = Convert.ToString(Math.Round(Val(s.Cells(1).Value) * (1 - pct / 100), 2))
            s.Cells(2).Value = Convert.ToString(Math.Round(Val(s.Cells(2).Value) * (1 - pct / 100), 2))
        Next
    End Sub

    ''' <summary>
    ''' Adds the entry row to the grid, or adds its quantities and amounts to the line with the same
    ''' barcode and tax %. Also called from the Insert key with KeyEventArgs.
    ''' </summary>
    Private Sub button1_Click(sender As Object, e As EventArgs) Handles button1.Click
        If textBox5.Text = "" Or textBox6.Text = "" Then
            textBox5.BackColor = Color.Red
            textBox5.Focus()
            Exit Sub
        End If
        textBox5.BackColor = SystemColors.Window
        Dim cgstp, cgst, sgstp, sgst, igstp, igst As Double
        If comboBox2.Text = "LOCAL" Then
            cgstp = Math.Round(Val(textBox15.Text) / 2, 2)
            sgstp = cgstp
            cgst = Math.Round(Val(textBox14.Text) / 2, 2)
            sgst = cgst
        ElseIf comboBox2.Text = "CENTRAL" Then
            igstp = Val(textBox15.Text)
            igst = Val(textBox14.Text)
        End If
        Dim qty As Double = Val(TextBox34.Text) * Val(TextBox35.Text) + Val(textBox8.Text)
        Dim row As DataGridViewRow = Nothing
        For Each r As DataGridViewRow In dataGridView1.Rows
            If Not r.IsNewRow AndAlso CStr(r.Cells(1).Value) = textBox5.Text AndAlso Val(r.Cells(14).Value) = Val(textBox15.Text) Then row = r
        Next
        If row Is Nothing Then
            row = dataGridView1.Rows(dataGridView1.Rows.Add())
            For c = 5 To 24
                row.Cells(c).Value = 0
            Next
        End If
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
        row.Cells(14).Value = textBox15.Text
        row.Cells(15).Value = textBox13.Text
        row.Cells(16).Value = TextBox38.Text
        row.Cells(17).Value = TextBox39.Text
        row.Cells(18).Value = TextBox60.Text
        row.Cells(19).Value = cgstp
        row.Cells(20).Value = Math.Round(Val(row.Cells(20).Value) + cgst, 2)
        row.Cells(21).Value = sgstp
        row.Cells(22).Value = Math.Round(Val(row.Cells(22).Value) + sgst, 2)
        row.Cells(23).Value = igstp
        row.Cells(24).Value = Math.Round(Val(row.Cells(24).Value) + igst, 2)
        Renumber()
        TotalCal()
        AcntEntry()
        button2_Click(button2, EventArgs.Empty)
        textBox5.Focus()
    End Sub

    Private Sub Renumber()
        For Each r As DataGridViewRow In dataGridView1.Rows
            If Not r.IsNewRow Then r.Cells(0).Value = Convert.ToString(r.Index + 1)
        Next
    End Sub

    ''' <summary>Empties the item entry row.</summary>
    Private Sub button2_Click(sender As Object, e As EventArgs) Handles button2.Click
        textBox5.Text = ""
        ClearItem()
        textBox5.BackColor = SystemColors.Window
        textBox5.Focus()
    End Sub

    Private Sub ClearItem()
        textBox6.Text = ""
        textBox7.Text = ""
        textBox9.Text = ""
        TextBox38.Text = ""
        TextBox39.Text = ""
        TextBox60.Text = ""
        For Each t In New TextBox() {TextBox34, TextBox35, textBox8, TextBox17, textBox10, TextBox16, TextBox3, textBox12, textBox13, textBox11, textBox15, textBox14, TextBox36}
            t.Text = "0"
        Next
        TI = ""
    End Sub

    ''' <summary>Looks the barcode up and fills the entry row from the item.</summary>
    Private Sub textBox5_TextChanged(sender As Object, e As EventArgs) Handles textBox5.TextChanged
        Dim dt As New DataTable
        If textBox5.Text <> "" Then
            Try
                dt = LoadBarcodeData()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        If dt.Rows.Count = 0 Then
            If textBox6.Text <> "" Then ClearItem()
            Exit Sub
        End If
        Dim r As DataRow = dt.Rows(0)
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
        If textBox7.Text <> "" AndAlso textBox6.Text = "" Then
            Panel1.Show()
            Panel1.BringToFront()
            TextBox2.Text = textBox7.Text
            LoadItems()
            TextBox2.Focus()
            TextBox2.SelectionStart = TextBox2.TextLength
        End If
    End Sub

    Private Sub LoadItems()
        Try
            DataGridView2.DataSource = Table("select Barcode, Item_Code, Item_Name, Company_Name, Group_Name, Stock, P_Rate, S_Rate, MRP from item Where Item_Name LIKE @p0", "%" & TextBox2.Text & "%")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox2_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyUp
        LoadItems()
    End Sub

    Private Sub TextBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox2.KeyPress
        If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
            DataGridView2.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Panel1.Show()
        Panel1.BringToFront()
        TextBox2.Text = ""
        LoadItems()
        TextBox2.Focus()
    End Sub

    Private Sub PickItem()
        If DataGridView2.CurrentRow Is Nothing OrElse DataGridView2.CurrentRow.IsNewRow Then Exit Sub
        textBox5.Text = CStr(DataGridView2.CurrentRow.Cells(0).Value)
        Panel1.Hide()
        TextBox35.Focus()
    End Sub

    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If e.RowIndex >= 0 Then PickItem()
    End Sub

    Private Sub DataGridView2_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView2.KeyDown
        If e.KeyCode = Keys.S AndAlso e.Modifiers = Keys.Control Then PickItem()
        If e.KeyCode = Keys.X AndAlso e.Modifiers = Keys.Control Then Button9_Click(sender, e)
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Panel1.Hide()
        textBox5.Focus()
    End Sub

    Private Sub TextBox35_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox35.KeyUp
        If Val(TextBox35.Text) >= 0 Then Calculate()
    End Sub

    Private Sub textBox8_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox8.KeyUp
        If Val(textBox8.Text) >= 0 Then Calculate()
    End Sub

    Private Sub textBox14_KeyUp(sender As Object, e As KeyEventArgs) Handles textBox14.KeyUp
        If Val(textBox14.Text) >= 0 Then Calculate()
    End Sub

    Private Sub TextBox22_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox22.KeyUp
        If Val(TextBox22.Text) >= 0 Then
            TotalCal()
            AcntEntry()
        End If
    End Sub

    ''' <summary>An extra discount typed as an amount: the % follows from the bill total.</summary>
    Private Sub TextBox18_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox18.KeyUp
        If Val(TextBox18.Text) >= 0 AndAlso Val(TextBox23.Text) > 0 Then
            TextBox22.Text = Math.Round(Val(TextBox18.Text) * 100 / Val(TextBox23.Text), 2)
            Dim net As Double = Math.Round(Val(TextBox23.Text) - Val(TextBox18.Text) + Val(TextBox57.Text) + Val(TextBox58.Text), 2)
            TextBox40.Text = Math.Round(CInt(net) - net, 2)
            textBox19.Text = CInt(net)
            AcntEntry()
        End If
    End Sub

    ''' <summary>A grid line clicked goes back into the entry row for editing.</summary>
    Private Sub dataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dataGridView1.CellClick
        If e.RowIndex < 0 OrElse dataGridView1.Rows(e.RowIndex).IsNewRow Then Exit Sub
        If MsgBox("Do you want to edit this item?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Dim row As DataGridViewRow = dataGridView1.Rows(e.RowIndex)
        textBox5.Text = CStr(row.Cells(1).Value)
        textBox9.Text = CStr(row.Cells(4).Value)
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
        dataGridView1.Rows.Remove(row)
        Renumber()
        TotalCal()
        AcntEntry()
        textBox8.Focus()
    End Sub

    Private Sub comboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboBox1.SelectedIndexChanged
        Dim mode As Boolean = comboBox1.Text <> "CASH" And comboBox1.Text <> "CREDIT"
        Label52.Visible = mode
        TextBox41.Visible = mode
        Label42.Visible = mode
        ComboBox4.Visible = mode
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        If Not VSts Then Exit Sub
        Try
            Dim dt As DataTable = Table("select Vendor_ID, Email, Mobile, Address from vendor Where Vendor_Name=@p0", ComboBox3.Text)
            If dt.Rows.Count > 0 Then
                TextBox30.Text = dt.Rows(0)(0).ToString
                TextBox31.Text = dt.Rows(0)(1).ToString
                TextBox32.Text = dt.Rows(0)(2).ToString
                textBox4.Text = dt.Rows(0)(3).ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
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
            Try
                If Table("select Invoice_No from purchaseinvoice Where Invoice_No=@p0", Trim(textBox1.Text)).Rows.Count > 0 Then
                    MsgBox("Invoice No (" & textBox1.Text & ") already exists..")
                    textBox1.BackColor = Color.Red
                    textBox1.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            textBox1.BackColor = SystemColors.Window
            Dim PurchaseDate As String = dateTimePicker1.Value.ToString("yyyy-MM-dd")
            Dim Par_Status As String = If(comboBox1.Text = "CREDIT", "Unpaid", "Paid")
            Using c = OpenCon()
                Dim trans As MySqlTransaction = c.BeginTransaction
                Try
                    For Each row As DataGridViewRow In dataGridView1.Rows
                        If row.IsNewRow Then Continue For
                        Dim code As String = Trim(CStr(row.Cells(2).Value))
                        Dim Company_Name As String = ""
                        Dim Group_Name As String = ""
                        Dim q1 As New MySqlCommand("select Company_Name, Group_Name from item Where Item_Code=@Item_Code", c, trans)
                        q1.Parameters.AddWithValue("@Item_Code", code)
                        Using r = q1.ExecuteReader
                            If r.Read Then
                                Company_Name = r(0).ToString
                                Group_Name = r(1).ToString
                            End If
                        End Using
                        Dim q2 As New MySqlCommand("update item set Stock=Stock+@Qty, Unit=@Unit, MRP=@MRP, P_Rate=@P_Rate, S_Rate=@S_Rate, PCode=@PCode, SCode=@SCode where Item_Code=@Item_Code", c, trans)
                        q2.Parameters.AddWithValue("@Qty", Val(row.Cells(5).Value) + Val(row.Cells(6).Value))
                        q2.Parameters.AddWithValue("@Unit", Trim(CStr(row.Cells(4).Value)))
                        q2.Parameters.AddWithValue("@MRP", Trim(CStr(row.Cells(7).Value)))
                        q2.Parameters.AddWithValue("@P_Rate", Trim(CStr(row.Cells(8).Value)))
                        q2.Parameters.AddWithValue("@S_Rate", Trim(CStr(row.Cells(9).Value)))
                        q2.Parameters.AddWithValue("@PCode", Trim(CStr(row.Cells(16).Value)))
                        q2.Parameters.AddWithValue("@SCode", Trim(CStr(row.Cells(17).Value)))
                        q2.Parameters.AddWithValue("@Item_Code", code)
                        q2.ExecuteNonQuery()

                        Dim q3 As New MySqlCommand("insert into purchaseinvoice(Invoice_No, Invoice_Date, Vendor_Name, Purchase_Type, Tax_Type, Address, Barcode, Item_Code, Item_Name, Unit, Qty, Free_Qty, P_Rate, S_Rate, MRP, Item_Amt, Dis_Amt, Tax_Amt, Total_Amt, Total_Value, Total_Dis, Total_Tax, Total_Bill, Ex_Dis_Per, Ex_Dis_Amt, Gross_Bill, Remark, Vendor_ID, Login_Name, Status, Freight, Other_Charges, Company_Name, Group_Name, HSNCode, CGST_Per, CGST_Amt, SGST_Per, SGST_Amt, IGST_Per, IGST_Amt) values(@Invoice_No, @Invoice_Date, @Vendor_Name, @Purchase_Type, @Tax_Type, @Address, @Barcode, @Item_Code, @Item_Name, @Unit, @Qty, @Free_Qty, @P_Rate, @S_Rate, @MRP, @Item_Amt, @Dis_Amt, @Tax_Amt, @Total_Amt, @Total_Value, @Total_Dis, @Total_Tax, @Total_Bill, @Ex_Dis_Per, @Ex_Dis_Amt, @Gross_Bill, @Remark, @Vendor_ID, @Login_Name, @Status, @Freight, @Other_Charges, @Company_Name, @Group_Name, @HSNCode, @CGST_Per, @CGST_Amt, @SGST_Per, @SGST_Amt, @IGST_Per, @IGST_Amt)", c, trans)
                        With q3.Parameters
                            .AddWithValue("@Invoice_No", Trim(textBox1.Text))
                            .AddWithValue("@Invoice_Date", PurchaseDate)
                            .AddWithValue("@Vendor_Name", Trim(ComboBox3.Text))
                            .AddWithValue("@Purchase_Type", Trim(comboBox1.Text))
                            .AddWithValue("@Tax_Type", Trim(comboBox2.Text))
                            .AddWithValue("@Address", Trim(textBox4.Text))
                            .AddWithValue("@Barcode", Trim(CStr(row.Cells(1).Value)))
                            .AddWithValue("@Item_Code", code)
                            .AddWithValue("@Item_Name", Trim(CStr(row.Cells(3).Value)))
                            .AddWithValue("@Unit", Trim(CStr(row.Cells(4).Value)))
                            .AddWithValue("@Qty", Val(row.Cells(5).Value))
                            .AddWithValue("@Free_Qty", Val(row.Cells(6).Value))
                            .AddWithValue("@P_Rate", Val(row.Cells(8).Value))
                            .AddWithValue("@S_Rate", Val(row.Cells(9).Value))
                            .AddWithValue("@MRP", Val(row.Cells(7).Value))
                            .AddWithValue("@Item_Amt", Val(row.Cells(11).Value))
                            .AddWithValue("@Dis_Amt", Val(row.Cells(10).Value))
                            .AddWithValue("@Tax_Amt", Val(row.Cells(12).Value))
                            .AddWithValue("@Total_Amt", Val(row.Cells(13).Value))
                            .AddWithValue("@Total_Value", Val(label22.Text))
                            .AddWithValue("@Total_Dis", Val(label23.Text))
                            .AddWithValue("@Total_Tax", Val(label25.Text))
                            .AddWithValue("@Total_Bill", Val(TextBox23.Text))
                            .AddWithValue("@Ex_Dis_Per", Val(TextBox22.Text))
                            .AddWithValue("@Ex_Dis_Amt", Val(TextBox18.Text))
                            .AddWithValue("@Gross_Bill", Val(textBox19.Text))
                            .AddWithValue("@Remark", Trim(textBox21.Text))
                            .AddWithValue("@Vendor_ID", Trim(TextBox30.Text))
                            .AddWithValue("@Login_Name", Login.Username)
                            .AddWithValue("@Status", Par_Status)
                            .AddWithValue("@Freight", Val(TextBox57.Text))
                            .AddWithValue("@Other_Charges", Val(TextBox58.Text))
                            .AddWithValue("@Company_Name", Company_Name)
                            .AddWithValue("@Group_Name", Group_Name)
                            .AddWithValue("@HSNCode", Trim(CStr(row.Cells(18).Value)))
                            .AddWithValue("@CGST_Per", Val(row.Cells(19).Value))
                            .AddWithValue("@CGST_Amt", Val(row.Cells(20).Value))
                            .AddWithValue("@SGST_Per", Val(row.Cells(21).Value))
                            .AddWithValue("@SGST_Amt", Val(row.Cells(22).Value))
                            .AddWithValue("@IGST_Per", Val(row.Cells(23).Value))
                            .AddWithValue("@IGST_Amt", Val(row.Cells(24).Value))
                        End With
                        q3.ExecuteNonQuery()
                    Next

                    If Par_Status = "Paid" Then
                        Dim q4 As New MySqlCommand("select Max(ID) from creditpayment", c, trans)
                        Dim last As Object = q4.ExecuteScalar
                        Dim ID As Integer = If(IsDBNull(last) OrElse last Is Nothing, 0, CInt(last)) + 1
                        Dim q5 As New MySqlCommand("insert into creditpayment(PVoucher, Pay_Date, Invoice_No, Vendor_ID, Vendor_Name, Gross_Amt, Pay_Amt, Bal_Amt, Mode, Mode_No, Mode_Date, Bank_Name, Remarks, Status, Login_Name) VALUES (@PVoucher, @Pay_Date, @Invoice_No, @Vendor_ID, @Vendor_Name, @Gross_Amt, @Pay_Amt, '0', @Mode, @Mode_No, @Mode_Date, @Bank_Name, @Remarks, 'Paid', @Login_Name)", c, trans)
                        With q5.Parameters
                            .AddWithValue("@PVoucher", "PV" & ID.ToString("000000"))
                            .AddWithValue("@Pay_Date", PurchaseDate)
                            .AddWithValue("@Invoice_No", Trim(textBox1.Text))
                            .AddWithValue("@Vendor_ID", Trim(TextBox30.Text))
                            .AddWithValue("@Vendor_Name", Trim(ComboBox3.Text))
                            .AddWithValue("@Gross_Amt", Val(textBox19.Text))
                            .AddWithValue("@Pay_Amt", Val(textBox19.Text))
                            .AddWithValue("@Mode", Trim(comboBox1.Text))
                            .AddWithValue("@Mode_No", Trim(TextBox41.Text))
                            .AddWithValue("@Mode_Date", PurchaseDate)
                            .AddWithValue("@Bank_Name", Trim(ComboBox4.Text))
                            .AddWithValue("@Remarks", Trim(textBox21.Text))
                            .AddWithValue("@Login_Name", Login.Username)
                        End With
                        q5.ExecuteNonQuery()
                    End If
                    trans.Commit()
                Catch ex As Exception
                    MsgBox("Commit Exception : " & ex.Message)
                    Try
                        trans.Rollback()
                    Catch ex2 As Exception
                        MsgBox("Rollback Exception : " & ex2.Message)
                    End Try
                    Exit Sub
                End Try
            End Using
            MsgBox("Purchase Invoice Saved..")
            If CheckBox1.Checked = True Then
                Run()
            End If
            Clear()
        End If
    End Sub
#End Region

#Region "Vendor panel"
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Panel2.Show()
        Panel2.BringToFront()
        TextBox20.Focus()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Panel2.Hide()
        ComboBox3.Focus()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        For Each t In New TextBox() {TextBox20, TextBox24, TextBox25, TextBox26, TextBox27, TextBox28, TextBox29}
            t.Text = ""
            t.BackColor = SystemColors.Window
        Next
        TextBox20.Focus()
    End Sub

    ''' <summary>Saves the new vendor under the next Vendor code and selects it on the invoice.</summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click, Button14.Click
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
            Using c = OpenCon()
                Dim n As Integer = CInt(Val(New MySqlCommand("select Vendor from generateid Where ID='1'", c).ExecuteScalar & "")) + 1
                Dim q As New MySqlCommand("insert into vendor(Vendor_ID, Vendor_Name, Contact_Person, Phone, Mobile, Email, Address, Remark) values(@Vendor_ID, @Vendor_Name, @Contact_Person, @Phone, @Mobile, @Email, @Address, @Remark)", c)
                q.Parameters.AddWithValue("@Vendor_ID", n.ToString("000000"))
                q.Parameters.AddWithValue("@Vendor_Name", Trim(TextBox20.Text))
                q.Parameters.AddWithValue("@Contact_Person", Trim(TextBox24.Text))
                q.Parameters.AddWithValue("@Phone", Trim(TextBox25.Text))
                q.Parameters.AddWithValue("@Mobile", Trim(TextBox26.Text))
                q.Parameters.AddWithValue("@Email", Trim(TextBox27.Text))
                q.Parameters.AddWithValue("@Address", Trim(TextBox28.Text))
                q.Parameters.AddWithValue("@Remark", Trim(TextBox29.Text))
                q.ExecuteNonQuery()
                Dim u As New MySqlCommand("update generateid set Vendor=@Vendor Where ID='1'", c)
                u.Parameters.AddWithValue("@Vendor", n)
                u.ExecuteNonQuery()
            End Using
            MsgBox("New Vendor Added..")
            Dim name As String = Trim(TextBox20.Text)
            LoadVendors()
            ComboBox3.SelectedIndex = ComboBox3.FindStringExact(name)
            Button13_Click(sender, e)
            Panel2.Hide()
            comboBox1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Item panel"
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Panel4.Show()
        Panel4.BringToFront()
        TextBox33.Focus()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        For Each t In New TextBox() {TextBox33, TextBox43, TextBox45, TextBox46, TextBox59, TextBox51, TextBox50, TextBox56, TextBox55, TextBox54}
            t.Text = ""
            t.BackColor = SystemColors.Window
        Next
        For Each t In New TextBox() {TextBox49, TextBox61, TextBox48, TextBox47, TextBox53}
            t.Text = "0"
        Next
        TextBox44.Text = "1"
        TextBox52.Text = "1"
        ComboBox5.Text = ""
        ComboBox6.Text = ""
        ComboBox7.Text = ""
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        Label76.Text = "Item Code"
        LabelPreview()
        TextBox33.Focus()
    End Sub

    ''' <summary>Saves the new item under the next Item code and puts it on the entry row.</summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        For Each c As Control In New Control() {TextBox33, ComboBox5, ComboBox6, TextBox43, TextBox44, TextBox49, TextBox48, TextBox47, ComboBox7, TextBox53}
            If c.Text = "" Then
                c.BackColor = Color.Red
                c.Focus()
                Exit Sub
            End If
        Next
        Try
            Using c = OpenCon()
                Dim n As Integer = CInt(Val(New MySqlCommand("select Item from generateid Where ID='1'", c).ExecuteScalar & "")) + 1
                Label76.Text = n.ToString("000000")
                LabelPreview()
                Dim q As New MySqlCommand("INSERT INTO item(Barcode, Item_Code, Item_Name, Company_Name, Unit, Stock, Rack, Group_Name, P_Rate, S_Rate, MRP, Reorder, Tax_Type, Tax_Per, Tax_Included, Box_Pack, PCode, SCode, Custom1, Custom2, Custom3, STax_Included, HSNCode) VALUES (@Barcode, @ItemCode, @ItemName, @CompanyName, @Unit, '0', @Rack, @GroupName, @PRate, @SRate, @MRP, @Reorder, @TaxType, @TaxPer, @TaxIncluded, @BoxPack, @PCode, @SCode, @Custom1, @Custom2, @Custom3, @STaxIncluded, @HSNCode)", c)
                With q.Parameters
                    .AddWithValue("@Barcode", Trim(TextBox33.Text))
                    .AddWithValue("@ItemCode", Label76.Text)
                    .AddWithValue("@ItemName", Trim(TextBox43.Text))
                    .AddWithValue("@CompanyName", ComboBox6.Text)
                    .AddWithValue("@Unit", TextBox46.Text)
                    .AddWithValue("@Rack", TextBox45.Text)
                    .AddWithValue("@GroupName", ComboBox5.Text)
                    .AddWithValue("@PRate", TextBox49.Text)
                    .AddWithValue("@SRate", TextBox48.Text)
                    .AddWithValue("@MRP", TextBox47.Text)
                    .AddWithValue("@Reorder", TextBox52.Text)
                    .AddWithValue("@TaxType", ComboBox7.Text)
                    .AddWithValue("@TaxPer", TextBox53.Text)
                    .AddWithValue("@TaxIncluded", If(CheckBox3.Checked, "Included", "Excluded"))
                    .AddWithValue("@BoxPack", TextBox44.Text)
                    .AddWithValue("@PCode", TextBox51.Text)
                    .AddWithValue("@SCode", TextBox50.Text)
                    .AddWithValue("@Custom1", TextBox56.Text)
                    .AddWithValue("@Custom2", TextBox55.Text)
                    .AddWithValue("@Custom3", TextBox54.Text)
                    .AddWithValue("@STaxIncluded", If(CheckBox2.Checked, "Included", "Excluded"))
                    .AddWithValue("@HSNCode", TextBox59.Text)
                End With
                q.ExecuteNonQuery()
                Dim u As New MySqlCommand("update generateid set Item=@Item Where ID='1'", c)
                u.Parameters.AddWithValue("@Item", n)
                u.ExecuteNonQuery()
            End Using
            MsgBox("New Item Added..")
            Dim barcode As String = Trim(TextBox33.Text)
            Button19_Click(sender, e)
            Panel4.Hide()
            textBox5.Text = barcode
            TextBox35.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the label of the item in Panel4 on BarCodeControl1, with the fields the label setting
    ''' (set under Master > Item) prints, in the style of barcodesetting row 1.
    ''' </summary>
    Public Sub LabelPreview()
        If TextBox33.Text = "" Then Exit Sub
        Dim result As String = New String(TextBox43.Text.Take(15).ToArray())
        Dim currentcurrency As String = ""
        Dim flags As DataRow = Nothing
        Dim style As DataRow = Nothing
        Dim companyIds As New List(Of String)
        Try
            For Each r As DataRow In Table("select Code FROM currency").Rows
                currentcurrency = r(0).ToString()
            Next
            Dim st As DataTable = Table("select iname,pc,sc,sr,c1,c2,c3,mrp,gname,ccode FROM setting")
            If st.Rows.Count > 0 Then flags = st.Rows(st.Rows.Count - 1)
            If ComboBox6.Text <> "" Then
                For Each r As DataRow In Table("select Company_ID FROM company where Company_Name=@p0", ComboBox6.Text).Rows
                    companyIds.Add(r(0).ToString())
                Next
            End If
            Dim bs As DataTable = Table("select * FROM barcodesetting Where ID='1'")
            If bs.Rows.Count > 0 Then style = bs.Rows(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        If currentcurrency = "INR" Then
            currentcurrency = New System.Globalization.RegionInfo("en-IN").CurrencySymbol
        End If
        Dim f = Function(name As String) flags IsNot Nothing AndAlso flags(name).ToString <> "" AndAlso CBool(flags(name))
        Dim barstring As String = ""
        Dim barstring2 As String = ""
        Dim barstring3 As String = ""
        If f("iname") AndAlso result <> "" Then barstring = result + " " + " "
        If f("pc") AndAlso TextBox51.Text <> "" Then barstring = barstring + TextBox51.Text + " "
        If f("sc") AndAlso TextBox50.Text <> "" Then barstring = barstring + TextBox50.Text + " "
        If f("sr") AndAlso TextBox48.Text <> "" Then barstring2 = barstring2 + "RATE:" & currentcurrency & TextBox48.Text + " "
        If f("mrp") AndAlso TextBox47.Text <> "" Then barstring2 = barstring2 + "MRP:" & currentcurrency & TextBox47.Text + " "
        If f("ccode") Then
            For Each id In companyIds
                barstring2 = barstring2 & " " & id + " "
            Next
        End If
        If f("gname") AndAlso ComboBox5.Text <> "" Then barstring = barstring & " " & ComboBox5.Text & " "
        If f("c2") AndAlso TextBox55.Text <> "" Then barstring3 = barstring3 + Label74.Text.ToUpper + ":" + TextBox55.Text + " "
        If f("c1") AndAlso TextBox56.Text <> "" Then barstring3 = barstring3 + Label75.Text.ToUpper + ":" + TextBox56.Text + " "
        If f("c3") AndAlso TextBox54.Text <> "" Then barstring3 = barstring3 + Label73.Text.ToUpper + ":" + TextBox54.Text + " "
        If style IsNot Nothing Then
            Try
                Spire.Barcode.BarcodeSettings.ApplyKey("YOUR-SPIRE-BARCODE-LICENSE-KEY")
                BarCodeControl1.Type = CType([Enum].Parse(GetType(Spire.Barcode.BarCodeType), style(2).ToString()), Spire.Barcode.BarCodeType)
                If style(10).ToString() = "True" Then
                    BarCodeControl1.HasBorder = True
                    BarCodeControl1.BorderDashStyle = CType([Enum].Parse(GetType(Drawing2D.DashStyle), style(3).ToString()), Drawing2D.DashStyle)
                End If
                BarCodeControl1.TopTextColor = Color.FromName(style(4).ToString())
                Dim fontSize As Int16 = Convert.ToInt16(style(6).ToString())
                BarCodeControl1.TextFont = New Font(style(5).ToString(), fontSize)
                BarCodeControl1.TopTextFont = New Font(style(5).ToString(), fontSize)
                BarCodeControl1.X = style(7).ToString()
                BarCodeControl1.BarHeight = Convert.ToInt32(style(8).ToString())
                If style(9).ToString() = "True" Then
                    BarCodeControl1.ShowTopText = True
                    Dim topText As String = style(12).ToString()
                    If barstring <> "" Then topText = topText & Environment.NewLine & barstring
                    If barstring2 <> "" Then topText = topText & Environment.NewLine & barstring2
                    If barstring3 <> "" Then topText = topText & Environment.NewLine & barstring3
                    BarCodeControl1.TopText = topText
                    BarCodeControl1.TopTextAligment = StringAlignment.Center
                End If
                If style(11).ToString() = "True" Then BarCodeControl1.ShowCheckSumChar = True
                BarCodeControl1.DpiX = CInt(style(22).ToString())
                BarCodeControl1.DpiY = CInt(style(22).ToString())
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        BarCodeControl1.Data = TextBox33.Text
        BarCodeControl1.Data2D = TextBox33.Text
    End Sub

    Private Sub PreviewKeyUp(sender As Object, e As KeyEventArgs) Handles TextBox43.KeyUp, TextBox47.KeyUp, TextBox48.KeyUp, TextBox49.KeyUp, TextBox50.KeyUp, TextBox51.KeyUp, TextBox54.KeyUp, TextBox55.KeyUp, TextBox56.KeyUp
        LabelPreview()
    End Sub

    ''' <summary>Enter moves to the next field.</summary>
    Private Sub PanelText_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox33.KeyPress, TextBox45.KeyPress, TextBox46.KeyPress, TextBox50.KeyPress, TextBox51.KeyPress, TextBox54.KeyPress, TextBox55.KeyPress, TextBox56.KeyPress, ComboBox7.KeyPress
        If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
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
        If Not ("0123456789." & ControlChars.Back).Contains(e.KeyChar) Then e.KeyChar = ChrW(0)
    End Sub

    ''' <summary>These move on in their KeyDown handlers, so Enter only stops here.</summary>
    Private Sub EnterHandled_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox43.KeyPress, ComboBox5.KeyPress, ComboBox6.KeyPress
        If e.KeyChar.Equals(ChrW(Keys.Enter)) Then e.Handled = True
    End Sub

    Private Sub ComboBox5_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox5.KeyDown
        If e.KeyCode = Keys.Enter Then ComboBox6.Focus()
    End Sub

    Private Sub ComboBox6_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox6.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox43.Focus()
    End Sub
#End Region

#Region "Export / Import"
    Private ReadOnly LineColumns As String() = {"SNo", "Barcode", "ItemCode", "ItemName", "Unit", "Qty", "Free", "MRP", "PRate", "SRate", "Dis", "Amt", "Tax", "Total", "TaxPer", "DisPer", "PCode", "SCode", "HSNCode", "CGSTPer", "CGST", "SGSTPer", "SGST", "IGSTPer", "IGST"}

    ''' <summary>Writes the invoice lines to purchaseitems.xml in the chosen folder.</summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            Dim dt As New DataTable("Items")
            For Each n In LineColumns
                dt.Columns.Add(n, GetType(String))
            Next
            For Each row As DataGridViewRow In dataGridView1.Rows
                If row.IsNewRow Then Continue For
                Dim r As DataRow = dt.NewRow()
                For c = 0 To LineColumns.Length - 1
                    r(c) = CStr(row.Cells(c).Value)
                Next
                dt.Rows.Add(r)
            Next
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
            settings.DtdProcessing = Xml.DtdProcessing.Prohibit
            settings.XmlResolver = Nothing
            Try
                Using reader As Xml.XmlReader = Xml.XmlReader.Create(OpenFileDialog1.FileName, settings)
                    dsx.ReadXml(reader)
                End Using
                For Each r As DataRow In dsx.Tables(0).Rows
                    Dim row As DataGridViewRow = dataGridView1.Rows(dataGridView1.Rows.Add())
                    For c = 1 To LineColumns.Length - 1
                        row.Cells(c).Value = r(LineColumns(c)).ToString
                    Next
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Renumber()
            TotalCal()
            AcntEntry()
            MsgBox("Import Completed..")
        End If
    End Sub
#End Region

End Class
