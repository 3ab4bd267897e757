Imports MySql.Data.MySqlClient
Imports System.Configuration
Imports System.Drawing.Printing
Imports Spire.Barcode
''' <summary>
''' Prints labels of an item's barcode on a sheet laid out by barcodesetting row 1 (sizes in
''' inches), with the label texts chosen under Master > Item and saved in setting.
''' </summary>
Public Class BarcodePrint
    Dim con As New MySqlConnection
    Dim Sett As DataRow
    Dim LabelImage As Bitmap
    Dim Total As Integer
    Dim Printed As Integer

    Private Function Fill(ByVal sql As String, ParamArray args() As Object) As DataTable
        con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
        Dim t As New DataTable
        Using da As New MySqlDataAdapter(sql, con)
            For i As Integer = 0 To args.Length - 1
                da.SelectCommand.Parameters.AddWithValue("@p" & i, args(i))
            Next
            da.Fill(t)
        End Using
        Return t
    End Function

    Private Shared Function Flag(ByVal r As DataRow, ByVal name As String) As Boolean
        Return r IsNot Nothing AndAlso Not IsDBNull(r(name)) AndAlso CBool(r(name))
    End Function

    Private Shared Function Inch(ByVal r As DataRow, ByVal name As String, ByVal otherwise As Single) As Single
        If IsDBNull(r(name)) Then Return otherwise
        Return CSng(r(name))
    End Function

    ''' <summary>
    ''' Draws one label of the barcode in TextBox1 into LabelImage. False when a box is empty or the
    ''' item or the barcode setting is missing.
    ''' </summary>
    Private Function MakeLabel() As Boolean
        If TextBox1.Text = "" Then
            TextBox1.BackColor = Color.Red
            TextBox1.Focus()
            Return False
        ElseIf Val(TextBox2.Text) < 1 Then
            TextBox2.BackColor = Color.Red
            TextBox2.Focus()
            Return False
        End If
        Try
            Dim items As DataTable = Fill("select * from item where Barcode=@p0", TextBox1.Text)
            Dim sets As DataTable = Fill("select * from barcodesetting where ID=1")
            If items.Rows.Count = 0 Then
                MsgBox("Item not found")
                Return False
            End If
            If sets.Rows.Count = 0 Then
                MsgBox("Please save the barcode setting first")
                Return False
            End If
            Dim it As DataRow = items.Rows(0)
            Sett = sets.Rows(0)
            Dim opts As DataTable = Fill("select * from setting where ID=1")
            Dim opt As DataRow = If(opts.Rows.Count > 0, opts.Rows(0), Nothing)
            Dim cur As String = ""
            For Each r As DataRow In Fill("select Code from currency").Rows
                cur = r(0).ToString
            Next
            If cur = "INR" Then cur = New System.Globalization.RegionInfo("en-IN").CurrencySymbol
            Label5.Text = it("Item_Name").ToString

            ' The same three text lines as the label preview of the item screen.
            Dim line1 As String = "", line2 As String = "", line3 As String = ""
            If Flag(opt, "iname") Then line1 &= New String(it("Item_Name").ToString.Take(15).ToArray()) & "  "
            If Flag(opt, "pc") AndAlso it("PCode").ToString <> "" Then line1 &= it("PCode").ToString & " "
            If Flag(opt, "sc") AndAlso it("SCode").ToString <> "" Then line1 &= it("SCode").ToString & " "
            If Flag(opt, "gname") Then line1 &= " " & it("Group_Name").ToString & " "
            If Flag(opt, "sr") Then line2 &= "RATE:" & cur & it("S_Rate").ToString & " "
            If Flag(opt, "mrp") Then line2 &= "MRP:" & cur & it("MRP").ToString & " "
            If Flag(opt, "ccode") Then
                For Each r As DataRow In Fill("select Company_ID from company where Company_Name=@p0", it("Company_Name").ToString).Rows
                    line2 &= " " & r(0).ToString & " "
                Next
            End If
            For Each pair In {({"c1", "Custom1"}), ({"c2", "Custom2"}), ({"c3", "Custom3"})}
                If Flag(opt, pair(0)) AndAlso it(pair(1)).ToString <> "" Then
                    line3 &= opt(pair(1)).ToString.ToUpper & ":" & it(pair(1)).ToString & " "
                End If
            Next

            BarcodeSettings.ApplyKey(Sett("Apply_Key").ToString)
            With BarCodeControl1
                .Type = CType([Enum].Parse(GetType(BarCodeType), Sett("Barcode_Type").ToString), BarCodeType)
                .HasBorder = Flag(Sett, "Show_Border")
                If .HasBorder Then .BorderDashStyle = CType([Enum].Parse(GetType(Drawing2D.DashStyle), Sett("Border_Type").ToString), Drawing2D.DashStyle)
                .TopTextColor = Color.FromName(Sett("Fore_Color").ToString)
                .TextFont = New Font(Sett("Font_Family").ToString, CSng(Sett("Font_Size")))
                .TopTextFont = New Font(Sett("Font_Family").ToString, CSng(Sett("Font_Size")))
                .Unit = GraphicsUnit.Millimeter
                .X = CSng(Sett("Bar_Width"))
                .BarHeight = CSng(Sett("Bar_Height"))
                .ShowTopText = Flag(Sett, "Show_Text")
                Dim top As String = Sett("Top_Text").ToString
                For Each l In {line1, line2, line3}
                    If l <> "" Then top &= Environment.NewLine & l
                Next
                .TopText = top
                .TopTextAligment = StringAlignment.Center
                .ShowCheckSumChar = Flag(Sett, "Show_Checksum")
                .DpiX = CSng(Sett("DPI"))
                .DpiY = CSng(Sett("DPI"))
                .Data = TextBox1.Text
                .Data2D = TextBox1.Text
                ' One label in pixels at the printer resolution.
                .Size = New Size(CInt(CSng(Sett("Label_Width")) * .DpiX), CInt(CSng(Sett("Label_Height")) * .DpiY))
                LabelImage = New Bitmap(.Width, .Height)
                LabelImage.SetResolution(.DpiX, .DpiY)
                .DrawToBitmap(LabelImage, New Rectangle(0, 0, .Width, .Height))
            End With
            Total = CInt(Val(TextBox2.Text))
            Printed = 0
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Places the next labels on one page, row by row: the first at the left and top gaps, the next
    ''' one pitch further. The page takes Columns x Rows labels.
    ''' </summary>
    Private Sub DrawPage(ByVal g As Graphics)
        g.PageUnit = GraphicsUnit.Inch
        Dim cols As Integer = CInt(Sett("Columns"))
        Dim rows As Integer = CInt(Sett("Rows"))
        Dim n As Integer = 0
        While Printed < Total AndAlso n < cols * rows
            Dim x As Single = CSng(Sett("Left_Gap")) + (n Mod cols) * CSng(Sett("H_Pitch"))
            Dim y As Single = CSng(Sett("Top_Gap")) + (n \ cols) * CSng(Sett("V_Pitch"))
            g.DrawImage(LabelImage, x, y, CSng(Sett("Label_Width")), CSng(Sett("Label_Height")))
            n += 1
            Printed += 1
        End While
    End Sub

    ''' <summary>
    ''' Shows every page, one under the other, at 50 dots per inch.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Not MakeLabel() Then Return
        Dim w As Integer = CInt(Inch(Sett, "Width", 8.27) * 50)
        Dim h As Integer = CInt(Inch(Sett, "Height", 11.69) * 50)
        Dim pages As New List(Of Bitmap)
        Do
            Dim page As New Bitmap(w, h)
            page.SetResolution(50, 50)
            Using g As Graphics = Graphics.FromImage(page)
                g.Clear(Color.White)
                DrawPage(g)
            End Using
            pages.Add(page)
        Loop While Printed < Total
        Dim sheet As New Bitmap(w, pages.Count * (h + 10))
        Using g As Graphics = Graphics.FromImage(sheet)
            g.Clear(Color.Gray)
            For i As Integer = 0 To pages.Count - 1
                g.DrawImageUnscaled(pages(i), 0, i * (h + 10))
            Next
        End Using
        PictureBox1.Image = sheet
        Label6.Text = "Pages : " & pages.Count
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not MakeLabel() Then Return
        Try
            PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("Label", CInt(Inch(Sett, "Width", 8.27) * 100), CInt(Inch(Sett, "Height", 11.69) * 100))
            PrintDocument1.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        DrawPage(e.Graphics)
        e.HasMorePages = Printed < Total
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
