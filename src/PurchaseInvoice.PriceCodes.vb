' Turns a typed price into a coded string by replacing each decimal digit with a code stored in
' the settings table. Each handler runs on every text change of its input box: it opens the shared
' con connection, reads the ten code columns of the setting row whose ID is 1, maps each digit
' through those columns and writes the joined result to its paired output box. The TextBox49
' handler uses the pc columns and fills TextBox51, and the TextBox48 handler uses the sc columns
' and fills TextBox50. Both reuse the same con, cmd and dr fields and close con on the success and
' the error path.
Imports MySql.Data.MySqlClient
Imports System.Configuration

Partial Public Class PurchaseInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the pc code on every keystroke, so each character typed costs one database round
    ''' trip.
    ''' </summary>
    Private Sub TextBox49_TextChanged(sender As Object, e As EventArgs) Handles TextBox49.TextChanged
        Dim priceCode As String = ""
        Dim pos As Integer = 0
        ' Empty input skips the query entirely and falls through to clear TextBox51.
        If TextBox49.Text <> "" Then
            Try
                ' The connection string is reassigned before every Open because con is shared with
                ' the other handler.
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()
                ' Column order must match code0..code9, because column i holds the code for digit i.
                cmd.CommandText = "select pc0,pc1,pc2,pc3,pc4,pc5,pc6,pc7,pc8,pc9 FROM setting Where ID='1'"
                cmd.Connection = con
                ' If no row has ID 1, the loop body never runs and the output ends up empty.
                dr = cmd.ExecuteReader()
                ' pos is never reset, so only the first returned row adds codes.
                Do While dr.Read()
                    ' Column i of the row holds the code for digit i, so code0 through code9 form
                    ' a lookup table indexed by digit.
                    Dim code0 As String, code1 As String, code2 As String, code3 As String, code4 As String, code5 As String, code6 As String, code7 As String, code8 As String, code9 As String
                    code0 = dr(0).ToString()
                    code1 = dr(1).ToString()
                    code2 = dr(2).ToString()
                    code3 = dr(3).ToString()
                    code4 = dr(4).ToString()
                    code5 = dr(5).ToString()
                    code6 = dr(6).ToString()
                    code7 = dr(7).ToString()
                    code8 = dr(8).ToString()
                    code9 = dr(9).ToString()

                    ' CInt throws on non-numeric or out-of-range text, which lands in the Catch
                    ' before anything is appended. Fractional text is rounded first, and leading
                    ' zeros vanish, so "007" yields only code7.
                    Dim price As Integer = CInt(TextBox49.Text)
                    ' Splits the number's decimal text into single digits, most significant first.
                    ' A negative value puts "-" in the text, and parsing it throws.
                    Dim digits As Integer() = Array.ConvertAll(price.ToString().ToCharArray(), Function(c) (Int32.Parse(c.ToString())))

                    Dim digitCount As Integer = digits.Length

                    ' Worked example: input 305 gives digits 3, 0, 5, so the result is code3
                    ' followed by code0 followed by code5.
                    Do While pos < digitCount
                        If digits(pos) = "0" Then
                            priceCode = priceCode + code0
                        End If
                        If digits(pos) = "1" Then
                            priceCode = priceCode + code1
                        End If
                        If digits(pos) = "2" Then
                            priceCode = priceCode + code2
                        End If
                        If digits(pos) = "3" Then
                            priceCode = priceCode + code3
                        End If
                        If digits(pos) = "4" Then
                            priceCode = priceCode + code4
                        End If
                        If digits(pos) = "5" Then
                            priceCode = priceCode + code5
                        End If
                        If digits(pos) = "6" Then
                            priceCode = priceCode + code6
                        End If
                        If digits(pos) = "7" Then
                            priceCode = priceCode + code7
                        End If
                        If digits(pos) = "8" Then
                            priceCode = priceCode + code8
                        End If
                        If digits(pos) = "9" Then
                            priceCode = priceCode + code9
                        End If
                        pos = pos + 1
                    Loop

                Loop
                ' The reader must be disposed before the next handler reuses cmd and con.
                dr.Dispose()
                con.Close()

            Catch ex As Exception
                ' The error text is shown to the user and the output is still overwritten below
                ' with whatever was built, usually empty.
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
        ' Runs on every path, so clearing the input or a failure also clears the coded output.
        TextBox51.Text = priceCode
    End Sub

    ''' <summary>
    ''' Same digit mapping as the TextBox49 handler, but it reads the sc columns and writes to
    ''' TextBox50.
    ''' </summary>
    Private Sub TextBox48_TextChanged(sender As Object, e As EventArgs) Handles TextBox48.TextChanged
        Dim priceCode As String = ""
        Dim pos As Integer = 0
        If TextBox48.Text <> "" Then
            Try
                con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim()
                con.Open()
                ' Column order must stay sc0..sc9 so that index i still yields the code for digit
                ' i.
                cmd.CommandText = "select sc0,sc1,sc2,sc3,sc4,sc5,sc6,sc7,sc8,sc9 FROM setting Where ID='1'"
                cmd.Connection = con
                dr = cmd.ExecuteReader()
                Do While dr.Read()
                    Dim code0 As String, code1 As String, code2 As String, code3 As String, code4 As String, code5 As String, code6 As String, code7 As String, code8 As String, code9 As String
                    code0 = dr(0).ToString()
                    code1 = dr(1).ToString()
                    code2 = dr(2).ToString()
                    code3 = dr(3).ToString()
                    code4 = dr(4).ToString()
                    code5 = dr(5).ToString()
                    code6 = dr(6).ToString()
                    code7 = dr(7).ToString()
                    code8 = dr(8).ToString()
                    code9 = dr(9).ToString()

                    ' Same conversion rules as the pc path: bad or negative input raises an
                    ' exception that the Catch reports.
                    Dim price As Integer = CInt(TextBox48.Text)
                    Dim digits As Integer() = Array.ConvertAll(price.ToString().ToCharArray(), Function(c) (Int32.Parse(c.ToString())))

                    Dim digitCount As Integer = digits.Length

                    Do While pos < digitCount
                        If digits(pos) = "0" Then
                            priceCode = priceCode + code0
                        End If
                        If digits(pos) = "1" Then
                            priceCode = priceCode + code1
                        End If
                        If digits(pos) = "2" Then
                            priceCode = priceCode + code2
                        End If
                        If digits(pos) = "3" Then
                            priceCode = priceCode + code3
                        End If
                        If digits(pos) = "4" Then
                            priceCode = priceCode + code4
                        End If
                        If digits(pos) = "5" Then
                            priceCode = priceCode + code5
                        End If
                        If digits(pos) = "6" Then
                            priceCode = priceCode + code6
                        End If
                        If digits(pos) = "7" Then
                            priceCode = priceCode + code7
                        End If
                        If digits(pos) = "8" Then
                            priceCode = priceCode + code8
                        End If
                        If digits(pos) = "9" Then
                            priceCode = priceCode + code9
                        End If
                        pos = pos + 1
                    Loop

                Loop
                dr.Dispose()
                con.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If
        ' An empty input, a missing settings row or a failed conversion all leave TextBox50 empty.
        TextBox50.Text = priceCode
    End Sub
End Class
