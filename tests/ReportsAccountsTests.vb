''' <summary>
''' Drives the input-credit, tax-payable and entry-book screens from the main window's menu and
''' checks what reaches their grids, total labels and report viewers. Each test runs inside Ui.Run
''' and follows the same order. Start empties the tables and logs in. Purchases, Sales or the local
''' Entries seed rows, the screen opens and March sets the 2026 range. Buttons are clicked, and
''' Finish asserts that no message box came up and that the screen closed. Every expected array is
''' worked out from the seeded rows, so changing a fixture changes the expectations.
''' </summary>
Public Class ReportsAccountsTests
    <Fact>
    Public Sub InputCreditReportsPurchaseLinesWithVendorTin()
        Ui.Run(Sub()
            Start()
            Purchases()
            Dim f = Open(Of InputCredit)(Main.InputCreditToolStripMenuItem)
            March(f)
            Click(f, "Button1")
            Dim v = f.ReportViewer1
            Assert.Equal("PurchaseInvoice,Print", Names(v))
            ' P3 (cancelled) and P4 (April) are absent, and the Shirt lines of P1 and P2 come
            ' before P1's Belt line, giving three rows in this order.
            Assert.Equal({"P1", "P2", "P1"}, Values(v, "PurchaseInvoice", "Invoice_No"))
            ' Tax_Type carries the vendor's TIN: V1 gives TIN1 and V2 gives TIN2.
            Assert.Equal({"TIN1", "TIN2", "TIN1"}, Values(v, "PurchaseInvoice", "Tax_Type"))
            Assert.Equal({"0.5", "0.5", "0.5"}, Values(v, "PurchaseInvoice", "CGST_Amt"))
            ' Date parameters are expected as dd/MM/yyyy.
            Assert.Equal("31/03/2026", Param(v, "DateTo"))
            ' May: P5 buys Shirt on two lines, 1 and 2.
            Row("purchaseinvoice", "Invoice_No,Invoice_Date,Vendor_ID,Barcode,Qty,CGST_Amt", "P5", "2026-05-02", "V1", "A1", 1, 0.5)
            Row("purchaseinvoice", "Invoice_No,Invoice_Date,Vendor_ID,Barcode,Qty,CGST_Amt", "P5", "2026-05-02", "V1", "A1", 2, 1)
            Dates(f, New Date(2026, 5, 1), New Date(2026, 5, 31))
            Click(f, "Button1")
            ' Two lines of one item on one invoice come out as one row: Qty 1+2=3 and CGST
            ' 0.5+1=1.5, while the March purchases fall outside the May range.
            Assert.Equal({"3"}, Values(v, "PurchaseInvoice", "Qty"))
            Assert.Equal({"1.5"}, Values(v, "PurchaseInvoice", "CGST_Amt"))
            ' Button3 clears the screen, checked here by Panel1 being hidden.
            Click(f, "Button3")
            Assert.False(C(f, "Panel1").Visible)
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub TaxPayableReportsSalesLinesWithCustomerTin()
        Ui.Run(Sub()
            Start()
            Sales()
            ' A second line of Shirt on B2, of 3.
            Row("salesinvoice", "Bill_No,Bill_Date,Customer_ID,Barcode,Qty,CGST_Amt,Status", "B2", "2026-03-06", "CU2", "A1", 3, 2, "Unpaid")
            Dim f = Open(Of TaxPayable)(Main.TaxPayableToolStripMenuItem)
            March(f)
            Click(f, "Button1")
            Dim v = f.ReportViewer1
            Assert.Equal("SalesInvoice,Print", Names(v))
            Assert.Equal({"B1", "B2", "B1"}, Values(v, "SalesInvoice", "Bill_No"))
            ' Tax_Type carries the customer's TIN.
            Assert.Equal({"CT1", "CT2", "CT1"}, Values(v, "SalesInvoice", "Tax_Type"))
            ' With the extra line, B2's Shirt sums to Qty 1+3=4 and CGST 1+2=3, while B3
            ' (cancelled) and B4 (April) are left out.
            Assert.Equal({"2", "4", "1"}, Values(v, "SalesInvoice", "Qty"))
            Assert.Equal({"1", "3", "1"}, Values(v, "SalesInvoice", "CGST_Amt"))
            Assert.Equal("01/03/2026", Param(v, "DateFrom"))
            Click(f, "Button3")
            Assert.False(C(f, "Panel1").Visible)
            Finish(f)
        End Sub)
    End Sub

    ''' <summary>
    ''' Seeds nine vouchers on 5 March, one per book plus a second RECEIPT (E2), and E10 in April,
    ''' which a March range must drop. Each voucher has an amount on one side only (Cr_Amt or
    ''' Dr_Amt), so the tests can tell which side a book lists.
    ''' </summary>
    Private Shared Sub Entries()
        Dim rows = {({"E1", "RECEIPT", 100, 0}), ({"E2", "RECEIPT", 0, 30}), ({"E3", "PAYMENT", 0, 40}), ({"E4", "SALES", 0, 50}), ({"E5", "PURCHASE", 70, 0}),
             ({"E6", "CONTRA", 20, 0}), ({"E7", "JOURNAL", 0, 10}), ({"E8", "DEBIT NOTE", 0, 5}), ({"E9", "CREDIT NOTE", 6, 0})}
        For Each r In rows
            Row("entry", "Voucher_No,Voucher_Date,Voucher_Type,Ledger_Name,Narration,Cr_Amt,Dr_Amt", r(0), "2026-03-05", r(1), "Cash", "n" & r(0), r(2), r(3))
        Next
        ' Narration is not named here, so Row fills it with an empty value if the column is NOT
        ' NULL without a default.
        Row("entry", "Voucher_No,Voucher_Date,Voucher_Type,Ledger_Name,Cr_Amt,Dr_Amt", "E10", "2026-04-05", "RECEIPT", "Cash", 999, 0)
    End Sub

    <Fact>
    Public Sub EntryBookDayBookListsEachTypeOnItsSideAndPrintsOnce()
        Ui.Run(Sub()
            Start()
            Entries()
            Dim f = Open(Of EntryBook)(Main.EntryBookToolStripMenuItem)
            Dim book = C(f, "ComboBox1")
            book.SelectedItem = "DAY BOOK"
            March(f)
            Click(f, "Button1")
            Dim g = C(f, "DataGridView1")
            ' E2 is missing because it is a debit on RECEIPT, and RECEIPT lists credits. Credit
            ' total is 100+70+20+6=196 and debit total is 40+50+10+5=105.
            Assert.Equal({"E1", "E3", "E4", "E5", "E6", "E7", "E8", "E9"}, Column(g, 1))
            Assert.Equal({"196", "105"}, {C(f, "Label6").Text, C(f, "Label7").Text})
            ' Clicked twice, yet the printed table holds the 9 March entries once each (E2
            ' included), not 18.
            Click(f, "Button2")
            Click(f, "Button2")
            Dim v = f.ReportViewer1
            Assert.Equal("Entry,Print", Names(v))
            Assert.Equal(9, Source(v, "Entry").Rows.Count)
            Assert.Equal("DAY BOOK", Param(v, "Ledger"))
            ' Button3 empties the grid and clears the book choice.
            Click(f, "Button3")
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
            Dim f = Open(Of EntryBook)(Main.EntryBookToolStripMenuItem)
            Dim book = C(f, "ComboBox1")
            Dim g = C(f, "DataGridView1")
            March(f)
            ' Each entry gives the book, its only listed voucher, and the credit and debit totals.
            ' The first four books show their credit side and the last four their debit side.
            Dim expected = {({"RECEIPT", "E1", "100", "0"}), ({"CREDIT NOTE", "E9", "6", "0"}), ({"CONTRA", "E6", "20", "0"}), ({"PURCHASE", "E5", "70", "0"}),
                            ({"PAYMENT", "E3", "0", "40"}), ({"DEBIT NOTE", "E8", "0", "5"}), ({"JOURNAL", "E7", "0", "10"}), ({"SALES", "E4", "0", "50"})}
            For Each b In expected
                book.SelectedItem = b(0)
                Click(f, "Button1")
                Assert.Equal({b(1)}, Column(g, 1))
                Assert.Equal({b(2), b(3)}, {C(f, "Label6").Text, C(f, "Label7").Text})
            Next
            ' Printing RECEIPT also includes E2, the debit-side receipt that the grid leaves out.
            book.SelectedItem = "RECEIPT"
            Click(f, "Button2")
            Assert.Equal({"E1", "E2"}, Values(f.ReportViewer1, "Entry", "Voucher_No"))
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub EntryBookSelectedBookShowsAndPrintsTheTickedBooks()
        Ui.Run(Sub()
            Start()
            Entries()
            Dim f = Open(Of EntryBook)(Main.EntryBookToolStripMenuItem)
            ' The tick boxes can only be used once SELECTED BOOK is chosen.
            Assert.False(C(f, "GroupBox1").Enabled)
            C(f, "ComboBox1").SelectedItem = "SELECTED BOOK"
            Assert.True(C(f, "GroupBox1").Enabled)
            ' The expected E1 and E4 mean these two boxes pick RECEIPT and SALES.
            C(f, "CheckBox3").Checked = True
            C(f, "CheckBox1").Checked = True
            March(f)
            Click(f, "Button1")
            Assert.Equal({"E1", "E4"}, Column(C(f, "DataGridView1"), 1))
            Assert.Equal({"100", "50"}, {C(f, "Label6").Text, C(f, "Label7").Text})
            Click(f, "Button2")
            ' As with a single book, printing adds E2, the receipt on the debit side.
            Assert.Equal({"E1", "E2", "E4"}, Values(f.ReportViewer1, "Entry", "Voucher_No"))
            Finish(f)
        End Sub)
    End Sub
End Class
