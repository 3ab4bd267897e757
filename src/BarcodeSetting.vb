' A Windows Forms screen where the user designs a barcode and label layout, sees a live preview,
' and stores the design as one row in the MySQL barcodesetting table. On load the form fills the
' symbology list, then Existing reads the user's serial key and the stored row into the controls
' and calls loadbarcode to draw the preview. Most control change and key-up events call
' loadbarcode again, and it rebuilds the BarCodeControl1 settings from the current control values.
' Button2 checks the required fields, updates the row with ID '1' if it exists or inserts one if
' not, then reloads through Existing. All database steps share the single con connection and reuse
' the cmd and cmd1 commands.
Imports MySql.Data.MySqlClient
Imports Spire.Barcode
Imports System.IO
Public Class BarcodeSetting
    Dim m_currentPageIndex As Integer
    Dim m_streams As IList(Of Stream)
    ''' <summary>
    ''' Shared by every query on the form. Each block sets the connection string, opens the
    ''' connection and closes it before the next block opens it again, so the database steps must
    ''' run one after another.
    ''' </summary>
    Dim con As New MySqlConnection
    ''' <summary>
    ''' cmd runs the reads and cmd1 runs the writes. Both are reused, so each use clears the old
    ''' parameters before adding new ones.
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
    Dim nextCounter As Integer

    ''' <summary>
    ''' The symbology list is filled first so that the stored type Existing assigns to ComboBox1 can
    ''' match one of its items.
    ''' </summary>
    Private Sub BarcodeSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadBarcodeType()
        Existing()
    End Sub

    ''' <summary>
    ''' Each item text must be an exact BarCodeType member name, because loadbarcode turns the
    ''' selection into the enum with Enum.Parse. When the product name matches the tested value, the
    ''' full list is shown; otherwise only the first nine linear types are listed. Clearing first
    ''' keeps a repeated call from adding the items twice.
    ''' </summary>
    Public Sub LoadBarcodeType()
        ComboBox1.Items.Clear()
        If My.Application.Info.ProductName = "BeltaVan Pro" Then
            ComboBox1.Items.Add("Codabar")
            ComboBox1.Items.Add("Code128")
            ComboBox1.Items.Add("Code11")
            ComboBox1.Items.Add("Code25")
            ComboBox1.Items.Add("Interleaved25")
            ComboBox1.Items.Add("Code39")
            ComboBox1.Items.Add("Code39Extended")
            ComboBox1.Items.Add("Code93")
            ComboBox1.Items.Add("Code93Extended")
            ComboBox1.Items.Add("EAN8")
            ComboBox1.Items.Add("EAN13")
            ComboBox1.Items.Add("EAN128")
            ComboBox1.Items.Add("EAN14")
            ComboBox1.Items.Add("SCC14")
            ComboBox1.Items.Add("SSCC18")
            ComboBox1.Items.Add("ITF14")
            ComboBox1.Items.Add("ITF6")
            ComboBox1.Items.Add("UPCA")
            ComboBox1.Items.Add("UPCE")
            ComboBox1.Items.Add("PostNet")
            ComboBox1.Items.Add("Planet")
            ComboBox1.Items.Add("MSI")
            ComboBox1.Items.Add("DataMatrix")
            ComboBox1.Items.Add("QRCode")
            ComboBox1.Items.Add("Pdf417")
            ComboBox1.Items.Add("Pdf417Macro")
            ComboBox1.Items.Add("RSS14")
            ComboBox1.Items.Add("RSS14Truncated")
            ComboBox1.Items.Add("RSSLimited")
            ComboBox1.Items.Add("RSSExpanded")
            ComboBox1.Items.Add("USPS")
            ComboBox1.Items.Add("SwissPostParcel")
            ComboBox1.Items.Add("PZN")
            ComboBox1.Items.Add("OPC")
            ComboBox1.Items.Add("DeutschePostIdentcode")
            ComboBox1.Items.Add("DeutschePostLeitcode")
            ComboBox1.Items.Add("RoyalMail4State")
            ComboBox1.Items.Add("SingaporePost4State")
        Else
            ComboBox1.Items.Add("Codabar")
            ComboBox1.Items.Add("Code128")
            ComboBox1.Items.Add("Code11")
            ComboBox1.Items.Add("Code25")
            ComboBox1.Items.Add("Interleaved25")
            ComboBox1.Items.Add("Code39")
            ComboBox1.Items.Add("Code39Extended")
            ComboBox1.Items.Add("Code93")
            ComboBox1.Items.Add("Code93Extended")
        End If
    End Sub

    Private Sub Existing()
        ' Cleared first so that it stays empty when no login row is found, and Button2 then
        ' refuses to save.
        TextBox6.Text = ""
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select Serial_Key from login Where Login_Name=@Login_Name"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Login_Name", Trim(Login.Username))
            cmd.Connection = con
            dr = cmd.ExecuteReader
            ' If more than one row matches the login name, the last row read wins.
            While dr.Read
                TextBox6.Text = dr.Item(0).ToString()
            End While
            dr.Dispose()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        ' With the demo key, the top text box is locked, so its text can only come from the stored
        ' row.
        If TextBox6.Text = "DEMO" Then
            TextBox5.Enabled = False

        End If
        '''''Loading Existing Values

        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' Settings live in a single row with ID '1'. If that row is missing, the controls keep
            ' their current values.
            cmd.CommandText = "select * FROM barcodesetting where ID='1'"
            cmd.Parameters.Clear()
            cmd.Connection = con
            dr = cmd.ExecuteReader

            ' Columns are read by position, from 2 through 25. The table's column order must match
            ' these indexes, and the first two columns are not shown on the form.
            If dr.Read = True Then
                ComboBox1.Text = dr.Item(2).ToString()
                ComboBox2.Text = dr.Item(3).ToString()
                TextBox13.Text = dr.Item(4).ToString()
                ComboBox3.Text = dr.Item(5).ToString()
                TextBox3.Text = dr.Item(6).ToString()
                TextBox1.Text = dr.Item(7).ToString()
                TextBox2.Text = dr.Item(8).ToString()

                ' A box is ticked only when the value's text is exactly "True", which is what a
                ' Boolean column value gives. Any other text, including "1", leaves the box
                ' unticked.
                If dr.Item(9).ToString() = "True" Then
                    CheckBox1.Checked = True
                Else
                    CheckBox1.Checked = False
                End If

                If dr.Item(10).ToString() = "True" Then
                    CheckBox2.Checked = True
                Else
                    CheckBox2.Checked = False
                End If

                If dr.Item(11).ToString() = "True" Then
                    CheckBox3.Checked = True
                Else
                    CheckBox3.Checked = False
                End If

                TextBox5.Text = dr.Item(12).ToString()
                ComboBox5.Text = dr.Item(13).ToString()
                TextBox12.Text = dr.Item(14).ToString()
                TextBox9.Text = dr.Item(15).ToString()
                TextBox8.Text = dr.Item(16).ToString()
                TextBox7.Text = dr.Item(17).ToString()
                TextBox11.Text = dr.Item(18).ToString()
                TextBox10.Text = dr.Item(19).ToString()
                TextBox14.Text = dr.Item(20).ToString()
                TextBox15.Text = dr.Item(21).ToString()
                TextBox16.Text = dr.Item(22).ToString()
                ' ComboBox4 is set before TextBox17 and TextBox18. Its change handler writes
                ' default sizes into those boxes, and the stored sizes read next then replace the
                ' defaults.
                ComboBox4.Text = dr.Item(23).ToString()
                TextBox17.Text = dr.Item(24).ToString()
                TextBox18.Text = dr.Item(25).ToString()

            End If
            dr.Dispose()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        ' Assigning the controls above can already fire their change handlers, but this call makes
        ' sure the preview is drawn once every value is in place.
        loadbarcode()
    End Sub

    ''' <summary>
    ''' Builds the preview by copying each non-empty setting into BarCodeControl1. An empty or
    ''' unparsable control leaves that property at its previous value, so the preview reflects every
    ''' change made so far and not only the current values.
    ''' </summary>
    Private Sub loadbarcode()
        ' The key is applied on every redraw, before any property is set.
        BarcodeSettings.ApplyKey("YOUR-SPIRE-BARCODE-LICENSE-KEY")

        BarCodeControl1.ShowTextOnBottom = True

        If ComboBox1.Text <> "" Then
            Dim Type As String = ComboBox1.Text
            ' The text must be an exact BarCodeType member name, such as "Code128".
            BarCodeControl1.Type = [Enum].Parse(GetType(BarCodeType), Type)
        End If

        '@SPIRE ENHANCEMENT: ADDED OPTION TO CHOOSE BORDER TYPE ON BARCODE DESIGN STYLE PAGE
        If ComboBox2.Text <> "" Then

            If CheckBox2.Checked = True Then
                Dim BorderType As String = ComboBox2.Text
                BarCodeControl1.HasBorder = True
                BarCodeControl1.BorderDashStyle = [Enum].Parse(GetType(System.Drawing.Drawing2D.DashStyle), BorderType)
            End If
        End If

        If TextBox13.Text <> "" Then
            Dim ForeColor As String = TextBox13.Text
            ' The text is read in the form that Button1 writes through Color.Name. It affects only
            ' the top text.
            BarCodeControl1.TopTextColor = SavedColor(ForeColor)
        End If

        If ComboBox3.Text <> "" Then
            Dim FontFamily As String = ComboBox3.Text
            ' Falls back to 8 points. For example, "12" gives 12, while "abc" or "40000" fails
            ' Short.TryParse (the second overflows Short), so the size stays 8.
            Dim FontSize As Short = 8
            If TextBox3.Text <> "" And TextBox3.Text.Length > 0 Then
                If Short.TryParse(TextBox3.Text, Nothing) Then
                    FontSize = Short.Parse(TextBox3.Text)
                End If
            End If
            ' The bottom text and the top text get the same family and size.
            BarCodeControl1.TextFont = New Font(FontFamily, FontSize)
            BarCodeControl1.TopTextFont = New Font(FontFamily, FontSize)
        End If

        If IsNumeric(TextBox1.Text) Then
            ' The text is converted implicitly using the current culture, so "0.6" gives 0.6; empty
            ' or non-numeric text leaves the width as it was. Setting the unit to millimetres makes
            ' both X and BarHeight millimetre values.
            BarCodeControl1.X = TextBox1.Text
            BarCodeControl1.Unit = GraphicsUnit.Millimeter
        End If

        ' Height is handled like width: IsNumeric decides whether the value is applied, and the
        ' unit is millimetres.
        If IsNumeric(TextBox2.Text) Then
            BarCodeControl1.BarHeight = TextBox2.Text
            BarCodeControl1.Unit = GraphicsUnit.Millimeter
        End If


        ' The top text comes from TextBox5 and is centred. When the box is unticked the text is
        ' kept but hidden.
        If CheckBox1.Checked = True Then
            BarCodeControl1.ShowTopText = True
            BarCodeControl1.TopText = TextBox5.Text
            BarCodeControl1.TopTextAligment = StringAlignment.Center 'Middle
        Else
            BarCodeControl1.ShowTopText = False
        End If

        ' With the border box ticked and no border type yet, the border keeps its last style. The
        ' type names in ComboBox2 match DashStyle members.
        If CheckBox2.Checked = True Then
            Dim BorderType As String = ComboBox2.Text
            BarCodeControl1.HasBorder = True
            If BorderType <> "" Then
                BarCodeControl1.BorderDashStyle = [Enum].Parse(GetType(System.Drawing.Drawing2D.DashStyle), BorderType)
            End If
        Else
            BarCodeControl1.HasBorder = False
        End If

        ' Only changes whether the check character is shown; the barcode data itself is not
        ' altered.
        If CheckBox3.Checked = True Then
            BarCodeControl1.ShowCheckSumChar = True
        Else
            BarCodeControl1.ShowCheckSumChar = False
        End If

        ' The same text feeds both the linear data and Data2D, so 2D types such as QRCode show it
        ' as well. An empty box keeps the last data.
        If TextBox4.Text.Length > 0 Then
            BarCodeControl1.Data = TextBox4.Text
            BarCodeControl1.Data2D = TextBox4.Text
        End If

        ' Val reads the leading number of the text, so "300" and "300dpi" both give 300, and empty
        ' text gives 0.
        BarCodeControl1.DpiX = Val(TextBox16.Text)
        BarCodeControl1.DpiY = Val(TextBox16.Text)
    End Sub

    ''' <summary>
    ''' Each keystroke in the data box redraws the preview. The other change and key-up handlers
    ''' below do the same for their own controls.
    ''' </summary>
    Private Sub TextBox4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox4.KeyUp
        loadbarcode()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        loadbarcode()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        loadbarcode()
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        loadbarcode()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        loadbarcode()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        loadbarcode()
    End Sub

    Private Sub TextBox13_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox13.KeyUp
        loadbarcode()
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        loadbarcode()
    End Sub

    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        loadbarcode()
    End Sub

    Private Sub TextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyUp
        loadbarcode()
    End Sub

    Private Sub TextBox3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3.KeyUp
        loadbarcode()
    End Sub

    Private Sub TextBox5_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5.KeyUp
        loadbarcode()
    End Sub

    ''' <summary>
    ''' Every checked control is reset to the normal background first, so that only the field that
    ''' fails this time is shown in red.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ComboBox1.BackColor = SystemColors.Window
        ComboBox2.BackColor = SystemColors.Window
        TextBox13.BackColor = SystemColors.Window
        ComboBox3.BackColor = SystemColors.Window
        TextBox1.BackColor = SystemColors.Window
        TextBox5.BackColor = SystemColors.Window
        TextBox3.BackColor = SystemColors.Window
        TextBox2.BackColor = SystemColors.Window
        ComboBox5.BackColor = SystemColors.Window
        TextBox7.BackColor = SystemColors.Window
        TextBox8.BackColor = SystemColors.Window
        TextBox9.BackColor = SystemColors.Window
        TextBox10.BackColor = SystemColors.Window
        TextBox11.BackColor = SystemColors.Window
        TextBox12.BackColor = SystemColors.Window
        TextBox16.BackColor = SystemColors.Window
        ' Fields are checked in this order, and the check stops at the first empty one, which gets
        ' focus. An empty TextBox6 means no serial key was found for the login. TextBox14,
        ' TextBox15, TextBox17 and TextBox18 are not checked and can be saved empty.
        If TextBox6.Text = "" Then
            TextBox6.BackColor = Color.Red
            TextBox6.Focus()
            Exit Sub
        ElseIf ComboBox1.Text = "" Then
            ComboBox1.BackColor = Color.Red
            ComboBox1.Focus()
            Exit Sub
        ElseIf ComboBox2.Text = "" Then
            ComboBox2.BackColor = Color.Red
            ComboBox2.Focus()
            Exit Sub
        ElseIf TextBox13.Text = "" Then
            TextBox13.BackColor = Color.Red
            TextBox13.Focus()
            Exit Sub
        ElseIf ComboBox3.Text = "" Then
            ComboBox3.BackColor = Color.Red
            ComboBox3.Focus()
            Exit Sub
        ElseIf TextBox1.Text = "" Then
            TextBox1.BackColor = Color.Red
            TextBox1.Focus()
            Exit Sub
        ElseIf TextBox5.Text = "" Then
            TextBox5.BackColor = Color.Red
            TextBox5.Focus()
            Exit Sub
        ElseIf TextBox3.Text = "" Then
            TextBox3.BackColor = Color.Red
            TextBox3.Focus()
            Exit Sub
        ElseIf TextBox2.Text = "" Then
            TextBox2.BackColor = Color.Red
            TextBox2.Focus()
            Exit Sub
        ElseIf ComboBox5.Text = "" Then
            ComboBox5.BackColor = Color.Red
            ComboBox5.Focus()
            Exit Sub
        ElseIf TextBox7.Text = "" Then
            TextBox7.BackColor = Color.Red
            TextBox7.Focus()
            Exit Sub
        ElseIf TextBox8.Text = "" Then
            TextBox8.BackColor = Color.Red
            TextBox8.Focus()
            Exit Sub
        ElseIf TextBox9.Text = "" Then
            TextBox9.BackColor = Color.Red
            TextBox9.Focus()
            Exit Sub
        ElseIf TextBox10.Text = "" Then
            TextBox10.BackColor = Color.Red
            TextBox10.Focus()
            Exit Sub
        ElseIf TextBox11.Text = "" Then
            TextBox11.BackColor = Color.Red
            TextBox11.Focus()
            Exit Sub
        ElseIf TextBox12.Text = "" Then
            TextBox12.BackColor = Color.Red
            TextBox12.Focus()
            Exit Sub
        ElseIf TextBox16.Text = "" Then
            TextBox16.BackColor = Color.Red
            TextBox16.Focus()
            Exit Sub
        End If

        ' The three check boxes are saved as the text "1" or "0".
        Dim showtext, showborder, showchecksum As Integer
        showtext = 0
        showborder = 0
        showchecksum = 0
        If CheckBox1.Checked = True Then
            showtext = 1
        End If
        If CheckBox2.Checked = True Then
            showborder = 1
        End If
        If CheckBox3.Checked = True Then
            showchecksum = 1
        End If

        ' Becomes True only if a row with ID '1' exists, and this picks update over insert. If the
        ' query fails, it stays False and the insert path runs.
        Dim counter As Boolean = False
        Try
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            cmd.CommandText = "select * FROM barcodesetting where ID='1'"
            cmd.Parameters.Clear()
            cmd.Connection = con
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                counter = True
            End If
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        If counter = True Then
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()

                ' Writes every shown setting into row ID '1' but leaves Apply_Key alone. The
                ' parameter sources match the columns Existing reads, such as Label_Width from
                ' TextBox12 and Rows from TextBox7. Rows is quoted with backticks because it is a
                ' reserved word in MySQL.
                cmd1.CommandText = "UPDATE barcodesetting SET Barcode_Type=@Barcode_Type,Border_Type=@Border_Type,Fore_Color=@Fore_Color,Font_Family=@Font_Family,Font_Size=@Font_Size,Bar_Width=@Bar_Width,Bar_Height=@Bar_Height,Show_Text=@Show_Text,Show_Border=@Show_Border,Show_Checksum=@Show_Checksum, Top_Text=@Top_Text, Unit=@Unit, Label_Width=@Label_Width, Label_Height=@Label_Height, Columns=@Columns, `Rows`=@Rows, Left_Gap=@Left_Gap, Top_Gap=@Top_Gap, V_Pitch=@V_Pitch, H_Pitch=@H_Pitch, DPI=@DPI, Type=@Type, Width=@Width, Height=@Height WHERE ID='1'"
                cmd1.Parameters.Clear()
                cmd1.Parameters.AddWithValue("@Barcode_Type", ComboBox1.Text)
                cmd1.Parameters.AddWithValue("@Border_Type", ComboBox2.Text)
                cmd1.Parameters.AddWithValue("@Fore_Color", TextBox13.Text)
                cmd1.Parameters.AddWithValue("@Font_Family", ComboBox3.Text)
                cmd1.Parameters.AddWithValue("@Font_Size", TextBox3.Text)
                cmd1.Parameters.AddWithValue("@Bar_Width", TextBox1.Text)
                cmd1.Parameters.AddWithValue("@Bar_Height", TextBox2.Text)
                cmd1.Parameters.AddWithValue("@Show_Text", showtext.ToString())
                cmd1.Parameters.AddWithValue("@Show_Border", showborder.ToString())
                cmd1.Parameters.AddWithValue("@Show_Checksum", showchecksum.ToString())
                cmd1.Parameters.AddWithValue("@Top_Text", TextBox5.Text)
                cmd1.Parameters.AddWithValue("@Unit", ComboBox5.Text)
                cmd1.Parameters.AddWithValue("@Label_Width", TextBox12.Text)
                cmd1.Parameters.AddWithValue("@Label_Height", TextBox9.Text)
                cmd1.Parameters.AddWithValue("@Columns", TextBox8.Text)
                cmd1.Parameters.AddWithValue("@Rows", TextBox7.Text)
                cmd1.Parameters.AddWithValue("@Left_Gap", TextBox11.Text)
                cmd1.Parameters.AddWithValue("@Top_Gap", TextBox10.Text)
                cmd1.Parameters.AddWithValue("@V_Pitch", TextBox14.Text)
                cmd1.Parameters.AddWithValue("@H_Pitch", TextBox15.Text)
                cmd1.Parameters.AddWithValue("@DPI", TextBox16.Text)
                cmd1.Parameters.AddWithValue("@Type", ComboBox4.Text)
                cmd1.Parameters.AddWithValue("@Width", TextBox17.Text)
                cmd1.Parameters.AddWithValue("@Height", TextBox18.Text)
                cmd1.Connection = con
                cmd1.ExecuteNonQuery()
                MsgBox("Barcode Setting Updated...")
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        Else
            Try
                con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                con.Open()

                ' The serial key is stored in Apply_Key. ID is not supplied, so the table assigns
                ' it, and the reload in Existing finds the new row only if that ID is 1.
                cmd1.CommandText = "INSERT INTO barcodesetting(Apply_Key, Barcode_Type, Border_Type, Fore_Color, Font_Family, Font_Size, Bar_Width, Bar_Height, Show_Text, Show_Border, Show_Checksum, Top_Text, Unit, Label_Width, Label_Height, Columns, `Rows`, Left_Gap, Top_Gap, V_Pitch, H_Pitch, DPI, Type, Width, Height) VALUES (@Apply_Key,@Barcode_Type,@Border_Type,@Fore_Color,@Font_Family,@Font_Size,@Bar_Width,@Bar_Height,@Show_Text,@Show_Border,@Show_Checksum,@Top_Text,@Unit,@Label_Width,@Label_Height,@Columns,@Rows,@Left_Gap,@Top_Gap,@V_Pitch,@H_Pitch,@DPI,@Type,@Width,@Height)"
                cmd1.Parameters.Clear()
                cmd1.Parameters.AddWithValue("@Apply_Key", TextBox6.Text)
                cmd1.Parameters.AddWithValue("@Barcode_Type", ComboBox1.Text)
                cmd1.Parameters.AddWithValue("@Border_Type", ComboBox2.Text)
                cmd1.Parameters.AddWithValue("@Fore_Color", TextBox13.Text)
                cmd1.Parameters.AddWithValue("@Font_Family", ComboBox3.Text)
                cmd1.Parameters.AddWithValue("@Font_Size", TextBox3.Text)
                cmd1.Parameters.AddWithValue("@Bar_Width", TextBox1.Text)
                cmd1.Parameters.AddWithValue("@Bar_Height", TextBox2.Text)
                cmd1.Parameters.AddWithValue("@Show_Text", showtext.ToString())
                cmd1.Parameters.AddWithValue("@Show_Border", showborder.ToString())
                cmd1.Parameters.AddWithValue("@Show_Checksum", showchecksum.ToString())
                cmd1.Parameters.AddWithValue("@Top_Text", TextBox5.Text)
                cmd1.Parameters.AddWithValue("@Unit", ComboBox5.Text)
                cmd1.Parameters.AddWithValue("@Label_Width", TextBox12.Text)
                cmd1.Parameters.AddWithValue("@Label_Height", TextBox9.Text)
                cmd1.Parameters.AddWithValue("@Columns", TextBox8.Text)
                cmd1.Parameters.AddWithValue("@Rows", TextBox7.Text)
                cmd1.Parameters.AddWithValue("@Left_Gap", TextBox11.Text)
                cmd1.Parameters.AddWithValue("@Top_Gap", TextBox10.Text)
                cmd1.Parameters.AddWithValue("@V_Pitch", TextBox14.Text)
                cmd1.Parameters.AddWithValue("@H_Pitch", TextBox15.Text)
                cmd1.Parameters.AddWithValue("@DPI", TextBox16.Text)
                cmd1.Parameters.AddWithValue("@Type", ComboBox4.Text)
                cmd1.Parameters.AddWithValue("@Width", TextBox17.Text)
                cmd1.Parameters.AddWithValue("@Height", TextBox18.Text)
                cmd1.Connection = con
                cmd1.ExecuteNonQuery()
                MsgBox("Barcode Setting Saved...")
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
                ' A failed insert returns here without reloading, so the form keeps what the user
                ' typed. A failed update still falls through to the reload.
                Exit Sub
            End Try
        End If
        ' Refills the controls from the table so that the form shows what was actually stored.
        Existing()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads a label colour as Button1 writes it through Color.Name: a colour name, or for a
    ''' colour without a name its ARGB value in hex, e.g. "ffff8000". Other text gives a
    ''' transparent colour.
    ''' </summary>
    Public Shared Function SavedColor(ByVal text As String) As Color
        ' A name that is not a known colour gives a colour whose IsKnownColor is False, so such
        ' text falls through to the hex reading.
        Dim named As Color = Color.FromName(text)
        If named.IsKnownColor = True Then
            Return named
        End If
        ' The text is read as a hexadecimal number with Val and passed to Color.FromArgb as the
        ' colour value.
        Return Color.FromArgb(Val("&H" & text))
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Full-open is turned off, so only the basic colour grid can be picked. The dialog starts
        ' at the colour TextBox13 is shown in.
        Dim dlgcolor As New ColorDialog()
        dlgcolor.AllowFullOpen = False
        dlgcolor.SolidColorOnly = True
        dlgcolor.ShowHelp = True
        dlgcolor.Color = TextBox13.ForeColor
        If (dlgcolor.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            TextBox13.ForeColor = dlgcolor.Color
            ' Setting Text in code raises no KeyUp, so the preview picks up the new colour at its
            ' next redraw. Color.Name gives the text form that SavedColor reads back.
            TextBox13.Text = dlgcolor.Color.Name.ToString()
        End If
    End Sub

    Private Sub TextBox16_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox16.KeyUp
        loadbarcode()
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' "A4" locks the page size at 8.27 by 11.69, the A4 size in inches. Any other choice
        ' unlocks both boxes and resets them to 4 and 1, replacing whatever they held.
        If ComboBox4.Text = "A4" Then
            TextBox17.Enabled = False
            TextBox18.Enabled = False
            TextBox17.Text = "8.27"
            TextBox18.Text = "11.69"
        Else
            TextBox17.Enabled = True
            TextBox18.Enabled = True
            TextBox17.Text = "4"
            TextBox18.Text = "1"
        End If
    End Sub
End Class
