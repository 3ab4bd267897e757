' Keeps account groups in a MySQL table through a form: the grid lists the rows, the text boxes
' hold one group, and the buttons insert, update or delete it. New group IDs come from a counter
' in the generateid table. AutoGenID reads the counter and shows the next ID; after an insert,
' UpdateID writes that number back, and the insert is undone if the write fails. Clicking a grid
' row loads it into the fields and switches the buttons from insert mode to update-and-delete
' mode; Clear reverses this, reloads the grid and draws the next ID. All database work shares one
' connection, which each method opens and closes around its own work.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Configuration
Imports Microsoft.VisualBasic
Imports System.Data.SqlClient
Public Class AccountGroup
    Dim con As New MySqlConnection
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
    ''' Holds the counter value behind the ID now in TextBox4. AutoGenID sets it and UpdateID stores
    ''' it, so an insert relies on the AutoGenID call that produced the shown ID.
    ''' </summary>
    Dim nextCounter As Integer
    Dim Query As String
    ''' <summary>
    ''' Set to True by UpdateID only when the counter write succeeds; Button1 reads it to decide
    ''' whether to keep the row it just inserted.
    ''' </summary>
    Dim idSaved As Boolean
    ''' <summary>
    ''' Update and Delete start disabled because they act on the Group_ID in TextBox4, and only a
    ''' grid click fills that box with an existing row.
    ''' </summary>
    Private Sub AccountGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Focus()
        AGData()
        AutoGenID()
        Button2.Enabled = False
        Button3.Enabled = False
    End Sub

    ''' <summary>
    ''' Reloads every account group into Dtab, the table the grid shows; the adapter opens and
    ''' closes the shared connection itself.
    ''' </summary>
    Sub AGData()
        con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
        ' Empties the bound table before refilling, so earlier rows don't stay in the grid.
        ' Mono's grid mislays rows refilled into the table it shows, so it is unbound first.
        DataGridView1.DataSource = Nothing
        Dtab.Clear()
        ds = New DataSet
        Da = New MySqlDataAdapter("select Group_ID, Group_Name, Under_Group, Remarks from accountgroup", con)
        ' Also fills a separate DataSet; the grid is bound only to Dtab.
        Da.Fill(ds, "accountgroup")
        Da.Fill(Dtab)
        DataGridView1.DataSource = Dtab
    End Sub

    ''' <summary>
    ''' Reads the stored counter, adds one and shows the result as "AG" plus six zero-padded digits,
    ''' so a stored 41 gives 42 and "AG000042".
    ''' </summary>
    Sub AutoGenID()
        Dim nextNo As Integer = 0
        Try
            Dim newId As String
            Dim lastNo As String
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            newId = "AG00000"
            cmd = New MySqlCommand("Select AccGroup from generateid", con)
            lastNo = cmd.ExecuteScalar
            ' The counter is kept as a plain number and read whole, so adding one turns a stored
            ' "7" into 8.
            nextNo = lastNo
            nextNo = nextNo + 1
            nextCounter = nextNo
            ' Each branch pads with fewer zeros as the number gains digits, keeping six digits
            ' after "AG": 7 gives "AG000007" and 123456 gives "AG123456".
            If nextNo < 10 Then
                newId = "AG00000" & nextNo
            ElseIf nextNo < 100 Then
                newId = "AG0000" & nextNo
            ElseIf nextNo < 1000 Then
                newId = "AG000" & nextNo
            ElseIf nextNo < 10000 Then
                newId = "AG00" & nextNo
            ElseIf nextNo < 100000 Then
                newId = "AG0" & nextNo
            ElseIf nextNo < 1000000 Then
                newId = "AG" & nextNo
            Else
                MsgBox("Your Limit is Over")
            End If
            TextBox4.Text = newId
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    Private Sub TextBox3_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox3.TextChanged
        Dim SearchText As String
        ' Wrapping the text in % matches names that contain it anywhere. A % or _ typed in the box
        ' also acts as a wildcard, and an empty box matches every row with a non-null name.
        SearchText = "%" & TextBox3.Text & "%"
        Query = "select Group_ID, Group_Name, Under_Group, Remarks from accountgroup where Group_Name like @SearchText"
        ' Mono's grid mislays rows refilled into the table it shows, so it is unbound first.
        DataGridView1.DataSource = Nothing
        Dtab.Clear()
        ds = New DataSet
        Da = New MySqlDataAdapter(Query, con)
        ' Passing the text as a parameter keeps it a plain value, so quotes typed in a search do
        ' not change the query.
        Da.SelectCommand.Parameters.AddWithValue("@SearchText", SearchText)
        Da.Fill(ds, "accountgroup")
        Da.Fill(Dtab)
        DataGridView1.DataSource = Dtab
    End Sub

    ''' <summary>
    ''' Writes nextCounter back as the stored counter in the generateid row with ID 1, so the next
    ''' AutoGenID starts past the ID just used.
    ''' </summary>
    Sub UpdateID()
        idSaved = False
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "UPDATE generateid SET AccGroup='" & Convert.ToString(nextCounter) & "' Where ID='1'"
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Reached only if the update ran without throwing; the number of rows it changed is
            ' not checked.
            idSaved = True
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim BColor As New System.Drawing.Color
        ' Clears any red left by an earlier failed check before marking the next one.
        ResetColours()
        ' Fields are checked in a fixed order, and only the first empty one is marked red and
        ' focused; nothing is saved until all four have text.
        If TextBox1.Text = "" Then
            TextBox1.BackColor = Color.Red
            TextBox1.Focus()
        ElseIf TextBox2.Text = "" Then
            TextBox2.BackColor = Color.Red
            TextBox2.Focus()
        ElseIf TextBox4.Text = "" Then
            TextBox4.BackColor = Color.Red
            TextBox4.Focus()
        ElseIf ComboBox1.Text = "" Then
            ComboBox1.BackColor = Color.Red
            ComboBox1.Focus()
        Else
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.Parameters.Clear()
                cmd.CommandText = "INSERT INTO accountgroup(Group_ID, Group_Name, Under_Group, Remarks) VALUES (@GroupID, @GroupName, @UnderGroup, @Remarks)"
                cmd.Parameters.AddWithValue("@GroupID", TextBox4.Text)
                cmd.Parameters.AddWithValue("@GroupName", TextBox1.Text)
                cmd.Parameters.AddWithValue("@UnderGroup", ComboBox1.Text)
                cmd.Parameters.AddWithValue("@Remarks", TextBox2.Text)
                cmd.Connection = con
                cmd.ExecuteNonQuery()
                con.Close()
                cmd.Parameters.Clear()
                ' The counter moves only after the insert has run, so a failed insert leaves both
                ' the counter and the shown ID unchanged.
                UpdateID()
                If Not idSaved Then
                    ' The counter did not move, so the new row is taken back out and its ID stays free.
                    con.Open()
                    cmd.Parameters.Clear()
                    cmd.CommandText = "DELETE FROM accountgroup WHERE Group_ID=@GroupID"
                    cmd.Parameters.AddWithValue("@GroupID", TextBox4.Text)
                    cmd.Connection = con
                    cmd.ExecuteNonQuery()
                    con.Close()
                    cmd.Parameters.Clear()
                    Return
                End If
                ' Clear reloads the grid and draws the next ID from the counter just saved.
                Clear()
                MsgBox("Record Submitted")
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Returns the form to insert mode: it empties the fields, reloads the grid, draws a fresh ID
    ''' and enables only the Add button.
    ''' </summary>
    Sub Clear()
        ' If the search box had text, emptying it fires its TextChanged handler, which refills the
        ' grid before AGData refills it again.
        TextBox3.Text = ""
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox4.Text = ""
        ComboBox1.Text = ""
        ResetColours()
        TextBox1.Focus()
        AGData()
        AutoGenID()
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = False
    End Sub

    Private Sub ResetColours()
        TextBox1.BackColor = SystemColors.Window
        TextBox2.BackColor = SystemColors.Window
        TextBox4.BackColor = SystemColors.Window
        ComboBox1.BackColor = SystemColors.Window
    End Sub

    ''' <summary>
    ''' Updates the row whose Group_ID is in TextBox4 and never changes the ID itself; the same
    ''' fixed-order check as in Button1 runs first.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim BColor As New System.Drawing.Color
        If TextBox1.Text = "" Then
            TextBox1.BackColor = Color.Red
            TextBox1.Focus()
        ElseIf TextBox2.Text = "" Then
            TextBox2.BackColor = Color.Red
            TextBox2.Focus()
        ElseIf TextBox4.Text = "" Then
            TextBox4.BackColor = Color.Red
            TextBox4.Focus()
        ElseIf ComboBox1.Text = "" Then
            ComboBox1.BackColor = Color.Red
            ComboBox1.Focus()
        Else
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.Parameters.Clear()
                cmd.CommandText = "UPDATE accountgroup SET Group_Name=@GroupName,Under_Group=@UnderGroup,Remarks=@Remarks WHERE Group_ID=@GroupID"
                cmd.Parameters.AddWithValue("@GroupName", TextBox1.Text)
                cmd.Parameters.AddWithValue("@UnderGroup", ComboBox1.Text)
                cmd.Parameters.AddWithValue("@Remarks", TextBox2.Text)
                cmd.Parameters.AddWithValue("@GroupID", TextBox4.Text)
                cmd.Connection = con
                cmd.ExecuteNonQuery()
                con.Close()
                cmd.Parameters.Clear()
                Clear()
                MsgBox("Record Updated")
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Deletes by Group_ID alone, so only TextBox4 must be filled. The counter is not moved back,
    ''' so AutoGenID does not hand out the deleted ID again.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim BColor As New System.Drawing.Color
        If TextBox4.Text = "" Then
            TextBox4.BackColor = Color.Red
            TextBox4.Focus()
        Else
            Try

                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.Parameters.Clear()
                cmd.CommandText = "DELETE FROM accountgroup WHERE Group_ID=@GroupID"
                cmd.Parameters.AddWithValue("@GroupID", TextBox4.Text)
                cmd.Connection = con
                cmd.ExecuteNonQuery()
                con.Close()
                cmd.Parameters.Clear()
                Clear()
                MsgBox("Record Deleted")
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try

        End If
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Clear()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the current row into the fields by column position, which follows the select order
    ''' Group_ID, Group_Name, Under_Group, Remarks; hence column 3 goes to TextBox2 and column 2 to
    ''' ComboBox1.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim i As Integer
        i = DataGridView1.CurrentRow.Index
        TextBox4.Text = DataGridView1.Item(0, i).Value
        TextBox1.Text = DataGridView1.Item(1, i).Value
        TextBox2.Text = DataGridView1.Item(3, i).Value
        ComboBox1.Text = DataGridView1.Item(2, i).Value
        ' Add is disabled so that a loaded, existing ID cannot be inserted again; Clear re-enables
        ' it.
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = True
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Turns Enter into a move to the next tab stop, wrapping past the last control; marking the
    ''' key handled keeps it from reaching the box.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim objTextBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Return)) Then
                Me.SelectNextControl(objTextBox, True, True, False, True)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same Enter handling as TextBox1, so data entry can move through the fields by
    ''' keyboard alone.
    ''' </summary>
    Private Sub ComboBox1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress
        Dim objTextBox As ComboBox = CType(sender, ComboBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Return)) Then
                Me.SelectNextControl(objTextBox, True, True, False, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        Dim objTextBox As TextBox = CType(sender, TextBox)
        If Char.IsControl(e.KeyChar) Then
            If e.KeyChar.Equals(ChrW(Keys.Return)) Then
                Me.SelectNextControl(objTextBox, True, True, False, True)
                e.Handled = True
            End If
        End If
    End Sub
End Class
