Imports MySql.Data.MySqlClient
Imports System.Configuration

Partial Public Class PurchaseInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the coded purchase price on every keystroke by reading the digit codes from the
    ''' setting row with ID 1 and putting one code per digit into TextBox51. Empty text, no matching
    ''' row or any error leaves TextBox51 empty.
    ''' </summary>
    Private Sub TextBox49_TextChanged(sender As Object, e As EventArgs) Handles TextBox49.TextChanged
        Dim ab As String = ""
        Dim count As Integer = 0
        If TextBox49.Text <> "" Then
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()
                ' Column order must match sfd0..sfd9, because column i holds the code for digit i.
                cmd.CommandText = ("select pc0,pc1,pc2,pc3,pc4,pc5,pc6,pc7,pc8,pc9 FROM setting Where ID='1'")
                cmd.Connection = con
                dr = cmd.ExecuteReader()
                ' count is never reset, so only the first returned row adds codes.
                Do While dr.Read()
                    Dim sfd0 As String, sfd1 As String, sfd2 As String, sfd3 As String, sfd4 As String, sfd5 As String, sfd6 As String, sfd7 As String, sfd8 As String, sfd9 As String
                    ' A NULL column gives an empty string, so that digit adds nothing to the coded
                    ' text.
                    sfd0 = dr(0).ToString()
                    sfd1 = dr(1).ToString()
                    sfd2 = dr(2).ToString()
                    sfd3 = dr(3).ToString()
                    sfd4 = dr(4).ToString()
                    sfd5 = dr(5).ToString()
                    sfd6 = dr(6).ToString()
                    sfd7 = dr(7).ToString()
                    sfd8 = dr(8).ToString()
                    sfd9 = dr(9).ToString()

                    ' CInt rounds fractions to the nearest even number, so "12.5" becomes 12 and
                    ' "13.5" becomes 14. Leading zeros are dropped, so "007" gives one code.
                    ' Non-numeric text throws and is caught below.
                    Dim ju As Integer = CInt(TextBox49.Text)
                    ' Splits the number into its digits, so 405 becomes {4, 0, 5} and the result
                    ' is pc4, pc0, pc5 joined in that order.
                    Dim index As Integer() = Array.ConvertAll(ju.ToString().ToCharArray(), Function(c) (Int32.Parse(c.ToString())))

                    Dim it As Integer = index.Length

                    Do While count < it
                        If index(count) = "0" Then
                            ab = ab + sfd0
                        End If
                        If index(count) = "1" Then
                            ab = ab + sfd1
                        End If
                        If index(count) = "2" Then
                            ab = ab + sfd2
                        End If
                        If index(count) = "3" Then
                            ab = ab + sfd3
                        End If
                        If index(count) = "4" Then
                            ab = ab + sfd4
                        End If
                        If index(count) = "5" Then
                            ab = ab + sfd5
                        End If
                        If index(count) = "6" Then
                            ab = ab + sfd6
                        End If
                        If index(count) = "7" Then
                            ab = ab + sfd7
                        End If
                        If index(count) = "8" Then
                            ab = ab + sfd8
                        End If
                        If index(count) = "9" Then
                            ab = ab + sfd9
                        End If
                        count = count + 1
                    Loop

                Loop
                dr.Dispose()
                con.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
                ' Closing here lets the next keystroke call Open again, since Open on an already
                ' open connection throws.
                con.Close()
            End Try
        End If
        ' Runs even when the input is empty or the query failed, so stale codes are cleared.
        TextBox51.Text = ab
    End Sub

    ''' <summary>
    ''' Same steps as TextBox49, but reads the sc0..sc9 codes from the setting row and writes them
    ''' to TextBox50.
    ''' </summary>
    Private Sub TextBox48_TextChanged(sender As Object, e As EventArgs) Handles TextBox48.TextChanged
        Dim ab As String = ""
        Dim count As Integer = 0
        If TextBox48.Text <> "" Then
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()
                cmd.CommandText = ("select sc0,sc1,sc2,sc3,sc4,sc5,sc6,sc7,sc8,sc9 FROM setting Where ID='1'")
                cmd.Connection = con
                dr = cmd.ExecuteReader()
                Do While dr.Read()
                    Dim sfd0 As String, sfd1 As String, sfd2 As String, sfd3 As String, sfd4 As String, sfd5 As String, sfd6 As String, sfd7 As String, sfd8 As String, sfd9 As String
                    sfd0 = dr(0).ToString()
                    sfd1 = dr(1).ToString()
                    sfd2 = dr(2).ToString()
                    sfd3 = dr(3).ToString()
                    sfd4 = dr(4).ToString()
                    sfd5 = dr(5).ToString()
                    sfd6 = dr(6).ToString()
                    sfd7 = dr(7).ToString()
                    sfd8 = dr(8).ToString()
                    sfd9 = dr(9).ToString()

                    Dim ju As Integer = CInt(TextBox48.Text)
                    Dim index As Integer() = Array.ConvertAll(ju.ToString().ToCharArray(), Function(c) (Int32.Parse(c.ToString())))

                    Dim it As Integer = index.Length

                    Do While count < it
                        If index(count) = "0" Then
                            ab = ab + sfd0
                        End If
                        If index(count) = "1" Then
                            ab = ab + sfd1
                        End If
                        If index(count) = "2" Then
                            ab = ab + sfd2
                        End If
                        If index(count) = "3" Then
                            ab = ab + sfd3
                        End If
                        If index(count) = "4" Then
                            ab = ab + sfd4
                        End If
                        If index(count) = "5" Then
                            ab = ab + sfd5
                        End If
                        If index(count) = "6" Then
                            ab = ab + sfd6
                        End If
                        If index(count) = "7" Then
                            ab = ab + sfd7
                        End If
                        If index(count) = "8" Then
                            ab = ab + sfd8
                        End If
                        If index(count) = "9" Then
                            ab = ab + sfd9
                        End If
                        count = count + 1
                    Loop

                Loop
                dr.Dispose()
                con.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
        TextBox50.Text = ab
    End Sub
End Class
