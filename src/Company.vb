Imports MySql.Data.MySqlClient
Imports System.Configuration
Public Class Company
    ''' <summary>
    ''' A single connection is opened and closed around each command, and the adapters open it on
    ''' their own.
    ''' </summary>
    Dim con As New MySqlConnection
    Dim cmd As New MySqlCommand
    ''' <summary>
    ''' ds is filled alongside Dtab, but the grid is bound to Dtab.
    ''' </summary>
    Dim ds As DataSet
    Dim Da As New MySqlDataAdapter
    Dim Dtab As New DataTable
    ''' <summary>
    ''' nextCounter holds the counter value behind the code AutoGenID shows. UpdateID writes this
    ''' value back after a successful insert.
    ''' </summary>
    Dim nextCounter As Integer
    ''' <summary>
    ''' UpdateID sets this flag, and Button1 reads it to decide whether the inserted row stays.
    ''' </summary>
    Dim idSaved As Boolean
    Dim Query As String

    Private Sub Company_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox2.Focus()
        ' The grid is loaded first, then the next free code is shown in TextBox1.
        CompanyData()
        AutoGenID()
        ' Update and Delete stay off until a grid row is picked.
        Button2.Enabled = False
        Button3.Enabled = False
    End Sub

    Sub CompanyData()
        con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
        ' Dtab is cleared first so reloading does not duplicate rows in the grid.
        Dtab.Clear()
        ds = New DataSet
        Da = New MySqlDataAdapter("select Company_ID, Company_Name, Contact_Person, Phone, Mobile, Email, Address, Remark from company", con)
        Da.Fill(ds, "company")
        Da.Fill(Dtab)
        DataGridView1.DataSource = Dtab
    End Sub

    ''' <summary>
    ''' The next company code from the Company counter of generateid, e.g. a stored 7 gives CM000008.
    ''' The counter is written back only after a save.
    ''' </summary>
    Sub AutoGenID()
        ' A missing generateid row makes ExecuteScalar return Nothing, which converts to 0, giving
        ' CM000001. A NULL counter fails conversion and is reported by the Catch.
        Dim nextNo As Integer = 0
        Try
            Dim newId As String
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            newId = "CM00000"
            cmd = New MySqlCommand("Select Company from generateid where ID=1", con)
            nextNo = cmd.ExecuteScalar
            nextNo = nextNo + 1
            nextCounter = nextNo
            ' The number is padded to six digits after "CM": 8 gives CM000008, 45 gives CM000045
            ' and 123456 gives CM123456.
            If nextNo < 10 Then
                newId = "CM00000" & nextNo
            ElseIf nextNo < 100 Then
                newId = "CM0000" & nextNo
            ElseIf nextNo < 1000 Then
                newId = "CM000" & nextNo
            ElseIf nextNo < 10000 Then
                newId = "CM00" & nextNo
            ElseIf nextNo < 100000 Then
                newId = "CM0" & nextNo
            ElseIf nextNo < 1000000 Then
                newId = "CM" & nextNo
            Else
                MsgBox("Your Limit is Over")
            End If
            TextBox1.Text = newId
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    Sub UpdateID()
        ' The flag starts False, so any failure below leaves it False for the caller.
        idSaved = False
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.Parameters.Clear()
            cmd.CommandText = "UPDATE generateid SET Company=@Company Where ID=1"
            cmd.Parameters.AddWithValue("@Company", nextCounter)
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            idSaved = True
            cmd.Parameters.Clear()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Code and name are required. Open item screens reload their company lists.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        TextBox1.BackColor = SystemColors.Window
        If TextBox1.Text = "" Then
            TextBox1.BackColor = Color.Red
            TextBox1.Focus()
        ElseIf TextBox2.Text = "" Then
            TextBox2.BackColor = Color.Red
            TextBox2.Focus()
        Else
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.CommandText = "INSERT INTO company(Company_ID, Company_Name, Contact_Person, Phone, Mobile, Email, Address, Remark) VALUES (@CompanyID, @CompanyName, @ContactPerson, @Phone, @Mobile, @Email, @Address, @Remark)"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@CompanyID", TextBox1.Text)
                cmd.Parameters.AddWithValue("@CompanyName", TextBox2.Text)
                cmd.Parameters.AddWithValue("@ContactPerson", TextBox3.Text)
                cmd.Parameters.AddWithValue("@Phone", TextBox4.Text)
                cmd.Parameters.AddWithValue("@Mobile", TextBox5.Text)
                cmd.Parameters.AddWithValue("@Email", TextBox6.Text)
                cmd.Parameters.AddWithValue("@Address", TextBox7.Text)
                cmd.Parameters.AddWithValue("@Remark", TextBox8.Text)
                cmd.Connection = con
                cmd.ExecuteNonQuery()
                ' The connection must be closed before UpdateID, which opens it again. Opening a
                ' connection that is already open throws.
                con.Close()
                cmd.Parameters.Clear()
                UpdateID()
                If Not idSaved Then
                    ' The counter did not move, so the new row is taken back out and its ID stays
                    ' free.
                    con.Open()
                    cmd.Parameters.Clear()
                    cmd.CommandText = "DELETE FROM company WHERE Company_ID=@CompanyID"
                    cmd.Parameters.AddWithValue("@CompanyID", TextBox1.Text)
                    cmd.Connection = con
                    cmd.ExecuteNonQuery()
                    con.Close()
                    cmd.Parameters.Clear()
                    Return
                End If
                Clear()
                ' Every open Item form has AutoLoad called on it after a successful save.
                For Each f As Form In Application.OpenForms
                    If TypeOf f Is Item Then
                        CType(f, Item).AutoLoad()
                    End If
                Next
                MsgBox("Record Submitted")
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Clear resets the form to add mode. Blanking TextBox9 runs its search, and CompanyData then
    ''' reloads the full list. TextBox1 is not blanked here, because AutoGenID overwrites it with
    ''' the next code.
    ''' </summary>
    Sub Clear()
        TextBox9.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox2.BackColor = SystemColors.Window
        TextBox2.Focus()
        CompanyData()
        AutoGenID()
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = False
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Only the name is checked. The row to change is picked by the code a grid click put in
        ' TextBox1.
        If TextBox2.Text = "" Then
            TextBox2.BackColor = Color.Red
            TextBox2.Focus()
        Else
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()
                cmd.CommandText = "UPDATE company SET Company_Name=@CompanyName, Contact_Person=@ContactPerson, Phone=@Phone, Mobile=@Mobile, Email=@Email, Address=@Address, Remark=@Remark WHERE Company_ID=@CompanyID"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@CompanyID", TextBox1.Text)
                cmd.Parameters.AddWithValue("@CompanyName", TextBox2.Text)
                cmd.Parameters.AddWithValue("@ContactPerson", TextBox3.Text)
                cmd.Parameters.AddWithValue("@Phone", TextBox4.Text)
                cmd.Parameters.AddWithValue("@Mobile", TextBox5.Text)
                cmd.Parameters.AddWithValue("@Email", TextBox6.Text)
                cmd.Parameters.AddWithValue("@Address", TextBox7.Text)
                cmd.Parameters.AddWithValue("@Remark", TextBox8.Text)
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

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.Parameters.Clear()
            ' The row deleted is the one whose code is in TextBox1, which is set by a grid click.
            cmd.CommandText = "DELETE FROM company WHERE Company_ID=@CompanyID"
            cmd.Parameters.AddWithValue("@CompanyID", TextBox1.Text)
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
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Clear()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub TextBox9_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox9.TextChanged
        ' The text is wrapped in % on both sides, so "ab" matches any name containing "ab". An
        ' empty box matches every non-NULL name.
        Query = "select Company_ID, Company_Name, Contact_Person, Phone, Mobile, Email, Address, Remark from company where Company_Name like @SearchText"
        Dtab.Clear()
        Da = New MySqlDataAdapter(Query, con)
        Da.SelectCommand.Parameters.AddWithValue("@SearchText", "%" & TextBox9.Text & "%")
        Da.Fill(Dtab)
        DataGridView1.DataSource = Dtab
    End Sub

    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Cell indexes 0 to 7 follow the column order of the select in CompanyData and
        ' TextBox9_TextChanged.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim i As Integer = DataGridView1.CurrentRow.Index
        TextBox1.Text = DataGridView1.Item(0, i).Value.ToString
        TextBox2.Text = DataGridView1.Item(1, i).Value.ToString
        TextBox3.Text = DataGridView1.Item(2, i).Value.ToString
        TextBox4.Text = DataGridView1.Item(3, i).Value.ToString
        TextBox5.Text = DataGridView1.Item(4, i).Value.ToString
        TextBox6.Text = DataGridView1.Item(5, i).Value.ToString
        TextBox7.Text = DataGridView1.Item(6, i).Value.ToString
        TextBox8.Text = DataGridView1.Item(7, i).Value.ToString
        ' Once a row is loaded, Add is disabled and Update and Delete are enabled, until Clear
        ' reverses this.
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = True
        TextBox2.Focus()
    End Sub

    Private Sub TextBox_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress, TextBox3.KeyPress, TextBox4.KeyPress, TextBox5.KeyPress, TextBox6.KeyPress, TextBox7.KeyPress, TextBox8.KeyPress
        ' Enter moves focus to the next control in tab order, and Handled keeps the Enter key from
        ' reaching the box. TextBox1 and TextBox9 are not in this handler's list.
        If e.KeyChar.Equals(ChrW(Keys.Return)) Then
            Me.SelectNextControl(CType(sender, Control), True, True, False, True)
            e.Handled = True
        End If
    End Sub
End Class
