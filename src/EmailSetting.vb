Imports MySql.Data.MySqlClient
Public Class EmailSetting
    ''' <summary>
    ''' One connection object is shared by every method here; each use sets its connection string
    ''' from the "MySQLConn" entry, opens it, and closes it in both the success and the error
    ''' branch.
    ''' </summary>
    Dim con As New MySqlConnection()
    Dim con1 As New MySqlConnection()
    Dim cmd As New MySqlCommand
    Dim cmd1 As New MySqlCommand
    Dim dr As MySqlDataReader
    Dim ds As DataSet
    Dim Da As New MySqlDataAdapter
    Dim Dtab As New DataTable
    Dim Dtab1 As New DataTable
    Dim Dtab2 As New DataTable
    Dim Dtab3 As New DataTable
    Dim nextCounter As Integer

    ''' <summary>
    ''' Fills the form as soon as it opens, so saved settings or the defaults are visible before any
    ''' button is used.
    ''' </summary>
    Private Sub EmailSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Existing()
    End Sub



    ''' <summary>
    ''' Shows the defaults (smtp.gmail.com, port 587, empty address and password) first. These are
    ''' overwritten only when a row with ID 1 exists, so an empty table or a failed query leaves the
    ''' defaults on screen.
    ''' </summary>
    Sub Existing()
        TextBox1.Text = "smtp.gmail.com"
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = "587"
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString().Trim()
            con.Open()
            cmd.CommandText = "select * FROM emailsetting where ID='1'"
            cmd.Connection = con
            dr = cmd.ExecuteReader()
            If dr.Read Then
                ' Columns are read by position (1, 2, 4 and 5), with position 3 skipped, so
                ' reordering the table's columns would put the wrong values in the boxes.
                TextBox1.Text = (dr(1)).ToString()
                TextBox2.Text = (dr(2)).ToString()
                TextBox3.Text = (dr(4)).ToString()
                TextBox4.Text = (dr(5)).ToString()
                ' The save button reads "Change" only once a stored row has been found; otherwise
                ' it keeps its designer caption.
                Button2.Text = "Change"
            End If
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' All four boxes are reset first, so a red mark left by an earlier failed attempt clears
        ' once that box is filled.
        TextBox1.BackColor = SystemColors.Window
        TextBox2.BackColor = SystemColors.Window
        TextBox3.BackColor = SystemColors.Window
        TextBox4.BackColor = SystemColors.Window
        ' Because the checks use ElseIf, only the first empty box is marked and focused per click,
        ' in the order server, address, password, port.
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
        Else


            ' This flag picks between update and insert. If the lookup throws, it stays False and
            ' the insert path runs.
            Dim valid As Boolean = False
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString().Trim()
                con.Open()
                cmd.CommandText = "select * FROM emailsetting where ID='1'"
                cmd.Connection = con
                dr = cmd.ExecuteReader()
                If dr.Read() Then
                    valid = True
                End If
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try

            If valid = True Then
                Try
                    con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString().Trim()
                    con.Open()
                    ' @Email fills both EMail_From and Credentials_Email, so the sender address
                    ' and the login address are always stored as the same value.
                    cmd1.CommandText = "UPDATE emailsetting SET SmtpServer_Name=@SmtpServer,EMail_From=@Email, Credentials_Email=@Email, Credentials_Password=@Password, Smtp_Port=@Port WHERE ID='1'"
                    cmd1.Parameters.Clear()
                    cmd1.Parameters.AddWithValue("@SmtpServer", TextBox1.Text)
                    cmd1.Parameters.AddWithValue("@Email", TextBox2.Text)
                    cmd1.Parameters.AddWithValue("@Password", TextBox3.Text)
                    ' The port is sent as the box's text, with no numeric check before saving.
                    cmd1.Parameters.AddWithValue("@Port", TextBox4.Text)
                    cmd1.Connection = con
                    cmd1.ExecuteNonQuery()
                    MsgBox("Email Setting Updated...")
                    con.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    con.Close()
                End Try
            Else
                Try
                    con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString().Trim()
                    con.Open()
                    ' No ID is supplied here, so the ID this row receives is left to the database,
                    ' while Existing reads back only the row with ID 1.
                    cmd1.CommandText = "INSERT INTO emailsetting(SmtpServer_Name, EMail_From, Credentials_Email, Credentials_Password, Smtp_Port) VALUES (@SmtpServer,@Email,@Email,@Password,@Port)"
                    cmd1.Parameters.Clear()
                    cmd1.Parameters.AddWithValue("@SmtpServer", TextBox1.Text)
                    cmd1.Parameters.AddWithValue("@Email", TextBox2.Text)
                    cmd1.Parameters.AddWithValue("@Password", TextBox3.Text)
                    cmd1.Parameters.AddWithValue("@Port", TextBox4.Text)
                    cmd1.Connection = con
                    cmd1.ExecuteNonQuery()
                    MsgBox("Email Setting Saved...")
                    con.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    con.Close()
                    ' Only a failed insert leaves early. A failed update still falls through to
                    ' the reload below.
                    Exit Sub
                End Try

            End If
            ' Reloads from the database so the boxes and the button caption show what was actually
            ' stored.
            Existing()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Discards unsaved edits by reloading the stored row, or the defaults if there is none.
        Existing()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
