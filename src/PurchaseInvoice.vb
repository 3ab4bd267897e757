' A Windows form that holds a MySQL connection, commands, a data adapter, tables and a binding
' source as fields, builds its designer controls in the constructor, and releases designer
' components when disposed.
Imports MySql.Data.MySqlClient

Partial Public Class PurchaseInvoice
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private con As New MySqlConnection
    Private cmd As New MySqlCommand, cmd1 As New MySqlCommand, cmd2 As New MySqlCommand, cmd3 As New MySqlCommand
    Private Da As New MySqlDataAdapter, Dtab As New DataTable, Dtab1 As New DataTable, Dtab2 As New DataTable, Dtab3 As New DataTable, Dtab4 As New DataTable
    Private Property bsData As New BindingSource
    Private LoadingDone As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form's disposal run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
