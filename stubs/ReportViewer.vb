' Stand-in for the Microsoft ReportViewer control (Microsoft.Reporting.WinForms), which no
' package served here provides. It renders no .rdlc report: RefreshReport shows the rows of the
' first data source in a read-only grid under a caption with the report file's name and
' DisplayName. Only the members the forms call are here.
Imports System.Collections.ObjectModel
Imports System.Drawing.Printing
Imports System.IO

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
        Remote
    End Enum

    Public Class ReportDataSource
        Public Sub New(ByVal name As String, ByVal dataSourceValue As Object)
            Me.Name = name
            Me.Value = dataSourceValue
        End Sub
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public Property ReportPath As String
        Public Property DisplayName As String
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly Caption As New Label With {.Dock = DockStyle.Top, .Height = 20}
        Private ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True,
            .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}

        Public Sub New()
            Controls.Add(Grid)
            Controls.Add(Caption)
        End Sub

        Public Property ProcessingMode As ProcessingMode
        Public ReadOnly Property LocalReport As New LocalReport
        Public Property DocumentMapCollapsed As Boolean
        Private PageSettings As PageSettings

        Public Sub SetPageSettings(ByVal settings As PageSettings)
            PageSettings = settings
        End Sub

        ''' <summary>Shows the rows of the first data source, or an empty grid.</summary>
        Public Sub RefreshReport()
            Dim report As String = ""
            If Not String.IsNullOrEmpty(LocalReport.ReportPath) Then report = Path.GetFileName(LocalReport.ReportPath.Replace("\", "/"))
            Caption.Text = (report & " " & LocalReport.DisplayName).Trim()
            Grid.DataSource = If(LocalReport.DataSources.Count > 0, LocalReport.DataSources(0).Value, Nothing)
        End Sub
    End Class

End Namespace
