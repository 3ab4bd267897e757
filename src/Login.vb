Imports MySql.Data.MySqlClient
Imports System.Configuration
Public Class Login
    ''' <summary>
    ''' One connection object serves both the credential check and the last-login update; each block
    ''' opens it and closes it again, also when it fails.
    ''' </summary>
    Dim con As New MySqlConnection
    Dim cmd As New MySqlCommand
    ''' <summary>
    ''' The user who logged in. The other forms read it to stamp and filter their rows.
    ''' </summary>
    Public Shared Username As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text.Trim = "" Then
            MsgBox("Please Enter User Name..")
            TextBox1.Focus()
            Exit Sub
        End If
        Dim found As Object
        Try
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd = New MySqlCommand("select Login_Name from login where Login_Name=@LoginName and Password=@Password", con)
            cmd.Parameters.AddWithValue("@LoginName", TextBox1.Text.Trim)
            ' The name is trimmed but the password is passed exactly as typed, so any spaces
            ' around it must match the stored value.
            cmd.Parameters.AddWithValue("@Password", TextBox2.Text)
            found = cmd.ExecuteScalar
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' ExecuteScalar gives Nothing when no row has this name and password.
        If found Is Nothing Then
            MsgBox("Invalid User Name or Password..")
            TextBox2.Clear()
            TextBox2.Focus()
            Exit Sub
        End If
        ' The name as stored in the table is kept, not the typed text, and the Last_Login update
        ' below filters by it.
        Username = found
        UpdateDB.UpgradeSchema()
        BeltaVan.Show()
        ' A failed stamp only shows its message; the user stays logged in and this form still
        ' hides.
        Try
            con.Open()
            cmd = New MySqlCommand("update login set Last_Login=@LastLogin where Login_Name=@LoginName", con)
            cmd.Parameters.AddWithValue("@LastLogin", DateTime.Now)
            cmd.Parameters.AddWithValue("@LoginName", Username)
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        TextBox2.Clear()
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
