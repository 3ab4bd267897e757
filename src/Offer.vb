' A Windows form for keeping the offer table: it lists offers in DataGridView1, filters them by
' name as TextBox13 is typed in, and adds, updates or deletes a row using TextBox1 to TextBox5.
' New IDs come from a counter in the generateid table. AutoGenID reads that counter and shows the
' next ID in TextBox5. After an insert, UpdateID writes the counter back, and the insert is
' deleted again if that write fails. Every method shares one connection and one command, setting
' the connection string, opening, running and closing in turn, while Clear returns the form to add
' mode with a fresh ID.
Imports MySql.Data.MySqlClient
Imports System.Configuration
Public Class Offer
    ''' <summary>
    ''' Shared by every database method; each sets its connection string and closes it again after
    ''' use, in its Catch as well.
    ''' </summary>
    Dim con As New MySqlConnection
    ''' <summary>
    ''' Reused for the insert, update, delete and counter statements, so its parameters are cleared
    ''' before each new set is added.
    ''' </summary>
    Dim cmd As New MySqlCommand
    Dim cmd1 As New MySqlCommand
    Dim dr As MySqlDataReader
    Dim ds As DataSet
    Dim Da As New MySqlDataAdapter
    Dim Dtab As New DataTable
    Dim Dtab1 As New DataTable
    Dim Dtab2 As New DataTable
    Dim Dtab3 As New DataTable
    ''' <summary>
    ''' The number AutoGenID last computed, for example 42 when the stored counter is 41; UpdateID
    ''' writes this value back after an insert.
    ''' </summary>
    Dim nextCounter As Integer
    ''' <summary>
    ''' Set by UpdateID, False at its start and True only once its update has run; button4_Click
    ''' reads it to decide whether to undo the insert.
    ''' </summary>
    Dim idSaved As Boolean
    Dim Query As String


    ''' <summary>
    ''' Starts in add mode, with only button4 enabled until a row is picked. KeyPreview lets the
    ''' form's KeyDown see Ctrl+F while a child control has focus.
    ''' </summary>
    Private Sub Offer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Focus()
        Itemdata()
        AutoGenID()
        button4.Enabled = True
        Button5.Enabled = False
        button6.Enabled = False
        Me.KeyPreview = True
    End Sub

    ''' <summary>
    ''' Loads every offer into Dtab with columns renamed OfferID, OfferName, Lower, Upper and Free,
    ''' and binds the grid to it. The cell handlers read these columns by position 0 to 4.
    ''' </summary>
    Sub Itemdata()

        con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
        ' Clearing first stops rows from accumulating each time Clear reloads the grid.
        ' Mono's grid mislays rows refilled into the table it shows, so it is unbound first.
        DataGridView1.DataSource = Nothing
        Dtab.Clear()
        ds = New DataSet
        Try
            Da = New MySqlDataAdapter("select Offer_ID OfferID, Offer_Name OfferName, Lower_Value Lower, Upper_Value Upper, Free_Value Free from offer", con)
            ' The adapter opens and closes the connection itself when it finds it closed, so no
            ' explicit Open is needed here.
            Da.Fill(ds, "offer")
            Da.Fill(Dtab)
            DataGridView1.DataSource = Dtab
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs on each key release, so the grid follows the current text. An empty box gives the
    ''' pattern %%, which matches every non-null name.
    ''' </summary>
    Private Sub TextBox13_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox13.KeyUp
        ' Wrapping in % lets LIKE match anywhere in the name, so "ice" becomes "%ice%". A % or _
        ' that the user types keeps its wildcard meaning.
        Dim SearchValue As String = "%" & TextBox13.Text & "%"

        Query = "select Offer_ID OfferID, Offer_Name OfferName, Lower_Value Lower, Upper_Value Upper, Free_Value Free from offer" & " where Offer_Name like @search"

        ' Dtab2 is reused for each search, so it is emptied before each refill.
        ' Mono's grid mislays rows refilled into the table it shows, so it is unbound first.
        DataGridView1.DataSource = Nothing
        Dtab2.Clear()
        ds = New DataSet
        Try
            Da = New MySqlDataAdapter(Query, con)
            Da.SelectCommand.Parameters.AddWithValue("@search", SearchValue)
            Da.Fill(ds, "offer")
            Da.Fill(Dtab2)
            DataGridView1.DataSource = Dtab2
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Modifiers must equal Control exactly, so Ctrl+Shift+F does not move focus to the search box.
    ''' </summary>
    Private Sub Offer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If (e.KeyCode = Keys.F AndAlso e.Modifiers = Keys.Control) Then
            TextBox13.Focus()
        End If
    End Sub

    'Auto id Generate
    Sub AutoGenID()
        ' Reads the counter, adds one and pads the result to six digits after OF: a stored 41
        ' gives 42 and then OF000042.
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            Dim newId As String = "OF00000"
            Dim nextNo As Integer = 0
            Dim lastNo As String
            cmd = New MySqlCommand("Select Offer from generateid", con)
            lastNo = cmd.ExecuteScalar
            ' The stored counter is the bare number that UpdateID writes, for example "41". It is
            ' read whole and converted to Integer. Text that is not numeric throws and is reported
            ' by the Catch.
            nextNo = lastNo
            nextNo = nextNo + 1
            ' The stored counter is not changed here, so reopening the form before saving shows
            ' the same ID again.
            nextCounter = nextNo
            ' Each branch adds enough zeros to make six digits, so 7 gives OF000007 and 999999
            ' gives OF999999.
            If nextNo < 10 Then
                newId = "OF00000" & nextNo
            ElseIf nextNo < 100 Then
                newId = "OF0000" & nextNo
            ElseIf nextNo < 1000 Then
                newId = "OF000" & nextNo
            ElseIf nextNo < 10000 Then
                newId = "OF00" & nextNo
            ElseIf nextNo < 100000 Then
                newId = "OF0" & nextNo
            ElseIf nextNo < 1000000 Then
                newId = "OF" & nextNo
            Else
                MsgBox("Your Limit is Over")
            End If
            TextBox5.Text = newId
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    'Update ID
    Sub UpdateID()
        ' Reset first, so any failure below leaves it False for the caller.
        idSaved = False
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' nextCounter is an Integer, so only digits are joined into the SQL. The counter lives
            ' in the generateid row whose ID is 1.
            cmd.CommandText = "UPDATE generateid SET Offer='" & Convert.ToString(nextCounter) & "' Where ID='1'"
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            idSaved = True
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Checks that the fields are filled, inserts the row, then advances the counter, and removes
    ''' the row again if the counter could not be written.
    ''' </summary>
    Private Sub button4_Click(sender As Object, e As EventArgs) Handles button4.Click
        ' Colours are reset first, so a red mark from an earlier failed check clears once the
        ' field is filled.
        TextBox1.BackColor = SystemColors.Window
        TextBox2.BackColor = SystemColors.Window
        TextBox3.BackColor = SystemColors.Window
        TextBox4.BackColor = SystemColors.Window
        TextBox5.BackColor = SystemColors.Control
        ' Only the first empty field is marked and focused; later ones are checked on the next
        ' click.
        If TextBox1.Text = "" Then
            TextBox1.BackColor = Color.Red
            TextBox1.Focus()
        ElseIf TextBox2.Text = "" Then
            TextBox2.BackColor = Color.Red
            TextBox2.Focus()
        ElseIf TextBox3.Text = "" Then
            TextBox3.BackColor = Color.Red
            TextBox3.Focus()
        ElseIf TextBox4.Text = "" Then
            TextBox4.BackColor = Color.Red
            TextBox4.Focus()
        ElseIf TextBox5.Text = "" Then
            TextBox5.BackColor = Color.Red
            TextBox5.Focus()
        Else
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.CommandText = "INSERT INTO offer(Offer_ID, Offer_Name, Lower_Value, Upper_Value, Free_Value) VALUES (@id, @name, @lower, @upper, @free)"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@id", TextBox5.Text)
                cmd.Parameters.AddWithValue("@name", TextBox1.Text)
                cmd.Parameters.AddWithValue("@lower", TextBox2.Text)
                cmd.Parameters.AddWithValue("@upper", TextBox3.Text)
                cmd.Parameters.AddWithValue("@free", TextBox4.Text)
                cmd.Connection = con
                cmd.ExecuteNonQuery()
                con.Close()
                ' Reached only after a successful insert. If the insert throws, the Catch runs and
                ' the counter keeps its value.
                UpdateID()
                If Not idSaved Then
                    ' The counter did not move, so the new row is taken back out and its ID stays
                    ' free.
                    con.Open()
                    cmd.Parameters.Clear()
                    cmd.CommandText = "DELETE FROM offer WHERE Offer_ID=@id"
                    cmd.Parameters.AddWithValue("@id", TextBox5.Text)
                    cmd.Connection = con
                    cmd.ExecuteNonQuery()
                    con.Close()
                    cmd.Parameters.Clear()
                    Return
                End If
                ' Clear draws the next ID from the counter that was just advanced.
                Clear()
                MsgBox("Offer Added!")
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' TextBox5 is emptied here and then refilled by AutoGenID, while the three value fields go
    ''' back to 0.
    ''' </summary>
    Sub Clear()
        TextBox5.Text = ""
        TextBox1.Text = ""
        TextBox2.Text = "0"
        TextBox3.Text = "0"
        TextBox4.Text = "0"
        TextBox1.Focus()
        Itemdata()
        AutoGenID()
        button4.Enabled = True
        Button5.Enabled = False
        button6.Enabled = False
    End Sub

    ''' <summary>
    ''' Copies the current row into the fields by column position (ID, name, lower, upper, free) and
    ''' switches to edit mode, disabling insert and enabling update and delete.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim index As Integer
        index = DataGridView1.CurrentRow.Index
        ' A row without an ID, such as an empty row, leaves the fields and buttons as they were.
        If Convert.ToString(DataGridView1.Item(0, index).Value) = "" Then
        Else
            TextBox5.Text = DataGridView1.Item(0, index).Value.ToString
            TextBox1.Text = DataGridView1.Item(1, index).Value.ToString
            TextBox2.Text = DataGridView1.Item(2, index).Value.ToString
            TextBox3.Text = DataGridView1.Item(3, index).Value.ToString
            TextBox4.Text = DataGridView1.Item(4, index).Value.ToString
            button4.Enabled = False
            Button5.Enabled = True
            button6.Enabled = True
            TextBox1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+S on the grid does the same as clicking the current row.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If (e.KeyCode = Keys.S AndAlso e.Modifiers = Keys.Control) Then
            Dim index As Integer
            index = DataGridView1.CurrentRow.Index
            If Convert.ToString(DataGridView1.Item(0, index).Value) = "" Then
            Else
                TextBox5.Text = DataGridView1.Item(0, index).Value.ToString
                TextBox1.Text = DataGridView1.Item(1, index).Value.ToString
                TextBox2.Text = DataGridView1.Item(2, index).Value.ToString
                TextBox3.Text = DataGridView1.Item(3, index).Value.ToString
                TextBox4.Text = DataGridView1.Item(4, index).Value.ToString
                button4.Enabled = False
                Button5.Enabled = True
                button6.Enabled = True
                TextBox1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Updates the row whose ID is in TextBox5 with the edited fields. Only the ID is checked for
    ''' being empty.
    ''' </summary>
    Private Sub button6_Click(sender As Object, e As EventArgs) Handles button6.Click
        TextBox5.BackColor = SystemColors.Control
        If TextBox5.Text = "" Then
            TextBox5.BackColor = Color.Red
            TextBox5.Focus()
        Else
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.CommandText = "UPDATE offer SET Offer_Name=@name,Lower_Value=@lower,Upper_Value=@upper,Free_Value=@free WHERE Offer_ID=@id"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@name", TextBox1.Text)
                cmd.Parameters.AddWithValue("@lower", TextBox2.Text)
                cmd.Parameters.AddWithValue("@upper", TextBox3.Text)
                cmd.Parameters.AddWithValue("@free", TextBox4.Text)
                cmd.Parameters.AddWithValue("@id", TextBox5.Text)
                cmd.Connection = con
                cmd.ExecuteNonQuery()
                con.Close()
                ' Clear reloads the grid, so the edit shows, and returns the form to add mode.
                Clear()
                MsgBox("Offer Updated!")
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Deletes by ID. The counter is not moved back, so a deleted ID is not issued again.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TextBox5.BackColor = SystemColors.Control
        If TextBox5.Text = "" Then
            TextBox5.BackColor = Color.Red
            TextBox5.Focus()
        Else
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.CommandText = "DELETE FROM offer WHERE Offer_ID=@id"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@id", TextBox5.Text)
                cmd.Connection = con
                cmd.ExecuteNonQuery()
                con.Close()
                Clear()
                MsgBox("Offer Deleted!")
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Discards any edit and returns to add mode with a freshly drawn ID.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Clear()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next tab stop, wrapping after the last one. Marking the key handled
    ''' keeps it from reaching the box.
    ''' </summary>
    Private Sub textBox1_KeyPress(ByVal sender As Object, _
ByVal e As System.Windows.Forms.KeyPressEventArgs) _
Handles TextBox1.KeyPress

        Dim textbox As TextBox = DirectCast(sender, TextBox)

        If Char.IsControl(e.KeyChar) Then
            'Check if it is a Control Character
            If e.KeyChar.Equals(ChrW(Keys.Return)) = True Then
                'Enter Key is Pressed
                Me.SelectNextControl(textbox, True, True, True, True)
                e.Handled = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same Enter handling as TextBox1, moving on from the lower value.
    ''' </summary>
    Private Sub textBox2_KeyPress(ByVal sender As Object, _
ByVal e As System.Windows.Forms.KeyPressEventArgs) _
Handles TextBox2.KeyPress

        Dim textbox As TextBox = DirectCast(sender, TextBox)

        If Char.IsControl(e.KeyChar) Then
            'Check if it is a Control Character
            If e.KeyChar.Equals(ChrW(Keys.Return)) = True Then
                'Enter Key is Pressed
                Me.SelectNextControl(textbox, True, True, True, True)
                e.Handled = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same Enter handling, moving on from the upper value.
    ''' </summary>
    Private Sub textBox3_KeyPress(ByVal sender As Object, _
ByVal e As System.Windows.Forms.KeyPressEventArgs) _
Handles TextBox3.KeyPress

        Dim textbox As TextBox = DirectCast(sender, TextBox)

        If Char.IsControl(e.KeyChar) Then
            'Check if it is a Control Character
            If e.KeyChar.Equals(ChrW(Keys.Return)) = True Then
                'Enter Key is Pressed
                Me.SelectNextControl(textbox, True, True, True, True)
                e.Handled = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same Enter handling, moving on from the free value.
    ''' </summary>
    Private Sub textBox4_KeyPress(ByVal sender As Object, _
ByVal e As System.Windows.Forms.KeyPressEventArgs) _
Handles TextBox4.KeyPress

        Dim textbox As TextBox = DirectCast(sender, TextBox)

        If Char.IsControl(e.KeyChar) Then
            'Check if it is a Control Character
            If e.KeyChar.Equals(ChrW(Keys.Return)) = True Then
                'Enter Key is Pressed
                Me.SelectNextControl(textbox, True, True, True, True)
                e.Handled = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Enter leaves the search box for the next tab stop. The filter itself is applied by the KeyUp
    ''' handler.
    ''' </summary>
    Private Sub TextBox13_KeyPress(ByVal sender As Object, _
ByVal e As System.Windows.Forms.KeyPressEventArgs) _
Handles TextBox13.KeyPress

        Dim textbox As TextBox = DirectCast(sender, TextBox)

        If Char.IsControl(e.KeyChar) Then
            'Check if it is a Control Character
            If e.KeyChar.Equals(ChrW(Keys.Return)) = True Then
                'Enter Key is Pressed
                Me.SelectNextControl(textbox, True, True, True, True)
                e.Handled = True
            End If

        End If

    End Sub

End Class
