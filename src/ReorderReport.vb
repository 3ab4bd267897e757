' Lists stock items whose Stock is at or below their Reorder level in a grid, and can print them
' as a local report. On Load, Itemdata sets the connection string on the shared connection and
' fills the grid. TextBox1_KeyUp reuses that connection without setting the string, so it relies
' on Itemdata having run first. Button2 builds the report from two queries, and Button3 resets the
' filter and hides the report again.
Imports MySql.Data.MySqlClient
Imports System.Configuration
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.IO

Public Class ReorderReport

    Dim m_currentPageIndex As Integer
    Dim m_streams As IList(Of Stream)

    Dim con As New MySqlConnection
    Dim cmd As New MySqlCommand
    Dim cmd1 As New MySqlCommand

    Dim dr As MySqlDataReader

    Dim ds As DataSet
    Dim Da As New MySqlDataAdapter
    Dim Dtab As New DataTable
    Dim Dtab1 As New DataTable
    Dim Dtab2 As New DataTable
    Dim Dtab3 As New DataTable
    Private nextCounter As Integer
    Dim Query As String


    ''' <summary>
    ''' The report viewer stays hidden until Button2 renders it, so only the grid shows at first.
    ''' </summary>
    Private Sub ReorderReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Itemdata()
        ReportViewer1.Visible = False
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()

    End Sub

    Public Sub Itemdata()
        'CLEAR GRID DATA
        con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
        DataGridView1.DataSource = Nothing ' Mono's grid keeps stale rows when its bound table is cleared and refilled
        ' Fill adds rows to what the table already holds, so clearing first keeps a reload from
        ' duplicating rows.
        Dtab.Clear()
        ds = New DataSet
        Da = New MySqlDataAdapter("select Barcode, Item_Code, Item_Name, Stock, Reorder from item Where Stock<=Reorder", con)
        Da.Fill(ds, "item")
        Da.Fill(Dtab)
        DataGridView1.DataSource = Dtab

    End Sub
    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyUp

        Dim qr As String = ""
        ' Wraps the typed text in wildcards, so "bolt" becomes "%bolt%" and matches any name
        ' containing it; an empty box gives "%%", which lists every reorder item.
        qr += "%" + TextBox1.Text + "%"

        Query = "select Barcode, Item_Code, Item_Name, Stock, Reorder from item Where Stock<=Reorder AND Item_Name like @ItemName"
        DataGridView1.DataSource = Nothing ' Mono's grid keeps stale rows when its bound table is cleared and refilled
        Dtab2.Clear()

        ds = New DataSet
        Da = New MySqlDataAdapter(Query, con)
        Da.SelectCommand.Parameters.AddWithValue("@ItemName", qr)
        Da.Fill(ds, "item")
        Da.Fill(Dtab2)
        DataGridView1.DataSource = Dtab2

    End Sub

    Private Function LoadPrintSetting() As DataTable
        con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
        ' This local table hides the Dtab3 field, so each call returns a new table holding the
        ' printsetting row whose ID is '1'.
        Dim Dtab3 As New DataTable
        Da = New MySqlDataAdapter("select * from printsetting Where ID='1'", con)
        Da.Fill(Dtab3)

        Return Dtab3

    End Function

    Private Function LoadReorderData() As DataTable
        con.ConnectionString = ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim

        Dim reorderTable As New DataTable
        Da = New MySqlDataAdapter("select * from item Where Stock<=Reorder", con)
        Da.Fill(reorderTable)

        Return reorderTable

    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ReportViewer1.Visible = True
        ' The names "Item" and "Print" must match the dataset names declared in the RDLC file, or
        ' the report cannot bind them.
        Dim rptds As New ReportDataSource("Item", LoadReorderData())
        Dim rptds1 As New ReportDataSource("Print", LoadPrintSetting())

        ' The report file is loaded from a fixed install folder, which sits under Program Files
        ' (x86) on a 64-bit OS.
        If (Environment.Is64BitOperatingSystem) Then
            ReportViewer1.LocalReport.ReportPath = "C:\Program Files (x86)\Galravan\BeltaVan\ReorderReport.rdlc"
        Else
            ReportViewer1.LocalReport.ReportPath = "C:\Program Files\Galravan\BeltaVan\ReorderReport.rdlc"
        End If

        ' Clearing first keeps repeated clicks from adding the same sources again.
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(rptds)
        ReportViewer1.LocalReport.DataSources.Add(rptds1)
        ReportViewer1.RefreshReport()


    End Sub

    ''' <summary>
    ''' Setting the text in code does not raise KeyUp, so Itemdata is called directly to reload the
    ''' unfiltered list.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Itemdata()
        TextBox1.Text = ""
        ReportViewer1.Visible = False
        ReportViewer1.RefreshReport()
    End Sub


End Class
