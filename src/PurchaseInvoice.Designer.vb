Partial Class PurchaseInvoice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PurchaseInvoice))
        Me.label7 = New System.Windows.Forms.Label()
        Me.comboBox2 = New System.Windows.Forms.ComboBox()
        Me.label5 = New System.Windows.Forms.Label()
        Me.textBox4 = New System.Windows.Forms.TextBox()
        Me.label4 = New System.Windows.Forms.Label()
        Me.comboBox1 = New System.Windows.Forms.ComboBox()
        Me.dateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.button2 = New System.Windows.Forms.Button()
        Me.button1 = New System.Windows.Forms.Button()
        Me.textBox14 = New System.Windows.Forms.TextBox()
        Me.textBox15 = New System.Windows.Forms.TextBox()
        Me.label14 = New System.Windows.Forms.Label()
        Me.textBox11 = New System.Windows.Forms.TextBox()
        Me.label15 = New System.Windows.Forms.Label()
        Me.textBox12 = New System.Windows.Forms.TextBox()
        Me.label16 = New System.Windows.Forms.Label()
        Me.textBox13 = New System.Windows.Forms.TextBox()
        Me.label11 = New System.Windows.Forms.Label()
        Me.textBox8 = New System.Windows.Forms.TextBox()
        Me.label12 = New System.Windows.Forms.Label()
        Me.textBox9 = New System.Windows.Forms.TextBox()
        Me.label13 = New System.Windows.Forms.Label()
        Me.textBox10 = New System.Windows.Forms.TextBox()
        Me.label10 = New System.Windows.Forms.Label()
        Me.textBox7 = New System.Windows.Forms.TextBox()
        Me.label8 = New System.Windows.Forms.Label()
        Me.textBox6 = New System.Windows.Forms.TextBox()
        Me.label9 = New System.Windows.Forms.Label()
        Me.textBox5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.dataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.button6 = New System.Windows.Forms.Button()
        Me.button3 = New System.Windows.Forms.Button()
        Me.button4 = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.label24 = New System.Windows.Forms.Label()
        Me.label25 = New System.Windows.Forms.Label()
        Me.label23 = New System.Windows.Forms.Label()
        Me.label22 = New System.Windows.Forms.Label()
        Me.label21 = New System.Windows.Forms.Label()
        Me.textBox21 = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.textBox19 = New System.Windows.Forms.TextBox()
        Me.label19 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BarCodeControl1 = New Spire.Barcode.Forms.BarCodeControl()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(69, 112)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(58, 15)
        Me.label7.TabIndex = 87
        Me.label7.Text = "Tax Type*"
        '
        'comboBox2
        '
        Me.comboBox2.FormattingEnabled = True
        Me.comboBox2.Items.AddRange(New Object() {"LOCAL", "CENTRAL", "NONE"})
        Me.comboBox2.Location = New System.Drawing.Point(133, 109)
        Me.comboBox2.Name = "comboBox2"
        Me.comboBox2.Size = New System.Drawing.Size(136, 23)
        Me.comboBox2.TabIndex = 5
        Me.comboBox2.Text = "LOCAL"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(839, 83)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(51, 15)
        Me.label5.TabIndex = 85
        Me.label5.Text = "Address"
        '
        'textBox4
        '
        Me.textBox4.Location = New System.Drawing.Point(895, 80)
        Me.textBox4.Multiline = True
        Me.textBox4.Name = "textBox4"
        Me.textBox4.Size = New System.Drawing.Size(135, 52)
        Me.textBox4.TabIndex = 9
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(37, 84)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(91, 15)
        Me.label4.TabIndex = 81
        Me.label4.Text = "Purchase Type*"
        '
        'comboBox1
        '
        Me.comboBox1.FormattingEnabled = True
        Me.comboBox1.Items.AddRange(New Object() {"CASH", "CHEQUE", "DD", "NEFT", "RTGS", "CARD", "CREDIT"})
        Me.comboBox1.Location = New System.Drawing.Point(134, 80)
        Me.comboBox1.Name = "comboBox1"
        Me.comboBox1.Size = New System.Drawing.Size(135, 23)
        Me.comboBox1.TabIndex = 4
        Me.comboBox1.Text = "CASH"
        '
        'dateTimePicker1
        '
        Me.dateTimePicker1.CustomFormat = "dd/MM/yyyy"
        Me.dateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTimePicker1.Location = New System.Drawing.Point(410, 51)
        Me.dateTimePicker1.Name = "dateTimePicker1"
        Me.dateTimePicker1.Size = New System.Drawing.Size(135, 23)
        Me.dateTimePicker1.TabIndex = 1
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(323, 54)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(81, 15)
        Me.label3.TabIndex = 78
        Me.label3.Text = "Invoice Date*"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(554, 54)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(85, 15)
        Me.label2.TabIndex = 77
        Me.label2.Text = "Vendor Name*"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(56, 55)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(71, 15)
        Me.label1.TabIndex = 75
        Me.label1.Text = "Invoice No*"
        '
        'textBox1
        '
        Me.textBox1.Location = New System.Drawing.Point(133, 51)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(136, 23)
        Me.textBox1.TabIndex = 0
        '
        'button2
        '
        Me.button2.BackColor = System.Drawing.SystemColors.Highlight
        Me.button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button2.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button2.ForeColor = System.Drawing.Color.White
        Me.button2.Location = New System.Drawing.Point(226, 280)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(87, 27)
        Me.button2.TabIndex = 33
        Me.button2.Text = "Reset"
        Me.button2.UseVisualStyleBackColor = False
        '
        'button1
        '
        Me.button1.BackColor = System.Drawing.SystemColors.Highlight
        Me.button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button1.ForeColor = System.Drawing.Color.White
        Me.button1.Location = New System.Drawing.Point(133, 280)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(87, 27)
        Me.button1.TabIndex = 32
        Me.button1.Text = "Add"
        Me.button1.UseVisualStyleBackColor = False
        '
        'textBox14
        '
        Me.textBox14.Location = New System.Drawing.Point(459, 251)
        Me.textBox14.Name = "textBox14"
        Me.textBox14.ReadOnly = True
        Me.textBox14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.textBox14.Size = New System.Drawing.Size(86, 23)
        Me.textBox14.TabIndex = 30
        Me.textBox14.TabStop = False
        Me.textBox14.Text = "0"
        '
        'textBox15
        '
        Me.textBox15.Location = New System.Drawing.Point(410, 251)
        Me.textBox15.Name = "textBox15"
        Me.textBox15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.textBox15.Size = New System.Drawing.Size(41, 23)
        Me.textBox15.TabIndex = 29
        Me.textBox15.Text = "0"
        '
        'label14
        '
        Me.label14.AutoSize = True
        Me.label14.Location = New System.Drawing.Point(378, 254)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(25, 15)
        Me.label14.TabIndex = 113
        Me.label14.Text = "Tax"
        '
        'textBox11
        '
        Me.textBox11.Location = New System.Drawing.Point(895, 222)
        Me.textBox11.Name = "textBox11"
        Me.textBox11.ReadOnly = True
        Me.textBox11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.textBox11.Size = New System.Drawing.Size(135, 23)
        Me.textBox11.TabIndex = 26
        Me.textBox11.TabStop = False
        Me.textBox11.Text = "0"
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Location = New System.Drawing.Point(835, 225)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(55, 15)
        Me.label15.TabIndex = 111
        Me.label15.Text = "Item Amt"
        '
        'textBox12
        '
        Me.textBox12.Location = New System.Drawing.Point(182, 251)
        Me.textBox12.Name = "textBox12"
        Me.textBox12.ReadOnly = True
        Me.textBox12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.textBox12.Size = New System.Drawing.Size(86, 23)
        Me.textBox12.TabIndex = 28
        Me.textBox12.TabStop = False
        Me.textBox12.Text = "0"
        '
        'label16
        '
        Me.label16.AutoSize = True
        Me.label16.Location = New System.Drawing.Point(71, 255)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(56, 15)
        Me.label16.TabIndex = 109
        Me.label16.Text = "Discount"
        '
        'textBox13
        '
        Me.textBox13.Location = New System.Drawing.Point(133, 251)
        Me.textBox13.Name = "textBox13"
        Me.textBox13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.textBox13.Size = New System.Drawing.Size(41, 23)
        Me.textBox13.TabIndex = 27
        Me.textBox13.Text = "0"
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Location = New System.Drawing.Point(578, 197)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(60, 15)
        Me.label11.TabIndex = 107
        Me.label11.Text = "Loose Qty"
        '
        'textBox8
        '
        Me.textBox8.Location = New System.Drawing.Point(644, 193)
        Me.textBox8.Name = "textBox8"
        Me.textBox8.Size = New System.Drawing.Size(135, 23)
        Me.textBox8.TabIndex = 19
        Me.textBox8.Text = "0"
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Location = New System.Drawing.Point(860, 170)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(30, 15)
        Me.label12.TabIndex = 105
        Me.label12.Text = "Unit"
        '
        'textBox9
        '
        Me.textBox9.Location = New System.Drawing.Point(895, 165)
        Me.textBox9.Name = "textBox9"
        Me.textBox9.Size = New System.Drawing.Size(135, 23)
        Me.textBox9.TabIndex = 16
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Location = New System.Drawing.Point(96, 226)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(32, 15)
        Me.label13.TabIndex = 103
        Me.label13.Text = "MRP"
        '
        'textBox10
        '
        Me.textBox10.Location = New System.Drawing.Point(133, 222)
        Me.textBox10.Name = "textBox10"
        Me.textBox10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.textBox10.Size = New System.Drawing.Size(135, 23)
        Me.textBox10.TabIndex = 21
        Me.textBox10.Text = "0"
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(573, 169)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(65, 15)
        Me.label10.TabIndex = 101
        Me.label10.Text = "Item Name"
        '
        'textBox7
        '
        Me.textBox7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.textBox7.Location = New System.Drawing.Point(644, 165)
        Me.textBox7.Name = "textBox7"
        Me.textBox7.Size = New System.Drawing.Size(135, 23)
        Me.textBox7.TabIndex = 15
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(342, 170)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(61, 15)
        Me.label8.TabIndex = 99
        Me.label8.Text = "Item Code"
        '
        'textBox6
        '
        Me.textBox6.Location = New System.Drawing.Point(410, 165)
        Me.textBox6.Name = "textBox6"
        Me.textBox6.ReadOnly = True
        Me.textBox6.Size = New System.Drawing.Size(135, 23)
        Me.textBox6.TabIndex = 14
        Me.textBox6.TabStop = False
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(75, 168)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(52, 15)
        Me.label9.TabIndex = 97
        Me.label9.Text = "Barcode"
        '
        'textBox5
        '
        Me.textBox5.Location = New System.Drawing.Point(133, 165)
        Me.textBox5.Name = "textBox5"
        Me.textBox5.Size = New System.Drawing.Size(135, 23)
        Me.textBox5.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(566, 225)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 15)
        Me.Label6.TabIndex = 123
        Me.Label6.Text = "S Rate/Code"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(644, 222)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox3.Size = New System.Drawing.Size(81, 23)
        Me.TextBox3.TabIndex = 24
        Me.TextBox3.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(330, 226)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(73, 15)
        Me.Label17.TabIndex = 121
        Me.Label17.Text = "P Rate/Code"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(410, 222)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox16.Size = New System.Drawing.Size(82, 23)
        Me.TextBox16.TabIndex = 22
        Me.TextBox16.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(831, 197)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 15)
        Me.Label18.TabIndex = 119
        Me.Label18.Text = "+Free Qty"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(895, 193)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(135, 23)
        Me.TextBox17.TabIndex = 20
        Me.TextBox17.Text = "0"
        '
        'dataGridView1
        '
        Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column14, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column13, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column15, Me.Column19, Me.Column20, Me.Column21, Me.Column28, Me.Column22, Me.Column23, Me.Column24, Me.Column25, Me.Column26, Me.Column27})
        Me.dataGridView1.Location = New System.Drawing.Point(40, 313)
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.ReadOnly = True
        Me.dataGridView1.Size = New System.Drawing.Size(990, 162)
        Me.dataGridView1.TabIndex = 124
        '
        'Column1
        '
        Me.Column1.HeaderText = "S No"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 40
        '
        'Column2
        '
        Me.Column2.HeaderText = "Barcode"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.HeaderText = "Item Code"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.HeaderText = "Item Name"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 150
        '
        'Column14
        '
        Me.Column14.HeaderText = "Unit"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.Width = 50
        '
        'Column5
        '
        Me.Column5.HeaderText = "Qty"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 50
        '
        'Column6
        '
        Me.Column6.HeaderText = "+Free"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 50
        '
        'Column7
        '
        Me.Column7.HeaderText = "MRP"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 50
        '
        'Column8
        '
        Me.Column8.HeaderText = "PRate"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 50
        '
        'Column13
        '
        Me.Column13.HeaderText = "SRate"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Width = 50
        '
        'Column9
        '
        Me.Column9.HeaderText = "Dis"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 50
        '
        'Column10
        '
        Me.Column10.HeaderText = "Amt"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Width = 50
        '
        'Column11
        '
        Me.Column11.HeaderText = "Tax"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Width = 50
        '
        'Column12
        '
        Me.Column12.HeaderText = "Total"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Width = 50
        '
        'Column15
        '
        Me.Column15.HeaderText = "Tax (%)"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.Width = 80
        '
        'Column19
        '
        Me.Column19.HeaderText = "Dis (%)"
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        Me.Column19.Width = 80
        '
        'Column20
        '
        Me.Column20.HeaderText = "PCode"
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        Me.Column20.Width = 50
        '
        'Column21
        '
        Me.Column21.HeaderText = "SCode"
        Me.Column21.Name = "Column21"
        Me.Column21.ReadOnly = True
        Me.Column21.Width = 50
        '
        'Column28
        '
        Me.Column28.HeaderText = "HSN"
        Me.Column28.Name = "Column28"
        Me.Column28.ReadOnly = True
        Me.Column28.Width = 80
        '
        'Column22
        '
        Me.Column22.HeaderText = "CGST(%)"
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        Me.Column22.Width = 80
        '
        'Column23
        '
        Me.Column23.HeaderText = "CGST"
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        Me.Column23.Width = 80
        '
        'Column24
        '
        Me.Column24.HeaderText = "SGST(%)"
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        Me.Column24.Width = 80
        '
        'Column25
        '
        Me.Column25.HeaderText = "SGST"
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        Me.Column25.Width = 80
        '
        'Column26
        '
        Me.Column26.HeaderText = "IGST(%)"
        Me.Column26.Name = "Column26"
        Me.Column26.ReadOnly = True
        Me.Column26.Width = 80
        '
        'Column27
        '
        Me.Column27.HeaderText = "IGST"
        Me.Column27.Name = "Column27"
        Me.Column27.ReadOnly = True
        Me.Column27.Width = 80
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(77, 603)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(53, 19)
        Me.CheckBox1.TabIndex = 39
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.Text = "Print"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'button6
        '
        Me.button6.BackColor = System.Drawing.SystemColors.Highlight
        Me.button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button6.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button6.ForeColor = System.Drawing.Color.White
        Me.button6.Location = New System.Drawing.Point(601, 598)
        Me.button6.Name = "button6"
        Me.button6.Size = New System.Drawing.Size(87, 27)
        Me.button6.TabIndex = 47
        Me.button6.Text = "&Close"
        Me.button6.UseVisualStyleBackColor = False
        '
        'button3
        '
        Me.button3.BackColor = System.Drawing.SystemColors.Highlight
        Me.button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button3.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button3.ForeColor = System.Drawing.Color.White
        Me.button3.Location = New System.Drawing.Point(508, 598)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(87, 27)
        Me.button3.TabIndex = 46
        Me.button3.Text = "&Reset"
        Me.button3.UseVisualStyleBackColor = False
        '
        'button4
        '
        Me.button4.Location = New System.Drawing.Point(136, 599)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(87, 27)
        Me.button4.TabIndex = 134
        Me.button4.Text = "Save"
        Me.button4.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(330, 530)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(87, 15)
        Me.Label27.TabIndex = 167
        Me.Label27.Text = "Total Tax Amt :"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(330, 510)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(117, 15)
        Me.Label28.TabIndex = 166
        Me.Label28.Text = "Total Discount Amt :"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(330, 490)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(116, 15)
        Me.Label29.TabIndex = 165
        Me.Label29.Text = "Total Value of Item :"
        '
        'label24
        '
        Me.label24.AutoSize = True
        Me.label24.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label24.Location = New System.Drawing.Point(330, 550)
        Me.label24.Name = "label24"
        Me.label24.Size = New System.Drawing.Size(66, 15)
        Me.label24.TabIndex = 164
        Me.label24.Text = "Currency : "
        '
        'label25
        '
        Me.label25.AutoSize = True
        Me.label25.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label25.Location = New System.Drawing.Point(449, 531)
        Me.label25.Name = "label25"
        Me.label25.Size = New System.Drawing.Size(14, 15)
        Me.label25.TabIndex = 163
        Me.label25.Text = "0"
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label23.Location = New System.Drawing.Point(449, 511)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(14, 15)
        Me.label23.TabIndex = 162
        Me.label23.Text = "0"
        '
        'label22
        '
        Me.label22.AutoSize = True
        Me.label22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label22.Location = New System.Drawing.Point(449, 491)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(14, 15)
        Me.label22.TabIndex = 161
        Me.label22.Text = "0"
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.Location = New System.Drawing.Point(73, 490)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(54, 15)
        Me.label21.TabIndex = 160
        Me.label21.Text = "Remarks"
        '
        'textBox21
        '
        Me.textBox21.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.textBox21.Location = New System.Drawing.Point(136, 487)
        Me.textBox21.Multiline = True
        Me.textBox21.Name = "textBox21"
        Me.textBox21.Size = New System.Drawing.Size(172, 78)
        Me.textBox21.TabIndex = 34
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(136, 598)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(87, 27)
        Me.Button8.TabIndex = 42
        Me.Button8.Text = "Save"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'textBox19
        '
        Me.textBox19.Location = New System.Drawing.Point(862, 542)
        Me.textBox19.Name = "textBox19"
        Me.textBox19.ReadOnly = True
        Me.textBox19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.textBox19.Size = New System.Drawing.Size(135, 23)
        Me.textBox19.TabIndex = 41
        Me.textBox19.TabStop = False
        Me.textBox19.Text = "0"
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.Location = New System.Drawing.Point(795, 545)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(61, 15)
        Me.label19.TabIndex = 152
        Me.label19.Text = "Gross Bill"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(668, 513)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox18.Size = New System.Drawing.Size(88, 23)
        Me.TextBox18.TabIndex = 37
        Me.TextBox18.TabStop = False
        Me.TextBox18.Text = "0"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(621, 513)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox22.Size = New System.Drawing.Size(41, 23)
        Me.TextBox22.TabIndex = 36
        Me.TextBox22.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(528, 516)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(87, 15)
        Me.Label26.TabIndex = 149
        Me.Label26.Text = "Extra Discount"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(621, 484)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox23.Size = New System.Drawing.Size(135, 23)
        Me.TextBox23.TabIndex = 35
        Me.TextBox23.TabStop = False
        Me.TextBox23.Text = "0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(561, 487)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(56, 15)
        Me.Label30.TabIndex = 147
        Me.Label30.Text = "Total Bill"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(644, 51)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(135, 23)
        Me.ComboBox3.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.DataGridView2)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Location = New System.Drawing.Point(40, 161)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(990, 314)
        Me.Panel1.TabIndex = 690
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(21, 42)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(404, 15)
        Me.Label55.TabIndex = 705
        Me.Label55.Text = "(Enter : To Goto Next Control, Ctrl+S : To select record, Alt+H : To close panel)" &
    ""
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(19, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(123, 29)
        Me.Label49.TabIndex = 704
        Me.Label49.Text = "Select Item"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(879, 13)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(87, 27)
        Me.Button9.TabIndex = 693
        Me.Button9.Text = "&Hide"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(24, 94)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(942, 197)
        Me.DataGridView2.TabIndex = 692
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(24, 66)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(105, 15)
        Me.Label20.TabIndex = 70
        Me.Label20.Text = "Search Item Name"
        '
        'TextBox2
        '
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Location = New System.Drawing.Point(135, 64)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(205, 23)
        Me.TextBox2.TabIndex = 691
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.TextBox61)
        Me.Panel4.Controls.Add(Me.Label83)
        Me.Panel4.Controls.Add(Me.TextBox59)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.Label78)
        Me.Panel4.Controls.Add(Me.CheckBox2)
        Me.Panel4.Controls.Add(Me.CheckBox3)
        Me.Panel4.Controls.Add(Me.Label77)
        Me.Panel4.Controls.Add(Me.Label76)
        Me.Panel4.Controls.Add(Me.Button19)
        Me.Panel4.Controls.Add(Me.Button18)
        Me.Panel4.Controls.Add(Me.Label73)
        Me.Panel4.Controls.Add(Me.TextBox54)
        Me.Panel4.Controls.Add(Me.Label74)
        Me.Panel4.Controls.Add(Me.TextBox55)
        Me.Panel4.Controls.Add(Me.TextBox56)
        Me.Panel4.Controls.Add(Me.Label75)
        Me.Panel4.Controls.Add(Me.ComboBox7)
        Me.Panel4.Controls.Add(Me.TextBox53)
        Me.Panel4.Controls.Add(Me.Label71)
        Me.Panel4.Controls.Add(Me.Label72)
        Me.Panel4.Controls.Add(Me.Label68)
        Me.Panel4.Controls.Add(Me.TextBox50)
        Me.Panel4.Controls.Add(Me.TextBox51)
        Me.Panel4.Controls.Add(Me.Label69)
        Me.Panel4.Controls.Add(Me.TextBox52)
        Me.Panel4.Controls.Add(Me.Label70)
        Me.Panel4.Controls.Add(Me.Label65)
        Me.Panel4.Controls.Add(Me.TextBox47)
        Me.Panel4.Controls.Add(Me.Label66)
        Me.Panel4.Controls.Add(Me.TextBox48)
        Me.Panel4.Controls.Add(Me.TextBox49)
        Me.Panel4.Controls.Add(Me.Label67)
        Me.Panel4.Controls.Add(Me.TextBox44)
        Me.Panel4.Controls.Add(Me.Label62)
        Me.Panel4.Controls.Add(Me.Label63)
        Me.Panel4.Controls.Add(Me.TextBox45)
        Me.Panel4.Controls.Add(Me.Label64)
        Me.Panel4.Controls.Add(Me.TextBox46)
        Me.Panel4.Controls.Add(Me.ComboBox6)
        Me.Panel4.Controls.Add(Me.Label60)
        Me.Panel4.Controls.Add(Me.TextBox43)
        Me.Panel4.Controls.Add(Me.Label61)
        Me.Panel4.Controls.Add(Me.ComboBox5)
        Me.Panel4.Controls.Add(Me.Label57)
        Me.Panel4.Controls.Add(Me.Label59)
        Me.Panel4.Controls.Add(Me.TextBox33)
        Me.Panel4.Controls.Add(Me.Label58)
        Me.Panel4.Controls.Add(Me.Button5)
        Me.Panel4.Location = New System.Drawing.Point(40, 161)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(990, 314)
        Me.Panel4.TabIndex = 706
        '
        'TextBox61
        '
        Me.TextBox61.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox61.Location = New System.Drawing.Point(299, 117)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(37, 23)
        Me.TextBox61.TabIndex = 714
        Me.TextBox61.Text = "0"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(639, 91)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(59, 15)
        Me.Label83.TabIndex = 749
        Me.Label83.Text = "HSN Code"
        '
        'TextBox59
        '
        Me.TextBox59.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox59.Location = New System.Drawing.Point(704, 88)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(189, 23)
        Me.TextBox59.TabIndex = 712
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.BarCodeControl1)
        Me.Panel5.Location = New System.Drawing.Point(704, 128)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(239, 100)
        Me.Panel5.TabIndex = 747
        '
        'BarCodeControl1
        '
        Me.BarCodeControl1.BorderWidth = 0.5!
        Me.BarCodeControl1.Data = "123456"
        Me.BarCodeControl1.Data2D = "1234566"
        Me.BarCodeControl1.DpiX = 200.0!
        Me.BarCodeControl1.DpiY = 200.0!
        Me.BarCodeControl1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.BarCodeControl1.ImageHeight = 30.0!
        Me.BarCodeControl1.ImageWidth = 120.0!
        Me.BarCodeControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarCodeControl1.Name = "BarCodeControl1"
        Me.BarCodeControl1.Rotate = 0!
        Me.BarCodeControl1.ShowTextOnBottom = True
        Me.BarCodeControl1.ShowTopText = True
        Me.BarCodeControl1.Size = New System.Drawing.Size(447, 205)
        Me.BarCodeControl1.SupSpace = 4.0!
        Me.BarCodeControl1.TabIndex = 743
        Me.BarCodeControl1.TextFont = New System.Drawing.Font("Arial", 8.0!)
        Me.BarCodeControl1.TopText = "GALRAVAN"
        Me.BarCodeControl1.TopTextAligment = System.Drawing.StringAlignment.Near
        Me.BarCodeControl1.TopTextFont = New System.Drawing.Font("Arial", 8.0!)
        Me.BarCodeControl1.Type = CType(5L, Spire.Barcode.BarCodeType)
        Me.BarCodeControl1.UseChecksum = CType(1, Spire.Barcode.CheckSumMode)
        Me.BarCodeControl1.WideNarrowRatio = 3.0!
        Me.BarCodeControl1.X = 0.5!
        Me.BarCodeControl1.XYRatio = 0!
        Me.BarCodeControl1.Y = 2.0!
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(435, 181)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(51, 15)
        Me.Label78.TabIndex = 746
        Me.Label78.Text = "Tax Inc*"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(572, 180)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(49, 19)
        Me.CheckBox2.TabIndex = 19
        Me.CheckBox2.Text = "Sale"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(492, 180)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox3.TabIndex = 18
        Me.CheckBox3.Text = "Purchase"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(701, 197)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(242, 30)
        Me.Label77.TabIndex = 745
        Me.Label77.Text = "(*Note : Please set all barcode label setting" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " under Master>Item)"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(82, 37)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(61, 15)
        Me.Label76.TabIndex = 744
        Me.Label76.Text = "Item Code"
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(178, 250)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(87, 27)
        Me.Button19.TabIndex = 726
        Me.Button19.Text = "&Reset"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(85, 250)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(87, 27)
        Me.Button18.TabIndex = 725
        Me.Button18.Text = "Save"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(430, 208)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(55, 15)
        Me.Label73.TabIndex = 740
        Me.Label73.Text = "Custom3"
        Me.Label73.Visible = False
        '
        'TextBox54
        '
        Me.TextBox54.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox54.Location = New System.Drawing.Point(491, 204)
        Me.TextBox54.MaxLength = 100
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(116, 23)
        Me.TextBox54.TabIndex = 724
        Me.TextBox54.Visible = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(238, 208)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(55, 15)
        Me.Label74.TabIndex = 739
        Me.Label74.Text = "Custom2"
        Me.Label74.Visible = False
        '
        'TextBox55
        '
        Me.TextBox55.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox55.Location = New System.Drawing.Point(299, 204)
        Me.TextBox55.MaxLength = 100
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(116, 23)
        Me.TextBox55.TabIndex = 723
        Me.TextBox55.Visible = False
        '
        'TextBox56
        '
        Me.TextBox56.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox56.Location = New System.Drawing.Point(81, 205)
        Me.TextBox56.MaxLength = 100
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(116, 23)
        Me.TextBox56.TabIndex = 722
        Me.TextBox56.Visible = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(20, 207)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(55, 15)
        Me.Label75.TabIndex = 738
        Me.Label75.Text = "Custom1"
        Me.Label75.Visible = False
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"GST", "Other"})
        Me.ComboBox7.Location = New System.Drawing.Point(81, 176)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(116, 23)
        Me.ComboBox7.TabIndex = 720
        '
        'TextBox53
        '
        Me.TextBox53.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox53.Location = New System.Drawing.Point(299, 175)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox53.Size = New System.Drawing.Size(116, 23)
        Me.TextBox53.TabIndex = 721
        Me.TextBox53.Text = "0"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(245, 179)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(48, 15)
        Me.Label71.TabIndex = 734
        Me.Label71.Text = "Tax(%)*"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(17, 178)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(58, 15)
        Me.Label72.TabIndex = 733
        Me.Label72.Text = "Tax Type*"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(253, 149)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(40, 15)
        Me.Label68.TabIndex = 730
        Me.Label68.Text = "SCode"
        '
        'TextBox50
        '
        Me.TextBox50.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox50.Location = New System.Drawing.Point(299, 146)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(116, 23)
        Me.TextBox50.TabIndex = 718
        '
        'TextBox51
        '
        Me.TextBox51.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox51.Location = New System.Drawing.Point(81, 147)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(116, 23)
        Me.TextBox51.TabIndex = 717
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(34, 149)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(41, 15)
        Me.Label69.TabIndex = 729
        Me.Label69.Text = "PCode"
        '
        'TextBox52
        '
        Me.TextBox52.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox52.Location = New System.Drawing.Point(491, 146)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(116, 23)
        Me.TextBox52.TabIndex = 719
        Me.TextBox52.Text = "1"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(435, 149)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(50, 15)
        Me.Label70.TabIndex = 728
        Me.Label70.Text = "Reorder"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(447, 120)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(38, 15)
        Me.Label65.TabIndex = 724
        Me.Label65.Text = "MRP*"
        '
        'TextBox47
        '
        Me.TextBox47.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox47.Location = New System.Drawing.Point(491, 117)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox47.Size = New System.Drawing.Size(116, 23)
        Me.TextBox47.TabIndex = 716
        Me.TextBox47.Text = "0"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(204, 120)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(89, 15)
        Me.Label66.TabIndex = 723
        Me.Label66.Text = "SRate (%/Amt)*"
        '
        'TextBox48
        '
        Me.TextBox48.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox48.Location = New System.Drawing.Point(342, 117)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox48.Size = New System.Drawing.Size(73, 23)
        Me.TextBox48.TabIndex = 715
        Me.TextBox48.Text = "0"
        '
        'TextBox49
        '
        Me.TextBox49.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox49.Location = New System.Drawing.Point(81, 117)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox49.Size = New System.Drawing.Size(116, 23)
        Me.TextBox49.TabIndex = 713
        Me.TextBox49.Text = "0"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(31, 120)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(44, 15)
        Me.Label67.TabIndex = 722
        Me.Label67.Text = "PRate*"
        '
        'TextBox44
        '
        Me.TextBox44.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox44.Location = New System.Drawing.Point(299, 88)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(116, 23)
        Me.TextBox44.TabIndex = 710
        Me.TextBox44.Text = "1"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(229, 91)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(64, 15)
        Me.Label62.TabIndex = 718
        Me.Label62.Text = "Box/Pack*"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(42, 91)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(33, 15)
        Me.Label63.TabIndex = 717
        Me.Label63.Text = "Rack"
        '
        'TextBox45
        '
        Me.TextBox45.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox45.Location = New System.Drawing.Point(81, 88)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(116, 23)
        Me.TextBox45.TabIndex = 709
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(456, 91)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(30, 15)
        Me.Label64.TabIndex = 716
        Me.Label64.Text = "Unit"
        '
        'TextBox46
        '
        Me.TextBox46.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox46.Location = New System.Drawing.Point(491, 88)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(116, 23)
        Me.TextBox46.TabIndex = 711
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(491, 59)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(116, 23)
        Me.ComboBox6.TabIndex = 707
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(427, 62)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(64, 15)
        Me.Label60.TabIndex = 712
        Me.Label60.Text = "Company*"
        '
        'TextBox43
        '
        Me.TextBox43.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox43.Location = New System.Drawing.Point(704, 59)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(189, 23)
        Me.TextBox43.TabIndex = 708
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(627, 62)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(71, 15)
        Me.Label61.TabIndex = 711
        Me.Label61.Text = "Item Name*"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(299, 57)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(116, 23)
        Me.ComboBox5.TabIndex = 706
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(219, 60)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(74, 15)
        Me.Label57.TabIndex = 708
        Me.Label57.Text = "Item Group*"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(17, 62)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(58, 15)
        Me.Label59.TabIndex = 707
        Me.Label59.Text = "Barcode*"
        '
        'TextBox33
        '
        Me.TextBox33.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox33.Location = New System.Drawing.Point(81, 59)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(116, 23)
        Me.TextBox33.TabIndex = 705
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(19, 6)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(156, 29)
        Me.Label58.TabIndex = 704
        Me.Label58.Text = "Add New Item"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(879, 13)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(87, 27)
        Me.Button5.TabIndex = 725
        Me.Button5.Text = "&Hide"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(785, 52)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(38, 23)
        Me.Button10.TabIndex = 2
        Me.Button10.TabStop = False
        Me.Button10.Text = "&Add"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(829, 55)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(60, 15)
        Me.Label39.TabIndex = 704
        Me.Label39.Text = "Vendor ID"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(895, 52)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(135, 23)
        Me.TextBox30.TabIndex = 3
        Me.TextBox30.TabStop = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(599, 83)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(38, 15)
        Me.Label40.TabIndex = 706
        Me.Label40.Text = "Email"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(644, 80)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(135, 23)
        Me.TextBox31.TabIndex = 7
        Me.TextBox31.TabStop = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(593, 112)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(46, 15)
        Me.Label41.TabIndex = 708
        Me.Label41.Text = "Mobile"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(644, 109)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(135, 23)
        Me.TextBox32.TabIndex = 8
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(336, 112)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(68, 15)
        Me.Label42.TabIndex = 710
        Me.Label42.Text = "Bank Name"
        Me.Label42.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(69, 197)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(58, 15)
        Me.Label43.TabIndex = 712
        Me.Label43.Text = "Box/Pack"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(133, 193)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(135, 23)
        Me.TextBox34.TabIndex = 17
        Me.TextBox34.TabStop = False
        Me.TextBox34.Text = "0"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(355, 197)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(49, 15)
        Me.Label44.TabIndex = 714
        Me.Label44.Text = "Box Qty"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(410, 193)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(135, 23)
        Me.TextBox35.TabIndex = 18
        Me.TextBox35.Text = "0"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(579, 254)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(58, 15)
        Me.Label45.TabIndex = 802
        Me.Label45.Text = "Total Amt"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(644, 251)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox36.Size = New System.Drawing.Size(135, 23)
        Me.TextBox36.TabIndex = 31
        Me.TextBox36.TabStop = False
        Me.TextBox36.Text = "0"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(274, 51)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(43, 23)
        Me.Button7.TabIndex = 0
        Me.Button7.TabStop = False
        Me.Button7.Text = "&Find"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(322, 598)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(87, 27)
        Me.Button15.TabIndex = 44
        Me.Button15.Text = "Delete"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label54)
        Me.Panel3.Controls.Add(Me.Label53)
        Me.Panel3.Controls.Add(Me.TextBox42)
        Me.Panel3.Controls.Add(Me.Label47)
        Me.Panel3.Controls.Add(Me.Button16)
        Me.Panel3.Controls.Add(Me.DataGridView3)
        Me.Panel3.Controls.Add(Me.Label46)
        Me.Panel3.Controls.Add(Me.TextBox37)
        Me.Panel3.Location = New System.Drawing.Point(40, 51)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(990, 527)
        Me.Panel3.TabIndex = 806
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(28, 55)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(404, 15)
        Me.Label54.TabIndex = 111
        Me.Label54.Text = "(Enter : To Goto Next Control, Ctrl+S : To select record, Alt+H : To close panel)" &
    ""
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(369, 90)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(85, 15)
        Me.Label53.TabIndex = 110
        Me.Label53.Text = "Search Vendor"
        '
        'TextBox42
        '
        Me.TextBox42.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox42.Location = New System.Drawing.Point(460, 87)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(205, 23)
        Me.TextBox42.TabIndex = 70
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(26, 20)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(179, 29)
        Me.Label47.TabIndex = 108
        Me.Label47.Text = "Purchase Details"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(879, 25)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(87, 27)
        Me.Button16.TabIndex = 72
        Me.Button16.Text = "&Hide"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'DataGridView3
        '
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(29, 123)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.Size = New System.Drawing.Size(925, 383)
        Me.DataGridView3.TabIndex = 71
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(26, 89)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(105, 15)
        Me.Label46.TabIndex = 70
        Me.Label46.Text = "Search Invoice No"
        '
        'TextBox37
        '
        Me.TextBox37.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox37.Location = New System.Drawing.Point(137, 86)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(205, 23)
        Me.TextBox37.TabIndex = 69
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(415, 598)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(87, 27)
        Me.Button17.TabIndex = 45
        Me.Button17.Text = "&Print"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'DataGridView4
        '
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column16, Me.Column17, Me.Column18})
        Me.DataGridView4.Location = New System.Drawing.Point(1001, 481)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(69, 128)
        Me.DataGridView4.TabIndex = 109
        Me.DataGridView4.Visible = False
        '
        'Column16
        '
        Me.Column16.HeaderText = "Percentage"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 70
        '
        'Column17
        '
        Me.Column17.HeaderText = "Amt"
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 70
        '
        'Column18
        '
        Me.Column18.HeaderText = "Tax"
        Me.Column18.Name = "Column18"
        Me.Column18.Width = 70
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(34, 9)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(203, 33)
        Me.Label48.TabIndex = 809
        Me.Label48.Text = "Purchase Invoice"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(498, 222)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(47, 23)
        Me.TextBox38.TabIndex = 23
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(732, 222)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(47, 23)
        Me.TextBox39.TabIndex = 25
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(449, 550)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(26, 15)
        Me.Label50.TabIndex = 810
        Me.Label50.Text = "INR"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(621, 542)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(135, 23)
        Me.TextBox40.TabIndex = 38
        Me.TextBox40.Text = "0"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(553, 545)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(62, 15)
        Me.Label51.TabIndex = 812
        Me.Label51.Text = "Round Off"
        '
        'TextBox41
        '
        Me.TextBox41.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox41.Location = New System.Drawing.Point(410, 80)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(135, 23)
        Me.TextBox41.TabIndex = 6
        Me.TextBox41.Visible = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(348, 83)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(56, 15)
        Me.Label52.TabIndex = 814
        Me.Label52.Text = "Mode No"
        Me.Label52.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(823, 23)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(207, 15)
        Me.Label56.TabIndex = 815
        Me.Label56.Text = "(Tab or Enter : To Goto Next Control)"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(410, 109)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(136, 23)
        Me.ComboBox4.TabIndex = 7
        Me.ComboBox4.Visible = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(274, 165)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(62, 23)
        Me.Button20.TabIndex = 816
        Me.Button20.Text = "Add &Item"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(407, 286)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(83, 15)
        Me.Label79.TabIndex = 817
        Me.Label79.Text = "Total Items : 0"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(641, 286)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(72, 15)
        Me.Label80.TabIndex = 818
        Me.Label80.Text = "Total Qty : 0"
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(962, 278)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(68, 23)
        Me.Button21.TabIndex = 819
        Me.Button21.Text = "Export"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(888, 278)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(68, 23)
        Me.Button22.TabIndex = 820
        Me.Button22.Text = "Import"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(133, 138)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(86, 23)
        Me.Button23.TabIndex = 821
        Me.Button23.Text = "&Select Item"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(230, 598)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(87, 27)
        Me.Button24.TabIndex = 43
        Me.Button24.Text = "Update"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(862, 484)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox57.Size = New System.Drawing.Size(135, 23)
        Me.TextBox57.TabIndex = 39
        Me.TextBox57.Text = "0"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(811, 487)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(45, 15)
        Me.Label81.TabIndex = 823
        Me.Label81.Text = "Freight"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(862, 513)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox58.Size = New System.Drawing.Size(135, 23)
        Me.TextBox58.TabIndex = 40
        Me.TextBox58.Text = "0"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(771, 516)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(85, 15)
        Me.Label82.TabIndex = 825
        Me.Label82.Text = "Other Charges"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(58, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(183, 29)
        Me.Label31.TabIndex = 703
        Me.Label31.Text = "Add New Vendor"
        '
        'TextBox20
        '
        Me.TextBox20.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox20.Location = New System.Drawing.Point(118, 62)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(186, 23)
        Me.TextBox20.TabIndex = 45
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(24, 65)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(85, 15)
        Me.Label32.TabIndex = 705
        Me.Label32.Text = "Vendor Name*"
        '
        'TextBox24
        '
        Me.TextBox24.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox24.Location = New System.Drawing.Point(118, 89)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(186, 23)
        Me.TextBox24.TabIndex = 46
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(22, 92)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(89, 15)
        Me.Label33.TabIndex = 707
        Me.Label33.Text = "Contact Name*"
        '
        'TextBox25
        '
        Me.TextBox25.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox25.Location = New System.Drawing.Point(118, 116)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(186, 23)
        Me.TextBox25.TabIndex = 47
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(69, 119)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 15)
        Me.Label34.TabIndex = 709
        Me.Label34.Text = "Phone"
        '
        'TextBox26
        '
        Me.TextBox26.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox26.Location = New System.Drawing.Point(118, 143)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(186, 23)
        Me.TextBox26.TabIndex = 48
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(67, 146)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(46, 15)
        Me.Label35.TabIndex = 711
        Me.Label35.Text = "Mobile"
        '
        'TextBox27
        '
        Me.TextBox27.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox27.Location = New System.Drawing.Point(118, 170)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(186, 23)
        Me.TextBox27.TabIndex = 49
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(74, 173)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label36.Size = New System.Drawing.Size(38, 15)
        Me.Label36.TabIndex = 713
        Me.Label36.Text = "Email"
        '
        'TextBox28
        '
        Me.TextBox28.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox28.Location = New System.Drawing.Point(118, 197)
        Me.TextBox28.Multiline = True
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(186, 54)
        Me.TextBox28.TabIndex = 50
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(61, 200)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(51, 15)
        Me.Label37.TabIndex = 715
        Me.Label37.Text = "Address"
        '
        'TextBox29
        '
        Me.TextBox29.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox29.Location = New System.Drawing.Point(118, 257)
        Me.TextBox29.Multiline = True
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(186, 54)
        Me.TextBox29.TabIndex = 51
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(61, 257)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 15)
        Me.Label38.TabIndex = 717
        Me.Label38.Text = "Remark"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(118, 327)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(87, 25)
        Me.Button14.TabIndex = 718
        Me.Button14.Text = "Save"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(213, 327)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(87, 25)
        Me.Button13.TabIndex = 719
        Me.Button13.Text = "Reset"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(118, 326)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(87, 27)
        Me.Button12.TabIndex = 52
        Me.Button12.Text = "Save"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(213, 326)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(87, 27)
        Me.Button11.TabIndex = 53
        Me.Button11.Text = "&Hide"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button11)
        Me.Panel2.Controls.Add(Me.Button12)
        Me.Panel2.Controls.Add(Me.Button13)
        Me.Panel2.Controls.Add(Me.Button14)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.TextBox29)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.TextBox28)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.TextBox27)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.TextBox26)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.TextBox25)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.TextBox24)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.TextBox20)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Location = New System.Drawing.Point(401, 80)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(364, 373)
        Me.Panel2.TabIndex = 45
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(895, 251)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox60.Size = New System.Drawing.Size(135, 23)
        Me.TextBox60.TabIndex = 826
        Me.TextBox60.TabStop = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(835, 254)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(59, 15)
        Me.Label84.TabIndex = 827
        Me.Label84.Text = "HSN Code"
        '
        'PurchaseInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1078, 637)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.label24)
        Me.Controls.Add(Me.label25)
        Me.Controls.Add(Me.label23)
        Me.Controls.Add(Me.label22)
        Me.Controls.Add(Me.label21)
        Me.Controls.Add(Me.textBox21)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.textBox19)
        Me.Controls.Add(Me.label19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.button6)
        Me.Controls.Add(Me.button3)
        Me.Controls.Add(Me.button4)
        Me.Controls.Add(Me.dataGridView1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.textBox14)
        Me.Controls.Add(Me.textBox15)
        Me.Controls.Add(Me.label14)
        Me.Controls.Add(Me.textBox11)
        Me.Controls.Add(Me.label15)
        Me.Controls.Add(Me.textBox12)
        Me.Controls.Add(Me.label16)
        Me.Controls.Add(Me.textBox13)
        Me.Controls.Add(Me.label11)
        Me.Controls.Add(Me.textBox8)
        Me.Controls.Add(Me.label12)
        Me.Controls.Add(Me.textBox9)
        Me.Controls.Add(Me.label13)
        Me.Controls.Add(Me.textBox10)
        Me.Controls.Add(Me.label10)
        Me.Controls.Add(Me.textBox7)
        Me.Controls.Add(Me.label8)
        Me.Controls.Add(Me.textBox6)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.textBox5)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.comboBox2)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.textBox4)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.comboBox1)
        Me.Controls.Add(Me.dateTimePicker1)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.textBox1)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.Label84)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PurchaseInvoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Add New Purchase Invoice"
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
