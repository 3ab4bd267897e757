Imports MySql.Data.MySqlClient
Imports System.Configuration
Imports System.Drawing.Printing
Imports Spire.Barcode
''' <summary>
''' Prints labels of an item's barcode on a sheet laid out by barcodesetting row 1 (sizes in
''' inches), with the label texts chosen under Master > Item and saved in setting.
''' </summary>
Public Class BarcodePrint
    ''' <summary>
    ''' One connection serves every query on the form. Each reader block opens and closes it around
    ''' its own query. The adapters' Fill calls open and close it themselves when it is closed.
    ''' </summary>
    Dim con As New MySqlConnection
    ''' <summary>
    ''' One command object is reused for each reader query, so its parameters are cleared before
    ''' each reuse.
    ''' </summary>
    Dim cmd As New MySqlCommand
    Dim dr As MySqlDataReader
    Dim Da As New MySqlDataAdapter
    ''' <summary>
    ''' Dtab holds the item row and Dtab1 the barcodesetting row. Both are cleared before each fill,
    ''' so a second click replaces the rows instead of appending to them.
    ''' </summary>
    Dim Dtab As New DataTable
    Dim Dtab1 As New DataTable
    ''' <summary>
    ''' The barcodesetting row stays here after MakeLabel returns. DrawPage reads gaps, pitches,
    ''' columns, rows and label size from it, so DrawPage must only run after a successful
    ''' MakeLabel.
    ''' </summary>
    Dim Sett As DataRow
    ''' <summary>
    ''' Sheet size in inches. Button1 multiplies it by 50 for preview pixels, and Button2 by 100 for
    ''' a paper size in hundredths of an inch.
    ''' </summary>
    Dim PageWidth As Single
    Dim PageHeight As Single
    ''' <summary>
    ''' One label is rendered once into this bitmap, and the same image is drawn for every copy.
    ''' </summary>
    Dim LabelImage As Bitmap
    ''' <summary>
    ''' Total is the number of copies requested, and Printed counts the copies placed so far.
    ''' DrawPage advances Printed, and callers stop once it reaches Total. MakeLabel resets both
    ''' values, so each click starts from the first label.
    ''' </summary>
    Dim Total As Integer
    Dim Printed As Integer

    ''' <summary>
    ''' Draws one label of the barcode in TextBox1 into LabelImage. False when a box is empty or the
    ''' item or the barcode setting is missing.
    ''' </summary>
    Private Function MakeLabel() As Boolean
        ' Both boxes go back to normal colour first, so a red mark left by an earlier failed
        ' attempt clears.
        TextBox1.BackColor = SystemColors.Window
        TextBox2.BackColor = SystemColors.Window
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
            con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            Dtab.Clear()
            Da = New MySqlDataAdapter("select * from item where Barcode=@Barcode", con)
            Da.SelectCommand.Parameters.AddWithValue("@Barcode", TextBox1.Text)
            Da.Fill(Dtab)
            Dtab1.Clear()
            Da = New MySqlDataAdapter("select * from barcodesetting where ID=1", con)
            Da.Fill(Dtab1)
            ' Both queries have already run before either result is checked.
            If Dtab.Rows.Count = 0 Then
                MsgBox("Item not found")
                Return False
            End If
            If Dtab1.Rows.Count = 0 Then
                MsgBox("Please save the barcode setting first")
                Return False
            End If
            Dim it As DataRow = Dtab.Rows(0)
            Sett = Dtab1.Rows(0)
            ' The sheet size in inches; without one an A4 sheet (8.27 x 11.69 in).
            If IsDBNull(Sett.Item("Width")) Then
                PageWidth = 8.27
            Else
                PageWidth = CSng(Sett.Item("Width"))
            End If
            If IsDBNull(Sett.Item("Height")) Then
                PageHeight = 11.69
            Else
                PageHeight = CSng(Sett.Item("Height"))
            End If

            ' The label options saved under Master > Item. Without a setting row every option stays off.
            Dim iname As Boolean = False
            Dim pc As Boolean = False
            Dim sc As Boolean = False
            Dim gname As Boolean = False
            Dim sr As Boolean = False
            Dim mrp As Boolean = False
            Dim ccode As Boolean = False
            Dim c1 As Boolean = False
            Dim c2 As Boolean = False
            Dim c3 As Boolean = False
            Dim customName1 As String = ""
            Dim customName2 As String = ""
            Dim customName3 As String = ""
            ' Options come from setting row 1. A NULL column gives "" through ToString, so that
            ' option keeps its False default. Any other value is converted to Boolean implicitly.
            con.Open()
            cmd.Parameters.Clear()
            cmd.CommandText = "select * from setting where ID=1"
            cmd.Connection = con
            dr = cmd.ExecuteReader
            While dr.Read
                If dr.Item("iname").ToString <> "" Then
                    iname = dr.Item("iname")
                End If
                If dr.Item("pc").ToString <> "" Then
                    pc = dr.Item("pc")
                End If
                If dr.Item("sc").ToString <> "" Then
                    sc = dr.Item("sc")
                End If
                If dr.Item("gname").ToString <> "" Then
                    gname = dr.Item("gname")
                End If
                If dr.Item("sr").ToString <> "" Then
                    sr = dr.Item("sr")
                End If
                If dr.Item("mrp").ToString <> "" Then
                    mrp = dr.Item("mrp")
                End If
                If dr.Item("ccode").ToString <> "" Then
                    ccode = dr.Item("ccode")
                End If
                If dr.Item("c1").ToString <> "" Then
                    c1 = dr.Item("c1")
                End If
                If dr.Item("c2").ToString <> "" Then
                    c2 = dr.Item("c2")
                End If
                If dr.Item("c3").ToString <> "" Then
                    c3 = dr.Item("c3")
                End If
                ' The three custom field captions are copied whether or not their options are on.
                customName1 = dr.Item("Custom1").ToString
                customName2 = dr.Item("Custom2").ToString
                customName3 = dr.Item("Custom3").ToString
            End While
            dr.Close()
            con.Close()

            ' If currency has several rows, the last Code read wins. "INR" is replaced by the
            ' currency symbol of the en-IN region, and any other code is printed as it stands.
            Dim cur As String = ""
            con.Open()
            cmd.CommandText = "select Code from currency"
            cmd.Connection = con
            dr = cmd.ExecuteReader
            While dr.Read
                cur = dr.Item(0).ToString
            End While
            dr.Close()
            con.Close()
            If cur = "INR" Then
                Dim india As New System.Globalization.RegionInfo("en-IN")
                cur = india.CurrencySymbol
            End If
            Label5.Text = it.Item("Item_Name").ToString

            ' The same three text lines as the label preview of the item screen.
            Dim line1 As String = ""
            Dim line2 As String = ""
            Dim line3 As String = ""
            If iname = True Then
                ' At most the first 15 characters of the name. A shorter name is kept whole.
                line1 = line1 & Microsoft.VisualBasic.Left(it.Item("Item_Name").ToString, 15) & "  "
            End If
            ' PCode, SCode and the custom fields are added only when the item has a value. The
            ' group name is added even when it is empty, wrapped in spaces.
            If pc = True Then
                If it.Item("PCode").ToString <> "" Then
                    line1 = line1 & it.Item("PCode").ToString & " "
                End If
            End If
            If sc = True Then
                If it.Item("SCode").ToString <> "" Then
                    line1 = line1 & it.Item("SCode").ToString & " "
                End If
            End If
            If gname = True Then
                line1 = line1 & " " & it.Item("Group_Name").ToString & " "
            End If
            If sr = True Then
                ' With cur "$" and S_Rate 45 this adds "RATE:$45 ". MRP follows the same pattern.
                line2 = line2 & "RATE:" & cur & it.Item("S_Rate").ToString & " "
            End If
            If mrp = True Then
                line2 = line2 & "MRP:" & cur & it.Item("MRP").ToString & " "
            End If
            ' The company ID is found by the item's company name. Every matching row is appended
            ' to line2, each wrapped in spaces.
            If ccode = True Then
                con.Open()
                cmd.CommandText = "select Company_ID from company where Company_Name=@CompanyName"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@CompanyName", it.Item("Company_Name").ToString)
                cmd.Connection = con
                dr = cmd.ExecuteReader
                While dr.Read
                    line2 = line2 & " " & dr.Item(0).ToString & " "
                End While
                dr.Close()
                cmd.Parameters.Clear()
                con.Close()
            End If
            If c1 = True Then
                If it.Item("Custom1").ToString <> "" Then
                    ' A caption "size" and a value "XL" give "SIZE:XL ".
                    line3 = line3 & customName1.ToUpper & ":" & it.Item("Custom1").ToString & " "
                End If
            End If
            If c2 = True Then
                If it.Item("Custom2").ToString <> "" Then
                    line3 = line3 & customName2.ToUpper & ":" & it.Item("Custom2").ToString & " "
                End If
            End If
            If c3 = True Then
                If it.Item("Custom3").ToString <> "" Then
                    line3 = line3 & customName3.ToUpper & ":" & it.Item("Custom3").ToString & " "
                End If
            End If

            ' The stored key is applied before any barcode property is set.
            BarcodeSettings.ApplyKey(Sett.Item("Apply_Key").ToString)
            ' The type is stored as the enum member's name. An unknown name makes Enum.Parse
            ' throw, which the Catch reports before returning False.
            BarCodeControl1.Type = CType([Enum].Parse(GetType(BarCodeType), Sett.Item("Barcode_Type").ToString), BarCodeType)
            If IsDBNull(Sett.Item("Show_Border")) Then
                BarCodeControl1.HasBorder = False
            Else
                BarCodeControl1.HasBorder = CBool(Sett.Item("Show_Border"))
            End If
            ' The dash style is parsed only when a border is on, so Border_Type can be empty
            ' without a border.
            If BarCodeControl1.HasBorder = True Then
                BarCodeControl1.BorderDashStyle = CType([Enum].Parse(GetType(Drawing2D.DashStyle), Sett.Item("Border_Type").ToString), Drawing2D.DashStyle)
            End If
            BarCodeControl1.TopTextColor = BarcodeSetting.SavedColor(Sett.Item("Fore_Color").ToString)
            BarCodeControl1.TextFont = New Font(Sett.Item("Font_Family").ToString, CSng(Sett.Item("Font_Size")))
            BarCodeControl1.TopTextFont = New Font(Sett.Item("Font_Family").ToString, CSng(Sett.Item("Font_Size")))
            ' Bar_Width and Bar_Height below are given in this millimetre unit.
            BarCodeControl1.Unit = GraphicsUnit.Millimeter
            BarCodeControl1.X = CSng(Sett.Item("Bar_Width"))
            BarCodeControl1.BarHeight = CSng(Sett.Item("Bar_Height"))
            If IsDBNull(Sett.Item("Show_Text")) Then
                BarCodeControl1.ShowTopText = False
            Else
                BarCodeControl1.ShowTopText = CBool(Sett.Item("Show_Text"))
            End If
            ' The saved top text comes first, then each non-empty line on its own line. With
            ' Top_Text "SHOP" and only line2 set, the text is "SHOP", a newline, then line2. An
            ' empty Top_Text makes the text start with a newline.
            Dim top As String = Sett.Item("Top_Text").ToString
            If line1 <> "" Then
                top = top & Environment.NewLine & line1
            End If
            If line2 <> "" Then
                top = top & Environment.NewLine & line2
            End If
            If line3 <> "" Then
                top = top & Environment.NewLine & line3
            End If
            BarCodeControl1.TopText = top
            BarCodeControl1.TopTextAligment = StringAlignment.Center
            If IsDBNull(Sett.Item("Show_Checksum")) Then
                BarCodeControl1.ShowCheckSumChar = False
            Else
                BarCodeControl1.ShowCheckSumChar = CBool(Sett.Item("Show_Checksum"))
            End If
            ' One DPI value serves both axes, so the label is not stretched.
            BarCodeControl1.DpiX = CSng(Sett.Item("DPI"))
            BarCodeControl1.DpiY = CSng(Sett.Item("DPI"))
            BarCodeControl1.Data = TextBox1.Text
            BarCodeControl1.Data2D = TextBox1.Text
            ' One label in pixels at the printer resolution.
            BarCodeControl1.Size = New Size(CInt(CSng(Sett.Item("Label_Width")) * BarCodeControl1.DpiX), CInt(CSng(Sett.Item("Label_Height")) * BarCodeControl1.DpiY))
            ' The bitmap matches the control's pixel size. For example, a 2 in label at 200 DPI
            ' gives 400 px. Its resolution is set to the same DPI.
            LabelImage = New Bitmap(BarCodeControl1.Width, BarCodeControl1.Height)
            LabelImage.SetResolution(BarCodeControl1.DpiX, BarCodeControl1.DpiY)
            BarCodeControl1.DrawToBitmap(LabelImage, New Rectangle(0, 0, BarCodeControl1.Width, BarCodeControl1.Height))
            ' CInt rounds halves to even, so a count of "3.5" gives 4 labels.
            Total = CInt(Val(TextBox2.Text))
            Printed = 0
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Closing here keeps the connection from being left open if a reader step failed,
            ' which would make the next Open throw.
            con.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Places the next labels on one page, row by row: the first at the left and top gaps, the next
    ''' one pitch further. The page takes Columns x Rows labels.
    ''' </summary>
    Private Sub DrawPage(ByVal g As Graphics)
        ' With the page unit in inches, the gaps, pitches and label size stored in inches are used
        ' directly as coordinates.
        g.PageUnit = GraphicsUnit.Inch
        Dim cols As Integer = CInt(Sett("Columns"))
        Dim rows As Integer = CInt(Sett("Rows"))
        Dim n As Integer = 0
        ' The loop stops when all copies are placed or the page is full. With 3 columns, 2 rows
        ' and Total 8, page one takes 6 labels and page two takes 2.
        While Printed < Total AndAlso n < cols * rows
            ' Labels fill left to right, then go down. For n = 4 with 3 columns, n Mod 3 = 1 and n
            ' \ 3 = 1, so the label goes one horizontal pitch and one vertical pitch from the
            ' first.
            Dim x As Single = CSng(Sett("Left_Gap")) + (n Mod cols) * CSng(Sett("H_Pitch"))
            Dim y As Single = CSng(Sett("Top_Gap")) + (n \ cols) * CSng(Sett("V_Pitch"))
            ' The label is scaled to its stored size in inches, whatever its pixel count.
            g.DrawImage(LabelImage, x, y, CSng(Sett("Label_Width")), CSng(Sett("Label_Height")))
            n += 1
            Printed += 1
        End While
    End Sub

    ''' <summary>
    ''' Shows every page, one under the other, at 50 dots per inch.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If MakeLabel() = False Then
            Exit Sub
        End If
        ' The preview uses 50 pixels per inch, so a 4 in wide sheet is 200 px.
        Dim w As Integer = CInt(PageWidth * 50)
        Dim h As Integer = CInt(PageHeight * 50)
        Dim pages As New List(Of Bitmap)
        Dim g As Graphics
        ' Each pass renders one page. DrawPage advances Printed, and that ends the loop.
        Do
            Dim page As New Bitmap(w, h)
            ' The resolution must match the 50 px per inch used for the size, so DrawPage's inch
            ' coordinates land correctly.
            page.SetResolution(50, 50)
            g = Graphics.FromImage(page)
            g.Clear(Color.White)
            DrawPage(g)
            g.Dispose()
            pages.Add(page)
        Loop While Printed < Total
        ' Pages are stacked with a 10 px gray band below each. Three pages of 500 px make a sheet
        ' 1530 px high.
        Dim sheet As New Bitmap(w, pages.Count * (h + 10))
        g = Graphics.FromImage(sheet)
        g.Clear(Color.Gray)
        For i As Integer = 0 To pages.Count - 1
            g.DrawImageUnscaled(pages(i), 0, i * (h + 10))
        Next
        g.Dispose()
        PictureBox1.Image = sheet
        Label6.Text = "Pages : " & pages.Count
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If MakeLabel() = False Then
            Exit Sub
        End If
        Try
            ' PaperSize takes hundredths of an inch, so 8.27 in becomes 827.
            PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("Label", CInt(PageWidth * 100), CInt(PageHeight * 100))
            PrintDocument1.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        DrawPage(e.Graphics)
        ' More pages are requested while copies remain. Printed carries over between PrintPage
        ' events.
        e.HasMorePages = Printed < Total
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
