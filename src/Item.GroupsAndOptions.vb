Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports Spire.Barcode
Imports Spire
Imports System.ComponentModel
Imports System.Configuration

Partial Public Class Item
    Inherits System.Windows.Forms.Form

    Private WithEvents textBox1 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox

    Private con As New MySqlConnection
    Private cmd As New MySqlCommand
    Private Da As New MySqlDataAdapter
    Dim nextGroupCounter As Integer
    Dim groupIdSaved As Boolean
    Private Sub ComboBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox2.KeyPress
        Dim obj As ComboBox = CType(sender, ComboBox)
        If Char.IsControl(e.KeyChar) Then    'do below if char is control 
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then      'if enter pressed
                ' The arguments are forward, tab stops only, nested children included, and wrap to
                ' the first control after the last one.
                Me.SelectNextControl(obj, True, True, True, True)               'select next control 
                e.Handled = True        'so that the default windows sound don't occur
            End If
        End If
    End Sub

    'On KeyPress (for enter )
    Private Sub textBox12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox12.KeyPress
        Dim obj As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then    'do below if char is control 
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then      'if enter pressed
                Me.SelectNextControl(obj, True, True, True, True)               'select next control 
                e.Handled = True        'so that the default windows sound don't occur
            End If
        End If
    End Sub
    Private Sub textBox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        Dim obj As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then    'do below if char is control 
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then      'if enter pressed
                Me.SelectNextControl(obj, True, True, True, True)               'select next control 
                e.Handled = True        'so that the default windows sound don't occur
            End If
        End If
    End Sub
    Private Sub textBox16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox16.KeyPress
        Dim obj As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then    'do below if char is control 
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then      'if enter pressed
                Me.SelectNextControl(obj, True, True, True, True)               'select next control 
                e.Handled = True        'so that the default windows sound don't occur
            End If
        End If
    End Sub
    Private Sub textBox17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox17.KeyPress
        Dim obj As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then    'do below if char is control 
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then      'if enter pressed
                Me.SelectNextControl(obj, True, True, True, True)               'select next control 
                e.Handled = True        'so that the default windows sound don't occur
            End If
        End If
    End Sub
    Private Sub textBox19_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox19.KeyPress
        Dim obj As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then    'do below if char is control 
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then      'if enter pressed
                Me.SelectNextControl(obj, True, True, True, True)               'select next control 
                e.Handled = True        'so that the default windows sound don't occur
            End If
        End If
    End Sub
    Private Sub textBox18_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox18.KeyPress
        Dim obj As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then    'do below if char is control 
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then      'if enter pressed
                Me.SelectNextControl(obj, True, True, True, True)               'select next control 
                e.Handled = True        'so that the default windows sound don't occur
            End If
        End If
    End Sub
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        BarcodeSetting()
    End Sub
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        BarcodeSetting()
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        BarcodeSetting()
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        BarcodeSetting()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Show is non-modal, so every click opens another independent settings window.
        Dim bs As New BarcodeSetting
        bs.Show()
    End Sub
    Private Function LoadItemByBarcode() As DataTable
        con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
        Dim itemTable As New DataTable
        ' The barcode is passed as a parameter. No match gives an empty table, not an error. Fill
        ' opens and closes the connection itself when it is closed.
        Da = New MySqlDataAdapter("select * from item Where Barcode=@Barcode", con)
        Da.SelectCommand.Parameters.AddWithValue("@Barcode", textBox1.Text)
        Da.Fill(itemTable)
        Return itemTable
    End Function
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        textBox1.BackColor = SystemColors.Window
        ' An empty barcode marks the box red and returns focus without opening the print screen.
        If textBox1.Text = "" Then
            textBox1.BackColor = Color.Red
            textBox1.Focus()
        Else
            Dim bp As New BarcodePrint
            bp.Dock = DockStyle.Fill
            bp.Show()
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim colorDialog As New ColorDialog()
        colorDialog.AllowFullOpen = False
        colorDialog.SolidColorOnly = True
        colorDialog.ShowHelp = True
        colorDialog.Color = Me.TextBox19.ForeColor
        If colorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.TextBox19.ForeColor = colorDialog.Color
            TextBox19.Text = colorDialog.Color.Name
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Panel1.Visible = True
        ' Focus goes to the group name because it is the only field Button9 requires.
        TextBox21.Focus()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim c As New Company
        c.Dock = DockStyle.Fill
        c.Show()
    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        BarcodeSetting()
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        BarcodeSetting()
    End Sub

    Private Sub TextBox17_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox17.KeyUp
        ' Each text box refreshes the barcode settings only while its paired option is on:
        ' TextBox17 with CheckBox4, 16 with 5, 19 with 8, 18 with 7, 22 with 9, and 10 with 10.
        If CheckBox4.Checked = True Then
            BarcodeSetting()
        End If
    End Sub

    Private Sub TextBox16_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox16.KeyUp
        If CheckBox5.Checked = True Then
            BarcodeSetting()
        End If
    End Sub

    Private Sub TextBox19_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox19.KeyUp
        If CheckBox8.Checked = True Then
            BarcodeSetting()
        End If
    End Sub

    Private Sub TextBox18_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox18.KeyUp
        If CheckBox7.Checked = True Then
            BarcodeSetting()
        End If
    End Sub
    ''' <summary>
    ''' Builds the next item group code from the ItemGroup counter in generateid. The stored value
    ''' is read whole as a number and incremented, then zero-padded behind "IG" to six digits. For example, a stored "41" gives 42 and the label shows "IG000042". An
    ''' empty or non-numeric value fails the Integer conversion and ends in the message box.
    ''' </summary>
    Public Sub IGAutoGenID()
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            Dim newId As String
            Dim lastNum As Integer
            Dim nextNo As Integer
            Dim lastNo As String
            newId = "IG00000"
            nextNo = 0
            cmd = New MySqlCommand("Select ItemGroup from generateid", con)
            lastNo = cmd.ExecuteScalar
            lastNum = lastNo
            nextNo = lastNum + 1
            ' Kept so that IGUpdateID can write the same number back after the group row is
            ' inserted.
            nextGroupCounter = lastNum + 1
            If (nextNo < 10) Then
                newId = "IG00000" & nextNo
            ElseIf nextNo < 100 Then
                newId = "IG0000" & nextNo
            ElseIf (nextNo < 1000) Then
                newId = "IG000" & nextNo
            ElseIf (nextNo < 10000) Then
                newId = "IG00" & nextNo
            ElseIf (nextNo < 100000) Then
                newId = "IG0" & nextNo
            ElseIf (nextNo < 1000000) Then
                newId = "IG" & nextNo
            Else
                MsgBox("Your Limit is Over")
            End If
            Label26.Text = newId
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
            ' No new code: the save handler stops on the empty label.
            Label26.Text = ""
        End Try
    End Sub
    Public Sub IGUpdateID()
        groupIdSaved = False
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            ' Stores the bare number without the "IG" prefix, for example '42', so the next
            ' IGAutoGenID call still parses it.
            cmd.CommandText = "UPDATE generateid SET ItemGroup='" & Convert.ToString(nextGroupCounter) & "' Where ID='1'"
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            groupIdSaved = True
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        TextBox21.BackColor = SystemColors.Window
        ' An empty group name stops here, before any ID is generated, so the counter is not read.
        If TextBox21.Text = "" Then
            TextBox21.BackColor = Color.Red
            TextBox21.Focus()
            Exit Sub
        Else
            ' Must run before the insert. It sets Label26, which becomes Group_ID, and it sets
            ' nextGroupCounter. It also creates cmd, which this handler then reuses.
            IGAutoGenID()
            If Label26.Text = "" Then
                Exit Sub
            End If
        End If
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            cmd.CommandText = "INSERT INTO itemgroup(Group_ID, Group_Name, Description, HSNCode) VALUES (@GroupID, @GroupName, @Description, @HSNCode)"
            cmd.Parameters.AddWithValue("@GroupID", Label26.Text)
            cmd.Parameters.AddWithValue("@GroupName", TextBox21.Text)
            cmd.Parameters.AddWithValue("@Description", TextBox20.Text)
            cmd.Parameters.AddWithValue("@HSNCode", TextBox24.Text)
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The same cmd object is reused by IGUpdateID, so the four parameters are removed
            ' before that statement runs.
            cmd.Parameters.Clear()
            ' The connection is closed before IGUpdateID, because that method opens con again, and
            ' opening an already open connection throws.
            con.Close()
            ' The counter is advanced only after the insert succeeds. An exception in the insert
            ' jumps to the Catch block, so a failed insert does not move the counter.
            IGUpdateID()
            If Not groupIdSaved Then
                ' The counter did not move, so the new row is taken back out and its ID stays free.
                con.Open()
                cmd.Parameters.Clear()
                cmd.CommandText = "DELETE FROM itemgroup WHERE Group_ID=@GroupID"
                cmd.Parameters.AddWithValue("@GroupID", Label26.Text)
                cmd.Connection = con
                cmd.ExecuteNonQuery()
                con.Close()
                cmd.Parameters.Clear()
                Return
            End If
            ' The panel fields are cleared so the next time the panel opens it starts blank.
            Label26.Text = ""
            TextBox21.Text = ""
            TextBox20.Text = ""
            TextBox24.Text = ""
            Panel1.Visible = False
            AutoLoad()
            Me.ComboBox1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Cancel hides the panel without generating an ID, so the counter is untouched.
        Panel1.Visible = False
        Me.ComboBox1.Focus()
    End Sub
    Private Sub TextBox20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox20.KeyPress
        Dim obj As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then    'do below if char is control 
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then      'if enter pressed
                Me.SelectNextControl(obj, True, True, True, True)               'select next control 
                e.Handled = True        'so that the default windows sound don't occur
            End If
        End If
    End Sub
    Private Sub TextBox21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox21.KeyPress
        Dim obj As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then    'do below if char is control 
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then      'if enter pressed
                Me.SelectNextControl(obj, True, True, True, True)               'select next control 
                e.Handled = True        'so that the default windows sound don't occur
            End If
        End If
    End Sub
    Private Sub ComboBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox1.KeyDown
        ' ControlKey fires when Ctrl is pressed on its own, which opens the item group panel.
        ' Enter goes straight to ComboBox3 regardless of tab order.
        If e.KeyCode = Keys.ControlKey Then
            Panel1.Visible = True
            TextBox21.Focus()
        End If
        If e.KeyCode = Keys.Enter Then
            ComboBox3.Focus()
        End If
    End Sub

    Private Sub ComboBox3_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox3.KeyDown
        ' Ctrl alone opens a new Company window. Enter moves to TextBox3.
        If e.KeyCode = Keys.ControlKey Then
            Dim c As New Company
            c.Dock = DockStyle.Fill
            c.Show()
        End If
        If e.KeyCode = Keys.Enter Then
            TextBox3.Focus()
        End If
    End Sub

    Private Sub TextBox22_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox22.KeyPress
        Dim obj As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then    'do below if char is control 
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then      'if enter pressed
                Me.SelectNextControl(obj, True, True, True, True)               'select next control 
                e.Handled = True        'so that the default windows sound don't occur
            End If
        End If
    End Sub

    Private Sub TextBox22_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox22.KeyUp
        If CheckBox9.Checked = True Then
            BarcodeSetting()
        End If
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.S Then
            ' Modifiers must equal Control exactly, so Ctrl+Shift+S does not trigger the load.
            If e.Modifiers = Keys.Control Then
                Loadexistingitem()
            End If
        End If
    End Sub
    Private Sub TextBox6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox6.KeyPress
        Dim obj As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then    'do below if char is control 
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then      'if enter pressed
                Me.SelectNextControl(obj, True, True, True, True)               'select next control 
                e.Handled = True        'so that the default windows sound don't occur
            End If
        End If
    End Sub

    Private Sub TextBox13_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox13.KeyPress
        Dim obj As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then    'do below if char is control 
            If e.KeyChar.Equals(Microsoft.VisualBasic.ChrW(Keys.Enter)) Then      'if enter pressed
                Me.SelectNextControl(obj, True, True, True, True)               'select next control 
                e.Handled = True        'so that the default windows sound don't occur
            End If
        End If
    End Sub

    ''' <summary>
    ''' Items are expected as "label: value". Each one adds two autocomplete entries: the full text,
    ''' and the text starting two characters after the colon. "Box: 12" gives "Box: 12" and "12". An
    ''' item with no colon loses only its first character.
    ''' </summary>
    Private Sub LoadLabelValueAutoComplete(selectedComboBox As ComboBox)

        With selectedComboBox
            .AutoCompleteCustomSource.Clear()
            For Each ob As String In selectedComboBox.Items
                'label first
                .AutoCompleteCustomSource.Add(ob)
                'value second
                ob = ob.Substring(ob.IndexOf(":") + 2)
                .AutoCompleteCustomSource.Add(ob)
            Next
        End With

    End Sub

    ''' <summary>
    ''' If the typed text equals the value part of an item, it is replaced by that item's full
    ''' "label: value" text. The first match wins, and unmatched text is left as typed.
    ''' </summary>
    Private Sub LabelValue_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)

        With CType(sender, ComboBox)
            For Each ob As String In .Items
                If ob.Substring(ob.IndexOf(":") + 2) = .Text Then
                    .Text = ob
                    Exit For
                End If
            Next
        End With

    End Sub

    Private Sub LoadLabelValueAutoComplete1(selectedComboBox As ComboBox)

        With selectedComboBox
            .AutoCompleteCustomSource.Clear()
            For Each ob As String In selectedComboBox.Items
                'label first
                .AutoCompleteCustomSource.Add(ob)
                'value second
                ob = ob.Substring(ob.IndexOf(":") + 2)
                .AutoCompleteCustomSource.Add(ob)
            Next
        End With

    End Sub

    Private Sub LabelValue_Validating1(sender As System.Object, e As System.ComponentModel.CancelEventArgs)

        With CType(sender, ComboBox)
            For Each ob As String In .Items
                If ob.Substring(ob.IndexOf(":") + 2) = .Text Then
                    .Text = ob
                    Exit For
                End If
            Next
        End With

    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        BarcodeSetting()
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        setshowbarcodesetting()
    End Sub
    Public Sub setshowbarcodesetting()
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
            con.Open()
            ' CheckState turns into its numeric text: "0" unchecked, "1" checked, "2"
            ' indeterminate. Note the column pairing: c1 comes from CheckBox8 and c2 from
            ' CheckBox7, not in numeric order. There is no WHERE clause, so every row of setting
            ' receives these values.
            cmd.CommandText = "UPDATE setting SET iname='" & Trim(CheckBox3.CheckState) & "',pc='" & Trim(CheckBox4.CheckState) & "',sc='" & Trim(CheckBox5.CheckState) & "',sr='" & Trim(CheckBox6.CheckState) & "',c1='" & Trim(CheckBox8.CheckState) & "',c2='" & Trim(CheckBox7.CheckState) & "',c3='" & Trim(CheckBox9.CheckState) & "',mrp='" & Trim(CheckBox10.CheckState) & "',gname='" & Trim(CheckBox11.CheckState) & "',ccode='" & Trim(CheckBox12.CheckState) & "'"
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        BarcodeSetting()
    End Sub

    Private Sub TextBox10_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox10.KeyUp
        If CheckBox10.Checked = True Then
            BarcodeSetting()
        End If
    End Sub


End Class
