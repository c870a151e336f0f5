' Stand-in for Microsoft.Reporting.WinForms (ReportViewer): no .rdlc rendering; RefreshReport shows the bound rows in a grid.
Imports System.Windows.Forms

Namespace Global.Microsoft.Reporting.WinForms
    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True,
            .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}
        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property ServerReport As New ServerReport
        Public Property DocumentMapWidth As Integer

        Public Sub New()
            Controls.Add(grid)
        End Sub

        Public Sub RefreshReport()
            ' Shows only the first data source and ignores ReportEmbeddedResource, whereas the
            ' real viewer renders that report over all its sources.
            grid.DataSource = If(LocalReport.DataSources.Count > 0, LocalReport.DataSources(0).Value, Nothing)
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New System.Collections.ObjectModel.Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class
End Namespace
