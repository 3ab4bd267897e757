''' <summary>
''' Checks the sales report screens opened from the main window's menu by comparing what each screen
''' hands its report viewer with expected rows and parameters. Each test starts a session and
''' usually seeds sales with Sales(). It then opens the screen, sets its filter controls, clicks
''' Button1 and reads the viewer's data source names, column values and parameters. Finish closes
''' the screen at the end. Because the viewer is read again after each click, one test can change a
''' filter and run the same open form a second time to compare both results.
''' </summary>
Public Class ReportsSalesTests
    <Fact>
    Public Sub SCounterReportsOneLoginsBillsReceiptsAndCard()
        Ui.Run(Sub()
            Start()
            Sales()
            Dim f = Open(Of SCounter)(Main.CounterReportToolStripMenuItem)
            Dim login As ComboBox = C(f, "ComboBox1")
            ' With the default start the login list is enabled and preset to admin; the clerk test
            ' below expects the opposite.
            Assert.True(login.Enabled)
            Assert.Equal("admin", login.Text)
            March(f)
            Click(f, "Button1")
            Dim v = f.ReportViewer1
            ' Data source names are compared as one comma-joined string, so the order in which the
            ' screen adds its sources is part of the expectation.
            Assert.Equal("SalesInvoice,Print,CreditReceipt", Names(v))
            Assert.Equal({"B1"}, Values(v, "SalesInvoice", "Bill_No"))
            Assert.Equal({"R0", "R2"}, Values(v, "CreditReceipt", "Recpt_No"))
            Assert.Equal({"10", "admin"}, {Param(v, "Card"), Param(v, "LoginName")})
            ' Changing only the login and running again swaps the bill to B2 and the card figure
            ' from 10 to 3, so the report follows the chosen login.
            login.Text = "clerk"
            Click(f, "Button1")
            Assert.Equal({"B2"}, Values(v, "SalesInvoice", "Bill_No"))
            Assert.Equal("3", Param(v, "Card"))
            Click(f, "Button3")
            ' After Button3 the login list must hold exactly the two logins, in this order.
            Assert.Equal({"admin", "clerk"}, login.Items.Cast(Of Object).Select(Function(o) o.ToString).ToArray())
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub SCounterLocksTheLoginListForOtherUsers()
        Ui.Run(Sub()
            ' Starting as a non-admin user fixes the login choice to that user, so the counter
            ' report cannot be run for anyone else.
            Start("clerk")
            Dim f = Open(Of SCounter)(Main.CounterReportToolStripMenuItem)
            Assert.False(C(f, "ComboBox1").Enabled)
            Assert.Equal("clerk", C(f, "ComboBox1").Text)
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub SInvoiceDetailsReportsBillReturnsAndReceiptsOfItsCreditNotes()
        Ui.Run(Sub()
            Start()
            Sales()
            Dim f = Open(Of SInvoiceDetails)(Main.InvoiceDetailsToolStripMenuItem1)
            C(f, "TextBox1").Text = "B1"
            Click(f, "Button1")
            Dim v = f.ReportViewer1
            ' The source order differs from the counter report: Print comes first here.
            Assert.Equal("Print,SalesInvoice,SalesReturn,Receipt", Names(v))
            ' Bill B1 yields two SalesInvoice rows, so this source is not one row per bill.
            Assert.Equal(2, Source(v, "SalesInvoice").Rows.Count)
            Assert.Equal({"CN1"}, Values(v, "SalesReturn", "CN_No"))
            ' The receipts are matched through the bill's credit note CN1 rather than the bill
            ' number.
            Assert.Equal({"R0", "R2"}, Values(v, "Receipt", "Recpt_No"))
            Click(f, "Button3")
            ' Button3 is expected to empty the bill number box.
            Assert.Equal("", C(f, "TextBox1").Text)
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub SPendingInvoicesListsUnpaidBillsTillDate()
        Ui.Run(Sub()
            Start()
            Sales()
            Dim f = Open(Of SPendingInvoices)(Main.PendingInvoicesToolStripMenuItem1)
            C(f, "dateTimePicker1").Value = New Date(2026, 3, 31)
            Click(f, "Button1")
            Dim v = f.ReportViewer1
            ' At the earlier till-date only B2 is pending; a month later B4 joins it, so bills
            ' dated after the till-date are left out.
            Assert.Equal({"B2"}, Values(v, "SalesInvoice", "Bill_No"))
            Assert.Equal(New Date(2026, 3, 31), CDate(Param(v, "TillDate")))
            C(f, "dateTimePicker1").Value = New Date(2026, 4, 30)
            Click(f, "Button1")
            Assert.Equal({"B2", "B4"}, Values(v, "SalesInvoice", "Bill_No"))
            ' Under a day-first culture a day above 12 is still read as the day.
            Dim culture = Threading.Thread.CurrentThread.CurrentCulture
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
            Try
                C(f, "dateTimePicker1").Value = New Date(2026, 4, 15)
                Click(f, "Button1")
                Assert.Equal(New Date(2026, 4, 15), CDate(Param(v, "TillDate")))
            Finally
                ' Restoring the culture in Finally keeps a failed assertion from leaving the
                ' day-first culture on this thread for later tests.
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub SDuesReportsCustomerDuesAndRefundBalances()
        Ui.Run(Sub()
            Start()
            Sales()
            Dim f = Open(Of SDues)(Main.CustomerDueReportToolStripMenuItem)
            C(f, "dateTimePicker1").Value = New Date(2026, 3, 31)
            Click(f, "Button1")
            Dim v = f.ReportViewer1
            ' Customers who owe and customers owed a refund come in separate sources: CU2 owes 13
            ' while CU1 is owed 5.
            Assert.Equal("Customer,Print,Refund", Names(v))
            Assert.Equal({"CU2"}, Values(v, "Customer", "Customer_ID"))
            Assert.Equal({"13"}, Values(v, "Customer", "Gross_Bill"))
            Assert.Equal({"CU1"}, Values(v, "Refund", "Customer_ID"))
            Assert.Equal({"5"}, Values(v, "Refund", "Gross_Refund"))
            Assert.Equal(New Date(2026, 3, 31), CDate(Param(v, "TillDate")))
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub SCustomerDuesReportsEachCustomersDuesAndReturnBalance()
        Ui.Run(Sub()
            Start()
            Sales()
            Dim f = Open(Of SCustomerDues)(Main.CustomerDetailsToolStripMenuItem)
            C(f, "dateTimePicker1").Value = New Date(2026, 4, 30)
            Click(f, "Button1")
            Dim v = f.ReportViewer1
            ' Unlike the dues report, this one lists both customers together in the one Customer
            ' source.
            Assert.Equal({"CU1", "CU2"}, Values(v, "Customer", "Customer_ID"))
            Assert.Equal({"0", "33"}, Values(v, "Customer", "TIN"))
            Assert.Equal({"5", ""}, Values(v, "Customer", "Stax"))
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub SCustomerWiseFindsCustomerByNameOrMobileAndReports()
        Ui.Run(Sub()
            Start()
            Sales()
            Dim f = Open(Of SCustomerWise)(Main.CombinedReportToolStripMenuItem1)
            ' Typing a mobile number and releasing its last digit looks up the customer and fills
            ' the name and ID boxes.
            C(f, "TextBox2").Text = "8002"
            Key(C(f, "TextBox2"), Keys.D2)
            Assert.Equal({"Bob", "CU2"}, {C(f, "textBox3").Text, C(f, "TextBox1").Text})
            ' Setting the name alone, with no key event, is expected to fill the ID and mobile
            ' boxes.
            C(f, "textBox3").Text = "Ann"
            Assert.Equal({"CU1", "8001"}, {C(f, "TextBox1").Text, C(f, "TextBox2").Text})
            Click(f, "Button1")
            Dim v = f.ReportViewer1
            Assert.Equal("SalesInvoice,SalesReturn,CreditReceipt,Customer,Print,Points", Names(v))
            Assert.Equal({"B1"}, Values(v, "SalesInvoice", "Bill_No"))
            Assert.Equal({"2"}, Values(v, "SalesInvoice", "Qty"))
            Assert.Equal({"CN1"}, Values(v, "SalesReturn", "CN_No"))
            Assert.Equal({"R0", "R2"}, Values(v, "CreditReceipt", "Recpt_No"))
            Assert.Equal({"Ann"}, Values(v, "Customer", "Customer_Name"))
            Assert.Equal({"4"}, Values(v, "Points", "Rewardz_Pt"))
            ' A name that matches nobody clears the ID; a second Ann, found by her mobile, is
            ' the one reported.
            C(f, "textBox3").Text = "Anne"
            Assert.Equal("", C(f, "TextBox1").Text)
            ' The third customer shares CU1's name, so only the mobile number tells them apart.
            Row("customer", "Customer_ID,Customer_Name,Mobile", "CU3", "Ann", "8003")
            C(f, "TextBox2").Text = "8003"
            Key(C(f, "TextBox2"), Keys.D3)
            Assert.Equal({"Ann", "CU3"}, {C(f, "textBox3").Text, C(f, "TextBox1").Text})
            Click(f, "Button1")
            Assert.Equal({"CU3"}, Values(v, "Customer", "Customer_ID"))
            ' CU3 has no invoices, so the customer row is reported while SalesInvoice stays empty.
            Assert.Empty(Values(v, "SalesInvoice", "Bill_No"))
            Click(f, "Button3")
            ' Button3 is expected to clear the customer ID box.
            Assert.Equal("", C(f, "TextBox1").Text)
            Finish(f)
        End Sub)
    End Sub

    <Fact>
    Public Sub SCompanyWiseListsCompaniesSoldTillDate()
        Ui.Run(Sub()
            Start()
            Sales()
            Dim f = Open(Of SCompanyWise)(Main.SCompanyWiseToolStripMenuItem)
            C(f, "dateTimePicker1").Value = New Date(2026, 3, 31)
            Click(f, "Button1")
            Dim v = f.ReportViewer1
            ' Companies are read from PartyName: C1 and C2 have sales by the later till-date, and
            ' none exist by the earlier one.
            Assert.Equal({"C1", "C2"}, Values(v, "SalesInvoice", "PartyName"))
            C(f, "dateTimePicker1").Value = New Date(2026, 3, 1)
            Click(f, "Button1")
            Assert.Empty(Values(v, "SalesInvoice", "PartyName"))
            Finish(f)
        End Sub)
    End Sub
End Class
