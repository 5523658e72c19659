' Stand-in for Microsoft's ReportViewer for Windows Forms (Microsoft.Reporting.WinForms), which no
' registry here serves. It lays out no report: RefreshReport reads the report file at ReportPath,
' takes the name of the dataset that file declares, and lists the rows of the data source of that
' name in a grid that fills the control.
Imports System.Collections.ObjectModel
Imports System.Windows.Forms
Imports System.Xml.Linq

Public Enum ProcessingMode
    Local
    Remote
End Enum

Public Enum DisplayMode
    Normal
    PrintLayout
End Enum

Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object
End Class

Public Class LocalReport
    Private ReadOnly viewer As ReportViewer

    Friend Sub New(owner As ReportViewer)
        viewer = owner
    End Sub

    Public Property ReportPath As String
    Public Property ReportEmbeddedResource As String
    Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)

    Public Sub Refresh()
        viewer.RefreshReport()
    End Sub
End Class

Public Class ReportViewer
    Inherits UserControl

    Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

    Public Sub New()
        Controls.Add(grid)
        Reset()
    End Sub

    Public Property ProcessingMode As ProcessingMode
    Public Property LocalReport As LocalReport

    ''' <summary>
    ''' Back to a new, empty report: no path, no embedded resource, no data sources, no rows.
    ''' </summary>
    Public Sub Reset()
        LocalReport = New LocalReport(Me)
        grid.DataSource = Nothing
    End Sub

    Public Sub RefreshReport()
        Dim report As XDocument = XDocument.Load(LocalReport.ReportPath)
        Dim dataSetName As String = report.Descendants().First(Function(e) e.Name.LocalName = "DataSet").Attribute("Name").Value
        Dim source As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(s) s.Name = dataSetName)
        If source Is Nothing Then
            Throw New InvalidOperationException("No data source was supplied for the dataset '" & dataSetName & "'.")
        End If
        grid.DataSource = source.Value
    End Sub

    Public Sub SetDisplayMode(mode As DisplayMode)
        ' The grid has no page layout to switch to.
    End Sub
End Class
