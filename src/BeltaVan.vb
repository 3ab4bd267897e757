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
    ''' All five commands and readers share this one connection. MySQL Connector/NET allows only one
    ''' open data reader per connection, so each reader must be closed before another command is
    ''' executed on it. Otherwise the next command throws because a reader is still open.
    ''' </summary>
    Dim con As New MySqlConnection
    Dim cmd As New MySqlCommand
    Dim cmd1 As New MySqlCommand
    Dim cmd2 As New MySqlCommand
    Dim cmd3 As New MySqlCommand
    Dim cmd4 As New MySqlCommand
    ''' <summary>
    ''' Each reader is meant to be used with its matching command (dr with cmd, dr1 with cmd1, and
    ''' so on). Having several readers does not let them be open at the same time on the single
    ''' connection above.
    ''' </summary>
    Dim dr As MySqlDataReader
    Dim dr1 As MySqlDataReader
    Dim dr2 As MySqlDataReader
    Dim dr3 As MySqlDataReader
    Dim dr4 As MySqlDataReader
    ''' <summary>
    ''' This field has no New, so it stays Nothing until something assigns a DataSet to it.
    ''' </summary>
    Dim ds As DataSet
    ''' <summary>
    ''' One adapter is shared by every handler. Its select command is whatever was last assigned to
    ''' it.
    ''' </summary>
    Dim Da As New MySqlDataAdapter
    ''' <summary>
    ''' These tables are created once and live as long as the form. A data adapter Fill into a table
    ''' that already has rows adds to them rather than replacing them, so a reused table must be
    ''' cleared first.
    ''' </summary>
    Dim Dtab As New DataTable
    Dim Dtab1 As New DataTable
    ''' <summary>
    ''' An Integer field starts at 0 until it is assigned.
    ''' </summary>
    Dim gbvar1 As Integer
    'For RETAIL CUSTOMER
    Dim LedgerID As String

    ''' <summary>
    ''' Starts at 0 when the form is created.
    ''' </summary>
    Dim m_ChildFormNumber As Integer

#Region "Ribbon control Events"


    ''' <summary>
    ''' InitializeComponent creates every control declared below. Until it has run, those fields are
    ''' Nothing, so any setup that touches them must come after the call.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


#End Region

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only the designer component container is released here. The connection, commands,
        ' adapter and tables declared above are not part of it.
        Try
            ' Managed components are released only when disposing is True. On the finalizer path
            ' they may already have been collected and must not be touched.
            If disposing Then
                ' The container is Nothing when no designer component was registered in it, hence
                ' the check before Dispose.
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            ' This sits in Finally so the base form is still released if disposing the component
            ' container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler may update controls
    ''' directly. Any long work done there freezes the window until it returns.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ItemTransactionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaxReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InputCreditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaxPayableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem


#End Region

End Class
