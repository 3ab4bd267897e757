' Moves item records between the item grid, an XML file and the item table, and keeps the rate
' fields on the item form consistent. Export copies the grid rows into a 21-column DataTable and
' writes it, with its schema, to an XML file. Import reads such a file and, row by row, updates
' the item with a matching barcode or inserts a new item with stock 0. A markup percentage turns
' the purchase rate into a sale rate, and each rate change is re-encoded digit by digit using code
' strings from the setting table. All queries share the form's connection, command and the reader
' field below; each handler opens the connection, runs its statements and closes it again.
Imports MySql.Data.MySqlClient
Imports System.Configuration
Partial Public Class Item
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared reader for every lookup in this file. Each handler assigns it from ExecuteReader and
    ''' disposes it before closing the connection, because a MySQL connection cannot run another
    ''' command while a reader on it is still open.
    ''' </summary>
    Dim dr As MySqlDataReader

    ''' <summary>
    ''' Import reads this box as the Item_Code for each newly inserted item, taking its text as it
    ''' stands after AutoGenID() has returned.
    ''' </summary>
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Purchase rate: the base for the markup calculation, and re-encoded into TextBox17 on every
    ''' change.
    ''' </summary>
    Private WithEvents TextBox7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Sale rate: filled by the markup calculation (together with TextBox10), and re-encoded into
    ''' TextBox16 on every change.
    ''' </summary>
    Private WithEvents TextBox9 As System.Windows.Forms.TextBox
    Private WithEvents TextBox10 As System.Windows.Forms.TextBox
    Private WithEvents TextBox11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Export reads this grid's cells by position, so its column order must match the indexes used
    ''' in Button21_Click.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents TextBox16 As System.Windows.Forms.TextBox
    Private WithEvents TextBox17 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Export runs entirely on the UI thread. Label17 is refreshed first so the message paints
    ''' before the blocking work starts. If the folder dialog is cancelled, only the label text
    ''' changes.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Label17.UseMnemonic = False
        Label17.Text = "Items Exporting...Please Wait!"
        Label17.Refresh()
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            MsgBox("Please Stop all Operations..")
            Threading.Thread.Sleep(1000)
            Panel2.Show()
            ' Range example: with 11 grid rows, Maximum is 10, the loop runs i = 0 to 9, and the
            ' last pass sets Value to 10, which stays within range.
            ProgressBar1.Minimum() = 0
            ProgressBar1.Maximum() = DataGridView1.RowCount - 1
            ProgressBar1.Value = 0
            ProgressBar1.Step = 1
            Dim dt As New DataTable("Items")
            dt.Columns.Add("Barcode", GetType(String))
            dt.Columns.Add("Itemcode", GetType(String))
            dt.Columns.Add("Itemname", GetType(String))
            dt.Columns.Add("Company", GetType(String))
            dt.Columns.Add("Unit", GetType(String))
            dt.Columns.Add("Stock", GetType(Double))
            dt.Columns.Add("Rack", GetType(String))
            dt.Columns.Add("Group", GetType(String))
            dt.Columns.Add("PRate", GetType(Double))
            dt.Columns.Add("SRate", GetType(Double))
            dt.Columns.Add("MRP", GetType(Double))
            dt.Columns.Add("Reorder", GetType(Integer))
            dt.Columns.Add("TaxType", GetType(String))
            dt.Columns.Add("TaxPer", GetType(Double))
            dt.Columns.Add("TaxInc", GetType(String))
            dt.Columns.Add("BoxPack", GetType(Integer))
            dt.Columns.Add("PCode", GetType(String))
            dt.Columns.Add("SCode", GetType(String))
            dt.Columns.Add("Custom1", GetType(String))
            dt.Columns.Add("Custom2", GetType(String))
            dt.Columns.Add("Custom3", GetType(String))

            ' The upper bound is RowCount - 2, so the grid's last row is never exported; with 11
            ' rows, rows 0 to 9 are written.
            For i As Integer = 0 To DataGridView1.RowCount - 2 Step 1
                ' This local DataRow named dr hides the class-level reader field for the length of
                ' the loop body; the field itself is not touched here.
                Dim dr As DataRow = dt.NewRow()
                ' Grid cells are read by index from the Itemdata layout. Cell 15, the sale-tax flag,
                ' is not written, so box packing and the fields after it come from cells 16 to 21.
                dr("Barcode") = DataGridView1.Rows(i).Cells(0).Value
                dr("Itemcode") = DataGridView1.Rows(i).Cells(1).Value
                dr("Itemname") = DataGridView1.Rows(i).Cells(2).Value
                dr("Company") = DataGridView1.Rows(i).Cells(3).Value
                dr("Unit") = DataGridView1.Rows(i).Cells(4).Value
                ' Assigning a cell value to a typed column (Double or Integer) converts it to that
                ' column's type at this point.
                dr("Stock") = DataGridView1.Rows(i).Cells(5).Value
                dr("Rack") = DataGridView1.Rows(i).Cells(6).Value
                dr("Group") = DataGridView1.Rows(i).Cells(7).Value
                dr("PRate") = DataGridView1.Rows(i).Cells(8).Value
                dr("SRate") = DataGridView1.Rows(i).Cells(9).Value
                dr("MRP") = DataGridView1.Rows(i).Cells(10).Value
                dr("Reorder") = DataGridView1.Rows(i).Cells(11).Value
                dr("TaxType") = DataGridView1.Rows(i).Cells(12).Value
                dr("TaxPer") = DataGridView1.Rows(i).Cells(13).Value
                dr("TaxInc") = DataGridView1.Rows(i).Cells(14).Value
                dr("BoxPack") = DataGridView1.Rows(i).Cells(16).Value
                dr("PCode") = DataGridView1.Rows(i).Cells(17).Value
                dr("SCode") = DataGridView1.Rows(i).Cells(18).Value
                dr("Custom1") = DataGridView1.Rows(i).Cells(19).Value
                dr("Custom2") = DataGridView1.Rows(i).Cells(20).Value
                dr("Custom3") = DataGridView1.Rows(i).Cells(21).Value
                dt.Rows.Add(dr)
                Label28.UseMnemonic = False
                ' The label shows the bar's value before it is advanced, so it lags one row
                ' behind: after row 0 is added it reads "(0/10)", and on the last pass it reads
                ' "(9/10)".
                Label28.Text = "(" & ProgressBar1.Value.ToString & "/" & (DataGridView1.RowCount - 1).ToString & ") Completed.."
                Label28.Refresh()
                ProgressBar1.Value = i + 1
            Next
            ' WriteSchema embeds the column definitions so ReadXml can rebuild typed columns. The
            ' column order defined above is what the import's indexes 0 to 20 rely on. The file
            ' name is fixed, so an earlier export in the same folder is overwritten.
            dt.WriteXml(IO.Path.Combine(FolderBrowserDialog1.SelectedPath, "itemmaster.xml"), XmlWriteMode.WriteSchema, False)
            MsgBox("Export Completed..")
            Panel2.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Import reads the whole file first, then handles one row at a time, deciding between UPDATE
    ''' and INSERT by looking up the barcode. Rows already written stay in the table if a later row
    ''' stops the import. A cancelled file dialog only disposes the dialog.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        Label17.UseMnemonic = False
        Label17.Text = "Items Importing...Please Wait!"
        Label17.Refresh()
        OpenFileDialog1.Filter = "XML Document | *.xml"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim ds As DataSet
            ds = New DataSet
            ' Prohibiting DTDs makes a file that contains one raise an XmlException instead of
            ' being expanded. With no resolver, nothing outside the file is fetched. The read sits
            ' outside any Try, so a malformed file raises out of this handler before any row is
            ' written.
            Dim settings As New Xml.XmlReaderSettings()
            settings.DtdProcessing = Xml.DtdProcessing.Prohibit
            settings.XmlResolver = Nothing
            Using reader As Xml.XmlReader = Xml.XmlReader.Create(OpenFileDialog1.FileName, settings)
                ds.ReadXml(reader)
            End Using
            MsgBox("Please Stop all Operations..")
            Threading.Thread.Sleep(1000)
            Panel2.Show()
            ProgressBar1.Minimum() = 0
            ' Maximum equals the row count, and Value = i + 1 on the last pass reaches it exactly.
            ProgressBar1.Maximum() = ds.Tables(0).Rows.Count
            ProgressBar1.Value = 0
            ProgressBar1.Step = 1
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                ' chk stays False when the lookup throws, so a row whose lookup fails is sent down
                ' the insert path.
                Dim chk As Boolean = False
                Try
                    con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                    con.Open()
                    cmd.CommandText = "select * FROM item Where Barcode=@Barcode"
                    cmd.Parameters.Clear()
                    ' Only the lookup trims the barcode; the UPDATE and INSERT below pass the
                    ' file's text as it is.
                    cmd.Parameters.AddWithValue("@Barcode", Trim(ds.Tables(0).Rows(i).Item(0).ToString))
                    cmd.Connection = con
                    dr = cmd.ExecuteReader
                    While dr.Read()
                        chk = True
                    End While
                    dr.Dispose()
                    con.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    con.Close()
                End Try
                If chk = True Then
                    Try
                        con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                        con.Open()
                        ' The UPDATE leaves Item_Code and Stock untouched, so the file's columns 1
                        ' and 5 are not used for existing items.
                        cmd.CommandText = "UPDATE item SET Item_Name=@Item_Name,Company_Name=@Company_Name,Unit=@Unit,Rack=@Rack,Group_Name=@Group_Name,P_Rate=@P_Rate,S_Rate=@S_Rate,MRP=@MRP,Reorder=@Reorder,Tax_Type=@Tax_Type,Tax_Per=@Tax_Per,Tax_Included=@Tax_Included, Box_Pack=@Box_Pack,PCode=@PCode, SCode=@SCode,Custom1=@Custom1, Custom2=@Custom2, Custom3=@Custom3 WHERE Barcode=@Barcode"
                        cmd.Parameters.Clear()
                        ' Indexes follow the export's column order: 2 Itemname, 3 Company, 4 Unit,
                        ' 6 Rack, 7 Group, through 15 BoxPack and 20 Custom3. Every value is sent
                        ' as text via ToString, so a DBNull cell becomes an empty string.
                        cmd.Parameters.AddWithValue("@Item_Name", ds.Tables(0).Rows(i).Item(2).ToString)
                        cmd.Parameters.AddWithValue("@Company_Name", ds.Tables(0).Rows(i).Item(3).ToString)
                        cmd.Parameters.AddWithValue("@Unit", ds.Tables(0).Rows(i).Item(4).ToString)
                        cmd.Parameters.AddWithValue("@Rack", ds.Tables(0).Rows(i).Item(6).ToString)
                        cmd.Parameters.AddWithValue("@Group_Name", ds.Tables(0).Rows(i).Item(7).ToString)
                        cmd.Parameters.AddWithValue("@P_Rate", ds.Tables(0).Rows(i).Item(8).ToString)
                        cmd.Parameters.AddWithValue("@S_Rate", ds.Tables(0).Rows(i).Item(9).ToString)
                        cmd.Parameters.AddWithValue("@MRP", ds.Tables(0).Rows(i).Item(10).ToString)
                        cmd.Parameters.AddWithValue("@Reorder", ds.Tables(0).Rows(i).Item(11).ToString)
                        cmd.Parameters.AddWithValue("@Tax_Type", ds.Tables(0).Rows(i).Item(12).ToString)
                        cmd.Parameters.AddWithValue("@Tax_Per", ds.Tables(0).Rows(i).Item(13).ToString)
                        cmd.Parameters.AddWithValue("@Tax_Included", ds.Tables(0).Rows(i).Item(14).ToString)
                        cmd.Parameters.AddWithValue("@Box_Pack", ds.Tables(0).Rows(i).Item(15).ToString)
                        cmd.Parameters.AddWithValue("@PCode", ds.Tables(0).Rows(i).Item(16).ToString)
                        cmd.Parameters.AddWithValue("@SCode", ds.Tables(0).Rows(i).Item(17).ToString)
                        cmd.Parameters.AddWithValue("@Custom1", ds.Tables(0).Rows(i).Item(18).ToString)
                        cmd.Parameters.AddWithValue("@Custom2", ds.Tables(0).Rows(i).Item(19).ToString)
                        cmd.Parameters.AddWithValue("@Custom3", ds.Tables(0).Rows(i).Item(20).ToString)
                        cmd.Parameters.AddWithValue("@Barcode", ds.Tables(0).Rows(i).Item(0).ToString)
                        cmd.Connection = con
                        cmd.ExecuteNonQuery()
                        con.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        con.Close()
                        ' A failed update shows the error and ends the import at this row. The
                        ' completion message, Panel2.Hide and Clear are all skipped.
                        Exit Sub
                    End Try
                Else
                    ' AutoGenID runs before each insert; the Item_Code written is textBox2's text
                    ' after it returns.
                    AutoGenID()
                    Try
                        con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                        con.Open()
                        ' Stock is written as the literal '0' whatever the file's Stock column
                        ' holds.
                        cmd.CommandText = "INSERT INTO item(Barcode, Item_Code, Item_Name, Company_Name, Unit, Stock, Rack, Group_Name, P_Rate, S_Rate, MRP, Reorder, Tax_Type, Tax_Per, Tax_Included, Box_Pack, PCode, SCode, Custom1, Custom2, Custom3) VALUES (@Barcode,@Item_Code,@Item_Name,@Company_Name,@Unit,'0',@Rack,@Group_Name,@P_Rate,@S_Rate,@MRP,@Reorder,@Tax_Type,@Tax_Per,@Tax_Included,@Box_Pack,@PCode,@SCode,@Custom1,@Custom2,@Custom3)"
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@Barcode", ds.Tables(0).Rows(i).Item(0).ToString)
                        cmd.Parameters.AddWithValue("@Item_Code", textBox2.Text)
                        cmd.Parameters.AddWithValue("@Item_Name", ds.Tables(0).Rows(i).Item(2).ToString)
                        cmd.Parameters.AddWithValue("@Company_Name", ds.Tables(0).Rows(i).Item(3).ToString)
                        cmd.Parameters.AddWithValue("@Unit", ds.Tables(0).Rows(i).Item(4).ToString)
                        cmd.Parameters.AddWithValue("@Rack", ds.Tables(0).Rows(i).Item(6).ToString)
                        cmd.Parameters.AddWithValue("@Group_Name", ds.Tables(0).Rows(i).Item(7).ToString)
                        cmd.Parameters.AddWithValue("@P_Rate", ds.Tables(0).Rows(i).Item(8).ToString)
                        cmd.Parameters.AddWithValue("@S_Rate", ds.Tables(0).Rows(i).Item(9).ToString)
                        cmd.Parameters.AddWithValue("@MRP", ds.Tables(0).Rows(i).Item(10).ToString)
                        cmd.Parameters.AddWithValue("@Reorder", ds.Tables(0).Rows(i).Item(11).ToString)
                        cmd.Parameters.AddWithValue("@Tax_Type", ds.Tables(0).Rows(i).Item(12).ToString)
                        cmd.Parameters.AddWithValue("@Tax_Per", ds.Tables(0).Rows(i).Item(13).ToString)
                        cmd.Parameters.AddWithValue("@Tax_Included", ds.Tables(0).Rows(i).Item(14).ToString)
                        cmd.Parameters.AddWithValue("@Box_Pack", ds.Tables(0).Rows(i).Item(15).ToString)
                        cmd.Parameters.AddWithValue("@PCode", ds.Tables(0).Rows(i).Item(16).ToString)
                        cmd.Parameters.AddWithValue("@SCode", ds.Tables(0).Rows(i).Item(17).ToString)
                        cmd.Parameters.AddWithValue("@Custom1", ds.Tables(0).Rows(i).Item(18).ToString)
                        cmd.Parameters.AddWithValue("@Custom2", ds.Tables(0).Rows(i).Item(19).ToString)
                        cmd.Parameters.AddWithValue("@Custom3", ds.Tables(0).Rows(i).Item(20).ToString)
                        cmd.Connection = con
                        cmd.ExecuteNonQuery()
                        con.Close()
                        ' UpdateID runs after each successful insert. If idSaved is False
                        ' afterwards, the import stops before the next row.
                        UpdateID()
                        If Not idSaved Then
                            Exit Sub
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        con.Close()
                        Exit Sub
                    End Try
                End If
                Label28.UseMnemonic = False
                ' Like the export label, this shows the value before the bar advances, so it lags
                ' one row behind.
                Label28.Text = "(" & ProgressBar1.Value.ToString & "/" & (ds.Tables(0).Rows.Count - 1).ToString & ") Completed.."
                Label28.Refresh()
                ProgressBar1.Value = i + 1
            Next
            MsgBox("Import Completed..")
            Panel2.Hide()
            ' Reached only when every row succeeded; Clear() runs after the progress panel is
            ' hidden.
            Clear()
        Else
            OpenFileDialog1.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Enter in TextBox3 jumps straight to TextBox23.
    ''' </summary>
    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3.KeyDown
        If e.KeyCode = Keys.Enter Then
            TextBox23.Focus()
        End If
    End Sub

    ''' <summary>
    ''' On Enter, focus moves forward to the next tab-stop control, searching nested containers and
    ''' wrapping at the end. Marking the key handled keeps the TextBox from processing the Enter
    ''' character itself.
    ''' </summary>
    Private Sub TextBox24_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox24.KeyPress
        Dim TheEditBox As TextBox = CType(sender, TextBox)
        If System.Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
                Me.SelectNextControl(TheEditBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' TextBox23 also has a KeyDown handler further down that reacts to Enter. KeyDown is raised
    ''' before KeyPress for the same key.
    ''' </summary>
    Private Sub TextBox23_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox23.KeyPress
        Dim TheEditBox As TextBox = CType(sender, TextBox)
        If System.Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
                Me.SelectNextControl(TheEditBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills TextBox23 with the HSNCode of the chosen group. With several matching rows the last
    ''' one wins; with none, TextBox23 keeps its old text. BarcodeSetting() sits outside the Try, so
    ''' it runs even when the lookup fails.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            Dim st As String
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select HSNCode FROM itemgroup Where Group_Name=@Group_Name"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Group_Name", Trim(ComboBox1.Text))
            cmd.Connection = con
            dr = cmd.ExecuteReader
            While dr.Read()
                st = dr.Item(0).ToString()
                TextBox23.Text = st
            End While
            dr.Dispose()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        BarcodeSetting()
    End Sub

    ''' <summary>
    ''' Empty text skips the query entirely. A code with no matching hsn row leaves TextBox20
    ''' showing the previous description.
    ''' </summary>
    Private Sub TextBox24_TextChanged(sender As Object, e As EventArgs) Handles TextBox24.TextChanged
        If TextBox24.Text <> "" Then
            Try
                Dim st As String
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.CommandText = "select Description FROM hsn Where HSNCode=@HSNCode"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@HSNCode", Trim(TextBox24.Text))
                cmd.Connection = con
                dr = cmd.ExecuteReader
                While dr.Read()
                    st = dr.Item(0).ToString()
                    TextBox20.Text = st
                End While
                dr.Dispose()
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Re-runs BarcodeSetting on every change, the same call ComboBox1's handler makes after its
    ''' lookup.
    ''' </summary>
    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        BarcodeSetting()
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        BarcodeSetting()
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        BarcodeSetting()
    End Sub

    ''' <summary>
    ''' Enter in TextBox23 moves focus to TextBox9.
    ''' </summary>
    Private Sub TextBox23_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox23.KeyDown
        If e.KeyCode = Keys.Enter Then
            TextBox9.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Sale rate = Round(purchase + purchase × markup / 100). For example, 120 with 15 gives 120 +
    ''' 18 = 138. Math.Round rounds halves to even, so 10 with 25 gives 12.5, which becomes 12. Both
    ''' texts are converted implicitly to Double with no Try, so non-numeric text throws here.
    ''' Writing TextBox11 triggers TextBox11_TextChanged, which re-encodes the new sale rate.
    ''' </summary>
    Private Sub TextBox25_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox25.KeyUp
        Dim purchaseRate, markupPer, saleRate As Double
        purchaseRate = TextBox7.Text
        markupPer = TextBox25.Text
        saleRate = Math.Round(purchaseRate + (purchaseRate * markupPer) / 100)
        TextBox11.Text = saleRate.ToString
        TextBox10.Text = saleRate.ToString
    End Sub

    ''' <summary>
    ''' Same Enter-to-next-control behaviour as the other KeyPress handlers.
    ''' </summary>
    Private Sub TextBox25_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox25.KeyPress
        Dim TheEditBox As TextBox = CType(sender, TextBox)
        If System.Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
                Me.SelectNextControl(TheEditBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Encodes the purchase rate digit by digit using the ten strings pc0 to pc9 from setting row
    ''' ID 1, and shows the result in TextBox17. This runs on every text change and costs one query
    ''' each time.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        Dim priceCode As String = ""
        Dim pos As Integer = 0
        If TextBox7.Text <> "" Then
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.CommandText = "select pc0,pc1,pc2,pc3,pc4,pc5,pc6,pc7,pc8,pc9 FROM setting Where ID='1'"
                cmd.Connection = con
                dr = cmd.ExecuteReader
                While dr.Read()
                    Dim code0 As String = dr.Item(0).ToString()
                    Dim code1 As String = dr.Item(1).ToString()
                    Dim code2 As String = dr.Item(2).ToString()
                    Dim code3 As String = dr.Item(3).ToString()
                    Dim code4 As String = dr.Item(4).ToString()
                    Dim code5 As String = dr.Item(5).ToString()
                    Dim code6 As String = dr.Item(6).ToString()
                    Dim code7 As String = dr.Item(7).ToString()
                    Dim code8 As String = dr.Item(8).ToString()
                    Dim code9 As String = dr.Item(9).ToString()
                    ' CInt rounds to the nearest integer, halves to even, so "12.5" is encoded as
                    ' 12. Non-numeric text throws here, and so does a leading '-' when
                    ' Integer.Parse reaches it. Both cases are caught below, and TextBox17 is then
                    ' set to an empty string.
                    Dim price As Integer = CInt(TextBox7.Text)
                    Dim digits As Integer() = Array.ConvertAll(price.ToString.ToCharArray, Function(c) Integer.Parse(c))
                    Dim digitCount As Integer = digits.Length
                    ' pos is declared outside the reader loop and is never reset, so only the first
                    ' row returned gets coded.
                    While pos < digitCount
                        ' Each digit matches exactly one of the ten tests, so it appends exactly
                        ' one code. For example, price 305 yields code3 & code0 & code5.
                        If digits(pos) = "0" Then
                            priceCode &= code0
                        End If
                        If digits(pos) = "1" Then
                            priceCode &= code1
                        End If
                        If digits(pos) = "2" Then
                            priceCode &= code2
                        End If
                        If digits(pos) = "3" Then
                            priceCode &= code3
                        End If
                        If digits(pos) = "4" Then
                            priceCode &= code4
                        End If
                        If digits(pos) = "5" Then
                            priceCode &= code5
                        End If
                        If digits(pos) = "6" Then
                            priceCode &= code6
                        End If
                        If digits(pos) = "7" Then
                            priceCode &= code7
                        End If
                        If digits(pos) = "8" Then
                            priceCode &= code8
                        End If
                        If digits(pos) = "9" Then
                            priceCode &= code9
                        End If
                        pos = pos + 1
                    End While
                End While
                dr.Dispose()
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
        ' Runs on every path, so empty text, a failed query or a missing setting row all leave
        ' TextBox17 empty.
        TextBox17.Text = priceCode
    End Sub

    ''' <summary>
    ''' Same digit encoding as TextBox7_TextChanged, but using sc0 to sc9, with the result shown in
    ''' TextBox16. It also fires when the markup handler writes a new sale rate.
    ''' </summary>
    Private Sub TextBox11_TextChanged(sender As Object, e As EventArgs) Handles TextBox11.TextChanged
        Dim priceCode As String = ""
        Dim pos As Integer = 0
        If TextBox11.Text <> "" Then
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.CommandText = "select sc0,sc1,sc2,sc3,sc4,sc5,sc6,sc7,sc8,sc9 FROM setting Where ID='1'"
                cmd.Connection = con
                dr = cmd.ExecuteReader
                While dr.Read()
                    Dim code0 As String = dr.Item(0).ToString()
                    Dim code1 As String = dr.Item(1).ToString()
                    Dim code2 As String = dr.Item(2).ToString()
                    Dim code3 As String = dr.Item(3).ToString()
                    Dim code4 As String = dr.Item(4).ToString()
                    Dim code5 As String = dr.Item(5).ToString()
                    Dim code6 As String = dr.Item(6).ToString()
                    Dim code7 As String = dr.Item(7).ToString()
                    Dim code8 As String = dr.Item(8).ToString()
                    Dim code9 As String = dr.Item(9).ToString()
                    ' Same conversion rules as the purchase side: values are rounded to an
                    ' integer, and non-numeric or negative text is caught below, leaving TextBox16
                    ' empty.
                    Dim price As Integer = CInt(TextBox11.Text)
                    Dim digits As Integer() = Array.ConvertAll(price.ToString.ToCharArray, Function(c) Integer.Parse(c))
                    Dim digitCount As Integer = digits.Length
                    While pos < digitCount
                        If digits(pos) = "0" Then
                            priceCode &= code0
                        End If
                        If digits(pos) = "1" Then
                            priceCode &= code1
                        End If
                        If digits(pos) = "2" Then
                            priceCode &= code2
                        End If
                        If digits(pos) = "3" Then
                            priceCode &= code3
                        End If
                        If digits(pos) = "4" Then
                            priceCode &= code4
                        End If
                        If digits(pos) = "5" Then
                            priceCode &= code5
                        End If
                        If digits(pos) = "6" Then
                            priceCode &= code6
                        End If
                        If digits(pos) = "7" Then
                            priceCode &= code7
                        End If
                        If digits(pos) = "8" Then
                            priceCode &= code8
                        End If
                        If digits(pos) = "9" Then
                            priceCode &= code9
                        End If
                        pos = pos + 1
                    End While
                End While
                dr.Dispose()
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
        ' Set on every path, as on the purchase side; empty input or a failed query leaves
        ' TextBox16 empty.
        TextBox16.Text = priceCode
    End Sub

End Class
