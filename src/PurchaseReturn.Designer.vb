' The form layout of the purchase return (debit note) screen: creates the controls declared in
' PurchaseReturn.designer.vb, PurchaseReturnDesktop.Designer.vb and PurchaseReturn.vb.
Partial Class PurchaseReturn
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.dateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.label4 = New System.Windows.Forms.Label()
        Me.comboBox1 = New System.Windows.Forms.ComboBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.label5 = New System.Windows.Forms.Label()
        Me.textBox4 = New System.Windows.Forms.TextBox()
        Me.label7 = New System.Windows.Forms.Label()
        Me.comboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.button3 = New System.Windows.Forms.Button()
        Me.button4 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.textBox6 = New System.Windows.Forms.TextBox()
        Me.label10 = New System.Windows.Forms.Label()
        Me.textBox7 = New System.Windows.Forms.TextBox()
        Me.label12 = New System.Windows.Forms.Label()
        Me.textBox9 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.label11 = New System.Windows.Forms.Label()
        Me.textBox8 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.label13 = New System.Windows.Forms.Label()
        Me.textBox10 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.label16 = New System.Windows.Forms.Label()
        Me.textBox13 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.textBox12 = New System.Windows.Forms.TextBox()
        Me.label15 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.label14 = New System.Windows.Forms.Label()
        Me.textBox15 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.textBox14 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.textBox11 = New System.Windows.Forms.TextBox()
        Me.button1 = New System.Windows.Forms.Button()
        Me.button2 = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.dataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.label22 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.label23 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.label25 = New System.Windows.Forms.Label()
        Me.label24 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.textBox19 = New System.Windows.Forms.TextBox()
        Me.label21 = New System.Windows.Forms.Label()
        Me.textBox21 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dataGridView1: one column per cell the code reads (0 to 21)
        '
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn0", .HeaderText = "S No", .Width = 40})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn1", .HeaderText = "Barcode", .Width = 100})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn2", .HeaderText = "Item Code", .Width = 80})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn3", .HeaderText = "Item Name", .Width = 180})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn4", .HeaderText = "Unit", .Width = 50})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn5", .HeaderText = "Qty", .Width = 55})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn6", .HeaderText = "+Free", .Width = 50})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn7", .HeaderText = "MRP", .Width = 60})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn8", .HeaderText = "PRate", .Width = 60})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn9", .HeaderText = "Ded", .Width = 55})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn10", .HeaderText = "Amt", .Width = 70})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn11", .HeaderText = "Tax", .Width = 60})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn12", .HeaderText = "Total", .Width = 70})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn13", .HeaderText = "Tax (%)", .Width = 55})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn14", .HeaderText = "Ded (%)", .Width = 55})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn15", .HeaderText = "HSN", .Width = 70})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn16", .HeaderText = "CGST(%)", .Width = 55})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn17", .HeaderText = "CGST", .Width = 55})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn18", .HeaderText = "SGST(%)", .Width = 55})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn19", .HeaderText = "SGST", .Width = 55})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn20", .HeaderText = "IGST(%)", .Width = 55})
        Me.dataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = "PRColumn21", .HeaderText = "IGST", .Width = 55})
        Me.Column16.HeaderText = "Percentage"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 90
        Me.Column17.HeaderText = "Amt"
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 90
        Me.Column18.HeaderText = "Tax"
        Me.Column18.Name = "Column18"
        Me.Column18.Width = 90
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column16, Me.Column17, Me.Column18})
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(300, 160)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(700, 330)
        Me.Panel1.TabIndex = 0
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Visible = False
        Me.Panel1.BackColor = System.Drawing.SystemColors.Info
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(300, 160)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(700, 330)
        Me.Panel2.TabIndex = 1
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Visible = False
        Me.Panel2.BackColor = System.Drawing.SystemColors.Info
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(300, 160)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(700, 330)
        Me.Panel3.TabIndex = 2
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Visible = False
        Me.Panel3.BackColor = System.Drawing.SystemColors.Info
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(10, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(180, 20)
        Me.Label20.Text = "Search Invoice No / Vendor"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(200, 8)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(220, 22)
        Me.TextBox20.TabIndex = 3
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(610, 6)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 25)
        Me.Button9.TabIndex = 4
        Me.Button9.Text = "&Hide"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.Location = New System.Drawing.Point(10, 40)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(678, 255)
        Me.DataGridView2.TabIndex = 5
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(10, 302)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(600, 20)
        Me.Label56.Text = "(Enter : To Goto Next Control, Ctrl+S or Click : To select invoice, Ctrl+X : To close panel)"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(10, 11)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 20)
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.Text = "Select Item"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(150, 11)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(120, 20)
        Me.Label53.Text = "Search Item Name"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(280, 8)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(220, 22)
        Me.TextBox24.TabIndex = 6
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(610, 6)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 25)
        Me.Button11.TabIndex = 7
        Me.Button11.Text = "&Hide"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.Location = New System.Drawing.Point(10, 40)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(678, 255)
        Me.DataGridView3.TabIndex = 8
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(10, 302)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(600, 20)
        Me.Label37.Text = "(Enter : To Goto Next Control, Ctrl+S or Click : To select item, Ctrl+X : To close panel)"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(10, 11)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(100, 20)
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label47.Text = "Debit Notes"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(120, 11)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(75, 20)
        Me.Label49.Text = "Invoice No"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(200, 8)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(130, 22)
        Me.TextBox26.TabIndex = 9
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(345, 11)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(55, 20)
        Me.Label46.Text = "Vendor"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(400, 8)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(170, 22)
        Me.TextBox36.TabIndex = 10
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(610, 6)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 25)
        Me.Button14.TabIndex = 11
        Me.Button14.Text = "&Hide"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'DataGridView5
        '
        Me.DataGridView5.Location = New System.Drawing.Point(10, 40)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.Size = New System.Drawing.Size(678, 255)
        Me.DataGridView5.TabIndex = 12
        Me.DataGridView5.ReadOnly = True
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToDeleteRows = False
        Me.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(10, 302)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(600, 20)
        Me.Label54.Text = "(Enter : To Goto Next Control, Ctrl+S or Click : To open debit note, Ctrl+X : To close panel)"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(10, 8)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(400, 25)
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label48.Text = "Purchase Return (Debit Note)"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(10, 43)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(92, 20)
        Me.label1.Text = "DN No*"
        '
        'textBox1
        '
        Me.textBox1.Location = New System.Drawing.Point(105, 40)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(160, 22)
        Me.textBox1.TabIndex = 13
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(285, 43)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(92, 20)
        Me.label3.Text = "Return Date*"
        '
        'dateTimePicker1
        '
        Me.dateTimePicker1.Location = New System.Drawing.Point(380, 40)
        Me.dateTimePicker1.Name = "dateTimePicker1"
        Me.dateTimePicker1.Size = New System.Drawing.Size(160, 22)
        Me.dateTimePicker1.TabIndex = 14
        Me.dateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTimePicker1.CustomFormat = "dd/MM/yyyy"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(560, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 20)
        Me.Label6.Text = "Invoice No*"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(655, 40)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(128, 22)
        Me.TextBox2.TabIndex = 15
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(787, 40)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(28, 22)
        Me.Button10.TabIndex = 16
        Me.Button10.Text = "..."
        Me.Button10.UseVisualStyleBackColor = True
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(835, 43)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(92, 20)
        Me.label4.Text = "Purchase Type*"
        '
        'comboBox1
        '
        Me.comboBox1.Location = New System.Drawing.Point(930, 40)
        Me.comboBox1.Name = "comboBox1"
        Me.comboBox1.Size = New System.Drawing.Size(160, 22)
        Me.comboBox1.TabIndex = 17
        Me.comboBox1.Items.AddRange(New Object() {"CASH", "CHEQUE", "DD", "NEFT", "RTGS", "CARD", "CREDIT"})
        Me.comboBox1.Text = "CASH"
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(10, 73)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(92, 20)
        Me.label2.Text = "Vendor Name"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(105, 70)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 22)
        Me.TextBox3.TabIndex = 18
        Me.TextBox3.ReadOnly = True
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(285, 73)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(92, 20)
        Me.Label39.Text = "Vendor ID"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(380, 70)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(160, 22)
        Me.TextBox30.TabIndex = 19
        Me.TextBox30.ReadOnly = True
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(560, 73)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(92, 20)
        Me.label5.Text = "Address"
        '
        'textBox4
        '
        Me.textBox4.Location = New System.Drawing.Point(655, 70)
        Me.textBox4.Name = "textBox4"
        Me.textBox4.Size = New System.Drawing.Size(160, 22)
        Me.textBox4.TabIndex = 20
        '
        'label7
        '
        Me.label7.Location = New System.Drawing.Point(835, 73)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(92, 20)
        Me.label7.Text = "Tax Type*"
        '
        'comboBox2
        '
        Me.comboBox2.Location = New System.Drawing.Point(930, 70)
        Me.comboBox2.Name = "comboBox2"
        Me.comboBox2.Size = New System.Drawing.Size(160, 22)
        Me.comboBox2.TabIndex = 21
        Me.comboBox2.Items.AddRange(New Object() {"LOCAL", "CENTRAL", "NONE"})
        Me.comboBox2.Text = "LOCAL"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(10, 103)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(92, 20)
        Me.Label41.Text = "Mobile"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(105, 100)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(160, 22)
        Me.TextBox32.TabIndex = 22
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(285, 103)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(92, 20)
        Me.Label40.Text = "Email"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(380, 100)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(160, 22)
        Me.TextBox31.TabIndex = 23
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(560, 103)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(92, 20)
        Me.Label42.Text = "Bank Name"
        '
        'ComboBox4
        '
        Me.ComboBox4.Location = New System.Drawing.Point(655, 100)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(160, 22)
        Me.ComboBox4.TabIndex = 24
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(835, 103)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(92, 20)
        Me.Label52.Text = "Mode No"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(930, 100)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(160, 22)
        Me.TextBox33.TabIndex = 25
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(10, 130)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(100, 25)
        Me.Button6.TabIndex = 26
        Me.Button6.Text = "&Select Item"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(115, 130)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(100, 25)
        Me.Button13.TabIndex = 27
        Me.Button13.Text = "&Find"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(220, 130)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(100, 25)
        Me.Button12.TabIndex = 28
        Me.Button12.Text = "&Print"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'button3
        '
        Me.button3.Location = New System.Drawing.Point(325, 130)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(80, 25)
        Me.button3.TabIndex = 29
        Me.button3.Visible = False
        Me.button3.Text = "Save"
        Me.button3.UseVisualStyleBackColor = True
        '
        'button4
        '
        Me.button4.Location = New System.Drawing.Point(410, 130)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(80, 25)
        Me.button4.TabIndex = 30
        Me.button4.Visible = False
        Me.button4.Text = "&Reset"
        Me.button4.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(10, 165)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 16)
        Me.Label19.Text = "Barcode"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(10, 183)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 22)
        Me.TextBox18.TabIndex = 31
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(114, 165)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 16)
        Me.Label9.Text = "Item Code"
        '
        'textBox6
        '
        Me.textBox6.Location = New System.Drawing.Point(114, 183)
        Me.textBox6.Name = "textBox6"
        Me.textBox6.Size = New System.Drawing.Size(80, 22)
        Me.textBox6.TabIndex = 32
        '
        'label10
        '
        Me.label10.Location = New System.Drawing.Point(198, 165)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(150, 16)
        Me.label10.Text = "Item Name"
        '
        'textBox7
        '
        Me.textBox7.Location = New System.Drawing.Point(198, 183)
        Me.textBox7.Name = "textBox7"
        Me.textBox7.Size = New System.Drawing.Size(150, 22)
        Me.textBox7.TabIndex = 33
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(352, 165)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(50, 16)
        Me.label12.Text = "Unit"
        '
        'textBox9
        '
        Me.textBox9.Location = New System.Drawing.Point(352, 183)
        Me.textBox9.Name = "textBox9"
        Me.textBox9.Size = New System.Drawing.Size(50, 22)
        Me.textBox9.TabIndex = 34
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(406, 165)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(70, 16)
        Me.Label45.Text = "HSN"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(406, 183)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(70, 22)
        Me.TextBox37.TabIndex = 35
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(480, 165)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(50, 16)
        Me.Label43.Text = "Box/Pack"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(480, 183)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(50, 22)
        Me.TextBox34.TabIndex = 36
        Me.TextBox34.Text = "0"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(534, 165)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(50, 16)
        Me.Label44.Text = "Box Qty"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(534, 183)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(50, 22)
        Me.TextBox35.TabIndex = 37
        Me.TextBox35.Text = "0"
        '
        'label11
        '
        Me.label11.Location = New System.Drawing.Point(588, 165)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(50, 16)
        Me.label11.Text = "Loose Qty"
        '
        'textBox8
        '
        Me.textBox8.Location = New System.Drawing.Point(588, 183)
        Me.textBox8.Name = "textBox8"
        Me.textBox8.Size = New System.Drawing.Size(50, 22)
        Me.textBox8.TabIndex = 38
        Me.textBox8.Text = "0"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(642, 165)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(50, 16)
        Me.Label18.Text = "+Free Qty"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(642, 183)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(50, 22)
        Me.TextBox17.TabIndex = 39
        Me.TextBox17.Text = "0"
        '
        'label13
        '
        Me.label13.Location = New System.Drawing.Point(696, 165)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(60, 16)
        Me.label13.Text = "MRP"
        '
        'textBox10
        '
        Me.textBox10.Location = New System.Drawing.Point(696, 183)
        Me.textBox10.Name = "textBox10"
        Me.textBox10.Size = New System.Drawing.Size(60, 22)
        Me.textBox10.TabIndex = 40
        Me.textBox10.Text = "0"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(760, 165)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 16)
        Me.Label17.Text = "P Rate"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(760, 183)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(60, 22)
        Me.TextBox16.TabIndex = 41
        Me.TextBox16.Text = "0"
        '
        'label16
        '
        Me.label16.Location = New System.Drawing.Point(824, 165)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(45, 16)
        Me.label16.Text = "Ded %"
        '
        'textBox13
        '
        Me.textBox13.Location = New System.Drawing.Point(824, 183)
        Me.textBox13.Name = "textBox13"
        Me.textBox13.Size = New System.Drawing.Size(45, 22)
        Me.textBox13.TabIndex = 42
        Me.textBox13.Text = "0"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(873, 165)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 16)
        Me.Label36.Text = "Ded Amt"
        '
        'textBox12
        '
        Me.textBox12.Location = New System.Drawing.Point(873, 183)
        Me.textBox12.Name = "textBox12"
        Me.textBox12.Size = New System.Drawing.Size(60, 22)
        Me.textBox12.TabIndex = 43
        Me.textBox12.Text = "0"
        '
        'label15
        '
        Me.label15.Location = New System.Drawing.Point(937, 165)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(70, 16)
        Me.label15.Text = "Item Amt"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(937, 183)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(70, 22)
        Me.TextBox25.TabIndex = 44
        Me.TextBox25.Text = "0"
        '
        'label14
        '
        Me.label14.Location = New System.Drawing.Point(1011, 165)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(45, 16)
        Me.label14.Text = "Tax %"
        '
        'textBox15
        '
        Me.textBox15.Location = New System.Drawing.Point(1011, 183)
        Me.textBox15.Name = "textBox15"
        Me.textBox15.Size = New System.Drawing.Size(45, 22)
        Me.textBox15.TabIndex = 45
        Me.textBox15.Text = "0"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(1060, 165)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(60, 16)
        Me.Label38.Text = "Tax Amt"
        '
        'textBox14
        '
        Me.textBox14.Location = New System.Drawing.Point(1060, 183)
        Me.textBox14.Name = "textBox14"
        Me.textBox14.Size = New System.Drawing.Size(60, 22)
        Me.textBox14.TabIndex = 46
        Me.textBox14.Text = "0"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(1124, 165)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 16)
        Me.Label32.Text = "Total"
        '
        'textBox11
        '
        Me.textBox11.Location = New System.Drawing.Point(1124, 183)
        Me.textBox11.Name = "textBox11"
        Me.textBox11.Size = New System.Drawing.Size(70, 22)
        Me.textBox11.TabIndex = 47
        Me.textBox11.Text = "0"
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(1198, 182)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(50, 24)
        Me.button1.TabIndex = 48
        Me.button1.Text = "Add"
        Me.button1.UseVisualStyleBackColor = True
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(1252, 182)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(55, 24)
        Me.button2.TabIndex = 49
        Me.button2.Text = "Reset"
        Me.button2.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(10, 211)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(110, 18)
        Me.Label33.Text = "Bought Qty / Free :"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(125, 211)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 18)
        Me.Label34.Text = "0"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(190, 211)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 18)
        Me.Label35.Text = "0"
        '
        'dataGridView1
        '
        Me.dataGridView1.Location = New System.Drawing.Point(10, 235)
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.Size = New System.Drawing.Size(1300, 260)
        Me.dataGridView1.TabIndex = 50
        Me.dataGridView1.ReadOnly = True
        Me.dataGridView1.AllowUserToDeleteRows = False
        Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'DataGridView4
        '
        Me.DataGridView4.Location = New System.Drawing.Point(10, 505)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(330, 150)
        Me.DataGridView4.TabIndex = 51
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(360, 508)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(150, 20)
        Me.Label29.Text = "Total Value of Item :"
        '
        'label22
        '
        Me.label22.Location = New System.Drawing.Point(515, 508)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(100, 20)
        Me.label22.Text = "0"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(360, 534)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(150, 20)
        Me.Label28.Text = "Total Deduction Amt :"
        '
        'label23
        '
        Me.label23.Location = New System.Drawing.Point(515, 534)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(100, 20)
        Me.label23.Text = "0"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(360, 560)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(150, 20)
        Me.Label27.Text = "Total Tax Amt :"
        '
        'label25
        '
        Me.label25.Location = New System.Drawing.Point(515, 560)
        Me.label25.Name = "label25"
        Me.label25.Size = New System.Drawing.Size(100, 20)
        Me.label25.Text = "0"
        '
        'label24
        '
        Me.label24.Location = New System.Drawing.Point(360, 586)
        Me.label24.Name = "label24"
        Me.label24.Size = New System.Drawing.Size(250, 20)
        Me.label24.Text = "Currency : INR"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(360, 612)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(250, 20)
        Me.Label55.Text = "Total Items : 0"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(360, 638)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(250, 20)
        Me.Label57.Text = "Total Qty : 0"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(640, 508)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(130, 20)
        Me.Label30.Text = "Total Refund"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(775, 505)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(100, 22)
        Me.TextBox23.TabIndex = 52
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Text = "0"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(640, 536)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(130, 20)
        Me.Label26.Text = "Extra Deduction (%)"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(775, 533)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(100, 22)
        Me.TextBox22.TabIndex = 53
        Me.TextBox22.Text = "0"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(640, 564)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 20)
        Me.Label8.Text = "Ded Amt / Gross"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(775, 561)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 22)
        Me.TextBox5.TabIndex = 54
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Text = "0"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(640, 592)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(130, 20)
        Me.Label51.Text = "Round Off"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(775, 589)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(100, 22)
        Me.TextBox40.TabIndex = 55
        Me.TextBox40.Text = "0"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(640, 620)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(130, 20)
        Me.Label50.Text = "Refund Amt"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(775, 617)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(100, 22)
        Me.TextBox27.TabIndex = 56
        Me.TextBox27.Text = "0"
        '
        'textBox19
        '
        Me.textBox19.Location = New System.Drawing.Point(880, 561)
        Me.textBox19.Name = "textBox19"
        Me.textBox19.Size = New System.Drawing.Size(100, 22)
        Me.textBox19.TabIndex = 57
        Me.textBox19.ReadOnly = True
        Me.textBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.textBox19.Text = "0"
        '
        'label21
        '
        Me.label21.Location = New System.Drawing.Point(1000, 508)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(70, 20)
        Me.label21.Text = "Remarks"
        '
        'textBox21
        '
        Me.textBox21.Location = New System.Drawing.Point(1075, 505)
        Me.textBox21.Name = "textBox21"
        Me.textBox21.Size = New System.Drawing.Size(235, 50)
        Me.textBox21.TabIndex = 58
        Me.textBox21.Multiline = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(1075, 562)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(70, 22)
        Me.CheckBox1.TabIndex = 59
        Me.CheckBox1.Text = "Print"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(1000, 600)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(95, 30)
        Me.Button8.TabIndex = 60
        Me.Button8.Text = "Save"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(1105, 600)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(95, 30)
        Me.Button7.TabIndex = 61
        Me.Button7.Text = "&Reset"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(1210, 600)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(95, 30)
        Me.Button5.TabIndex = 62
        Me.Button5.Text = "&Close"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.TextBox20)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.DataGridView2)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label53)
        Me.Panel2.Controls.Add(Me.TextBox24)
        Me.Panel2.Controls.Add(Me.Button11)
        Me.Panel2.Controls.Add(Me.DataGridView3)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel3.Controls.Add(Me.Label47)
        Me.Panel3.Controls.Add(Me.Label49)
        Me.Panel3.Controls.Add(Me.TextBox26)
        Me.Panel3.Controls.Add(Me.Label46)
        Me.Panel3.Controls.Add(Me.TextBox36)
        Me.Panel3.Controls.Add(Me.Button14)
        Me.Panel3.Controls.Add(Me.DataGridView5)
        Me.Panel3.Controls.Add(Me.Label54)
        '
        'PurchaseReturn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1320, 670)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.textBox1)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.dateTimePicker1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.comboBox1)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.textBox4)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.comboBox2)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.button3)
        Me.Controls.Add(Me.button4)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.textBox6)
        Me.Controls.Add(Me.label10)
        Me.Controls.Add(Me.textBox7)
        Me.Controls.Add(Me.label12)
        Me.Controls.Add(Me.textBox9)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.label11)
        Me.Controls.Add(Me.textBox8)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.label13)
        Me.Controls.Add(Me.textBox10)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.label16)
        Me.Controls.Add(Me.textBox13)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.textBox12)
        Me.Controls.Add(Me.label15)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.label14)
        Me.Controls.Add(Me.textBox15)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.textBox14)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.textBox11)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.dataGridView1)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.label22)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.label23)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.label25)
        Me.Controls.Add(Me.label24)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.textBox19)
        Me.Controls.Add(Me.label21)
        Me.Controls.Add(Me.textBox21)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button5)
        Me.KeyPreview = True
        Me.Name = "PurchaseReturn"
        Me.Text = "Purchase Return"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
