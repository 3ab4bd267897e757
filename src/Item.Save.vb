' Maintains the item table from this form: checks the required fields, then inserts, updates or
' deletes one row through the shared connection con and command cmd, opening and closing con
' around each step. Clicking a grid row copies its cells into the fields and switches the buttons
' to update and delete mode. Clear switches back to new-item mode, empties the fields, reloads the
' lookups and copies the newest item's tax settings. Key-up handlers keep stock, box count and
' packing in step, and Enter moves focus to the next field. LedgerAutoGenID separately reads and
' advances the ledger counter in generateid and formats it into LedgerID.
Imports MySql.Data.MySqlClient
Imports System.Configuration
Imports System.Windows.Forms

Partial Public Class Item
    Inherits Form

    ''' <summary>
    ''' Save handler for a new item. It runs the insert only when every required field is filled,
    ''' and it returns to new-item mode only after the ID update reports success.
    ''' </summary>
    Private Sub button4_Click(sender As Object, e As EventArgs) Handles button4.Click
        Dim STaxIncluded As String
        Dim TaxIncluded As String
        ' Colours are reset first so that a red mark left by an earlier failed attempt is gone.
        ' textBox2 goes back to Control rather than Window, like the other handlers here.
        textBox1.BackColor = SystemColors.Window
        textBox2.BackColor = SystemColors.Control
        TextBox3.BackColor = SystemColors.Window
        TextBox4.BackColor = SystemColors.Window
        ComboBox1.BackColor = SystemColors.Window
        ComboBox3.BackColor = SystemColors.Window
        TextBox7.BackColor = SystemColors.Window
        TextBox11.BackColor = SystemColors.Window
        TextBox10.BackColor = SystemColors.Window
        ComboBox2.BackColor = SystemColors.Window
        TextBox12.BackColor = SystemColors.Window
        ' Checks stop at the first empty field in this order. That field turns red and gets focus,
        ' and nothing is written. The unit, rack, reorder, packing, code and custom fields are not
        ' checked, so they can be saved empty.
        If textBox1.Text = "" Then
            textBox1.BackColor = Color.Red
            textBox1.Focus()
            Return
        ElseIf textBox2.Text = "" Then
            textBox2.BackColor = Color.Red
            textBox2.Focus()
            Return
        ElseIf TextBox3.Text = "" Then
            TextBox3.BackColor = Color.Red
            TextBox3.Focus()
            Return
        ElseIf TextBox4.Text = "" Then
            TextBox4.BackColor = Color.Red
            TextBox4.Focus()
            Return
        ElseIf ComboBox1.Text = "" Then
            ComboBox1.BackColor = Color.Red
            ComboBox1.Focus()
            Return
        ElseIf ComboBox3.Text = "" Then
            ComboBox3.BackColor = Color.Red
            ComboBox3.Focus()
            Return
        ElseIf TextBox7.Text = "" Then
            TextBox7.BackColor = Color.Red
            TextBox7.Focus()
            Return
        ElseIf TextBox11.Text = "" Then
            TextBox11.BackColor = Color.Red
            TextBox11.Focus()
            Return
        ElseIf TextBox10.Text = "" Then
            TextBox10.BackColor = Color.Red
            TextBox10.Focus()
            Return
        ElseIf ComboBox2.Text = "" Then
            ComboBox2.BackColor = Color.Red
            ComboBox2.Focus()
            Return
        ElseIf TextBox12.Text = "" Then
            TextBox12.BackColor = Color.Red
            TextBox12.Focus()
            Return
        Else
            ' Both calls run after validation and before any field is read, so the values saved
            ' are whatever the boxes hold after they return.
            AutoGenID()
            BarcodeSetting()
            TaxIncluded = ""
            ' The two check boxes are stored as the words Included or Excluded. CheckTax and
            ' Loadexistingitem read back exactly these strings, so changing the wording breaks
            ' both of them.
            If CheckBox1.Checked Then
                TaxIncluded = "Included"
            Else
                TaxIncluded = "Excluded"
            End If
            STaxIncluded = ""
            If CheckBox2.Checked Then
                STaxIncluded = "Included"
            Else
                STaxIncluded = "Excluded"
            End If
            Try
                ' con is shared by every method here. Each one sets the string, opens the
                ' connection and closes it again, because opening a connection that is already
                ' open would throw.
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                ' cmd is shared as well, so parameters left over from another operation are
                ' cleared before new ones are added.
                cmd.Parameters.Clear()
                ' 23 columns map to 23 named parameters. MySQL matches them by name, so the order
                ' of the AddWithValue calls below does not matter, but every name in the text
                ' needs a value.
                cmd.CommandText = "INSERT INTO item(Barcode, Item_Code, Item_Name, Company_Name, Unit, Stock, Rack, Group_Name, P_Rate, S_Rate, MRP, Reorder, Tax_Type, Tax_Per, Tax_Included, Box_Pack, PCode, SCode, Custom1, Custom2, Custom3, STax_Included, HSNCode) VALUES (@Barcode, @ItemCode, @ItemName, @CompanyName, @Unit, @Stock, @Rack, @GroupName, @PRate, @SRate, @MRP, @Reorder, @TaxType, @TaxPer, @TaxIncluded, @BoxPack, @PCode, @SCode, @Custom1, @Custom2, @Custom3, @STaxIncluded, @HSNCode)"
                cmd.Parameters.AddWithValue("@Barcode", textBox1.Text)
                cmd.Parameters.AddWithValue("@ItemCode", textBox2.Text)
                cmd.Parameters.AddWithValue("@ItemName", TextBox3.Text)
                cmd.Parameters.AddWithValue("@CompanyName", ComboBox3.Text)
                cmd.Parameters.AddWithValue("@Unit", TextBox5.Text)
                cmd.Parameters.AddWithValue("@Stock", TextBox4.Text)
                cmd.Parameters.AddWithValue("@Rack", TextBox9.Text)
                cmd.Parameters.AddWithValue("@GroupName", ComboBox1.Text)
                cmd.Parameters.AddWithValue("@PRate", TextBox7.Text)
                cmd.Parameters.AddWithValue("@SRate", TextBox11.Text)
                cmd.Parameters.AddWithValue("@MRP", TextBox10.Text)
                cmd.Parameters.AddWithValue("@Reorder", TextBox8.Text)
                cmd.Parameters.AddWithValue("@TaxType", ComboBox2.Text)
                cmd.Parameters.AddWithValue("@TaxPer", TextBox12.Text)
                cmd.Parameters.AddWithValue("@TaxIncluded", TaxIncluded)
                cmd.Parameters.AddWithValue("@BoxPack", TextBox15.Text)
                ' The box numbering crosses over here: PCode comes from TextBox17 and SCode from
                ' TextBox16, and Custom2 comes from TextBox18. Loadexistingitem fills the boxes
                ' the same way, so the two mappings must change together.
                cmd.Parameters.AddWithValue("@PCode", TextBox17.Text)
                cmd.Parameters.AddWithValue("@SCode", TextBox16.Text)
                cmd.Parameters.AddWithValue("@Custom1", TextBox19.Text)
                cmd.Parameters.AddWithValue("@Custom2", TextBox18.Text)
                cmd.Parameters.AddWithValue("@Custom3", TextBox22.Text)
                cmd.Parameters.AddWithValue("@STaxIncluded", STaxIncluded)
                cmd.Parameters.AddWithValue("@HSNCode", TextBox23.Text)
                cmd.Connection = con
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
                con.Close()
                ' The row is already stored at this point. If idSaved is False, the success
                ' message and Clear are skipped, and the form keeps what was typed.
                UpdateID()
                If Not idSaved Then
                    Return
                End If
                MsgBox("New Item Added..")
                Clear()
            Catch ex As Exception
                ' The error text is shown as is. Parameters are cleared and con is closed so that
                ' the next operation starts from a closed connection.
                MsgBox(ex.Message)
                cmd.Parameters.Clear()
                con.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Holds the last code made by LedgerAutoGenID. It is empty when the counter could not be read.
    ''' </summary>
    Dim LedgerID As String
    ''' <summary>
    ''' Reads the ledger counter, adds one, and pads the result to an L followed by six digits. For
    ''' example, a stored 41 becomes 42 and then L000042. The number is then written back to row ID
    ''' 1 of generateid.
    ''' </summary>
    Public Sub LedgerAutoGenID()
        Dim newId As String
        Dim lastNo As String
        Dim nextNo As Integer = 0
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            newId = "L00000"
            ' Replaces the shared cmd with a new command bound to con. Later users of cmd
            ' therefore get this object, and the UPDATE below reuses it.
            cmd = New MySqlCommand("Select Ledger from generateid", con)
            lastNo = cmd.ExecuteScalar
            ' The counter is read whole and converted to an integer implicitly, so the stored value
            ' must be plain digits, as the UPDATE below writes it.
            nextNo = lastNo
            nextNo = nextNo + 1
            ' Each branch pads with enough zeros to make six digits. 7 gives L000007, 999 gives
            ' L000999 and 999999 gives L999999.
            If nextNo < 10 Then
                newId = "L00000" & nextNo
            ElseIf nextNo < 100 Then
                newId = "L0000" & nextNo
            ElseIf nextNo < 1000 Then
                newId = "L000" & nextNo
            ElseIf nextNo < 10000 Then
                newId = "L00" & nextNo
            ElseIf nextNo < 100000 Then
                newId = "L0" & nextNo
            ElseIf nextNo < 1000000 Then
                newId = "L" & nextNo
            Else
                ' At 1000000 or more only the message is shown. newId keeps the value it was given
                ' before the read, and the counter is still saved below.
                MsgBox("Your Limit is Over")
            End If
            ' LedgerID gets the new code before the counter is saved. The counter keeps the bare
            ' number, not the L-prefixed code.
            LedgerID = newId
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
            ' Without a counter there is no new code, and the counter is left as it is.
            LedgerID = ""
            Exit Sub
        End Try
        ' A second connection cycle writes the new number. It runs only if the read succeeded,
        ' because the Catch above exits the Sub.
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' nextNo is an Integer, so only digits go into this SQL text.
            cmd.CommandText = "UPDATE generateid SET ledger='" & Convert.ToString(nextNo) & "' Where ID='1'"
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns the form to new-item mode. The fields get default values, lookups and generated
    ''' values are reloaded, Save is enabled and Update and Delete are disabled. The save, update
    ''' and delete handlers all call this after they succeed.
    ''' </summary>
    Public Sub Clear()
        textBox1.Text = ""
        textBox2.Text = ""
        TextBox3.Text = ""
        ComboBox3.Text = ""
        TextBox5.Text = ""
        ' Stock and the rates start at 0, and reorder and box packing start at 1. A packing of 1
        ' means the stock and box handlers begin with one box per unit.
        TextBox4.Text = "0"
        TextBox9.Text = ""
        ComboBox1.Text = ""
        TextBox7.Text = "0"
        TextBox11.Text = "0"
        TextBox10.Text = "0"
        TextBox8.Text = "1"
        ' The text is emptied first and GST is then placed as the selected text, so the tax type
        ' starts as GST and not as the last value shown.
        ComboBox2.Text = ""
        ComboBox2.SelectedText = "GST"
        TextBox12.Text = "0"
        TextBox14.Text = "0"
        TextBox15.Text = "1"
        TextBox16.Text = ""
        TextBox17.Text = ""
        TextBox23.Text = ""
        TextBox19.Text = ""
        TextBox18.Text = ""
        TextBox22.Text = ""
        TextBox6.Text = ""
        TextBox13.Text = ""
        Panel1.Visible = False
        Panel2.Hide()
        textBox1.Focus()
        ' These reloads run after the fields are emptied. CheckTax comes last, so the newest
        ' item's tax settings overwrite the cleared rate and check boxes.
        Itemdata()
        AutoGenID()
        AutoLoad()
        LoadCustom()
        BarcodeSetting()
        ' The mirror image of Loadexistingitem, which enables Update and Delete and disables Save.
        button4.Enabled = True
        Button5.Enabled = False
        button6.Enabled = False
        CheckTax()
        Dim itemCmd As MySqlCommand
        Dim itemAdapter As MySqlDataAdapter
        Dim itemDs As DataSet
        Dim i As Integer
        Dim itemNames As AutoCompleteStringCollection
        ' Group and company use custom autocomplete sources. Their lists come from the two Load
        ' calls, and a Validating handler runs when each box loses focus.
        With ComboBox1
            .AutoCompleteSource = AutoCompleteSource.CustomSource
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            AddHandler .Validating, AddressOf LabelValue_Validating
        End With
        LoadLabelValueAutoComplete(ComboBox1)
        With ComboBox3
            .AutoCompleteSource = AutoCompleteSource.CustomSource
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            AddHandler .Validating, AddressOf LabelValue_Validating1
        End With
        LoadLabelValueAutoComplete1(ComboBox3)
        ' The data adapter opens and closes con by itself when con is closed, which is how
        ' CheckTax leaves it.
        itemCmd = New MySqlCommand("SELECT Item_Name FROM item", con)
        itemDs = New DataSet()
        itemAdapter = New MySqlDataAdapter(itemCmd)
        itemAdapter.Fill(itemDs, "item")
        itemNames = New AutoCompleteStringCollection()
        ' Every item name becomes a suggestion in TextBox3, so a name that is already in use
        ' appears while it is being typed.
        For i = 0 To itemDs.Tables(0).Rows.Count - 1
            itemNames.Add(itemDs.Tables(0).Rows(i)("Item_Name").ToString())
        Next
        With TextBox3
            .AutoCompleteCustomSource = itemNames
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            .AutoCompleteSource = AutoCompleteSource.CustomSource
            .Visible = True
        End With
    End Sub
    ''' <summary>
    ''' Sets the tax check boxes and the tax rate from the item with the highest ID. A new item
    ''' therefore starts with the same tax settings as the one added last. When the table is empty
    ''' the loop does not run, and the previous values stay.
    ''' </summary>
    Public Sub CheckTax()
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' ORDER BY ID DESC LIMIT 1 returns at most one row. The While loop therefore runs once
            ' or not at all.
            cmd.CommandText = "select Tax_Included, STax_Included, Tax_Per FROM item ORDER BY ID DESC LIMIT 1"
            cmd.Connection = con
            dr = cmd.ExecuteReader
            While dr.Read
                ' Any stored value other than the exact word Included clears the box, including an
                ' empty or NULL value.
                If dr.Item(0).ToString = "Included" Then
                    CheckBox1.Checked = True
                Else
                    CheckBox1.Checked = False
                End If
                If dr.Item(1).ToString = "Included" Then
                    CheckBox2.Checked = True
                Else
                    CheckBox2.Checked = False
                End If
                ' The rate is copied as text, so it shows exactly as it is stored.
                TextBox12.Text = dr.Item(2).ToString
            End While
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Copies the current grid row into the fields and switches to edit mode. Nothing happens when
    ''' the row's first cell is empty.
    ''' </summary>
    Public Sub Loadexistingitem()
        Dim clickedRow As Integer
        ' Cells are read by position and must match the grid's column layout. Columns 0 to 13
        ' follow the insert's order up to the tax rate, 14 and 15 are the two Included flags, 16
        ' is box packing, 17 to 21 are the two codes and the custom fields, and 22 is the HSN code.
        clickedRow = DataGridView1.CurrentRow.Index
        If DataGridView1.Item(0, clickedRow).Value.ToString <> "" Then
            textBox1.Text = DataGridView1.Item(0, clickedRow).Value.ToString
            textBox2.Text = DataGridView1.Item(1, clickedRow).Value.ToString
            TextBox3.Text = DataGridView1.Item(2, clickedRow).Value.ToString
            ComboBox3.Text = DataGridView1.Item(3, clickedRow).Value.ToString
            TextBox5.Text = DataGridView1.Item(4, clickedRow).Value.ToString
            TextBox4.Text = DataGridView1.Item(5, clickedRow).Value.ToString
            TextBox9.Text = DataGridView1.Item(6, clickedRow).Value.ToString
            ComboBox1.Text = DataGridView1.Item(7, clickedRow).Value.ToString
            TextBox7.Text = DataGridView1.Item(8, clickedRow).Value.ToString
            TextBox11.Text = DataGridView1.Item(9, clickedRow).Value.ToString
            TextBox10.Text = DataGridView1.Item(10, clickedRow).Value.ToString
            TextBox8.Text = DataGridView1.Item(11, clickedRow).Value.ToString
            ComboBox2.Text = DataGridView1.Item(12, clickedRow).Value.ToString
            TextBox12.Text = DataGridView1.Item(13, clickedRow).Value.ToString
            ' Only the exact word Included checks the box. Excluded or anything else leaves it
            ' clear.
            If DataGridView1.Item(14, clickedRow).Value = "Included" Then
                CheckBox1.Checked = True
            Else
                CheckBox1.Checked = False
            End If
            If DataGridView1.Item(15, clickedRow).Value = "Included" Then
                CheckBox2.Checked = True
            Else
                CheckBox2.Checked = False
            End If
            TextBox15.Text = DataGridView1.Item(16, clickedRow).Value.ToString
            TextBox17.Text = DataGridView1.Item(17, clickedRow).Value.ToString
            TextBox16.Text = DataGridView1.Item(18, clickedRow).Value.ToString
            TextBox19.Text = DataGridView1.Item(19, clickedRow).Value.ToString
            TextBox18.Text = DataGridView1.Item(20, clickedRow).Value.ToString
            TextBox22.Text = DataGridView1.Item(21, clickedRow).Value.ToString
            ' After ComboBox1, whose change fills in the group's HSN code.
            TextBox23.Text = DataGridView1.Item(22, clickedRow).Value.ToString
            ' Works out the box count from stock and packing. Both texts are converted to numbers
            ' for the division, so a stock of 24 with a packing of 6 shows 4.
            TextBox14.Text = Convert.ToString(TextBox4.Text / TextBox15.Text)
            BarcodeSetting()
            ' In edit mode Save is disabled, so the loaded row cannot be inserted a second time.
            ' Clear enables it again.
            button4.Enabled = False
            Button5.Enabled = True
            button6.Enabled = True
            textBox1.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Any cell click, in any column, loads the row that is now current.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Loadexistingitem()
    End Sub
    ''' <summary>
    ''' Update handler. It checks the same required fields as Save, except the company box, and
    ''' writes every field back to the row whose Item_Code is in textBox2.
    ''' </summary>
    Private Sub button6_Click(sender As Object, e As EventArgs) Handles button6.Click
        Dim STaxIncluded As String
        Dim TaxIncluded As String
        textBox1.BackColor = SystemColors.Window
        ' textBox2 is reset to Control, like the other handlers. Its value is the key of the
        ' update, not a column that gets changed.
        textBox2.BackColor = SystemColors.Control
        TextBox3.BackColor = SystemColors.Window
        TextBox4.BackColor = SystemColors.Window
        ComboBox1.BackColor = SystemColors.Window
        TextBox7.BackColor = SystemColors.Window
        TextBox11.BackColor = SystemColors.Window
        TextBox10.BackColor = SystemColors.Window
        ComboBox2.BackColor = SystemColors.Window
        TextBox12.BackColor = SystemColors.Window
        ' As in Save, the first empty field in this order is marked red and gets focus, and the
        ' update is skipped.
        If textBox1.Text = "" Then
            textBox1.BackColor = Color.Red
            textBox1.Focus()
            Return
        ElseIf textBox2.Text = "" Then
            textBox2.BackColor = Color.Red
            textBox2.Focus()
            Return
        ElseIf TextBox3.Text = "" Then
            TextBox3.BackColor = Color.Red
            TextBox3.Focus()
            Return
        ElseIf TextBox4.Text = "" Then
            TextBox4.BackColor = Color.Red
            TextBox4.Focus()
            Return
        ElseIf ComboBox1.Text = "" Then
            ComboBox1.BackColor = Color.Red
            ComboBox1.Focus()
            Return
        ElseIf TextBox7.Text = "" Then
            TextBox7.BackColor = Color.Red
            TextBox7.Focus()
            Return
        ElseIf TextBox11.Text = "" Then
            TextBox11.BackColor = Color.Red
            TextBox11.Focus()
            Return
        ElseIf TextBox10.Text = "" Then
            TextBox10.BackColor = Color.Red
            TextBox10.Focus()
            Return
        ElseIf ComboBox2.Text = "" Then
            ComboBox2.BackColor = Color.Red
            ComboBox2.Focus()
            Return
        ElseIf TextBox12.Text = "" Then
            TextBox12.BackColor = Color.Red
            TextBox12.Focus()
            Return
        Else
            TaxIncluded = ""
            If CheckBox1.Checked Then
                TaxIncluded = "Included"
            Else
                TaxIncluded = "Excluded"
            End If
            STaxIncluded = ""
            If CheckBox2.Checked Then
                STaxIncluded = "Included"
            Else
                STaxIncluded = "Excluded"
            End If
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.Parameters.Clear()
                ' Item_Code appears only in the WHERE clause, so this statement can never change
                ' an item's code. A code that matches no row changes nothing, and the success
                ' message is still shown.
                cmd.CommandText = "UPDATE item SET Barcode=@Barcode,Item_Name=@ItemName,Company_Name=@CompanyName,Unit=@Unit,Stock=@Stock,Rack=@Rack,Group_Name=@GroupName,P_Rate=@PRate,S_Rate=@SRate,MRP=@MRP,Reorder=@Reorder,Tax_Type=@TaxType,Tax_Per=@TaxPer, Tax_Included=@TaxIncluded, Box_Pack=@BoxPack,PCode=@PCode, SCode=@SCode,Custom1=@Custom1, Custom2=@Custom2, Custom3=@Custom3, STax_Included=@STaxIncluded, HSNCode=@HSNCode WHERE Item_Code=@ItemCode"
                cmd.Parameters.AddWithValue("@Barcode", textBox1.Text)
                cmd.Parameters.AddWithValue("@ItemName", TextBox3.Text)
                cmd.Parameters.AddWithValue("@CompanyName", ComboBox3.Text)
                cmd.Parameters.AddWithValue("@Unit", TextBox5.Text)
                cmd.Parameters.AddWithValue("@Stock", TextBox4.Text)
                cmd.Parameters.AddWithValue("@Rack", TextBox9.Text)
                cmd.Parameters.AddWithValue("@GroupName", ComboBox1.Text)
                cmd.Parameters.AddWithValue("@PRate", TextBox7.Text)
                cmd.Parameters.AddWithValue("@SRate", TextBox11.Text)
                cmd.Parameters.AddWithValue("@MRP", TextBox10.Text)
                cmd.Parameters.AddWithValue("@Reorder", TextBox8.Text)
                cmd.Parameters.AddWithValue("@TaxType", ComboBox2.Text)
                cmd.Parameters.AddWithValue("@TaxPer", TextBox12.Text)
                cmd.Parameters.AddWithValue("@TaxIncluded", TaxIncluded)
                cmd.Parameters.AddWithValue("@BoxPack", TextBox15.Text)
                cmd.Parameters.AddWithValue("@PCode", TextBox17.Text)
                cmd.Parameters.AddWithValue("@SCode", TextBox16.Text)
                cmd.Parameters.AddWithValue("@Custom1", TextBox19.Text)
                cmd.Parameters.AddWithValue("@Custom2", TextBox18.Text)
                cmd.Parameters.AddWithValue("@Custom3", TextBox22.Text)
                cmd.Parameters.AddWithValue("@STaxIncluded", STaxIncluded)
                cmd.Parameters.AddWithValue("@HSNCode", TextBox23.Text)
                ' The key parameter is added last. That works because MySQL matches parameters by
                ' name and not by position.
                cmd.Parameters.AddWithValue("@ItemCode", textBox2.Text)
                cmd.Connection = con
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
                con.Close()
                ' The message reads TextBox3 before Clear empties it, so it shows the updated
                ' item's name.
                MsgBox("Item Updated..(" & TextBox3.Text & ")")
                Clear()
            Catch ex As Exception
                MsgBox(ex.Message)
                cmd.Parameters.Clear()
                con.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Delete handler. It needs only barcode and code, and it removes every row whose Item_Code
    ''' equals textBox2.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        textBox1.BackColor = SystemColors.Window
        textBox2.BackColor = SystemColors.Control
        If textBox1.Text = "" Then
            textBox1.BackColor = Color.Red
            textBox1.Focus()
            Return
        ElseIf textBox2.Text = "" Then
            textBox2.BackColor = Color.Red
            textBox2.Focus()
            Return
        End If
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.Parameters.Clear()
            ' The row is found by code alone, so the barcode checked above plays no part in which
            ' rows are deleted.
            cmd.CommandText = "DELETE FROM item WHERE Item_Code=@ItemCode"
            cmd.Parameters.AddWithValue("@ItemCode", textBox2.Text)
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
            con.Close()
            ' As with update, the name is read for the message before Clear empties the box.
            MsgBox("Item Deleted..(" & TextBox3.Text & ")")
            Clear()
        Catch ex As Exception
            MsgBox(ex.Message)
            cmd.Parameters.Clear()
            con.Close()
        End Try
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Clear()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Stock is boxes times packing; for example, 4 boxes of 6 gives 24. Each handler checks only
    ''' the box just edited; an empty or non-numeric box counts as 0.
    ''' </summary>
    Private Sub TextBox14_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox14.KeyUp
        If TextBox14.Text <> "" Then
            TextBox4.Text = Convert.ToString(Val(TextBox14.Text) * Val(TextBox15.Text))
        End If
    End Sub
    Private Sub TextBox15_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox15.KeyUp
        If TextBox15.Text <> "" Then
            TextBox4.Text = Convert.ToString(Val(TextBox14.Text) * Val(TextBox15.Text))
        End If
    End Sub
    ''' <summary>
    ''' This is the reverse step: boxes are stock divided by packing, so 24 with a packing of 6
    ''' gives 4. It runs on each key release, so the count follows the stock as it is typed.
    ''' </summary>
    Private Sub TextBox4_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox4.KeyUp
        If TextBox4.Text <> "" Then
            TextBox14.Text = Convert.ToString(Val(TextBox4.Text) / Val(TextBox15.Text))
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next tab stop, forward, into nested controls, and wrapping from the
    ''' last control to the first. Setting Handled stops the key from reaching the box itself. Any
    ''' other control key passes through unchanged.
    ''' </summary>
    Private Sub textBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles textBox1.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same Enter handling for the group box. Moving focus away raises the Validating event that
    ''' Clear attached.
    ''' </summary>
    Private Sub ComboBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBox1.KeyPress
        Dim cmbBox As ComboBox = CType(sender, ComboBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(cmbBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as above, for the company box and its own Validating handler.
    ''' </summary>
    Private Sub ComboBox3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBox3.KeyPress
        Dim cmbBox As ComboBox = CType(sender, ComboBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(cmbBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub textBox3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox3.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub textBox5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox5.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub textBox9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox9.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same for the box count. Its KeyUp handler has already updated stock by the time Enter moves
    ''' on.
    ''' </summary>
    Private Sub textBox14_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox14.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub textBox15_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox15.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub textBox4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox4.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub textBox7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox7.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub textBox11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox11.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same for the MRP box, the last field that this form moves through with Enter.
    ''' </summary>
    Private Sub textBox10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox10.KeyPress
        Dim txtBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Enter)) Then
                Me.SelectNextControl(txtBox, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

End Class
