<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Item
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.textBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.button4 = New System.Windows.Forms.Button()
        Me.button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.button2 = New System.Windows.Forms.Button()
        Me.button1 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.BarCodeControl1 = New Spire.Barcode.Forms.BarCodeControl()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.textBox1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.textBox2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.TextBox23)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.TextBox9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.TextBox15)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.TextBox14)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.TextBox17)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.TextBox25)
        Me.GroupBox2.Controls.Add(Me.TextBox11)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.TextBox16)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.TextBox10)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.TextBox12)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.TextBox19)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.TextBox18)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.TextBox22)
        Me.GroupBox2.Controls.Add(Me.button4)
        Me.GroupBox2.Controls.Add(Me.button6)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.button2)
        Me.GroupBox2.Controls.Add(Me.button1)
        Me.GroupBox2.Controls.Add(Me.Button21)
        Me.GroupBox2.Controls.Add(Me.Button22)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(570, 470)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.Text = "Item Details"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(59, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Barcode*"
        '
        'textBox1
        '
        Me.textBox1.Location = New System.Drawing.Point(120, 22)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(150, 23)
        Me.textBox1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(325, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Item Code*"
        '
        'textBox2
        '
        Me.textBox2.Location = New System.Drawing.Point(400, 22)
        Me.textBox2.Name = "textBox2"
        Me.textBox2.Size = New System.Drawing.Size(150, 23)
        Me.textBox2.TabIndex = 3
        Me.textBox2.ReadOnly = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(45, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Item Name*"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(120, 49)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(430, 23)
        Me.TextBox3.TabIndex = 5
        Me.TextBox3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(59, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Company*"
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(120, 76)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(120, 23)
        Me.ComboBox3.TabIndex = 7
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(242, 76)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(28, 23)
        Me.Button7.TabIndex = 8
        Me.Button7.Text = "+"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(318, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Item Group*"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(400, 76)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(120, 23)
        Me.ComboBox1.TabIndex = 10
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(522, 76)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(28, 23)
        Me.Button8.TabIndex = 11
        Me.Button8.Text = "+"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(59, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "HSN Code"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(120, 103)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(150, 23)
        Me.TextBox23.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(367, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Rack"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(400, 103)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(150, 23)
        Me.TextBox9.TabIndex = 15
        Me.TextBox9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(87, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Unit"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(120, 130)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(150, 23)
        Me.TextBox5.TabIndex = 17
        Me.TextBox5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(332, 133)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Box/Pack*"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(400, 130)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(150, 23)
        Me.TextBox15.TabIndex = 19
        Me.TextBox15.Text = "1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(45, 160)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "No. of Box"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(120, 157)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(150, 23)
        Me.TextBox14.TabIndex = 21
        Me.TextBox14.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(353, 160)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Stock*"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(400, 157)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(150, 23)
        Me.TextBox4.TabIndex = 23
        Me.TextBox4.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(73, 187)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "PRate*"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(120, 184)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(150, 23)
        Me.TextBox7.TabIndex = 25
        Me.TextBox7.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(360, 187)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "PCode"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(400, 184)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(150, 23)
        Me.TextBox17.TabIndex = 27
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(17, 214)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "SRate (%/Amt)*"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(120, 211)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(45, 23)
        Me.TextBox25.TabIndex = 29
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(170, 211)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 23)
        Me.TextBox11.TabIndex = 30
        Me.TextBox11.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(360, 214)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "SCode"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(400, 211)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(150, 23)
        Me.TextBox16.TabIndex = 32
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(87, 241)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "MRP*"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(120, 238)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(150, 23)
        Me.TextBox10.TabIndex = 34
        Me.TextBox10.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(346, 241)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "Reorder"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(400, 238)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(150, 23)
        Me.TextBox8.TabIndex = 36
        Me.TextBox8.Text = "1"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(52, 268)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Tax Type*"
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(120, 265)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(150, 23)
        Me.ComboBox2.TabIndex = 38
        Me.ComboBox2.Items.AddRange(New Object() {"GST", "Other"})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(346, 268)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "Tax(%)*"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(400, 265)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(150, 23)
        Me.TextBox12.TabIndex = 40
        Me.TextBox12.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(55, 295)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 41
        Me.Label31.Text = "Tax Inc*"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(120, 294)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 42
        Me.CheckBox1.Text = "Purchase"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(210, 294)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 43
        Me.CheckBox2.Text = "Sale"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(58, 325)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "Custom1"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(120, 322)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(150, 23)
        Me.TextBox19.TabIndex = 45
        Me.TextBox19.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(338, 325)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 46
        Me.Label21.Text = "Custom2"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(400, 322)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(150, 23)
        Me.TextBox18.TabIndex = 47
        Me.TextBox18.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(58, 352)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 48
        Me.Label27.Text = "Custom3"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(120, 349)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(150, 23)
        Me.TextBox22.TabIndex = 49
        Me.TextBox22.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'button4
        '
        Me.button4.Location = New System.Drawing.Point(15, 385)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(85, 27)
        Me.button4.TabIndex = 50
        Me.button4.Text = "&Save"
        Me.button4.UseVisualStyleBackColor = True
        '
        'button6
        '
        Me.button6.Location = New System.Drawing.Point(105, 385)
        Me.button6.Name = "button6"
        Me.button6.Size = New System.Drawing.Size(85, 27)
        Me.button6.TabIndex = 51
        Me.button6.Text = "&Update"
        Me.button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(195, 385)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(85, 27)
        Me.Button5.TabIndex = 52
        Me.Button5.Text = "&Delete"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(285, 385)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(85, 27)
        Me.button2.TabIndex = 53
        Me.button2.Text = "&Reset"
        Me.button2.UseVisualStyleBackColor = True
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(375, 385)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(85, 27)
        Me.button1.TabIndex = 54
        Me.button1.Text = "&Close"
        Me.button1.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(15, 420)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(85, 27)
        Me.Button21.TabIndex = 55
        Me.Button21.Text = "Export"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(105, 420)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(85, 27)
        Me.Button22.TabIndex = 56
        Me.Button22.Text = "Import"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(200, 426)
        Me.Label54.Name = "Label54"
        Me.Label54.TabIndex = 57
        Me.Label54.Text = "(Enter : Next Control, Ctrl+F : Search, Ctrl+S : Select record)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel3)
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.CheckBox6)
        Me.GroupBox3.Controls.Add(Me.CheckBox10)
        Me.GroupBox3.Controls.Add(Me.CheckBox11)
        Me.GroupBox3.Controls.Add(Me.CheckBox12)
        Me.GroupBox3.Controls.Add(Me.CheckBox8)
        Me.GroupBox3.Controls.Add(Me.CheckBox7)
        Me.GroupBox3.Controls.Add(Me.CheckBox9)
        Me.GroupBox3.Controls.Add(Me.LinkLabel4)
        Me.GroupBox3.Controls.Add(Me.LinkLabel2)
        Me.GroupBox3.Controls.Add(Me.LinkLabel1)
        Me.GroupBox3.Controls.Add(Me.LinkLabel3)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Location = New System.Drawing.Point(590, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(490, 300)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.Text = "Barcode Label"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.BarCodeControl1)
        Me.Panel3.Location = New System.Drawing.Point(10, 22)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(300, 175)
        Me.Panel3.TabIndex = 0
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'BarCodeControl1
        '
        Me.BarCodeControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarCodeControl1.Name = "BarCodeControl1"
        Me.BarCodeControl1.Size = New System.Drawing.Size(298, 173)
        Me.BarCodeControl1.TabIndex = 0
        Me.BarCodeControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BarCodeControl1.ShowTextOnBottom = True
        Me.BarCodeControl1.Type = CType(5L, Spire.Barcode.BarCodeType)
        Me.BarCodeControl1.UseChecksum = CType(1, Spire.Barcode.CheckSumMode)
        Me.BarCodeControl1.X = 0.5!
        Me.BarCodeControl1.BarHeight = 10.0!
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(325, 20)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 1
        Me.CheckBox3.Text = "Item Name"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(325, 44)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.TabIndex = 2
        Me.CheckBox4.Text = "PCode"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(325, 68)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.TabIndex = 3
        Me.CheckBox5.Text = "SCode"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(325, 92)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.TabIndex = 4
        Me.CheckBox6.Text = "Rate"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(325, 116)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.TabIndex = 5
        Me.CheckBox10.Text = "MRP"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(325, 140)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.TabIndex = 6
        Me.CheckBox11.Text = "Group Name"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(325, 164)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.TabIndex = 7
        Me.CheckBox12.Text = "Company Code"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(325, 188)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.TabIndex = 8
        Me.CheckBox8.Text = "Custom1"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(325, 212)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.TabIndex = 9
        Me.CheckBox7.Text = "Custom2"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(325, 236)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.TabIndex = 10
        Me.CheckBox9.Text = "Custom3"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(10, 205)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.TabIndex = 11
        Me.LinkLabel4.Text = "Save Label Options"
        Me.LinkLabel4.TabStop = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(10, 228)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabIndex = 12
        Me.LinkLabel2.Text = "Barcode Setting"
        Me.LinkLabel2.TabStop = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(10, 251)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabIndex = 13
        Me.LinkLabel1.Text = "Print Barcode"
        Me.LinkLabel1.TabStop = True
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(150, 205)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.TabIndex = 14
        Me.LinkLabel3.Text = "Label Preview"
        Me.LinkLabel3.TabStop = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 274)
        Me.Label47.Name = "Label47"
        Me.Label47.TabIndex = 15
        Me.Label47.Text = "(Label options apply to printed labels)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(600, 318)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Search Code"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(690, 315)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(150, 23)
        Me.TextBox6.TabIndex = 3
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(850, 318)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "Search Name"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(940, 315)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(140, 23)
        Me.TextBox13.TabIndex = 5
        Me.TextBox13.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'DataGridView1
        '
        Me.DataGridView1.Location = New System.Drawing.Point(10, 485)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1070, 200)
        Me.DataGridView1.TabIndex = 6
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(10, 8)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Add Item Group"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(10, 35)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Group ID"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(120, 35)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 2
        Me.Label26.Text = ""
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(10, 62)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "Group Name*"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(120, 59)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(240, 23)
        Me.TextBox21.TabIndex = 4
        Me.TextBox21.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 89)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "HSN Code"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(120, 86)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(240, 23)
        Me.TextBox24.TabIndex = 6
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(10, 116)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 7
        Me.Label33.Text = "Description"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(120, 113)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(240, 23)
        Me.TextBox20.TabIndex = 8
        Me.TextBox20.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(120, 150)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(85, 27)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "Save"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(215, 150)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(85, 27)
        Me.Button10.TabIndex = 10
        Me.Button10.Text = "Cancel"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 0
        Me.Label17.Text = ""
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(10, 40)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(445, 23)
        Me.ProgressBar1.TabIndex = 1
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(10, 75)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 2
        Me.Label28.Text = ""
        '
        'FolderBrowserDialog1
        '
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "itemmaster.xml"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.TextBox21)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.TextBox24)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.TextBox20)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Location = New System.Drawing.Point(120, 100)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(380, 200)
        Me.Panel1.TabIndex = 7
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.ProgressBar1)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Location = New System.Drawing.Point(600, 350)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(470, 110)
        Me.Panel2.TabIndex = 8
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Item
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1090, 695)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "Item"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Item Master"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents button4 As System.Windows.Forms.Button
    Friend WithEvents button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents button2 As System.Windows.Forms.Button
    Friend WithEvents button1 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
End Class
