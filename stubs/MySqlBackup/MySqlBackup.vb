' A stand-in for MySqlBackup.NET (its MySql.Data flavour), which is not served here, with only the
' members this program calls (DatabaseManager, TransferCloud): New MySqlBackup(cmd), ExportToFile,
' ImportFromFile and Dispose. Written from those callers. The callers set cmd.Connection after
' construction, so the command is read when an export or import runs.
Imports System.Globalization
Imports System.IO
Imports System.Text

Namespace Global.MySql.Data.MySqlClient

    Public Class MySqlBackup
        Implements IDisposable

        Private ReadOnly _cmd As MySqlCommand

        Public Sub New(cmd As MySqlCommand)
            _cmd = cmd
        End Sub

        ' Writes every base table of the connection's database as a SQL script: DROP TABLE IF
        ' EXISTS, its CREATE TABLE and its rows as INSERT statements.
        Public Sub ExportToFile(filePath As String)
            Using w As New StreamWriter(filePath, False, New UTF8Encoding(False))
                w.Write("SET FOREIGN_KEY_CHECKS=0;" & vbLf)
                ' Only base tables are written here. MySqlBackup.NET's export also includes views,
                ' stored procedures, functions, triggers and events by default, so a dump from
                ' this stub lacks them.
                For Each table In BaseTables()
                    Dim name = QuoteName(table)
                    w.Write(vbLf & "DROP TABLE IF EXISTS " & name & ";" & vbLf)
                    _cmd.CommandText = "SHOW CREATE TABLE " & name
                    Using r = _cmd.ExecuteReader()
                        r.Read()
                        w.Write(r.GetString(1) & ";" & vbLf)
                    End Using
                    _cmd.CommandText = "SELECT * FROM " & name
                    Using r = _cmd.ExecuteReader()
                        Dim columns(r.FieldCount - 1) As String
                        For i = 0 To r.FieldCount - 1
                            columns(i) = QuoteName(r.GetName(i))
                        Next
                        Dim head = "INSERT INTO " & name & " (" & String.Join(",", columns) & ") VALUES ("
                        Dim values(r.FieldCount - 1) As String
                        While r.Read()
                            For i = 0 To r.FieldCount - 1
                                values(i) = SqlValue(r.GetValue(i))
                            Next
                            w.Write(head & String.Join(",", values) & ");" & vbLf)
                        End While
                    End Using
                Next
                w.Write(vbLf & "SET FOREIGN_KEY_CHECKS=1;" & vbLf)
            End Using
        End Sub

        ' Runs a script such as ExportToFile writes on the command's connection.
        Public Sub ImportFromFile(filePath As String)
            Dim script As New MySqlScript(_cmd.Connection, File.ReadAllText(filePath, Encoding.UTF8))
            script.Execute()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Private Function BaseTables() As List(Of String)
            Dim tables As New List(Of String)
            _cmd.CommandText = "SHOW FULL TABLES WHERE Table_type='BASE TABLE'"
            Using r = _cmd.ExecuteReader()
                While r.Read()
                    tables.Add(r.GetString(0))
                End While
            End Using
            Return tables
        End Function

        Private Shared Function QuoteName(name As String) As String
            Return "`" & name.Replace("`", "``") & "`"
        End Function

        Private Shared Function SqlValue(v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return "NULL"
            If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
            If TypeOf v Is Single Then Return CSng(v).ToString("R", CultureInfo.InvariantCulture)
            If TypeOf v Is Double Then Return CDbl(v).ToString("R", CultureInfo.InvariantCulture)
            If TypeOf v Is Byte OrElse TypeOf v Is SByte OrElse TypeOf v Is Short OrElse TypeOf v Is UShort OrElse
               TypeOf v Is Integer OrElse TypeOf v Is UInteger OrElse TypeOf v Is Long OrElse
               TypeOf v Is ULong OrElse TypeOf v Is Decimal Then
                Return Convert.ToString(v, CultureInfo.InvariantCulture)
            End If
            If TypeOf v Is DateTime Then Return "'" & CDate(v).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'"
            If TypeOf v Is Types.MySqlDateTime Then
                Dim d = CType(v, Types.MySqlDateTime)
                If Not d.IsValidDateTime Then Return "'0000-00-00 00:00:00'"
                Return "'" & d.GetDateTime().ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'"
            End If
            If TypeOf v Is TimeSpan Then
                Dim t = CType(v, TimeSpan)
                Return "'" & If(t < TimeSpan.Zero, "-", "") & CLng(Math.Floor(Math.Abs(t.TotalHours))).ToString(CultureInfo.InvariantCulture) &
                       t.ToString("\:mm\:ss", CultureInfo.InvariantCulture) & "'"
            End If
            If TypeOf v Is Byte() Then
                Dim bytes = CType(v, Byte())
                If bytes.Length = 0 Then Return "''"
                Return "0x" & BitConverter.ToString(bytes).Replace("-", "")
            End If
            Return "'" & MySqlHelper.EscapeString(Convert.ToString(v, CultureInfo.InvariantCulture)) & "'"
        End Function

    End Class

End Namespace
