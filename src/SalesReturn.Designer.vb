<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SalesReturn
    Inherits System.Windows.Forms.Form

    Private WithEvents dateTimePicker1 As System.Windows.Forms.DateTimePicker
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents textBox1 As System.Windows.Forms.TextBox
    Private WithEvents Label41 As System.Windows.Forms.Label
    Private WithEvents TextBox32 As System.Windows.Forms.TextBox
    Private WithEvents Label40 As System.Windows.Forms.Label
    Private WithEvents TextBox31 As System.Windows.Forms.TextBox
    Private WithEvents TextBox33 As System.Windows.Forms.TextBox
    Private WithEvents Label42 As System.Windows.Forms.Label
    Private WithEvents label14 As System.Windows.Forms.Label
    Private WithEvents textBox11 As System.Windows.Forms.TextBox
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents textBox12 As System.Windows.Forms.TextBox
    Private WithEvents label16 As System.Windows.Forms.Label
    Private WithEvents textBox13 As System.Windows.Forms.TextBox
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents textBox8 As System.Windows.Forms.TextBox
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents textBox9 As System.Windows.Forms.TextBox
    Private WithEvents label13 As System.Windows.Forms.Label
    Private WithEvents textBox10 As System.Windows.Forms.TextBox
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents textBox7 As System.Windows.Forms.TextBox
    Private WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents textBox6 As System.Windows.Forms.TextBox
    Private WithEvents Label19 As System.Windows.Forms.Label
    Private WithEvents Label43 As System.Windows.Forms.Label
    Private WithEvents TextBox34 As System.Windows.Forms.TextBox
    Private WithEvents Label44 As System.Windows.Forms.Label
    Private WithEvents TextBox35 As System.Windows.Forms.TextBox
    Private WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Private WithEvents Label36 As System.Windows.Forms.Label
    Private WithEvents Label37 As System.Windows.Forms.Label
    Private WithEvents TextBox17 As System.Windows.Forms.TextBox
    Private WithEvents Label45 As System.Windows.Forms.Label
    Private WithEvents textBox4 As System.Windows.Forms.TextBox
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Private WithEvents Label46 As System.Windows.Forms.Label
    Private WithEvents Label52 As System.Windows.Forms.Label
    Private WithEvents Label56 As System.Windows.Forms.Label
    Private WithEvents Label47 As System.Windows.Forms.Label
    Private WithEvents Label48 As System.Windows.Forms.Label
    Private WithEvents Button12 As System.Windows.Forms.Button
    Private WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Private WithEvents Button14 As System.Windows.Forms.Button
    Private WithEvents Label50 As System.Windows.Forms.Label
    Private WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Private WithEvents TextBox27 As System.Windows.Forms.TextBox
    Private WithEvents Label53 As System.Windows.Forms.Label
    Private WithEvents TextBox28 As System.Windows.Forms.TextBox
    Private WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.label1 = New System.Windows.Forms.Label()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.dateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.textBox4 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.comboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.comboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.label10 = New System.Windows.Forms.Label()
        Me.textBox6 = New System.Windows.Forms.TextBox()
        Me.label11 = New System.Windows.Forms.Label()
        Me.textBox7 = New System.Windows.Forms.TextBox()
        Me.label12 = New System.Windows.Forms.Label()
        Me.textBox9 = New System.Windows.Forms.TextBox()
        Me.label13 = New System.Windows.Forms.Label()
        Me.textBox10 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.label14 = New System.Windows.Forms.Label()
        Me.textBox8 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.label15 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.label16 = New System.Windows.Forms.Label()
        Me.textBox13 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.textBox12 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.textBox15 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.textBox14 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.textBox11 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.dataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.label22 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.textBox19 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.textBox21 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.SRColumn0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(10, 13)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(70, 17)
        Me.label1.Text = "CN No"
        '
        'textBox1
        '
        Me.textBox1.Location = New System.Drawing.Point(80, 10)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(100, 20)
        Me.textBox1.TabIndex = 0
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(195, 13)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(65, 17)
        Me.label2.Text = "Bill No"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(260, 10)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(110, 20)
        Me.TextBox2.TabIndex = 1
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(385, 13)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(45, 17)
        Me.label3.Text = "Date"
        '
        'dateTimePicker1
        '
        Me.dateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTimePicker1.CustomFormat = "dd/MM/yyyy"
        Me.dateTimePicker1.Location = New System.Drawing.Point(430, 10)
        Me.dateTimePicker1.Name = "dateTimePicker1"
        Me.dateTimePicker1.Size = New System.Drawing.Size(110, 20)
        Me.dateTimePicker1.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(555, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 17)
        Me.Label5.Text = "Party Name"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(640, 10)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(200, 20)
        Me.TextBox3.TabIndex = 3
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(855, 13)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(90, 17)
        Me.Label40.Text = "Customer ID"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(945, 10)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(110, 20)
        Me.TextBox30.TabIndex = 4
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(10, 43)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(70, 17)
        Me.Label41.Text = "Mobile"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(80, 40)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(100, 20)
        Me.TextBox32.TabIndex = 5
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(195, 43)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 17)
        Me.Label42.Text = "Email"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(260, 40)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(180, 20)
        Me.TextBox31.TabIndex = 6
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(455, 43)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(65, 17)
        Me.Label45.Text = "SMS To"
        '
        'textBox4
        '
        Me.textBox4.Location = New System.Drawing.Point(520, 40)
        Me.textBox4.Name = "textBox4"
        Me.textBox4.Size = New System.Drawing.Size(110, 20)
        Me.textBox4.TabIndex = 7
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(645, 43)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(75, 17)
        Me.Label43.Text = "Sales Type"
        '
        'comboBox1
        '
        Me.comboBox1.Items.AddRange(New Object() {"CASH", "CHEQUE", "DD", "NEFT", "RTGS", "CARD", "CREDIT"})
        Me.comboBox1.Location = New System.Drawing.Point(720, 40)
        Me.comboBox1.Name = "comboBox1"
        Me.comboBox1.Size = New System.Drawing.Size(100, 20)
        Me.comboBox1.TabIndex = 8
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(835, 43)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(70, 17)
        Me.Label44.Text = "Tax Type"
        '
        'comboBox2
        '
        Me.comboBox2.Items.AddRange(New Object() {"LOCAL", "CENTRAL", "NONE"})
        Me.comboBox2.Location = New System.Drawing.Point(905, 40)
        Me.comboBox2.Name = "comboBox2"
        Me.comboBox2.Size = New System.Drawing.Size(90, 20)
        Me.comboBox2.TabIndex = 9
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(10, 73)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(70, 17)
        Me.Label46.Text = "Mode No"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(80, 70)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(100, 20)
        Me.TextBox33.TabIndex = 10
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(195, 73)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(65, 17)
        Me.Label52.Text = "Bank"
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(260, 70)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox3.TabIndex = 11
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(455, 68)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 25)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Select &Item"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(565, 68)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(90, 25)
        Me.Button15.TabIndex = 13
        Me.Button15.Text = "&Find CN"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(10, 105)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 15)
        Me.Label9.Text = "Barcode"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(10, 122)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18.TabIndex = 14
        '
        'label10
        '
        Me.label10.Location = New System.Drawing.Point(113, 105)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(80, 15)
        Me.label10.Text = "Item Code"
        '
        'textBox6
        '
        Me.textBox6.Location = New System.Drawing.Point(113, 122)
        Me.textBox6.Name = "textBox6"
        Me.textBox6.Size = New System.Drawing.Size(80, 20)
        Me.textBox6.TabIndex = 15
        '
        'label11
        '
        Me.label11.Location = New System.Drawing.Point(196, 105)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(150, 15)
        Me.label11.Text = "Item Name"
        '
        'textBox7
        '
        Me.textBox7.Location = New System.Drawing.Point(196, 122)
        Me.textBox7.Name = "textBox7"
        Me.textBox7.Size = New System.Drawing.Size(150, 20)
        Me.textBox7.TabIndex = 16
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(349, 105)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(55, 15)
        Me.label12.Text = "MRP"
        '
        'textBox9
        '
        Me.textBox9.Location = New System.Drawing.Point(349, 122)
        Me.textBox9.Name = "textBox9"
        Me.textBox9.Size = New System.Drawing.Size(55, 20)
        Me.textBox9.TabIndex = 17
        '
        'label13
        '
        Me.label13.Location = New System.Drawing.Point(407, 105)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(60, 15)
        Me.label13.Text = "HSN"
        '
        'textBox10
        '
        Me.textBox10.Location = New System.Drawing.Point(407, 122)
        Me.textBox10.Name = "textBox10"
        Me.textBox10.Size = New System.Drawing.Size(60, 20)
        Me.textBox10.TabIndex = 18
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(470, 105)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 15)
        Me.Label19.Text = "Pack"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(470, 122)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(40, 20)
        Me.TextBox34.TabIndex = 19
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(513, 105)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(45, 15)
        Me.Label36.Text = "Sold Box"
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Location = New System.Drawing.Point(513, 122)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(45, 20)
        Me.Label34.Text = "0"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(561, 105)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(45, 15)
        Me.Label37.Text = "Sold Loose"
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Location = New System.Drawing.Point(561, 122)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(45, 20)
        Me.Label35.Text = "0"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(609, 105)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(45, 15)
        Me.Label54.Text = "Ret Box"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(609, 122)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(45, 20)
        Me.TextBox35.TabIndex = 20
        '
        'label14
        '
        Me.label14.Location = New System.Drawing.Point(657, 105)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(45, 15)
        Me.label14.Text = "Ret Loose"
        '
        'textBox8
        '
        Me.textBox8.Location = New System.Drawing.Point(657, 122)
        Me.textBox8.Name = "textBox8"
        Me.textBox8.Size = New System.Drawing.Size(45, 20)
        Me.textBox8.TabIndex = 21
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(705, 105)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(40, 15)
        Me.Label56.Text = "Free"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(705, 122)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(40, 20)
        Me.TextBox17.TabIndex = 22
        '
        'label15
        '
        Me.label15.Location = New System.Drawing.Point(748, 105)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(60, 15)
        Me.label15.Text = "Rate"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(748, 122)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(60, 20)
        Me.TextBox16.TabIndex = 23
        '
        'label16
        '
        Me.label16.Location = New System.Drawing.Point(811, 105)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(45, 15)
        Me.label16.Text = "Ded %"
        '
        'textBox13
        '
        Me.textBox13.Location = New System.Drawing.Point(811, 122)
        Me.textBox13.Name = "textBox13"
        Me.textBox13.Size = New System.Drawing.Size(45, 20)
        Me.textBox13.TabIndex = 24
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(859, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 15)
        Me.Label4.Text = "Ded Amt"
        '
        'textBox12
        '
        Me.textBox12.Location = New System.Drawing.Point(859, 122)
        Me.textBox12.Name = "textBox12"
        Me.textBox12.Size = New System.Drawing.Size(55, 20)
        Me.textBox12.TabIndex = 25
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(917, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 15)
        Me.Label6.Text = "Tax %"
        '
        'textBox15
        '
        Me.textBox15.Location = New System.Drawing.Point(917, 122)
        Me.textBox15.Name = "textBox15"
        Me.textBox15.Size = New System.Drawing.Size(45, 20)
        Me.textBox15.TabIndex = 26
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(965, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 15)
        Me.Label7.Text = "Tax Amt"
        '
        'textBox14
        '
        Me.textBox14.Location = New System.Drawing.Point(965, 122)
        Me.textBox14.Name = "textBox14"
        Me.textBox14.Size = New System.Drawing.Size(55, 20)
        Me.textBox14.TabIndex = 27
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(1023, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 15)
        Me.Label8.Text = "Amount"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(1023, 122)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(65, 20)
        Me.TextBox25.TabIndex = 28
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(1091, 105)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 15)
        Me.Label17.Text = "Total"
        '
        'textBox11
        '
        Me.textBox11.Location = New System.Drawing.Point(1091, 122)
        Me.textBox11.Name = "textBox11"
        Me.textBox11.Size = New System.Drawing.Size(65, 20)
        Me.textBox11.TabIndex = 29
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1159, 120)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 25)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "&Add"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'dataGridView1
        '
        Me.dataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SRColumn0, Me.SRColumn1, Me.SRColumn2, Me.SRColumn3, Me.SRColumn4, Me.SRColumn5, Me.SRColumn6, Me.SRColumn7, Me.SRColumn8, Me.SRColumn9, Me.SRColumn10, Me.SRColumn11, Me.SRColumn12, Me.SRColumn13, Me.SRColumn14, Me.SRColumn15, Me.SRColumn16, Me.SRColumn17, Me.SRColumn18, Me.SRColumn19, Me.SRColumn20})
        Me.dataGridView1.Location = New System.Drawing.Point(10, 155)
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.Size = New System.Drawing.Size(1200, 270)
        Me.dataGridView1.TabIndex = 31
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(10, 432)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(130, 17)
        Me.Label47.Text = "Total Items : 0"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(150, 432)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(130, 17)
        Me.Label48.Text = "Total Qty : 0"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(10, 463)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(90, 17)
        Me.Label49.Text = "Total Value"
        '
        'label22
        '
        Me.label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.label22.Location = New System.Drawing.Point(100, 460)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(80, 20)
        Me.label22.Text = "0"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(200, 463)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(80, 17)
        Me.Label50.Text = "Total Ded"
        '
        'label23
        '
        Me.label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.label23.Location = New System.Drawing.Point(280, 460)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(80, 20)
        Me.label23.Text = "0"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(380, 463)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 17)
        Me.Label24.Text = "Total Tax"
        '
        'label25
        '
        Me.label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.label25.Location = New System.Drawing.Point(460, 460)
        Me.label25.Name = "label25"
        Me.label25.Size = New System.Drawing.Size(80, 20)
        Me.label25.Text = "0"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(560, 463)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(90, 17)
        Me.Label26.Text = "Total Refund"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(650, 460)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(80, 20)
        Me.TextBox23.TabIndex = 32
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(10, 493)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(90, 17)
        Me.Label27.Text = "Ex Ded %"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(100, 490)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(80, 20)
        Me.TextBox22.TabIndex = 33
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(200, 493)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 17)
        Me.Label28.Text = "Ex Ded Amt"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(280, 490)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(80, 20)
        Me.TextBox5.TabIndex = 34
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(380, 493)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 17)
        Me.Label29.Text = "Gross Refund"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(460, 493)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 17)
        Me.Label18.Text = "Rs."
        '
        'textBox19
        '
        Me.textBox19.Location = New System.Drawing.Point(490, 490)
        Me.textBox19.Name = "textBox19"
        Me.textBox19.Size = New System.Drawing.Size(80, 20)
        Me.textBox19.TabIndex = 35
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(590, 493)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(90, 17)
        Me.Label53.Text = "Refund Amt"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(680, 490)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(80, 20)
        Me.TextBox27.TabIndex = 36
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(780, 493)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(70, 17)
        Me.Label55.Text = "Balance"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(850, 490)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(80, 20)
        Me.TextBox28.TabIndex = 37
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(10, 523)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(90, 17)
        Me.Label30.Text = "Remark"
        '
        'textBox21
        '
        Me.textBox21.Location = New System.Drawing.Point(100, 520)
        Me.textBox21.Name = "textBox21"
        Me.textBox21.Size = New System.Drawing.Size(460, 20)
        Me.textBox21.TabIndex = 38
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(580, 520)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(130, 22)
        Me.CheckBox1.TabIndex = 39
        Me.CheckBox1.Text = "Print after save"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(720, 520)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(100, 22)
        Me.CheckBox2.TabIndex = 40
        Me.CheckBox2.Text = "Send SMS"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(100, 555)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(80, 30)
        Me.Button8.TabIndex = 41
        Me.Button8.Text = "&Save"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(190, 555)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(80, 30)
        Me.Button12.TabIndex = 42
        Me.Button12.Text = "&Print"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(280, 555)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 30)
        Me.Button7.TabIndex = 43
        Me.Button7.Text = "&New"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(370, 555)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 30)
        Me.Button5.TabIndex = 44
        Me.Button5.Text = "&Close"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label31, Me.TextBox20, Me.Button9, Me.DataGridView2})
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Visible = False
        Me.Panel1.Location = New System.Drawing.Point(300, 100)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(620, 330)
        Me.Panel1.TabIndex = 45
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(10, 13)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(70, 17)
        Me.Label31.Text = "Bill No"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(80, 10)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(200, 20)
        Me.TextBox20.TabIndex = 46
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(580, 5)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(30, 25)
        Me.Button9.TabIndex = 47
        Me.Button9.Text = "X"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Location = New System.Drawing.Point(10, 40)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(598, 280)
        Me.DataGridView2.TabIndex = 48
        '
        'Panel2
        '
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label32, Me.TextBox24, Me.Button11, Me.DataGridView3})
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Visible = False
        Me.Panel2.Location = New System.Drawing.Point(300, 100)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(620, 330)
        Me.Panel2.TabIndex = 49
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(10, 13)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 17)
        Me.Label32.Text = "Item Name"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(80, 10)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(200, 20)
        Me.TextBox24.TabIndex = 50
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(580, 5)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(30, 25)
        Me.Button11.TabIndex = 51
        Me.Button11.Text = "X"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Location = New System.Drawing.Point(10, 40)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(598, 280)
        Me.DataGridView3.TabIndex = 52
        '
        'Panel3
        '
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label51, Me.TextBox26, Me.Label57, Me.TextBox29, Me.Button14, Me.DataGridView5})
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Visible = False
        Me.Panel3.Location = New System.Drawing.Point(200, 100)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(820, 330)
        Me.Panel3.TabIndex = 53
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(10, 13)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(70, 17)
        Me.Label51.Text = "Bill No"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(80, 10)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(150, 20)
        Me.TextBox26.TabIndex = 54
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(245, 13)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(55, 17)
        Me.Label57.Text = "CN No"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(300, 10)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(150, 20)
        Me.TextBox29.TabIndex = 55
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(780, 5)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(30, 25)
        Me.Button14.TabIndex = 56
        Me.Button14.Text = "X"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'DataGridView5
        '
        Me.DataGridView5.ReadOnly = True
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView5.Location = New System.Drawing.Point(10, 40)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.Size = New System.Drawing.Size(798, 280)
        Me.DataGridView5.TabIndex = 57
        '
        'SRColumn0
        '
        Me.SRColumn0.HeaderText = "S.No"
        Me.SRColumn0.Name = "SRColumn0"
        '
        'SRColumn1
        '
        Me.SRColumn1.HeaderText = "Barcode"
        Me.SRColumn1.Name = "SRColumn1"
        '
        'SRColumn2
        '
        Me.SRColumn2.HeaderText = "Item Code"
        Me.SRColumn2.Name = "SRColumn2"
        '
        'SRColumn3
        '
        Me.SRColumn3.HeaderText = "Item Name"
        Me.SRColumn3.Name = "SRColumn3"
        '
        'SRColumn4
        '
        Me.SRColumn4.HeaderText = "Pack"
        Me.SRColumn4.Name = "SRColumn4"
        '
        'SRColumn5
        '
        Me.SRColumn5.HeaderText = "Qty"
        Me.SRColumn5.Name = "SRColumn5"
        '
        'SRColumn6
        '
        Me.SRColumn6.HeaderText = "MRP"
        Me.SRColumn6.Name = "SRColumn6"
        '
        'SRColumn7
        '
        Me.SRColumn7.HeaderText = "Rate"
        Me.SRColumn7.Name = "SRColumn7"
        '
        'SRColumn8
        '
        Me.SRColumn8.HeaderText = "Ded Amt"
        Me.SRColumn8.Name = "SRColumn8"
        '
        'SRColumn9
        '
        Me.SRColumn9.HeaderText = "Amount"
        Me.SRColumn9.Name = "SRColumn9"
        '
        'SRColumn10
        '
        Me.SRColumn10.HeaderText = "Tax Amt"
        Me.SRColumn10.Name = "SRColumn10"
        '
        'SRColumn11
        '
        Me.SRColumn11.HeaderText = "Total"
        Me.SRColumn11.Name = "SRColumn11"
        '
        'SRColumn12
        '
        Me.SRColumn12.HeaderText = "Tax %"
        Me.SRColumn12.Name = "SRColumn12"
        '
        'SRColumn13
        '
        Me.SRColumn13.HeaderText = "Ded %"
        Me.SRColumn13.Name = "SRColumn13"
        '
        'SRColumn14
        '
        Me.SRColumn14.HeaderText = "HSN"
        Me.SRColumn14.Name = "SRColumn14"
        '
        'SRColumn15
        '
        Me.SRColumn15.HeaderText = "CGST %"
        Me.SRColumn15.Name = "SRColumn15"
        '
        'SRColumn16
        '
        Me.SRColumn16.HeaderText = "CGST Amt"
        Me.SRColumn16.Name = "SRColumn16"
        '
        'SRColumn17
        '
        Me.SRColumn17.HeaderText = "SGST %"
        Me.SRColumn17.Name = "SRColumn17"
        '
        'SRColumn18
        '
        Me.SRColumn18.HeaderText = "SGST Amt"
        Me.SRColumn18.Name = "SRColumn18"
        '
        'SRColumn19
        '
        Me.SRColumn19.HeaderText = "IGST %"
        Me.SRColumn19.Name = "SRColumn19"
        '
        'SRColumn20
        '
        Me.SRColumn20.HeaderText = "IGST Amt"
        Me.SRColumn20.Name = "SRColumn20"
        '
        'SalesReturn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1220, 600)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel1, Me.Panel2, Me.Panel3, Me.label1, Me.textBox1, Me.label2, Me.TextBox2, Me.label3, Me.dateTimePicker1, Me.Label5, Me.TextBox3, Me.Label40, Me.TextBox30, Me.Label41, Me.TextBox32, Me.Label42, Me.TextBox31, Me.Label45, Me.textBox4, Me.Label43, Me.comboBox1, Me.Label44, Me.comboBox2, Me.Label46, Me.TextBox33, Me.Label52, Me.ComboBox3, Me.Button3, Me.Button15, Me.Label9, Me.TextBox18, Me.label10, Me.textBox6, Me.label11, Me.textBox7, Me.label12, Me.textBox9, Me.label13, Me.textBox10, Me.Label19, Me.TextBox34, Me.Label36, Me.Label34, Me.Label37, Me.Label35, Me.Label54, Me.TextBox35, Me.label14, Me.textBox8, Me.Label56, Me.TextBox17, Me.label15, Me.TextBox16, Me.label16, Me.textBox13, Me.Label4, Me.textBox12, Me.Label6, Me.textBox15, Me.Label7, Me.textBox14, Me.Label8, Me.TextBox25, Me.Label17, Me.textBox11, Me.Button1, Me.dataGridView1, Me.Label47, Me.Label48, Me.Label49, Me.label22, Me.Label50, Me.label23, Me.Label24, Me.label25, Me.Label26, Me.TextBox23, Me.Label27, Me.TextBox22, Me.Label28, Me.TextBox5, Me.Label29, Me.Label18, Me.textBox19, Me.Label53, Me.TextBox27, Me.Label55, Me.TextBox28, Me.Label30, Me.textBox21, Me.CheckBox1, Me.CheckBox2, Me.Button8, Me.Button12, Me.Button7, Me.Button5})
        Me.Name = "SalesReturn"
        Me.Text = "Sales Return"
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents textBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents textBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents SRColumn0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
