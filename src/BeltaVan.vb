' Main window of the program, which hosts every other screen as a child window inside it. On load
' it looks up the signed-in user's row in the MySQL login table and shows its name, type, email,
' expiry and last login in the status bar. Each menu handler passes an existing form object to
' ShowChild, which parents it to this window and brings it forward. Logout shows the login window
' again before closing this one, and FormClosed uses whether that login window is visible to
' decide whether the program should end.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Threading
Imports Microsoft.Reporting.WinForms
Imports Microsoft.Win32
Imports System.Media
Imports System.Drawing.Printing

Imports System.Web
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Requests
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Util

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class BeltaVan
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One connection shared by the form; the Load handler opens it only for its lookup and closes
    ''' it again on both the success and error paths, so it is left closed between uses.
    ''' </summary>
    Dim con As New MySqlConnection
    ''' <summary>
    ''' Load replaces this with a new command bound to con, so whatever it held before is discarded.
    ''' </summary>
    Dim cmd As New MySqlCommand
    Dim cmd1 As New MySqlCommand
    Dim cmd2 As New MySqlCommand
    Dim cmd3 As New MySqlCommand
    Dim cmd4 As New MySqlCommand
    ''' <summary>
    ''' Reader for the login lookup; it must be closed before con is closed or reused, because the
    ''' connection serves one open reader at a time.
    ''' </summary>
    Dim dr As MySqlDataReader
    Dim dr1 As MySqlDataReader
    Dim dr2 As MySqlDataReader
    Dim dr3 As MySqlDataReader
    Dim dr4 As MySqlDataReader
    Dim ds As DataSet
    Dim Da As New MySqlDataAdapter
    Dim Dtab As New DataTable
    Dim Dtab1 As New DataTable
    Dim nextCounter As Integer
    'For RETAIL CUSTOMER
    Dim LedgerID As String

    Dim m_ChildFormNumber As Integer

#Region "Ribbon control Events"


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private Sub BeltaVan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection string comes from the application config entry named MySQLConn,
            ' trimmed of surrounding whitespace; if that entry is absent the indexer returns
            ' Nothing and reading ConnectionString throws, which the Catch below reports.
            con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            con.Open()
            ' The user name is sent as the @LoginName parameter rather than joined into the SQL
            ' text, so quotes or other characters in the name cannot alter the query.
            cmd = New MySqlCommand("select Login_Name, Login_Type, Email, Exp_Date, Last_Login from login where Login_Name=@LoginName", con)
            ' Login.Username is the name entered on the login window, so that window must have set
            ' it before this form loads.
            cmd.Parameters.AddWithValue("@LoginName", Login.Username)
            dr = cmd.ExecuteReader
            ' Only the first matching row is read; if no row matches, the status labels keep
            ' whatever text they had at design time and no error is raised.
            If dr.Read Then
                ToolStripStatusLabel3.Text = dr("Login_Name").ToString
                ToolStripStatusLabel5.Text = dr("Login_Type").ToString
                ToolStripStatusLabel1.Text = dr("Email").ToString
                ' Exp_Date and Last_Login are shown through ToString, so their format follows the
                ' machine's culture settings rather than a fixed pattern.
                ToolStripStatusLabel10.Text = dr("Exp_Date").ToString
                ToolStripStatusLabel9.Text = dr("Last_Login").ToString
            End If
            ' The reader is closed before the connection, the order the data provider needs.
            dr.Close()
            con.Close()
        Catch ex As Exception
            ' Closing here lets a later Open on the same connection succeed after a failed query.
            con.Close()
            ' The error is only shown; loading continues and the main window still opens with the
            ' default status text.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a screen inside the main window, where the Windows menu lists it.
    ''' </summary>
    Private Sub ShowChild(ByVal child As Form)
        ' Setting MdiParent needs this form to be an MDI container, otherwise an ArgumentException
        ' is thrown.
        child.MdiParent = Me
        child.Show()
        ' Activate brings the child to the front, which matters when it was already open behind
        ' other children.
        child.Activate()
    End Sub

    ''' <summary>
    ''' Every handler below just passes one named form to ShowChild; none of them creates a new form
    ''' with New.
    ''' </summary>
    Private Sub AddItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddItemToolStripMenuItem.Click
        ShowChild(Item)
    End Sub

    Private Sub AddCompanyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCompanyToolStripMenuItem.Click
        ShowChild(Company)
    End Sub

    Private Sub PrintBarcodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBarcodeToolStripMenuItem.Click
        ShowChild(BarcodePrint)
    End Sub

    Private Sub AddOfferToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddOfferToolStripMenuItem.Click
        ShowChild(Offer)
    End Sub

    Private Sub AddAccountGroupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddAccountGroupToolStripMenuItem.Click
        ShowChild(AccountGroup)
    End Sub

    Private Sub EntryBookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryBookToolStripMenuItem.Click
        ShowChild(EntryBook)
    End Sub

    Private Sub PurchaseInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseInvoiceToolStripMenuItem.Click
        ShowChild(PurchaseInvoice)
    End Sub

    Private Sub InvoiceReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceReportToolStripMenuItem.Click
        ' The menu caption and the form name differ here: Invoice Report opens PDateWise.
        ShowChild(PDateWise)
    End Sub

    Private Sub InvoiceDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceDetailsToolStripMenuItem.Click
        ShowChild(PInvoiceDetails)
    End Sub

    Private Sub PaymentDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentDetailsToolStripMenuItem.Click
        ShowChild(PPaymentDetails)
    End Sub

    Private Sub PurchaseReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseReturnToolStripMenuItem.Click
        ShowChild(PurchaseReturn)
    End Sub

    Private Sub VendorWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorWiseToolStripMenuItem.Click
        ShowChild(PVendorWise)
    End Sub

    Private Sub ReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturnToolStripMenuItem.Click
        ShowChild(SalesReturn)
    End Sub

    Private Sub CounterReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CounterReportToolStripMenuItem.Click
        ' Counter Report opens SCounter.
        ShowChild(SCounter)
    End Sub

    Private Sub InvoiceDetailsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceDetailsToolStripMenuItem1.Click
        ShowChild(SInvoiceDetails)
    End Sub

    Private Sub PendingInvoicesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PendingInvoicesToolStripMenuItem1.Click
        ShowChild(SPendingInvoices)
    End Sub

    Private Sub CustomerDueReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerDueReportToolStripMenuItem.Click
        ' Customer Due Report opens SDues, while Customer Details further down opens
        ' SCustomerDues; the two names are easy to swap by mistake.
        ShowChild(SDues)
    End Sub

    Private Sub CombinedReportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CombinedReportToolStripMenuItem1.Click
        ' This second Combined Report item opens SCustomerWise, while
        ' CombinedReportToolStripMenuItem opens CombinedReport.
        ShowChild(SCustomerWise)
    End Sub

    Private Sub CustomerDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerDetailsToolStripMenuItem.Click
        ShowChild(SCustomerDues)
    End Sub

    Private Sub SCompanyWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SCompanyWiseToolStripMenuItem.Click
        ShowChild(SCompanyWise)
    End Sub

    Private Sub CompanyWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyWiseToolStripMenuItem.Click
        ' Company Wise opens CombinedCompanyWise; SCompanyWise has its own menu item just above.
        ShowChild(CombinedCompanyWise)
    End Sub

    Private Sub CombinedReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CombinedReportToolStripMenuItem.Click
        ShowChild(CombinedReport)
    End Sub

    Private Sub BillWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillWiseToolStripMenuItem.Click
        ShowChild(PBillWise)
    End Sub

    Private Sub BillWiseProfitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillWiseProfitToolStripMenuItem.Click
        ShowChild(BillWiseProfit)
    End Sub

    Private Sub ProfitReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfitReportToolStripMenuItem.Click
        ShowChild(ProfitReport)
    End Sub

    Private Sub AvailableStockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AvailableStockToolStripMenuItem.Click
        ShowChild(AvailableStock)
    End Sub

    Private Sub DamageStockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DamageStockToolStripMenuItem.Click
        ShowChild(DamageReport)
    End Sub

    Private Sub ReorderStockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReorderStockToolStripMenuItem.Click
        ShowChild(ReorderReport)
    End Sub

    Private Sub ItemTransactionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemTransactionToolStripMenuItem.Click
        ShowChild(ItemTransaction)
    End Sub

    Private Sub InputCreditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputCreditToolStripMenuItem.Click
        ShowChild(InputCredit)
    End Sub

    Private Sub TaxPayableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxPayableToolStripMenuItem.Click
        ShowChild(TaxPayable)
    End Sub

    Private Sub EmailSettingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailSettingToolStripMenuItem.Click
        ShowChild(EmailSetting)
    End Sub

    Private Sub BarcodeSettingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarcodeSettingToolStripMenuItem.Click
        ShowChild(BarcodeSetting)
    End Sub

    Private Sub DatabaseManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatabaseManagerToolStripMenuItem.Click
        ShowChild(DatabaseManager)
    End Sub

    Private Sub CloudTransferToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudTransferToolStripMenuItem.Click
        ' Cloud Transfer opens the form named TransferCloud.
        ShowChild(TransferCloud)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' MdiChildren returns an array, so closing children inside the loop does not disturb the
        ' iteration; a child that cancels its own closing stays open.
        For Each child As Form In Me.MdiChildren
            child.Close()
        Next
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        ' ArrangeIcons lines up only minimized children; open children keep their position and
        ' size.
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub LogoutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoutToolStripMenuItem1.Click
        ' Login is shown first on purpose: when Me.Close then raises FormClosed, Login.Visible is
        ' True, so the login window survives and the program keeps running. Reversing the two
        ' lines would close the login window as well.
        Login.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The login window stays hidden while the main window is open; closing the main window
    ''' other than by Logout closes the program.
    ''' </summary>
    Private Sub BeltaVan_FormClosed(ByVal sender As System.Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Login.Visible is False on every close other than Logout, such as the window's close
        ' button, so closing Login here ends the program.
        If Not Login.Visible Then Login.Close()
    End Sub


#End Region

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            If disposing Then
                ' components stays Nothing when the designer added no non-visual components, so it
                ' is checked before use.
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields are what the Handles clauses above bind to; renaming one of these controls
    ''' means renaming the matching Handles clause too.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EmployeeWiseReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel15 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel16 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents InvoiceDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PendingInvoicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvoiceDetailsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PendingInvoicesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendorWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReturnReceiptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlterationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerDueReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel17 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CloudSyncToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ItemTransactionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaxReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InputCreditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaxPayableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem


#End Region

End Class
