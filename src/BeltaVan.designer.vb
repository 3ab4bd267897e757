Partial Class BeltaVan
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BeltaVan))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.MasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemGroupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddCompanyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddVendorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddOfferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RewardzPointToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintBarcodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreditPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreditReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReturnReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlterationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DamageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeliveryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewHomeDeliveryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeliveryReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpensesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MasterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddAccountGroupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaleTaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseTaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoucherEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SingleEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BooksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntryBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllLedgersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrialBalanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfitLossToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalanceSheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrderReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvoiceReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReturnReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvoiceDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PendingInvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendorWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CounterReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvoiceReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReturnReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvoiceDetailsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PendingInvoicesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerDueReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CombinedReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeeWiseReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CombinedPurchaseSalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompanyWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfitReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BillWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AvailableStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DamageStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReorderStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemTransactionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpenseReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaxReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InputCreditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaxPayableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SCompanyWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CombinedReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BillWiseProfitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfitReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmailSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarcodeSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatabaseManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloudTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloudSyncToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotepadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArrangeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutUsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogoutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel10 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel12 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel11 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel15 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel17 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel13 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel16 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel14 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.White
        Me.MenuStrip.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MasterToolStripMenuItem, Me.PurchaseToolStripMenuItem, Me.SalesToolStripMenuItem, Me.DamageToolStripMenuItem, Me.DeliveryToolStripMenuItem, Me.ToolStripMenuItem2, Me.ExpensesToolStripMenuItem, Me.AccountsToolStripMenuItem, Me.ToolStripMenuItem3, Me.ReportsToolStripMenuItem, Me.ToolStripMenuItem4, Me.HelpMenu, Me.ToolsToolStripMenuItem, Me.WindowsMenu, Me.LogoutToolStripMenuItem1})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1266, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'MasterToolStripMenuItem
        '
        Me.MasterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemGroupToolStripMenuItem, Me.AddCompanyToolStripMenuItem, Me.AddVendorToolStripMenuItem, Me.EmployeeToolStripMenuItem, Me.AddCustomerToolStripMenuItem, Me.AddItemToolStripMenuItem, Me.AddOfferToolStripMenuItem, Me.RewardzPointToolStripMenuItem, Me.ToolStripSeparator1, Me.PrintBarcodeToolStripMenuItem})
        Me.MasterToolStripMenuItem.Name = "MasterToolStripMenuItem"
        Me.MasterToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.MasterToolStripMenuItem.Text = "Master"
        '
        'ItemGroupToolStripMenuItem
        '
        Me.ItemGroupToolStripMenuItem.Name = "ItemGroupToolStripMenuItem"
        Me.ItemGroupToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ItemGroupToolStripMenuItem.Text = "Item Group"
        '
        'AddCompanyToolStripMenuItem
        '
        Me.AddCompanyToolStripMenuItem.Name = "AddCompanyToolStripMenuItem"
        Me.AddCompanyToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AddCompanyToolStripMenuItem.Text = "Company"
        '
        'AddVendorToolStripMenuItem
        '
        Me.AddVendorToolStripMenuItem.Name = "AddVendorToolStripMenuItem"
        Me.AddVendorToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AddVendorToolStripMenuItem.Text = "Vendor"
        '
        'EmployeeToolStripMenuItem
        '
        Me.EmployeeToolStripMenuItem.Name = "EmployeeToolStripMenuItem"
        Me.EmployeeToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.EmployeeToolStripMenuItem.Text = "Employee"
        '
        'AddCustomerToolStripMenuItem
        '
        Me.AddCustomerToolStripMenuItem.Name = "AddCustomerToolStripMenuItem"
        Me.AddCustomerToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AddCustomerToolStripMenuItem.Text = "Customer"
        '
        'AddItemToolStripMenuItem
        '
        Me.AddItemToolStripMenuItem.Name = "AddItemToolStripMenuItem"
        Me.AddItemToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.AddItemToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AddItemToolStripMenuItem.Text = "Item"
        '
        'AddOfferToolStripMenuItem
        '
        Me.AddOfferToolStripMenuItem.Name = "AddOfferToolStripMenuItem"
        Me.AddOfferToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AddOfferToolStripMenuItem.Text = "Offer"
        '
        'RewardzPointToolStripMenuItem
        '
        Me.RewardzPointToolStripMenuItem.Name = "RewardzPointToolStripMenuItem"
        Me.RewardzPointToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.RewardzPointToolStripMenuItem.Text = "Rewardz Point"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(186, 6)
        '
        'PrintBarcodeToolStripMenuItem
        '
        Me.PrintBarcodeToolStripMenuItem.Name = "PrintBarcodeToolStripMenuItem"
        Me.PrintBarcodeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.PrintBarcodeToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.PrintBarcodeToolStripMenuItem.Text = "Print Barcode"
        '
        'PurchaseToolStripMenuItem
        '
        Me.PurchaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PurchaseOrderToolStripMenuItem, Me.PurchaseInvoiceToolStripMenuItem, Me.CreditPaymentToolStripMenuItem, Me.PurchaseReturnToolStripMenuItem})
        Me.PurchaseToolStripMenuItem.Name = "PurchaseToolStripMenuItem"
        Me.PurchaseToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.PurchaseToolStripMenuItem.Text = "Purchase"
        '
        'PurchaseOrderToolStripMenuItem
        '
        Me.PurchaseOrderToolStripMenuItem.Name = "PurchaseOrderToolStripMenuItem"
        Me.PurchaseOrderToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.PurchaseOrderToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.PurchaseOrderToolStripMenuItem.Text = "Order"
        '
        'PurchaseInvoiceToolStripMenuItem
        '
        Me.PurchaseInvoiceToolStripMenuItem.Name = "PurchaseInvoiceToolStripMenuItem"
        Me.PurchaseInvoiceToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.PurchaseInvoiceToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.PurchaseInvoiceToolStripMenuItem.Text = "Invoice"
        '
        'CreditPaymentToolStripMenuItem
        '
        Me.CreditPaymentToolStripMenuItem.Name = "CreditPaymentToolStripMenuItem"
        Me.CreditPaymentToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.CreditPaymentToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.CreditPaymentToolStripMenuItem.Text = "Payment"
        '
        'PurchaseReturnToolStripMenuItem
        '
        Me.PurchaseReturnToolStripMenuItem.Name = "PurchaseReturnToolStripMenuItem"
        Me.PurchaseReturnToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.PurchaseReturnToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.PurchaseReturnToolStripMenuItem.Text = "Return"
        '
        'SalesToolStripMenuItem
        '
        Me.SalesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesInvoiceToolStripMenuItem, Me.CreditReceiptToolStripMenuItem, Me.ReturnToolStripMenuItem, Me.ReturnReceiptToolStripMenuItem, Me.AlterationToolStripMenuItem})
        Me.SalesToolStripMenuItem.Name = "SalesToolStripMenuItem"
        Me.SalesToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.SalesToolStripMenuItem.Text = "Sales"
        '
        'SalesInvoiceToolStripMenuItem
        '
        Me.SalesInvoiceToolStripMenuItem.Name = "SalesInvoiceToolStripMenuItem"
        Me.SalesInvoiceToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.SalesInvoiceToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.SalesInvoiceToolStripMenuItem.Text = "Invoice"
        '
        'CreditReceiptToolStripMenuItem
        '
        Me.CreditReceiptToolStripMenuItem.Name = "CreditReceiptToolStripMenuItem"
        Me.CreditReceiptToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.CreditReceiptToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.CreditReceiptToolStripMenuItem.Text = "Receipt"
        '
        'ReturnToolStripMenuItem
        '
        Me.ReturnToolStripMenuItem.Name = "ReturnToolStripMenuItem"
        Me.ReturnToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.ReturnToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ReturnToolStripMenuItem.Text = "Return"
        '
        'ReturnReceiptToolStripMenuItem
        '
        Me.ReturnReceiptToolStripMenuItem.Name = "ReturnReceiptToolStripMenuItem"
        Me.ReturnReceiptToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.ReturnReceiptToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ReturnReceiptToolStripMenuItem.Text = "Payment"
        '
        'AlterationToolStripMenuItem
        '
        Me.AlterationToolStripMenuItem.Name = "AlterationToolStripMenuItem"
        Me.AlterationToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.AlterationToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.AlterationToolStripMenuItem.Text = "Alteration"
        '
        'DamageToolStripMenuItem
        '
        Me.DamageToolStripMenuItem.Name = "DamageToolStripMenuItem"
        Me.DamageToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.DamageToolStripMenuItem.Text = "Damage"
        '
        'DeliveryToolStripMenuItem
        '
        Me.DeliveryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewHomeDeliveryToolStripMenuItem, Me.DeliveryReportToolStripMenuItem})
        Me.DeliveryToolStripMenuItem.Name = "DeliveryToolStripMenuItem"
        Me.DeliveryToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.DeliveryToolStripMenuItem.Text = "Delivery"
        Me.DeliveryToolStripMenuItem.Visible = False
        '
        'NewHomeDeliveryToolStripMenuItem
        '
        Me.NewHomeDeliveryToolStripMenuItem.Name = "NewHomeDeliveryToolStripMenuItem"
        Me.NewHomeDeliveryToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.NewHomeDeliveryToolStripMenuItem.Text = "Delivery Slip"
        '
        'DeliveryReportToolStripMenuItem
        '
        Me.DeliveryReportToolStripMenuItem.Name = "DeliveryReportToolStripMenuItem"
        Me.DeliveryReportToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.DeliveryReportToolStripMenuItem.Text = "Delivery Report"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(25, 20)
        Me.ToolStripMenuItem2.Text = "|"
        '
        'ExpensesToolStripMenuItem
        '
        Me.ExpensesToolStripMenuItem.Name = "ExpensesToolStripMenuItem"
        Me.ExpensesToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.ExpensesToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.ExpensesToolStripMenuItem.Text = "Expenses"
        '
        'AccountsToolStripMenuItem
        '
        Me.AccountsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MasterToolStripMenuItem1, Me.TaxToolStripMenuItem, Me.EntryToolStripMenuItem, Me.BooksToolStripMenuItem, Me.TrialBalanceToolStripMenuItem, Me.ProfitLossToolStripMenuItem, Me.BalanceSheetToolStripMenuItem})
        Me.AccountsToolStripMenuItem.Name = "AccountsToolStripMenuItem"
        Me.AccountsToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.AccountsToolStripMenuItem.Text = "Accounts"
        Me.AccountsToolStripMenuItem.Visible = False
        '
        'MasterToolStripMenuItem1
        '
        Me.MasterToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAccountGroupToolStripMenuItem, Me.AddLedgerToolStripMenuItem})
        Me.MasterToolStripMenuItem1.Name = "MasterToolStripMenuItem1"
        Me.MasterToolStripMenuItem1.Size = New System.Drawing.Size(200, 22)
        Me.MasterToolStripMenuItem1.Text = "Master"
        '
        'AddAccountGroupToolStripMenuItem
        '
        Me.AddAccountGroupToolStripMenuItem.Name = "AddAccountGroupToolStripMenuItem"
        Me.AddAccountGroupToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.AddAccountGroupToolStripMenuItem.Text = "Account Group"
        '
        'AddLedgerToolStripMenuItem
        '
        Me.AddLedgerToolStripMenuItem.Name = "AddLedgerToolStripMenuItem"
        Me.AddLedgerToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.AddLedgerToolStripMenuItem.Text = "Ledger"
        '
        'TaxToolStripMenuItem
        '
        Me.TaxToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaleTaxToolStripMenuItem, Me.PurchaseTaxToolStripMenuItem})
        Me.TaxToolStripMenuItem.Name = "TaxToolStripMenuItem"
        Me.TaxToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.TaxToolStripMenuItem.Text = "Tax"
        '
        'SaleTaxToolStripMenuItem
        '
        Me.SaleTaxToolStripMenuItem.Name = "SaleTaxToolStripMenuItem"
        Me.SaleTaxToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SaleTaxToolStripMenuItem.Text = "Sale Tax"
        '
        'PurchaseTaxToolStripMenuItem
        '
        Me.PurchaseTaxToolStripMenuItem.Name = "PurchaseTaxToolStripMenuItem"
        Me.PurchaseTaxToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PurchaseTaxToolStripMenuItem.Text = "Purchase Tax"
        '
        'EntryToolStripMenuItem
        '
        Me.EntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VoucherEntryToolStripMenuItem, Me.SingleEntryToolStripMenuItem})
        Me.EntryToolStripMenuItem.Name = "EntryToolStripMenuItem"
        Me.EntryToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.EntryToolStripMenuItem.Text = "Entry"
        '
        'VoucherEntryToolStripMenuItem
        '
        Me.VoucherEntryToolStripMenuItem.Name = "VoucherEntryToolStripMenuItem"
        Me.VoucherEntryToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.VoucherEntryToolStripMenuItem.Text = "Voucher Entry"
        '
        'SingleEntryToolStripMenuItem
        '
        Me.SingleEntryToolStripMenuItem.Name = "SingleEntryToolStripMenuItem"
        Me.SingleEntryToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.SingleEntryToolStripMenuItem.Text = "Single Entry"
        '
        'BooksToolStripMenuItem
        '
        Me.BooksToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CashBookToolStripMenuItem, Me.EntryBookToolStripMenuItem, Me.AllLedgersToolStripMenuItem})
        Me.BooksToolStripMenuItem.Name = "BooksToolStripMenuItem"
        Me.BooksToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.BooksToolStripMenuItem.Text = "Books"
        '
        'CashBookToolStripMenuItem
        '
        Me.CashBookToolStripMenuItem.Name = "CashBookToolStripMenuItem"
        Me.CashBookToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.CashBookToolStripMenuItem.Text = "Cash && Bank Book"
        '
        'EntryBookToolStripMenuItem
        '
        Me.EntryBookToolStripMenuItem.Name = "EntryBookToolStripMenuItem"
        Me.EntryBookToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.EntryBookToolStripMenuItem.Text = "Entry Book"
        '
        'AllLedgersToolStripMenuItem
        '
        Me.AllLedgersToolStripMenuItem.Name = "AllLedgersToolStripMenuItem"
        Me.AllLedgersToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.AllLedgersToolStripMenuItem.Text = "All Ledgers"
        '
        'TrialBalanceToolStripMenuItem
        '
        Me.TrialBalanceToolStripMenuItem.Name = "TrialBalanceToolStripMenuItem"
        Me.TrialBalanceToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.TrialBalanceToolStripMenuItem.Text = "Trial Balance"
        '
        'ProfitLossToolStripMenuItem
        '
        Me.ProfitLossToolStripMenuItem.Name = "ProfitLossToolStripMenuItem"
        Me.ProfitLossToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ProfitLossToolStripMenuItem.Text = "Profit && Loss Statement"
        '
        'BalanceSheetToolStripMenuItem
        '
        Me.BalanceSheetToolStripMenuItem.Name = "BalanceSheetToolStripMenuItem"
        Me.BalanceSheetToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.BalanceSheetToolStripMenuItem.Text = "Balance Sheet"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(25, 20)
        Me.ToolStripMenuItem3.Text = "|"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PurchaseToolStripMenuItem1, Me.SalesToolStripMenuItem1, Me.CombinedPurchaseSalesToolStripMenuItem, Me.ProfitReportsToolStripMenuItem, Me.StockToolStripMenuItem, Me.ExpenseReportsToolStripMenuItem, Me.TaxReportsToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'PurchaseToolStripMenuItem1
        '
        Me.PurchaseToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrderReportToolStripMenuItem, Me.InvoiceReportToolStripMenuItem, Me.ReturnReportToolStripMenuItem, Me.InvoiceDetailsToolStripMenuItem, Me.PendingInvoicesToolStripMenuItem, Me.PaymentDetailsToolStripMenuItem, Me.VendorWiseToolStripMenuItem})
        Me.PurchaseToolStripMenuItem1.Name = "PurchaseToolStripMenuItem1"
        Me.PurchaseToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.PurchaseToolStripMenuItem1.Text = "Purchase Reports"
        '
        'OrderReportToolStripMenuItem
        '
        Me.OrderReportToolStripMenuItem.Name = "OrderReportToolStripMenuItem"
        Me.OrderReportToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.OrderReportToolStripMenuItem.Text = "Order Report"
        '
        'InvoiceReportToolStripMenuItem
        '
        Me.InvoiceReportToolStripMenuItem.Name = "InvoiceReportToolStripMenuItem"
        Me.InvoiceReportToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.InvoiceReportToolStripMenuItem.Text = "Date Wise Report"
        '
        'ReturnReportToolStripMenuItem
        '
        Me.ReturnReportToolStripMenuItem.Name = "ReturnReportToolStripMenuItem"
        Me.ReturnReportToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.ReturnReportToolStripMenuItem.Text = "Item Wise Report"
        '
        'InvoiceDetailsToolStripMenuItem
        '
        Me.InvoiceDetailsToolStripMenuItem.Name = "InvoiceDetailsToolStripMenuItem"
        Me.InvoiceDetailsToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.InvoiceDetailsToolStripMenuItem.Text = "Invoice Details"
        '
        'PendingInvoicesToolStripMenuItem
        '
        Me.PendingInvoicesToolStripMenuItem.Name = "PendingInvoicesToolStripMenuItem"
        Me.PendingInvoicesToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.PendingInvoicesToolStripMenuItem.Text = "Pending Invoices"
        '
        'PaymentDetailsToolStripMenuItem
        '
        Me.PaymentDetailsToolStripMenuItem.Name = "PaymentDetailsToolStripMenuItem"
        Me.PaymentDetailsToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.PaymentDetailsToolStripMenuItem.Text = "Payment Details"
        '
        'VendorWiseToolStripMenuItem
        '
        Me.VendorWiseToolStripMenuItem.Name = "VendorWiseToolStripMenuItem"
        Me.VendorWiseToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.VendorWiseToolStripMenuItem.Text = "Vendor Wise Report"
        '
        'SalesToolStripMenuItem1
        '
        Me.SalesToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CounterReportToolStripMenuItem, Me.InvoiceReportToolStripMenuItem1, Me.ReturnReportToolStripMenuItem1, Me.InvoiceDetailsToolStripMenuItem1, Me.PendingInvoicesToolStripMenuItem1, Me.CustomerDueReportToolStripMenuItem, Me.CombinedReportToolStripMenuItem1, Me.EmployeeWiseReportToolStripMenuItem, Me.CustomerDetailsToolStripMenuItem, Me.SCompanyWiseToolStripMenuItem})
        Me.SalesToolStripMenuItem1.Name = "SalesToolStripMenuItem1"
        Me.SalesToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.SalesToolStripMenuItem1.Text = "Sales Reports"
        '
        'CounterReportToolStripMenuItem
        '
        Me.CounterReportToolStripMenuItem.Name = "CounterReportToolStripMenuItem"
        Me.CounterReportToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.CounterReportToolStripMenuItem.Text = "Counter Report"
        '
        'InvoiceReportToolStripMenuItem1
        '
        Me.InvoiceReportToolStripMenuItem1.Name = "InvoiceReportToolStripMenuItem1"
        Me.InvoiceReportToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.InvoiceReportToolStripMenuItem1.Text = "Date Wise Report"
        '
        'ReturnReportToolStripMenuItem1
        '
        Me.ReturnReportToolStripMenuItem1.Name = "ReturnReportToolStripMenuItem1"
        Me.ReturnReportToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.ReturnReportToolStripMenuItem1.Text = "Item Wise Report"
        '
        'InvoiceDetailsToolStripMenuItem1
        '
        Me.InvoiceDetailsToolStripMenuItem1.Name = "InvoiceDetailsToolStripMenuItem1"
        Me.InvoiceDetailsToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.InvoiceDetailsToolStripMenuItem1.Text = "Invoice Details"
        '
        'PendingInvoicesToolStripMenuItem1
        '
        Me.PendingInvoicesToolStripMenuItem1.Name = "PendingInvoicesToolStripMenuItem1"
        Me.PendingInvoicesToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.PendingInvoicesToolStripMenuItem1.Text = "Pending Invoices"
        '
        'CustomerDueReportToolStripMenuItem
        '
        Me.CustomerDueReportToolStripMenuItem.Name = "CustomerDueReportToolStripMenuItem"
        Me.CustomerDueReportToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.CustomerDueReportToolStripMenuItem.Text = "Customer Due Report"
        '
        'CombinedReportToolStripMenuItem1
        '
        Me.CombinedReportToolStripMenuItem1.Name = "CombinedReportToolStripMenuItem1"
        Me.CombinedReportToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.CombinedReportToolStripMenuItem1.Text = "Customer Wise Report"
        '
        'EmployeeWiseReportToolStripMenuItem
        '
        Me.EmployeeWiseReportToolStripMenuItem.Name = "EmployeeWiseReportToolStripMenuItem"
        Me.EmployeeWiseReportToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.EmployeeWiseReportToolStripMenuItem.Text = "Employee Wise Report"
        '
        'CustomerDetailsToolStripMenuItem
        '
        Me.CustomerDetailsToolStripMenuItem.Name = "CustomerDetailsToolStripMenuItem"
        Me.CustomerDetailsToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.CustomerDetailsToolStripMenuItem.Text = "Customer Details"
        '
        'SCompanyWiseToolStripMenuItem
        '
        Me.SCompanyWiseToolStripMenuItem.Name = "SCompanyWiseToolStripMenuItem"
        Me.SCompanyWiseToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SCompanyWiseToolStripMenuItem.Text = "Company Wise Report"
        '
        'CombinedPurchaseSalesToolStripMenuItem
        '
        Me.CombinedPurchaseSalesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompanyWiseToolStripMenuItem, Me.CombinedReportToolStripMenuItem})
        Me.CombinedPurchaseSalesToolStripMenuItem.Name = "CombinedPurchaseSalesToolStripMenuItem"
        Me.CombinedPurchaseSalesToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.CombinedPurchaseSalesToolStripMenuItem.Text = "Combined Reports"
        '
        'CompanyWiseToolStripMenuItem
        '
        Me.CompanyWiseToolStripMenuItem.Name = "CompanyWiseToolStripMenuItem"
        Me.CompanyWiseToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.CompanyWiseToolStripMenuItem.Text = "Company Wise"
        '
        'CombinedReportToolStripMenuItem
        '
        Me.CombinedReportToolStripMenuItem.Name = "CombinedReportToolStripMenuItem"
        Me.CombinedReportToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CombinedReportToolStripMenuItem.Text = "Sales-Purchase"
        '
        'ProfitReportsToolStripMenuItem
        '
        Me.ProfitReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BillWiseToolStripMenuItem, Me.ProfitReportToolStripMenuItem, Me.BillWiseProfitToolStripMenuItem})
        Me.ProfitReportsToolStripMenuItem.Name = "ProfitReportsToolStripMenuItem"
        Me.ProfitReportsToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ProfitReportsToolStripMenuItem.Text = "Profit Reports"
        '
        'BillWiseToolStripMenuItem
        '
        Me.BillWiseToolStripMenuItem.Name = "BillWiseToolStripMenuItem"
        Me.BillWiseToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.BillWiseToolStripMenuItem.Text = "Bill Wise"
        '
        'BillWiseProfitToolStripMenuItem
        '
        Me.BillWiseProfitToolStripMenuItem.Name = "BillWiseProfitToolStripMenuItem"
        Me.BillWiseProfitToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BillWiseProfitToolStripMenuItem.Text = "Item Wise"
        '
        'ProfitReportToolStripMenuItem
        '
        Me.ProfitReportToolStripMenuItem.Name = "ProfitReportToolStripMenuItem"
        Me.ProfitReportToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ProfitReportToolStripMenuItem.Text = "Date Wise"
        '
        'StockToolStripMenuItem
        '
        Me.StockToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AvailableStockToolStripMenuItem, Me.DamageStockToolStripMenuItem, Me.ReorderStockToolStripMenuItem, Me.ItemTransactionToolStripMenuItem})
        Me.StockToolStripMenuItem.Name = "StockToolStripMenuItem"
        Me.StockToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.StockToolStripMenuItem.Text = "Stock Reports"
        '
        'AvailableStockToolStripMenuItem
        '
        Me.AvailableStockToolStripMenuItem.Name = "AvailableStockToolStripMenuItem"
        Me.AvailableStockToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.AvailableStockToolStripMenuItem.Text = "Available Stock"
        '
        'DamageStockToolStripMenuItem
        '
        Me.DamageStockToolStripMenuItem.Name = "DamageStockToolStripMenuItem"
        Me.DamageStockToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.DamageStockToolStripMenuItem.Text = "Damage Stock"
        '
        'ReorderStockToolStripMenuItem
        '
        Me.ReorderStockToolStripMenuItem.Name = "ReorderStockToolStripMenuItem"
        Me.ReorderStockToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ReorderStockToolStripMenuItem.Text = "Reorder Stock"
        '
        'ItemTransactionToolStripMenuItem
        '
        Me.ItemTransactionToolStripMenuItem.Name = "ItemTransactionToolStripMenuItem"
        Me.ItemTransactionToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ItemTransactionToolStripMenuItem.Text = "Item Transaction"
        '
        'ExpenseReportsToolStripMenuItem
        '
        Me.ExpenseReportsToolStripMenuItem.Name = "ExpenseReportsToolStripMenuItem"
        Me.ExpenseReportsToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ExpenseReportsToolStripMenuItem.Text = "Expense Reports"
        '
        'TaxReportsToolStripMenuItem
        '
        Me.TaxReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InputCreditToolStripMenuItem, Me.TaxPayableToolStripMenuItem})
        Me.TaxReportsToolStripMenuItem.Name = "TaxReportsToolStripMenuItem"
        Me.TaxReportsToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.TaxReportsToolStripMenuItem.Text = "Tax Reports"
        '
        'InputCreditToolStripMenuItem
        '
        Me.InputCreditToolStripMenuItem.Name = "InputCreditToolStripMenuItem"
        Me.InputCreditToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.InputCreditToolStripMenuItem.Text = "Input Credit"
        '
        'TaxPayableToolStripMenuItem
        '
        Me.TaxPayableToolStripMenuItem.Name = "TaxPayableToolStripMenuItem"
        Me.TaxPayableToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.TaxPayableToolStripMenuItem.Text = "Tax Payable"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(25, 20)
        Me.ToolStripMenuItem4.Text = "|"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.BarcodeSettingToolStripMenuItem, Me.PrintSettingToolStripMenuItem, Me.DatabaseManagerToolStripMenuItem, Me.CloudTransferToolStripMenuItem, Me.CloudSyncToolStripMenuItem, Me.EmailSettingToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(55, 20)
        Me.HelpMenu.Text = "Setting"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ContentsToolStripMenuItem.Text = "Change Password"
        '
        'BarcodeSettingToolStripMenuItem
        '
        Me.BarcodeSettingToolStripMenuItem.Name = "BarcodeSettingToolStripMenuItem"
        Me.BarcodeSettingToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.BarcodeSettingToolStripMenuItem.Text = "Barcode Setting"
        '
        'PrintSettingToolStripMenuItem
        '
        Me.PrintSettingToolStripMenuItem.Name = "PrintSettingToolStripMenuItem"
        Me.PrintSettingToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.PrintSettingToolStripMenuItem.Text = "Print Setting"
        '
        'DatabaseManagerToolStripMenuItem
        '
        Me.DatabaseManagerToolStripMenuItem.Name = "DatabaseManagerToolStripMenuItem"
        Me.DatabaseManagerToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.DatabaseManagerToolStripMenuItem.Text = "Database Manager"
        '
        'CloudTransferToolStripMenuItem
        '
        Me.CloudTransferToolStripMenuItem.Name = "CloudTransferToolStripMenuItem"
        Me.CloudTransferToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.CloudTransferToolStripMenuItem.Text = "SMS Configuration"
        '
        'CloudSyncToolStripMenuItem
        '
        Me.CloudSyncToolStripMenuItem.Name = "CloudSyncToolStripMenuItem"
        Me.CloudSyncToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.CloudSyncToolStripMenuItem.Text = "Code Setting"
        '
        'EmailSettingToolStripMenuItem
        '
        Me.EmailSettingToolStripMenuItem.Name = "EmailSettingToolStripMenuItem"
        Me.EmailSettingToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.EmailSettingToolStripMenuItem.Text = "Email Setting"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalculatorToolStripMenuItem, Me.NotepadToolStripMenuItem, Me.BrowserToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'CalculatorToolStripMenuItem
        '
        Me.CalculatorToolStripMenuItem.Name = "CalculatorToolStripMenuItem"
        Me.CalculatorToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.CalculatorToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.CalculatorToolStripMenuItem.Text = "Calculator"
        '
        'NotepadToolStripMenuItem
        '
        Me.NotepadToolStripMenuItem.Name = "NotepadToolStripMenuItem"
        Me.NotepadToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.NotepadToolStripMenuItem.Text = "Notepad"
        '
        'BrowserToolStripMenuItem
        '
        Me.BrowserToolStripMenuItem.Name = "BrowserToolStripMenuItem"
        Me.BrowserToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.BrowserToolStripMenuItem.Text = "Web Browser"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseAllToolStripMenuItem, Me.ArrangeIconsToolStripMenuItem, Me.AboutUsToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(71, 20)
        Me.WindowsMenu.Text = "Windows"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.CloseAllToolStripMenuItem.Text = "Close All"
        '
        'ArrangeIconsToolStripMenuItem
        '
        Me.ArrangeIconsToolStripMenuItem.Name = "ArrangeIconsToolStripMenuItem"
        Me.ArrangeIconsToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ArrangeIconsToolStripMenuItem.Text = "Arrange Icons"
        '
        'AboutUsToolStripMenuItem
        '
        Me.AboutUsToolStripMenuItem.Name = "AboutUsToolStripMenuItem"
        Me.AboutUsToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.AboutUsToolStripMenuItem.Text = "About Us"
        '
        'LogoutToolStripMenuItem1
        '
        Me.LogoutToolStripMenuItem1.Name = "LogoutToolStripMenuItem1"
        Me.LogoutToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.LogoutToolStripMenuItem1.Size = New System.Drawing.Size(55, 20)
        Me.LogoutToolStripMenuItem1.Text = "Logout"
        '
        'StatusStrip
        '
        Me.StatusStrip.BackColor = System.Drawing.SystemColors.Highlight
        Me.StatusStrip.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabel, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.ToolStripStatusLabel10, Me.ToolStripStatusLabel12, Me.ToolStripStatusLabel11, Me.ToolStripStatusLabel9, Me.ToolStripStatusLabel15, Me.ToolStripStatusLabel17, Me.ToolStripStatusLabel13, Me.ToolStripStatusLabel16, Me.ToolStripStatusLabel14})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 661)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip.Size = New System.Drawing.Size(1266, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(61, 17)
        Me.ToolStripStatusLabel2.Text = "Welcome "
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(125, 17)
        Me.ToolStripStatusLabel3.Text = "ToolStripStatusLabel3"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(20, 17)
        Me.ToolStripStatusLabel4.Text = "As"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel5.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(125, 17)
        Me.ToolStripStatusLabel5.Text = "ToolStripStatusLabel5"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel6.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel6.Text = "|"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(47, 17)
        Me.ToolStripStatusLabel.Text = " Email :"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(125, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel7.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel7.Text = "|"
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel8.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(60, 17)
        Me.ToolStripStatusLabel8.Text = "Exp Date :"
        '
        'ToolStripStatusLabel10
        '
        Me.ToolStripStatusLabel10.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel10.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel10.Name = "ToolStripStatusLabel10"
        Me.ToolStripStatusLabel10.Size = New System.Drawing.Size(125, 17)
        Me.ToolStripStatusLabel10.Text = "ToolStripStatusLabel9"
        '
        'ToolStripStatusLabel12
        '
        Me.ToolStripStatusLabel12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel12.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel12.Name = "ToolStripStatusLabel12"
        Me.ToolStripStatusLabel12.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel12.Text = "|"
        '
        'ToolStripStatusLabel11
        '
        Me.ToolStripStatusLabel11.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel11.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel11.Name = "ToolStripStatusLabel11"
        Me.ToolStripStatusLabel11.Size = New System.Drawing.Size(70, 17)
        Me.ToolStripStatusLabel11.Text = " Last Login :"
        '
        'ToolStripStatusLabel9
        '
        Me.ToolStripStatusLabel9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel9.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        Me.ToolStripStatusLabel9.Size = New System.Drawing.Size(126, 17)
        Me.ToolStripStatusLabel9.Text = "ToolStripStatusLabel9"
        '
        'ToolStripStatusLabel15
        '
        Me.ToolStripStatusLabel15.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel15.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel15.Name = "ToolStripStatusLabel15"
        Me.ToolStripStatusLabel15.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel15.Text = "|"
        '
        'ToolStripStatusLabel17
        '
        Me.ToolStripStatusLabel17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel17.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel17.Name = "ToolStripStatusLabel17"
        Me.ToolStripStatusLabel17.Size = New System.Drawing.Size(34, 17)
        Me.ToolStripStatusLabel17.Text = "SYNC"
        '
        'ToolStripStatusLabel13
        '
        Me.ToolStripStatusLabel13.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel13.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel13.Name = "ToolStripStatusLabel13"
        Me.ToolStripStatusLabel13.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel13.Text = "|"
        '
        'ToolStripStatusLabel16
        '
        Me.ToolStripStatusLabel16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel16.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel16.Name = "ToolStripStatusLabel16"
        Me.ToolStripStatusLabel16.Size = New System.Drawing.Size(62, 17)
        Me.ToolStripStatusLabel16.Text = "NETWORK"
        '
        'ToolStripStatusLabel14
        '
        Me.ToolStripStatusLabel14.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel14.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel14.Name = "ToolStripStatusLabel14"
        Me.ToolStripStatusLabel14.Size = New System.Drawing.Size(308, 14)
        Me.ToolStripStatusLabel14.Text = " Support : (P) +91 0000 0000000 (Mon to Fri 11 AM to 6PM)"
        '
        'BeltaVan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1266, 683)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "BeltaVan"
        Me.Text = "Welcome to BeltaVan  -  Powered by Galravan"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
