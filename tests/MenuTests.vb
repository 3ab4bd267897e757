''' <summary>
''' Checks that the listed menu items of the main window each open the expected screen as an MDI
''' child. After logging in as admin, it clicks every item in turn, pumps pending events and
''' compares the type name of the active MDI child with the name paired to that item. No screen is
''' closed between clicks. At the end it expects no messages, one child per item, an empty child
''' list after Close All and a visible Login form after logout.
''' </summary>
Public Class MenuTests
    <Fact>
    Public Sub EachJoinedMenuItemOpensItsFormInsideTheMainWindow()
        Ui.Run(Sub()
                   LoginAs("admin", "admin")
                   Dim main = My.Forms.BeltaVan
                   ' Each key is a menu item and each value is the type name of the form its click
                   ' must open. The names follow the form classes, not the menu captions: Invoice
                   ' Report opens PDateWise, for example.
                   Dim joined As New Dictionary(Of ToolStripMenuItem, String) From {
                       {main.AddOfferToolStripMenuItem, "Offer"}, {main.AddAccountGroupToolStripMenuItem, "AccountGroup"},
                       {main.EntryBookToolStripMenuItem, "EntryBook"}, {main.InvoiceReportToolStripMenuItem, "PDateWise"},
                       {main.InvoiceDetailsToolStripMenuItem, "PInvoiceDetails"}, {main.PaymentDetailsToolStripMenuItem, "PPaymentDetails"},
                       {main.VendorWiseToolStripMenuItem, "PVendorWise"}, {main.CounterReportToolStripMenuItem, "SCounter"},
                       {main.InvoiceDetailsToolStripMenuItem1, "SInvoiceDetails"}, {main.PendingInvoicesToolStripMenuItem1, "SPendingInvoices"},
                       {main.CustomerDueReportToolStripMenuItem, "SDues"}, {main.CombinedReportToolStripMenuItem1, "SCustomerWise"},
                       {main.CustomerDetailsToolStripMenuItem, "SCustomerDues"}, {main.SCompanyWiseToolStripMenuItem, "SCompanyWise"},
                       {main.CompanyWiseToolStripMenuItem, "CombinedCompanyWise"}, {main.CombinedReportToolStripMenuItem, "CombinedReport"},
                       {main.BillWiseToolStripMenuItem, "PBillWise"}, {main.BillWiseProfitToolStripMenuItem, "BillWiseProfit"},
                       {main.ProfitReportToolStripMenuItem, "ProfitReport"}, {main.AvailableStockToolStripMenuItem, "AvailableStock"},
                       {main.DamageStockToolStripMenuItem, "DamageReport"}, {main.ReorderStockToolStripMenuItem, "ReorderReport"},
                       {main.ItemTransactionToolStripMenuItem, "ItemTransaction"}, {main.InputCreditToolStripMenuItem, "InputCredit"},
                       {main.TaxPayableToolStripMenuItem, "TaxPayable"}, {main.EmailSettingToolStripMenuItem, "EmailSetting"},
                       {main.ReturnToolStripMenuItem, "SalesReturn"}, {main.PurchaseInvoiceToolStripMenuItem, "PurchaseInvoice"},
                       {main.BarcodeSettingToolStripMenuItem, "BarcodeSetting"}, {main.DatabaseManagerToolStripMenuItem, "DatabaseManager"},
                       {main.CloudTransferToolStripMenuItem, "TransferCloud"}, {main.PurchaseReturnToolStripMenuItem, "PurchaseReturn"},
                       {main.AddItemToolStripMenuItem, "Item"}, {main.AddCompanyToolStripMenuItem, "Company"}, {main.PrintBarcodeToolStripMenuItem, "BarcodePrint"}}
                   For Each pair In joined
                       pair.Key.PerformClick()
                       DoEvents()
                       ' The expected name is passed as the failure message, so a failing run
                       ' shows which item opened the wrong form or no form at all.
                       Assert.True(main.ActiveMdiChild IsNot Nothing AndAlso main.ActiveMdiChild.GetType().Name = pair.Value, pair.Value)
                   Next
                   Assert.Empty(Messages)
                   ' Since no child is closed inside the loop, a child count equal to the item
                   ' count shows that each click opened its own window and did not reuse one.
                   Assert.Equal(joined.Count, main.MdiChildren.Length)
                   ' Close All must then close every child, and Logout must bring the Login form
                   ' back into view.
                   main.CloseAllToolStripMenuItem.PerformClick()
                   DoEvents()
                   Assert.Empty(main.MdiChildren)
                   main.LogoutToolStripMenuItem1.PerformClick()
                   DoEvents()
                   Assert.True(My.Forms.Login.Visible)
               End Sub)
    End Sub
End Class
