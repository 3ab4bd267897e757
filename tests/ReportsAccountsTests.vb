Public Class ReportsAccountsTests
    <Fact>
    Public Sub InputCreditReportsPurchaseLinesWithVendorTin()
        Ui.Run(Sub()
                   Start()
                   Purchases()
                   Dim f = Open(Of InputCredit)(My.Forms.BeltaVan.InputCreditToolStripMenuItem)
                   Dates(f, New Date(2026, 3, 1), New Date(2026, 3, 31))
                   C(f, "Button1").PerformClick()
                   Dim v = f.ReportViewer1
                   Assert.Equal("PurchaseInvoice,Print", Names(v))
                   Assert.Equal({"P1", "P2", "P1"}, Values(v, "PurchaseInvoice", "Invoice_No"))
                   Assert.Equal({"TIN1", "TIN2", "TIN1"}, Values(v, "PurchaseInvoice", "Tax_Type"))
                   Assert.Equal({"0.5", "0.5", "0.5"}, Values(v, "PurchaseInvoice", "CGST_Amt"))
                   Assert.Equal("31/03/2026", Param(v, "DateTo"))
                   C(f, "Button3").PerformClick()
                   Assert.False(C(f, "Panel1").Visible)
                   Finish(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub TaxPayableReportsSalesLinesWithCustomerTin()
        Ui.Run(Sub()
                   Start()
                   Sales()
                   Dim f = Open(Of TaxPayable)(My.Forms.BeltaVan.TaxPayableToolStripMenuItem)
                   Dates(f, New Date(2026, 3, 1), New Date(2026, 3, 31))
                   C(f, "Button1").PerformClick()
                   Dim v = f.ReportViewer1
                   Assert.Equal("SalesInvoice,Print", Names(v))
                   Assert.Equal({"B1", "B2", "B1"}, Values(v, "SalesInvoice", "Bill_No"))
                   Assert.Equal({"CT1", "CT2", "CT1"}, Values(v, "SalesInvoice", "Tax_Type"))
                   Assert.Equal("01/03/2026", Param(v, "DateFrom"))
                   C(f, "Button3").PerformClick()
                   Assert.False(C(f, "Panel1").Visible)
                   Finish(f)
               End Sub)
    End Sub

    Private Shared Sub Entries()
        Dim rows = {({"E1", "RECEIPT", 100, 0}), ({"E2", "RECEIPT", 0, 30}), ({"E3", "PAYMENT", 0, 40}), ({"E4", "SALES", 0, 50}), ({"E5", "PURCHASE", 70, 0}),
                    ({"E6", "CONTRA", 20, 0}), ({"E7", "JOURNAL", 0, 10}), ({"E8", "DEBIT NOTE", 0, 5}), ({"E9", "CREDIT NOTE", 6, 0})}
        For Each r In rows
            Row("entry", "Voucher_No", r(0), "Voucher_Date", "2026-03-05", "Voucher_Type", r(1), "Ledger_Name", "Cash", "Narration", "n" & r(0), "Cr_Amt", r(2), "Dr_Amt", r(3))
        Next
        Row("entry", "Voucher_No", "E10", "Voucher_Date", "2026-04-05", "Voucher_Type", "RECEIPT", "Ledger_Name", "Cash", "Cr_Amt", 999, "Dr_Amt", 0)
    End Sub

    <Fact>
    Public Sub EntryBookDayBookListsEachTypeOnItsSideAndPrintsOnce()
        Ui.Run(Sub()
                   Start()
                   Entries()
                   Dim f = Open(Of EntryBook)(My.Forms.BeltaVan.EntryBookToolStripMenuItem)
                   Dim book = CType(C(f, "ComboBox1"), ComboBox)
                   book.SelectedItem = "DAY BOOK"
                   Dates(f, New Date(2026, 3, 1), New Date(2026, 3, 31))
                   C(f, "Button1").PerformClick()
                   Dim g = CType(C(f, "DataGridView1"), DataGridView)
                   Assert.Equal({"E1", "E3", "E4", "E5", "E6", "E7", "E8", "E9"}, Column(g, 1))
                   Assert.Equal({"196", "105"}, {C(f, "Label6").Text, C(f, "Label7").Text})
                   C(f, "Button2").PerformClick()
                   C(f, "Button2").PerformClick()
                   Dim v = f.ReportViewer1
                   Assert.Equal("Entry,Print", Names(v))
                   Assert.Equal(9, Source(v, "Entry").Rows.Count)
                   Assert.Equal("DAY BOOK", Param(v, "Ledger"))
                   C(f, "Button3").PerformClick()
                   Assert.Empty(Column(g, 1))
                   Assert.Equal("", book.Text)
                   Finish(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub EntryBookEachBookShowsItsCreditOrDebitSide()
        Ui.Run(Sub()
                   Start()
                   Entries()
                   Dim f = Open(Of EntryBook)(My.Forms.BeltaVan.EntryBookToolStripMenuItem)
                   Dim book = CType(C(f, "ComboBox1"), ComboBox)
                   Dim g = CType(C(f, "DataGridView1"), DataGridView)
                   Dates(f, New Date(2026, 3, 1), New Date(2026, 3, 31))
                   Dim expected = {({"RECEIPT", "E1", "100", "0"}), ({"CREDIT NOTE", "E9", "6", "0"}), ({"CONTRA", "E6", "20", "0"}), ({"PURCHASE", "E5", "70", "0"}),
                                   ({"PAYMENT", "E3", "0", "40"}), ({"DEBIT NOTE", "E8", "0", "5"}), ({"JOURNAL", "E7", "0", "10"}), ({"SALES", "E4", "0", "50"})}
                   For Each b In expected
                       book.SelectedItem = b(0)
                       C(f, "Button1").PerformClick()
                       Assert.Equal({b(1)}, Column(g, 1))
                       Assert.Equal({b(2), b(3)}, {C(f, "Label6").Text, C(f, "Label7").Text})
                   Next
                   book.SelectedItem = "RECEIPT"
                   C(f, "Button2").PerformClick()
                   Assert.Equal({"E1", "E2"}, Values(f.ReportViewer1, "Entry", "Voucher_No"))
                   Finish(f)
               End Sub)
    End Sub

    <Fact>
    Public Sub EntryBookSelectedBookShowsAndPrintsTheTickedBooks()
        Ui.Run(Sub()
                   Start()
                   Entries()
                   Dim f = Open(Of EntryBook)(My.Forms.BeltaVan.EntryBookToolStripMenuItem)
                   Assert.False(C(f, "GroupBox1").Enabled)
                   CType(C(f, "ComboBox1"), ComboBox).SelectedItem = "SELECTED BOOK"
                   Assert.True(C(f, "GroupBox1").Enabled)
                   C(f, "CheckBox3").Checked = True
                   C(f, "CheckBox1").Checked = True
                   Dates(f, New Date(2026, 3, 1), New Date(2026, 3, 31))
                   C(f, "Button1").PerformClick()
                   Assert.Equal({"E1", "E4"}, Column(CType(C(f, "DataGridView1"), DataGridView), 1))
                   Assert.Equal({"100", "50"}, {C(f, "Label6").Text, C(f, "Label7").Text})
                   C(f, "Button2").PerformClick()
                   Assert.Equal({"E1", "E2", "E4"}, Values(f.ReportViewer1, "Entry", "Voucher_No"))
                   Finish(f)
               End Sub)
    End Sub
End Class
