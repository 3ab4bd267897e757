' Stand-in for Microsoft.Reporting.WinForms (the ReportViewer control), which is not served here.
' It holds only the members this program calls and renders nothing from .rdlc files: RefreshReport
' shows the parameters it was handed and one grid per data source, so the data a report screen
' computed can be read on screen and by a test.
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.Data
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
        Remote
    End Enum

    Public Class ReportParameter
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As String
        Public ReadOnly Property Visible As Boolean

        Public Sub New(name As String, value As String, visible As Boolean)
            Me.Name = name
            Me.Value = value
            Me.Visible = visible
        End Sub
    End Class

    Public Class ReportDataSource
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As Object

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class LocalReport
        Public Property ReportPath As String
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public ReadOnly Property Parameters As New List(Of ReportParameter)

        ''' <summary>
        ''' Parameters are stored by name without any check. The real LocalReport checks each name
        ''' against the report definition and throws for one the report does not define.
        ''' </summary>
        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            For Each p In parameters
                Me.Parameters.RemoveAll(Function(q) q.Name = p.Name)
                Me.Parameters.Add(p)
            Next
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly view As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}

        Public Property ProcessingMode As ProcessingMode
        Public Property LocalReport As New LocalReport

        Public Sub New()
            Controls.Add(view)
        End Sub

        Public Sub Reset()
            LocalReport = New LocalReport
            view.Controls.Clear()
        End Sub

        Public Sub RefreshReport()
            view.Controls.Clear()
            view.Controls.Add(New Label With {.AutoSize = True, .Text = LocalReport.ReportPath})
            For Each p In LocalReport.Parameters
                view.Controls.Add(New Label With {.AutoSize = True, .Text = p.Name & ": " & p.Value})
            Next
            For Each source In LocalReport.DataSources
                view.Controls.Add(New Label With {.AutoSize = True, .Text = source.Name})
                view.Controls.Add(New DataGridView With {.Name = source.Name, .DataSource = source.Value, .ReadOnly = True, .Width = Math.Max(view.ClientSize.Width - 30, 300), .Height = 200})
            Next
        End Sub
    End Class

End Namespace
