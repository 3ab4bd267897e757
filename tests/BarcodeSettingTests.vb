''' <summary>
''' Drives the Barcode Setting form the way a user would and checks the results. Each test seeds the
''' login table and barcodesetting row 1 with SQL, logs in and opens the form from the main menu,
''' then changes its controls. It then checks the BarCodeControl's properties, the messages shown
''' and the values stored in the database. Open and Done bracket every test, and Done re-seeds the
''' default row so the next test starts from it. Picture renders the control to a bitmap, and Dark
''' and Bars count dark pixels and dark runs, so drawing is checked without comparing images.
''' </summary>
Public Class BarcodeSettingTests
    ' Logs in as admin with the given serial key (the test's own data; empty for none) and opens
    ' Setting > Barcode Setting.
    Private Shared Function Open(ByVal key As String) As BarcodeSetting
        Clean("login")
        Exec("insert into login (ID, Reg_Date, Login_ID, Login_Name, Login_Type, Email, Password, Login_Status, Phone, Mobile, Country, State, City, Address, Account_Status, Last_Login, Serial_Key, Exp_Date, CPUID) values (1, now(), 'L1', 'admin', 'Admin', 'admin@shop.test', 'admin', 'Active', '', '', '', '', '', '', 'Active', now(), @p0, '2030-12-31', '')", key)
        LoginAs("admin", "admin")
        My.Forms.BeltaVan.BarcodeSettingToolStripMenuItem.PerformClick()
        DoEvents()
        ' Messages shown while the form loaded are dropped here, so a test's assertions see only
        ' those raised by its own actions.
        Messages.Clear()
        Return My.Forms.BarcodeSetting
    End Function

    Private Shared Sub Done(ByVal f As Form)
        f.Close()
        ' The default row is re-seeded after the form closes, so whatever this test saved, the
        ' next one finds row 1 as SettingsRow writes it.
        SettingsRow()
        My.Forms.BeltaVan.Close()
        DoEvents()
    End Sub

    Private Shared Function Picture(ByVal c As Control) As Drawing.Bitmap
        ' DrawToBitmap runs the control's own painting, so the bitmap reflects its current
        ' properties rather than what happens to be on screen.
        Dim bmp As New Drawing.Bitmap(c.Width, c.Height)
        c.DrawToBitmap(bmp, New Drawing.Rectangle(0, 0, c.Width, c.Height))
        Return bmp
    End Function

    Private Shared Function Dark(ByVal bmp As Drawing.Bitmap) As Integer
        Dim n = 0
        For py = 0 To bmp.Height - 1
            For px = 0 To bmp.Width - 1
                ' A pixel counts as dark below half brightness: the white background is 1.0 and
                ' the black bars 0.0, so anti-aliased edges fall on either side.
                If bmp.GetPixel(px, py).GetBrightness() < 0.5 Then n += 1
            Next
        Next
        Return n
    End Function

    ' Dark runs along the row y: the bars a scan line crosses.
    Private Shared Function Bars(ByVal bmp As Drawing.Bitmap, ByVal y As Integer) As Integer
        Dim n = 0, wasDark = False
        For px = 0 To bmp.Width - 1
            Dim d = bmp.GetPixel(px, y).GetBrightness() < 0.5
            ' A run is counted where a dark pixel follows a light one. For a row L D D L D L, n
            ' becomes 1 at the second pixel and 2 at the fifth.
            If d And Not wasDark Then n += 1
            wasDark = d
        Next
        Return n
    End Function

    ' Row 1 as src/schema.sql seeds it, with the type, border and checksum given.
    Private Shared Sub SettingsRow(Optional ByVal type As String = "Code128", Optional ByVal border As String = "Solid", Optional ByVal showBorder As Integer = 0, Optional ByVal showChecksum As Integer = 0)
        ' Truncating first leaves row 1 as the only row, which the count check in
        ' LoadsRowOneAndSavesEdits relies on.
        Exec("truncate table barcodesetting")
        Exec("insert into barcodesetting (ID, Apply_Key, Barcode_Type, Border_Type, Fore_Color, Font_Family, Font_Size, Bar_Width, Bar_Height, Show_Text, Show_Border, Show_Checksum, Top_Text, Unit, Label_Width, Label_Height, Columns, `Rows`, Left_Gap, Top_Gap, V_Pitch, H_Pitch, DPI, Type, Width, Height) values (1, '', @p0, @p1, 'Black', 'Arial', 7, 0.6, 7, 1, @p2, @p3, 'MY SHOP', 'INCH', 1.5, 0.83, 5, 13, 0.18, 0.42, 0.83, 1.6, 200, 'A4', 8.27, 11.69)", type, border, showBorder, showChecksum)
    End Sub

    <Fact>
    Public Sub PreviewDrawsCode128BarsAndFollowsOptions()
        Ui.Run(Sub()
                   ' Code39 is seeded so the test first sees the loaded type; selecting Code128 in
                   ' ComboBox1 must then change the control's Type at once.
                   SettingsRow("Code39")
                   Dim f = Open("")
                   Assert.Equal(Spire.Barcode.BarCodeType.Code39, f.BarCodeControl1.Type)
                   f.TextBox4.Text = "1234"
                   f.TextBox1.Text = "0.3"
                   f.CheckBox1.Checked = False
                   f.ComboBox1.SelectedItem = "Code128"
                   Assert.Equal(Spire.Barcode.BarCodeType.Code128, f.BarCodeControl1.Type)
                   Dim plain = Picture(f.BarCodeControl1)
                   ' With ZXing's digit-pair set, Code128 encodes "1234" as start, two pairs,
                   ' checksum and stop: 3+3+3+3+4 = 16 bars. A scan line across the symbol must
                   ' therefore find at least 15 dark runs.
                   Assert.True(Bars(plain, 20) >= 15, "bars: " & Bars(plain, 20))

                   f.ComboBox2.Text = ""
                   ' Turning the border on must add more dark pixels than a full row of the
                   ' control holds, so a drawn frame is required, not a few stray pixels.
                   f.CheckBox2.Checked = True
                   Dim framed = Picture(f.BarCodeControl1)
                   Assert.True(Dark(framed) > Dark(plain) + f.BarCodeControl1.Width)

                   ' Text that is not a number, followed by KeyUp, must leave X at the 0.3 typed
                   ' earlier. The control keeps its last valid value.
                   f.TextBox1.Text = "x"
                   Raise(f.TextBox1, "OnKeyUp", New KeyEventArgs(Keys.X))
                   f.TextBox2.Text = "y"
                   Raise(f.TextBox2, "OnKeyUp", New KeyEventArgs(Keys.Y))
                   Assert.Equal(0.3F, f.BarCodeControl1.X)

                   ' Going back to Code39 must change the number of bars on the same scan line
                   ' compared with the framed Code128 picture.
                   f.ComboBox1.SelectedItem = "Code39"
                   Assert.NotEqual(Bars(framed, 20), Bars(Picture(f.BarCodeControl1), 20))
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub LoadsRowOneAndSavesEdits()
        Ui.Run(Sub()
                   ' The seed sets a Dash border with Show_Border 1 and Show_Checksum 0. Below,
                   ' these show up as CheckBox2 checked, CheckBox3 clear and DashStyle.Dash on the
                   ' control.
                   SettingsRow("Code39", "Dash", 1, 0)
                   Dim f = Open("TEST-KEY")
                   Assert.Equal("TEST-KEY", f.TextBox6.Text)
                   Assert.Equal("Code39", f.ComboBox1.Text)
                   Assert.Equal("MY SHOP", f.TextBox5.Text)
                   Assert.True(f.CheckBox1.Checked)
                   Assert.True(f.CheckBox2.Checked)
                   Assert.False(f.CheckBox3.Checked)
                   Assert.Equal("13", f.TextBox7.Text)
                   Assert.Equal("8.27", f.TextBox17.Text)
                   Assert.Equal(Spire.Barcode.BarCodeType.Code39, f.BarCodeControl1.Type)
                   Assert.Equal("MY SHOP", f.BarCodeControl1.TopText)
                   Assert.Equal(Drawing.Drawing2D.DashStyle.Dash, f.BarCodeControl1.BorderDashStyle)

                   f.TextBox5.Text = "CORNER SHOP"
                   f.TextBox2.Text = "12"
                   f.TextBox7.Text = "10"
                   ' Row 1 already exists, so saving must report an update and change that row in
                   ' place; the count check confirms no second row was added.
                   f.Button2.PerformClick()
                   Assert.Equal({"Barcode Setting Updated..."}, Messages)
                   Assert.Equal("CORNER SHOP", Scalar("select Top_Text from barcodesetting where ID=1"))
                   Assert.Equal(12.0, CDbl(Scalar("select Bar_Height from barcodesetting where ID=1")))
                   Assert.Equal(10, CInt(Scalar("select `Rows` from barcodesetting where ID=1")))
                   Assert.Equal(1L, CLng(Scalar("select count(*) from barcodesetting")))
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub FirstSaveInsertsTheRowWithTheKey()
        Ui.Run(Sub()
                   ' With the table empty, the first save must insert row 1, store the login's key
                   ' as Apply_Key and report "Saved" rather than "Updated".
                   Exec("truncate table barcodesetting")
                   Dim f = Open("TEST-KEY")
                   ' No row loaded the form, so the combos and text boxes are filled by hand
                   ' before saving.
                   f.ComboBox1.SelectedItem = "Code128"
                   f.ComboBox2.SelectedItem = "Dot"
                   f.TextBox13.Text = "Black"
                   f.ComboBox3.SelectedItem = "Arial"
                   f.TextBox5.Text = "TOP"
                   f.ComboBox5.SelectedItem = "INCH"
                   f.Button2.PerformClick()
                   Assert.Equal({"Barcode Setting Saved..."}, Messages)
                   Assert.Equal("TEST-KEY", Scalar("select Apply_Key from barcodesetting where ID=1"))
                   Assert.Equal("Code128", Scalar("select Barcode_Type from barcodesetting where ID=1"))
                   Assert.Equal("Dot", Scalar("select Border_Type from barcodesetting where ID=1"))
                   Assert.Equal("Code128", f.ComboBox1.Text)
                   Done(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveRefusedWithoutSerialKey()
        Ui.Run(Sub()
                   SettingsRow()
                   Dim f = Open("")
                   Assert.Equal("", f.TextBox6.Text)
                   f.TextBox5.Text = "CHANGED"
                   f.Button2.PerformClick()
                   ' An empty key marks TextBox6 red, shows no message and leaves the seeded
                   ' Top_Text in the database.
                   Assert.Equal(Drawing.Color.Red, f.TextBox6.BackColor)
                   Assert.Empty(Messages)
                   Assert.Equal("MY SHOP", Scalar("select Top_Text from barcodesetting where ID=1"))
                   Done(f)
               End Sub)
    End Sub

    ' The colour dialog is modal: a timer presses its OK button, so the dialog's colour (it starts
    ' from the box's text colour) comes back as the box's text.
    <Fact>
    Public Sub ColourButtonWritesTheChosenColourName()
        Ui.Run(Sub()
                   SettingsRow()
                   Dim f = Open("")
                   Assert.Equal("Black", f.TextBox13.Text)
                   ' The timer runs while PerformClick blocks in the modal dialog. It stops itself
                   ' on the first tick that finds the dialog, so it is restarted before the second
                   ' click.
                   Dim t As New Timer With {.Interval = 100}
                   AddHandler t.Tick, Sub()
                                          For Each o In Application.OpenForms.Cast(Of Form).Where(Function(d) d.GetType().Name = "DialogForm").ToList()
                                              t.Stop()
                                              AllControls(o).OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                                          Next
                                      End Sub
                   t.Start()
                   f.Button1.PerformClick()
                   ' The box's default ForeColor is the system colour WindowText, so that name
                   ' comes back instead of the "Black" loaded from the row.
                   Assert.Equal("WindowText", f.TextBox13.Text)
                   Dim orange = Drawing.Color.FromArgb(255, 128, 0)
                   f.TextBox13.ForeColor = orange
                   t.Start()
                   f.Button1.PerformClick()
                   Raise(f.TextBox13, "OnKeyUp", New KeyEventArgs(Keys.O))
                   ' The colours are compared by ARGB because Color equality also compares names,
                   ' and a colour built from ARGB never equals a named one.
                   Assert.Equal(orange.ToArgb(), f.BarCodeControl1.TopTextColor.ToArgb())
                   Done(f)
               End Sub)
    End Sub
End Class
