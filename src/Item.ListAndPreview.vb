' Lists, searches and previews stock items on the item form against a MySQL database, and numbers
' new items. LoadCustom reads the setting row to show and name up to three custom fields and to
' preset which details go on the barcode label. Those label texts then become column headers in
' Itemdata and in the two search handlers, which each fill their own table for the grid.
' BarcodeSetting builds the label's top text from the form's fields and the barcodesetting row,
' and the key handlers re-run it as the user types. AutoGenID proposes the next code from a stored
' counter, and UpdateID must follow the item's insert to write that counter back. The code shares
' the con, cmd and dr objects, and most queries open and close con around each use.
Imports MySql.Data.MySqlClient
Imports Spire.Barcode
Partial Public Class Item
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaced by a fresh DataSet on each load or search, with the rows put in a table named
    ''' "item".
    ''' </summary>
    Dim ds As DataSet
    ''' <summary>
    ''' Rows of the full item list, the grid source after Itemdata. It is cleared before each
    ''' refill.
    ''' </summary>
    Dim Dtab As New DataTable
    ''' <summary>
    ''' Rows found by the name search in TextBox13.
    ''' </summary>
    Dim Dtab2 As New DataTable
    ''' <summary>
    ''' Rows found by the code search in TextBox6.
    ''' </summary>
    Dim Dtab3 As New DataTable
    ''' <summary>
    ''' The number AutoGenID turned into the new code, kept so that UpdateID writes back the same
    ''' number.
    ''' </summary>
    Dim nextCounter As Integer
    ''' <summary>
    ''' Set to True by UpdateID only once the counter update succeeds. False means the just-inserted
    ''' item is deleted again.
    ''' </summary>
    Dim idSaved As Boolean
    ''' <summary>
    ''' Last select built by the code search. Query below holds the name search's select.
    ''' </summary>
    Dim Query1 As String
    Dim Query As String

    ''' <summary>
    ''' Turns a custom field name into a backtick-quoted MySQL alias, doubling any backtick inside
    ''' so the name cannot end the quoting early. An empty name gives an empty string, so "Custom1 "
    ''' plus nothing leaves the column under its own name. Example: Size gives `Size`, and a`b gives
    ''' `a``b`.
    ''' </summary>
    Private Shared Function ColumnAlias(ByVal name As String) As String
        If name = "" Then Return ""
        Return "`" & name.Replace("`", "``") & "`"
    End Function

    ''' <summary>
    ''' Box for searching item names. Its KeyUp refills the grid from Dtab2.
    ''' </summary>
    Private WithEvents TextBox13 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Barcode preview, configured by BarcodeSetting.
    ''' </summary>
    Friend WithEvents BarCodeControl1 As Spire.Barcode.Forms.BarCodeControl
    ''' <summary>
    ''' Box for searching item codes. Its KeyUp refills the grid from Dtab3.
    ''' </summary>
    Private WithEvents TextBox6 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Hides all three custom label, box and tick-box trios first, so a custom slot that the
    ''' setting leaves unnamed stays hidden.
    ''' </summary>
    Public Sub LoadCustom()
        Label22.Visible = False
        TextBox19.Visible = False
        CheckBox8.Visible = False
        Label21.Visible = False
        TextBox18.Visible = False
        CheckBox7.Visible = False
        Label27.Visible = False
        TextBox22.Visible = False
        CheckBox9.Visible = False
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select Custom1,Custom2,Custom3,iname,pc,sc,sr,c1,c2,c3,mrp,gname FROM setting"
            cmd.Connection = con
            dr = cmd.ExecuteReader
            ' If setting holds several rows, each row overwrites what the earlier ones set, so the
            ' last row wins.
            While dr.Read()
                If dr(0).ToString <> "" Then
                    Label22.Visible = True
                    TextBox19.Visible = True
                    CheckBox8.Visible = True
                    ' The right edge is saved before the text changes, and Left is then moved back
                    ' by the new width, so the label stays right-aligned beside its box. Example:
                    ' Left 100 and Width 40 give an edge of 140. If the label grows to 60 for the
                    ' new name, Left becomes 80.
                    Dim rightEdge As Integer = Label22.Left + Label22.Width
                    Label22.Text = dr(0).ToString
                    Label22.Left = rightEdge - Label22.Width
                    CheckBox8.Text = dr(0).ToString
                End If
                If dr(1).ToString <> "" Then
                    Label21.Visible = True
                    TextBox18.Visible = True
                    CheckBox7.Visible = True
                    Dim rightEdge As Integer = Label21.Left + Label21.Width
                    Label21.Text = dr(1).ToString
                    Label21.Left = rightEdge - Label21.Width
                    CheckBox7.Text = dr(1).ToString
                End If
                If dr(2).ToString <> "" Then
                    Label27.Visible = True
                    TextBox22.Visible = True
                    CheckBox9.Visible = True
                    Dim rightEdge As Integer = Label27.Left + Label27.Width
                    Label27.Text = dr(2).ToString
                    Label27.Left = rightEdge - Label27.Width
                    CheckBox9.Text = dr(2).ToString
                End If
                ' Columns 3 to 11 preset the label tick boxes: iname for the name, pc, sc, sr for
                ' the rate, c1, c2 and c3 for the custom fields, mrp and gname for the group. A
                ' NULL reads as empty and leaves the box as it was. Any other value is converted
                ' to Boolean.
                If dr(3).ToString <> "" Then
                    CheckBox3.Checked = dr(3)
                End If
                If dr(4).ToString <> "" Then
                    CheckBox4.Checked = dr(4)
                End If
                If dr(5).ToString <> "" Then
                    CheckBox5.Checked = dr(5)
                End If
                If dr(6).ToString <> "" Then
                    CheckBox6.Checked = dr(6)
                End If
                If dr(7).ToString <> "" Then
                    CheckBox8.Checked = dr(7)
                End If
                If dr(8).ToString <> "" Then
                    CheckBox7.Checked = dr(8)
                End If
                If dr(9).ToString <> "" Then
                    CheckBox9.Checked = dr(9)
                End If
                If dr(10).ToString <> "" Then
                    CheckBox10.Checked = dr(10)
                End If
                If dr(11).ToString <> "" Then
                    CheckBox11.Checked = dr(11)
                End If
            End While
            dr.Dispose()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Does nothing while textBox1, the data the barcode encodes, is empty.
    ''' </summary>
    Public Sub BarcodeSetting()
        If textBox1.Text <> "" Then


            Dim itemName As String = TextBox3.Text
            ' Keeps at most the first 15 characters of the item name. Example: "Basmati Rice
            ' Premium" becomes "Basmati Rice Pr", while shorter names stay whole.
            Dim chars() As Char = itemName.Take(15).ToArray()
            Dim result As String = New String(chars)


            Dim currentcurrency As String = ""
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.CommandText = "select Code FROM currency"
                cmd.Connection = con
                dr = cmd.ExecuteReader
                ' Only the code from the last row read is kept.
                While dr.Read()
                    currentcurrency = dr(0).ToString()
                End While
                dr.Dispose()
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
            ' Only INR is swapped for a symbol, taken from the en-IN region. Any other code is
            ' printed as stored, as in "RATE:USD50 ".
            If currentcurrency = "INR" Then
                Dim india As New System.Globalization.RegionInfo("en-IN")
                currentcurrency = india.CurrencySymbol
            End If
            ' The three lines of label text are built here. barstring holds the name, TextBox17,
            ' TextBox16 and the group. barstring2 holds the prices and the company ID. barstring3
            ' holds the custom values. Each piece is added only when its box is ticked and its
            ' field is not empty, and each ends with a space.
            Dim barstring As String = ""
            Dim barstring2 As String = ""
            Dim barstring3 As String = ""
            If CheckBox3.Checked = True Then
                If result <> "" Then
                    barstring = result + " " + " "
                End If
            End If
            If CheckBox4.Checked = True Then
                If TextBox17.Text <> "" Then
                    barstring = barstring + TextBox17.Text + " "
                End If
            End If
            If CheckBox5.Checked = True Then
                If TextBox16.Text <> "" Then
                    barstring = barstring + TextBox16.Text + " "
                End If
            End If
            If CheckBox6.Checked = True Then
                If TextBox11.Text <> "" Then
                    barstring2 = barstring2 + "RATE:" & currentcurrency & "" & TextBox11.Text + " "
                End If
            End If
            If CheckBox10.Checked = True Then
                If TextBox10.Text <> "" Then
                    barstring2 = barstring2 + "MRP:" & currentcurrency & "" & TextBox10.Text + " "
                End If
            End If
            If CheckBox12.Checked = True Then
                If ComboBox3.Text <> "" Then
                    Try
                        con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                        con.Open()
                        ' The label prints the company's ID, looked up from the chosen company
                        ' name. Each matching row appends one more ID.
                        cmd.CommandText = "select Company_ID  FROM company where Company_Name=@CompanyName"
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@CompanyName", ComboBox3.Text)
                        cmd.Connection = con
                        dr = cmd.ExecuteReader
                        While dr.Read()
                            barstring2 = barstring2 & " " & dr(0).ToString + " "
                        End While
                        dr.Dispose()
                        cmd.Parameters.Clear()
                        con.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        con.Close()
                    End Try
                End If
            End If
            If CheckBox11.Checked = True Then
                If ComboBox1.Text <> "" Then
                    ' The group joins the first line, after the name and the other fields.
                    barstring = barstring & " " & ComboBox1.Text & " "
                End If
            End If
            ''''Custom
            If CheckBox7.Checked = True Then
                If TextBox18.Text <> "" Then
                    ' Each custom value is prefixed with its field name in capitals. Example:
                    ' label Size with value XL gives "SIZE:XL ".
                    barstring3 = barstring3 + Label21.Text.ToUpper + ":" + TextBox18.Text + " "
                End If
            End If
            If CheckBox8.Checked = True Then
                If TextBox19.Text <> "" Then
                    barstring3 = barstring3 + Label22.Text.ToUpper + ":" + TextBox19.Text + " "
                End If
            End If
            If CheckBox9.Checked = True Then
                If TextBox22.Text <> "" Then
                    barstring3 = barstring3 + Label27.Text.ToUpper + ":" + TextBox22.Text + " "
                End If
            End If
            'BarcodeSetting
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                ' Only the row with ID 1 configures the preview. Its columns are read by position:
                ' 2 barcode type, 3 border dash style, 4 top text colour, 5 font name, 6 font
                ' size, 7 X, 8 bar height, 9 show top text, 10 border, 11 checksum, 12 fixed first
                ' line of the top text, and 22 resolution.
                cmd.CommandText = "select * FROM barcodesetting Where ID='1'"
                cmd.Connection = con
                dr = cmd.ExecuteReader
                While dr.Read()
                    BarcodeSettings.ApplyKey("YOUR-SPIRE-BARCODE-LICENSE-KEY")


                    Dim barcodeTypeName As String = dr(2).ToString()
                    ' Enum.Parse throws on a name the enum lacks. The Catch then shows the
                    ' message, and the rest of that row's settings are not applied.
                    BarCodeControl1.Type = CType([Enum].Parse(GetType(BarCodeType), barcodeTypeName), BarCodeType)
                    ' Only a value whose text is exactly "True" turns a flag on.
                    If dr(10).ToString() = "True" Then
                        Dim borderStyle As String = dr(3).ToString()
                        BarCodeControl1.HasBorder = True
                        BarCodeControl1.BorderDashStyle = CType([Enum].Parse(GetType(Drawing2D.DashStyle), borderStyle), Drawing2D.DashStyle)
                    End If
                    Dim colorName As String = dr(4).ToString()
                    BarCodeControl1.TopTextColor = TortaLor.BarcodeSetting.SavedColor(colorName)
                    Dim fontName As String = "Arial"
                    fontName = dr(5).ToString()
                    Dim fontSize As Int16 = 8
                    fontSize = Convert.ToInt16(dr(6).ToString())
                    ' The same font is used for the encoded text and for the top text.
                    BarCodeControl1.TextFont = New Font(fontName, fontSize)
                    BarCodeControl1.TopTextFont = New Font(fontName, fontSize)
                    BarCodeControl1.X = dr(7).ToString()
                    BarCodeControl1.BarHeight = Convert.ToInt32(dr(8).ToString())
                    If dr(9).ToString() = "True" Then
                        BarCodeControl1.ShowTopText = True
                        ' The stored line comes first, followed by one line for each non-empty
                        ' group, so no blank lines appear. Example: stored "MY SHOP", name Rice
                        ' and rate 50 under INR give "MY SHOP", then "Rice  ", then "RATE:₹50 ".
                        Dim topText As String = dr(12).ToString()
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
                    If dr(11).ToString() = "True" Then
                        BarCodeControl1.ShowCheckSumChar = True
                    End If
                    ' One stored value sets both resolutions, so both axes render at the same DPI.
                    BarCodeControl1.DpiX = CInt(dr(22).ToString())
                    BarCodeControl1.DpiY = CInt(dr(22).ToString())

                End While
                dr.Dispose()
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
            ' The data is set after the Try, so the preview shows the current code even when the
            ' settings failed to load. The 1D and 2D data get the same text, so whichever type is
            ' chosen encodes it.
            BarCodeControl1.Data = textBox1.Text
            BarCodeControl1.Data2D = textBox1.Text

        End If
    End Sub
    ''' <summary>
    ''' Both lists are cleared first, so repeated calls do not duplicate entries. The two queries
    ''' are independent, so a failure loading companies still lets the groups load.
    ''' </summary>
    Public Sub AutoLoad()
        ComboBox1.Items.Clear()

        ComboBox3.Items.Clear()

        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select Company_Name FROM company"
            cmd.Connection = con
            dr = cmd.ExecuteReader
            While dr.Read()
                ComboBox3.Items.Add(dr(0))
            End While
            dr.Dispose()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select Group_Name FROM itemgroup"
            cmd.Connection = con
            dr = cmd.ExecuteReader
            While dr.Read()
                ComboBox1.Items.Add(dr(0))
            End While
            dr.Dispose()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

    End Sub
    Public Sub Itemdata()
        Dim customName1 As String = ""
        Dim customName2 As String = ""
        Dim customName3 As String = ""
        If Label22.Text <> "" Then
            customName1 = Label22.Text
        End If
        If Label21.Text <> "" Then
            customName2 = Label21.Text
        End If
        If Label27.Text <> "" Then
            customName3 = Label27.Text
        End If

        ' This is the only place in this code that sets the connection string before the search
        ' handlers run, and those handlers rely on it.
        con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim

        ' Clearing first stops the refill from appending to old rows. The select runs twice, once
        ' into ds and once into Dtab, and the grid shows Dtab.
        ' Mono's grid mislays rows refilled into the table it shows, so it is unbound first.
        DataGridView1.DataSource = Nothing
        Dtab.Clear()
        ds = New DataSet
        Try
            con.Open()
            ' Columns are renamed for the grid headers. The three custom columns take the current
            ' label texts, or keep their own names when a label is empty.
            Da = New MySqlDataAdapter("select Barcode, Item_Code ItemCode, Item_Name ItemName, Company_Name CompanyName, Unit, Stock, Rack, Group_Name GroupName, P_Rate PRate, S_Rate SRate, MRP, Reorder, Tax_Type TaxType, Tax_Per TaxPer, Tax_Included PTaxInc, STax_Included STaxInc, Box_Pack BoxPack, PCode, SCode, Custom1 " & ColumnAlias(customName1) & ", Custom2 " & ColumnAlias(customName2) & ", Custom3 " & ColumnAlias(customName3) & ", HSNCode from item", con)
            Da.Fill(ds, "item")
            Da.Fill(Dtab)
            DataGridView1.DataSource = Dtab
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Runs on every key release. The % on both sides matches codes containing the typed text
    ''' anywhere, and an empty box matches every non-null code. A typed % or _ acts as a wildcard.
    ''' con is not opened here: the adapter's Fill opens a closed connection itself and closes it
    ''' afterwards.
    ''' </summary>
    Private Sub TextBox6_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TextBox6.KeyUp
        Dim customName1 As String = ""
        Dim customName2 As String = ""
        Dim customName3 As String = ""
        If Label22.Text <> "" Then
            customName1 = Label22.Text
        End If
        If Label21.Text <> "" Then
            customName2 = Label21.Text
        End If
        If Label27.Text <> "" Then
            customName3 = Label27.Text
        End If
        Dim Key As String
        Key = "%" & TextBox6.Text & "%"

        Query1 = "select Barcode, Item_Code ItemCode, Item_Name ItemName, Company_Name CompanyName, Unit, Stock, Rack, Group_Name GroupName, P_Rate PRate, S_Rate SRate, MRP, Reorder, Tax_Type TaxType, Tax_Per TaxPer, Tax_Included PTaxInc, STax_Included STaxInc, Box_Pack BoxPack, PCode, SCode, Custom1 " & ColumnAlias(customName1) & ", Custom2 " & ColumnAlias(customName2) & ", Custom3 " & ColumnAlias(customName3) & ", HSNCode from item where Item_Code like @Key"

        ' The code search fills Dtab3 and the name search fills Dtab2, so each grid source keeps
        ' its own rows when the other search runs.
        ' Mono's grid mislays rows refilled into the table it shows, so it is unbound first.
        DataGridView1.DataSource = Nothing
        Dtab3.Clear()
        ds = New DataSet

        Try
            Da = New MySqlDataAdapter(Query1, con)
            ' The typed text goes in as a parameter value rather than as part of the SQL text.
            Da.SelectCommand.Parameters.AddWithValue("@Key", Key)
            Da.Fill(ds, "item")
            Da.Fill(Dtab3)
            DataGridView1.DataSource = Dtab3

        Catch ex As Exception
            MsgBox(ex.Message())
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same as the code search, but matches Item_Name and fills Dtab2.
    ''' </summary>
    Private Sub TextBox13_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TextBox13.KeyUp
        Dim customName1 As String = ""
        Dim customName2 As String = ""
        Dim customName3 As String = ""
        If Label22.Text <> "" Then
            customName1 = Label22.Text
        End If
        If Label21.Text <> "" Then
            customName2 = Label21.Text
        End If
        If Label27.Text <> "" Then
            customName3 = Label27.Text
        End If
        Dim Key As String
        Key = "%" & TextBox13.Text & "%"

        Query = "select Barcode, Item_Code ItemCode, Item_Name ItemName, Company_Name CompanyName, Unit, Stock, Rack, Group_Name GroupName, P_Rate PRate, S_Rate SRate, MRP, Reorder, Tax_Type TaxType, Tax_Per TaxPer, Tax_Included PTaxInc, STax_Included STaxInc, Box_Pack BoxPack, PCode, SCode, Custom1 " & ColumnAlias(customName1) & ", Custom2 " & ColumnAlias(customName2) & ", Custom3 " & ColumnAlias(customName3) & ", HSNCode from item where Item_Name like @Key"

        ' Mono's grid mislays rows refilled into the table it shows, so it is unbound first.
        DataGridView1.DataSource = Nothing
        Dtab2.Clear()
        ds = New DataSet

        Try
            Da = New MySqlDataAdapter(Query, con)
            Da.SelectCommand.Parameters.AddWithValue("@Key", Key)
            Da.Fill(ds, "item")
            Da.Fill(Dtab2)
            DataGridView1.DataSource = Dtab2

        Catch ex As Exception
            MsgBox(ex.Message())
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the code box, and the barcode box too when it follows the code, with the next counter
    ''' value padded to six digits.
    ''' </summary>
    Public Sub AutoGenID()
        Dim nextNo As Integer = 0
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Dim newId As String = "00000"
            ' cmd is replaced here with a new command on con. Later methods reuse it by setting
            ' its CommandText and Connection.
            cmd = New MySqlCommand("Select Item from generateid", con)
            Dim lastNo As String = cmd.ExecuteScalar
            ' The stored counter is read whole and converted to Integer.
            ' An empty or non-numeric value throws, and the error is shown as a message. Example:
            ' stored 42 gives 43, which is padded to 000043.
            nextNo = lastNo
            nextNo = nextNo + 1
            nextCounter = nextNo
            ' The padding depends on the digit count. Numbers of a million or more get no padding
            ' and keep all their digits. Example: 1234567 stays "1234567".
            If (nextNo < 10) Then
                newId = "00000" & nextNo
            ElseIf (nextNo < 100) Then
                newId = "0000" & nextNo
            ElseIf (nextNo < 1000) Then
                newId = "000" & nextNo
            ElseIf (nextNo < 10000) Then
                newId = "00" & nextNo
            ElseIf (nextNo < 100000) Then
                newId = "0" & nextNo
            ElseIf (nextNo < 1000000) Then
                newId = CStr(nextNo)
            Else
                newId = CStr(nextNo)
            End If

            ' When the barcode still equals the code, as on a fresh form where both are empty,
            ' both take the new code. A barcode that differs, such as one typed from a product, is
            ' kept, and only the code changes.
            If textBox1.Text = textBox2.Text Then
                textBox1.Text = newId
                textBox2.Text = newId
            Else
                textBox2.Text = newId
            End If

            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Writes nextCounter back to row ID 1 of generateid, so AutoGenID must have run first for this
    ''' item.
    ''' </summary>
    Public Sub UpdateID()
        idSaved = False
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "UPDATE generateid SET Item='" & Convert.ToString(nextCounter) & "'" & " " & "Where ID='1'"
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            idSaved = True
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        ' UpdateID runs right after an item is inserted. When the counter did not move, that item
        ' is taken back out, so its code stays free for the next item.
        If Not idSaved Then
            con.Open()
            cmd.Parameters.Clear()
            cmd.CommandText = "DELETE FROM item WHERE Item_Code=@ItemCode"
            ' Every item row with the code in textBox2 is removed.
            cmd.Parameters.AddWithValue("@ItemCode", textBox2.Text)
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            con.Close()
            cmd.Parameters.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the preview from the rate box only when the rate is shown on the label.
    ''' </summary>
    Private Sub TextBox11_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TextBox11.KeyUp
        If CheckBox6.Checked = True Then
            BarcodeSetting()
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the preview from the name box only when the name is shown on the label.
    ''' </summary>
    Private Sub TextBox3_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TextBox3.KeyUp
        If CheckBox3.Checked = True Then
            BarcodeSetting()
        End If
    End Sub
    ''' <summary>
    ''' Always refreshes, since this box holds the data the barcode encodes.
    ''' </summary>
    Private Sub textBox1_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles textBox1.KeyUp
        BarcodeSetting()
    End Sub

End Class
