Public Class ReportsCombinedTests
    <Fact>
    Public Sub CombinedCompanyWiseReportsEachCompanysMovesAndStock()
        Ui.Run(Sub()
            Start()
            Sales()
            Purchases()
            Dim f = Open(Of CombinedCompanyWise)(Main.CompanyWiseToolStripMenuItem)
            March(f)
            Click(f, "Button1")
            Dim v = f.ReportViewer1
            Assert.Equal("Print,CCompanyWise", Names(v))
            Dim t = Source(v, "CCompanyWise")
            Dim cols = {"Company_Name", "P_Items", "P_Qty", "P_Amt", "PR_Items", "PR_Qty", "PR_Amt", "S_Items", "S_Qty", "S_Amt", "SR_Items", "SR_Qty", "SR_Amt", "AStock", "PV", "SV"}
            Assert.Equal({"C1", "1", "7", "70", "1", "1", "10", "1", "3", "60", "1", "1", "20", "3", "31.5", "60"}, cols.Select(Function(c) t.Rows(0)(c).ToString).ToArray())
            Assert.Equal({"C2", "1", "1", "4", "0", "", "", "1", "1", "8", "0", "", "", "2", "8.5", "16"}, cols.Select(Function(c) t.Rows(1)(c).ToString).ToArray())
            Assert.Equal({"01/03/2026", "31/03/2026"}, {Param(v, "FromDate"), Param(v, "ToDate")})
            Click(f, "Button3")
            Assert.False(v.Visible)
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub CombinedReportShowsItemsThatMovedAndPrints()
        Ui.Run(Sub()
            Start()
            Sales()
            Purchases()
            Dim f = Open(Of CombinedReport)(Main.CombinedReportToolStripMenuItem)
            March(f)
            Click(f, "Button1")
            Dim g = f.DataGridView1
            Assert.Equal({"Shirt", "Belt"}, Column(g, 0))
            Assert.Equal({"16", "1"}, Column(g, 3))
            Assert.Equal({"160", "4"}, Column(g, 4))
            Assert.Equal({"1", "0"}, Column(g, 5))
            Assert.Equal({"3", "2"}, Column(g, 7))
            Assert.Equal({"58", "16"}, Column(g, 8))
            Assert.Equal({"20", "0"}, Column(g, 10))
            Assert.Equal({"3", "2"}, Column(g, 11))
            Assert.Equal(1, Pages(f.PrintDocument1))
            Click(f, "Button3")
            Assert.False(C(f, "Button2").Enabled)
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub PBillWiseReportsBillsWithTheirReturns()
        Ui.Run(Sub()
            Start()
            Sales()
            Dim f = Open(Of PBillWise)(Main.BillWiseToolStripMenuItem)
            March(f)
            Click(f, "Button1")
            Dim v = f.ReportViewer1
            Assert.Equal("Print,SalesInvoice", Names(v))
            Assert.Equal({"B1", "B2"}, Values(v, "SalesInvoice", "Bill_No"))
            Assert.Equal({"14.75", "10.5"}, Values(v, "SalesInvoice", "P_Rate"))
            Assert.Equal({"3", "1"}, Values(v, "SalesInvoice", "Qty"))
            Assert.Equal({"10.5", ""}, Values(v, "SalesInvoice", "Dis_Amt"))
            Assert.Equal({"20", ""}, Values(v, "SalesInvoice", "Tax_Amt"))
            Assert.Equal({"15", ""}, Values(v, "SalesInvoice", "Total_Amt"))
            Assert.Equal({"1", ""}, Values(v, "SalesInvoice", "MRP"))
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub BillWiseProfitComputesEachLinesProfitAndPrints()
        Ui.Run(Sub()
            Start()
            Sales()
            Dim f = Open(Of BillWiseProfit)(Main.BillWiseProfitToolStripMenuItem)
            March(f)
            Click(f, "Button1")
            Dim g = f.DataGridView1
            Assert.Equal({"B1", "B1", "B2", "B3"}, Column(g, 1))
            Assert.Equal({"21", "4.25", "10.5", "4.25"}, Column(g, 4))
            Assert.Equal({"40", "8", "18", "8"}, Column(g, 5))
            Assert.Equal({"47.5", "46.88", "41.67", "46.88"}, Column(g, 6))
            Assert.Equal({"19", "3.75", "7.5", "3.75"}, Column(g, 7))
            Assert.Equal("02/03/2026", Column(g, 0)(0))
            Assert.Equal(1, Pages(f.PrintDocument1))
            Click(f, "Button3")
            Assert.Empty(Column(g, 1))
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub ProfitReportSetsIncomeAgainstExpensesPerDayAndPrints()
        Ui.Run(Sub()
            Start()
            Sales()
            Row("expense", "ExpenseID,Date,Expense_Head,Amt", "E1", "2026-03-02", "Rent", 10)
            Row("expense", "ExpenseID,Date,Expense_Head,Amt", "E2", "2026-03-03", "Tea", 5)
            Dim f = Open(Of ProfitReport)(Main.ProfitReportToolStripMenuItem)
            Dates(f, New Date(2026, 3, 1), New Date(2026, 3, 3))
            Click(f, "Button1")
            Dim g = f.DataGridView1
            Assert.Equal({"01/03/2026", "02/03/2026", "03/03/2026"}, Column(g, 0))
            Assert.Equal({"0", "33.25", "0"}, Column(g, 1))
            Assert.Equal({"0", "10", "5"}, Column(g, 2))
            Assert.Equal({"0", "69.92", "100"}, Column(g, 3))
            Assert.Equal({"0", "23.25", "5"}, Column(g, 4))
            Assert.Equal({"33.25", "15", "18.25"}, {C(f, "Label6").Text, C(f, "Label7").Text, C(f, "Label8").Text})
            Assert.Equal(1, Pages(f.PrintDocument1))
            Finish(f)
        End Sub)
    End Sub
End Class
