' Stand-in for the report viewer Microsoft.Reporting.WinForms (ReportViewer, LocalReport, ReportDataSource;
' frmDrucken): a plain control that shows the report's name and each data source's rows as a table.
' No .rdlc is read or needed.
Namespace Global.Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal = 0
        PrintLayout = 1
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, Optional ByVal value As Object = Nothing)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Public Property ReportPath As String
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property DisplayMode As DisplayMode = DisplayMode.Normal
        Public Property PromptAreaCollapsed As Boolean
        Public Property WaitControlDisplayAfter As Integer

        Public Sub New()
            AutoScroll = True
        End Sub

        Public Sub SetDisplayMode(ByVal mode As DisplayMode)
            _DisplayMode = mode
        End Sub

        Public Sub SetPageSettings(ByVal pageSettings As System.Drawing.Printing.PageSettings)
        End Sub

        ' Name on top, below it one grid a data source (filling the control when there is only one).
        Public Sub RefreshReport()
            Controls.Clear()
            For Each Quelle In Enumerable.Reverse(LocalReport.DataSources)
                Controls.Add(New DataGridView With {.Name = Quelle.Name, .DataSource = Quelle.Value, .ReadOnly = True, .AllowUserToAddRows = False, .Height = 200,
                                                    .Dock = If(LocalReport.DataSources.Count = 1, DockStyle.Fill, DockStyle.Top)})
            Next
            Controls.Add(New Label With {.Name = "Bericht", .Dock = DockStyle.Top, .Text = If(LocalReport.ReportEmbeddedResource, LocalReport.ReportPath)})
        End Sub
    End Class

End Namespace
