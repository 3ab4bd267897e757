''' <summary>
''' Checks the purchase report screens (date-wise, invoice details, payment details and vendor-wise)
''' against the Purchases fixture. Each test opens a screen from the main menu, sets dates or search
''' boxes and presses buttons. It then compares grid columns, total labels, report paths, data
''' source names and order, row values and parameters. Filtering on typing is driven by setting Text
''' and then raising a key press with Key. The fixture figures used throughout are: P1 gross 100, P2
''' gross 50, DN1 refund 20, and P1 payments of 60 and -20. P3 is cancelled and P4 falls in April.
''' </summary>
Public Class ReportsPurchaseTests
    <Fact>
    Public Sub PDateWiseListsTotalsFiltersAndShowsLines()
        Ui.Run(Sub()
            Start()
            Purchases()
            Dim f = Open(Of PDateWise)(Main.InvoiceReportToolStripMenuItem)
            March(f)
            f.Button1.PerformClick()
            Dim g = C(f, "DataGridView1")
            ' Rows are one per bill plus the DN1 return, told apart by column 12. Column 11 shows
            ' that row's payment and stays blank for P2, which has none.
            Assert.Equal({"P1", "P2", "P1"}, Column(g, 0))
            Assert.Equal({"Purchase", "Purchase", "Return"}, Column(g, 12))
            Assert.Equal({"60", "", "-20"}, Column(g, 11))
            ' Purchases are 100+50=150, counting each bill's Gross_Bill once rather than per line.
            ' Refund is 20 from DN1, and paid is 60-20=40, leaving out P3's cancelled 5. The last
            ' label is 150-40=110.
            Assert.Equal({"150", "20", "40", "110"}, {C(f, "Label8").Text, C(f, "Label5").Text, C(f, "Label11").Text, C(f, "Label13").Text})
            ' Clicking P1 opens Panel1 with its two item lines.
            ClickCell(g, 0, 0)
            Dim lines = C(f, "DataGridView2")
            Assert.True(C(f, "Panel1").Visible)
            Assert.Equal({"Shirt", "Belt"}, Column(lines, 1))
            ' "bel" still keeps Belt, so the line filter ignores case.
            C(f, "TextBox2").Text = "bel"
            Key(C(f, "TextBox2"), Keys.L)
            Assert.Equal({"Belt"}, Column(lines, 1))
            ' Clicking the return row shows DN1's Shirt line with Qty_Ret 1, even though "bel" is
            ' still typed.
            ClickCell(g, 0, 2)
            Assert.Equal({"1"}, Column(lines, 3))
            Click(f, "Button5")
            Assert.False(C(f, "Panel1").Visible)
            ' The vendor filter keeps only P2, and all four labels are worked again from that bill
            ' alone.
            C(f, "TextBox1").Text = "Ven2"
            Key(C(f, "TextBox1"), Keys.D2)
            Assert.Equal({"P2"}, Column(g, 0))
            Assert.Equal({"50", "0", "0", "50"}, {C(f, "Label8").Text, C(f, "Label5").Text, C(f, "Label11").Text, C(f, "Label13").Text})
            ' Button3 resets the totals to 0 and empties the grid.
            f.Button3.PerformClick()
            Assert.Equal("0", C(f, "Label8").Text)
            Assert.Empty(Column(g, 0))
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub PDateWisePrintsBillsWithTotals()
        Ui.Run(Sub()
            Start()
            Purchases()
            Dim f = Open(Of PDateWise)(Main.InvoiceReportToolStripMenuItem)
            March(f)
            ' textBox3 limits printing to invoice P1, and the DateTo parameter carries it in
            ' brackets.
            C(f, "textBox3").Text = "P1"
            f.Button2.PerformClick()
            Dim v = f.ReportViewer1
            Assert.EndsWith("\PDateWise.rdlc", v.LocalReport.ReportPath)
            Assert.Equal("PurchaseInvoice,PurchaseReturn,Print", Names(v))
            ' 40 is not a stored P1 line total (those are 20 and 4); it equals P1's payments 60
            ' and -20 summed, and the return row carries the -20.
            Assert.Equal("40", Values(v, "PurchaseInvoice", "Total_Amt")(0))
            Assert.Equal("-20", Values(v, "PurchaseReturn", "Total_Amt")(0))
            Assert.Equal("31/03/2026 ( INVOICE : P1 )", Param(v, "DateTo"))
            ' Only P1 counts here: purchase 100, refund 20, paid 40.
            Assert.Equal({"100", "20", "40"}, {Param(v, "TotalPurchase"), Param(v, "TotalRefund"), Param(v, "TotalPaid")})
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub PDateWisePrintsNoBillOrBilledOnly()
        Ui.Run(Sub()
            Start()
            Purchases()
            Dim f = Open(Of PDateWise)(Main.InvoiceReportToolStripMenuItem)
            March(f)
            ' RadioButton1 with NOBILL picks the NOPDateWise report and only P2, the NOBILL-group
            ' bill. DN1 belongs to P1, so no returns come through.
            C(f, "RadioButton1").Checked = True
            C(f, "ComboBox1").Text = "NOBILL"
            f.Button2.PerformClick()
            Dim v = f.ReportViewer1
            Assert.EndsWith("\NOPDateWise.rdlc", v.LocalReport.ReportPath)
            Assert.Equal({"P2"}, Values(v, "PurchaseInvoice", "Invoice_No"))
            Assert.Equal(0, Source(v, "PurchaseReturn").Rows.Count)
            ' With the group cleared, the same viewer gets billed purchases only: P1 and its
            ' return DN1, with P2 left out.
            C(f, "ComboBox1").Text = ""
            f.Button2.PerformClick()
            Assert.Equal({"P1"}, Values(v, "PurchaseInvoice", "Invoice_No"))
            Assert.Equal({"DN1"}, Values(v, "PurchaseReturn", "DN_No"))
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub PInvoiceDetailsReportsInvoiceReturnsAndPayments()
        Ui.Run(Sub()
            Start()
            Purchases()
            Dim f = Open(Of PInvoiceDetails)(Main.InvoiceDetailsToolStripMenuItem)
            C(f, "TextBox1").Text = "P1"
            f.Button1.PerformClick()
            Dim v = f.ReportViewer1
            ' This screen's data source order differs from the date-wise report, and Names checks
            ' it exactly.
            Assert.Equal("Print,PurchaseInvoice,PurchaseReturn,Payment", Names(v))
            Assert.Equal(2, Source(v, "PurchaseInvoice").Rows.Count)
            Assert.Equal(1, Source(v, "PurchaseReturn").Rows.Count)
            ' Both P1 payments appear (60 and -20), while P3's cancelled payment belongs to
            ' another invoice.
            Assert.Equal(2, Source(v, "Payment").Rows.Count)
            ' Button3 hides the viewer.
            f.Button3.PerformClick()
            Assert.False(v.Visible)
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub PPaymentDetailsReportsPaymentsInRange()
        Ui.Run(Sub()
            Start()
            Purchases()
            Dim f = Open(Of PPaymentDetails)(Main.PaymentDetailsToolStripMenuItem)
            ' Starting on 4 March drops the 60 paid on 3 March, so the first payment is the -20 of
            ' 5 March.
            Dates(f, New Date(2026, 3, 4), New Date(2026, 3, 31))
            Click(f, "Button1")
            Dim v = f.ReportViewer1
            Assert.Equal("-20", Values(v, "CreditPayment", "Pay_Amt")(0))
            Assert.Equal({"04/03/2026", "31/03/2026"}, {Param(v, "FromDate"), Param(v, "ToDate")})
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub PVendorWiseFindsVendorByNameOrMobileAndReports()
        Ui.Run(Sub()
            Start()
            Purchases()
            Dim f = Open(Of PVendorWise)(Main.VendorWiseToolStripMenuItem)
            C(f, "TextBox2").Text = "9002"
            ' Typing a mobile fills name and ID, and changing the name alone, with no key press,
            ' fills ID and mobile.
            Key(C(f, "TextBox2"), Keys.D2)
            Assert.Equal({"Ven2", "V2"}, {C(f, "textBox3").Text, C(f, "TextBox1").Text})
            C(f, "textBox3").Text = "Ven1"
            Assert.Equal({"V1", "9001"}, {C(f, "TextBox1").Text, C(f, "TextBox2").Text})
            Click(f, "Button1")
            Dim v = f.ReportViewer1
            Assert.Equal("PurchaseInvoice,PurchaseReturn,CreditPayment,Vendor,Print", Names(v))
            Dim inv = Source(v, "PurchaseInvoice")
            ' No date range applies here, so April's P4 is listed while cancelled P3 is not. P1
            ' comes as one row although it has two lines.
            Assert.Equal({"P1", "P4"}, inv.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Invoice_No"))).ToArray())
            Assert.Equal({"2", "40"}, {inv.Rows(0)("Qty").ToString, inv.Rows(0)("Ex_Dis_Amt").ToString})
            Assert.Equal(1, Source(v, "PurchaseReturn").Rows.Count)
            ' Of V1's three payments, the cancelled 5 on P3 is left out.
            Assert.Equal(2, Source(v, "CreditPayment").Rows.Count)
            Assert.Equal({"TIN1"}, Values(v, "Vendor", "TIN"))
            ' A name that matches nobody clears the ID; a second Ven1, found by its mobile, is
            ' the one reported.
            C(f, "textBox3").Text = "Ven9"
            Assert.Equal("", C(f, "TextBox1").Text)
            Row("vendor", "Vendor_ID,Vendor_Name,Mobile,TIN", "V3", "Ven1", "9003", "TIN3")
            C(f, "TextBox2").Text = "9003"
            Key(C(f, "TextBox2"), Keys.D3)
            Assert.Equal({"Ven1", "V3"}, {C(f, "textBox3").Text, C(f, "TextBox1").Text})
            Click(f, "Button1")
            Assert.Equal({"TIN3"}, Values(v, "Vendor", "TIN"))
            ' V3 has no purchases, so only its vendor row is filled.
            Assert.Equal(0, Source(v, "PurchaseInvoice").Rows.Count)
            Click(f, "Button3")
            ' Button3 clears the vendor ID.
            Assert.Equal("", C(f, "TextBox1").Text)
            Finish(f)
        End Sub)
    End Sub
End Class
