' On load, reads the saved products from ListaProductos.xml into a typed dataset and shows its
' first table through the local report Report1.rdlc in print layout.
Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Public Class Form1

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim dataSet As Productos.ProductosDataSet = New Productos.ProductosDataSet()
        ' Until the first product is saved there is no file, and the report is empty.
        If System.IO.File.Exists("ListaProductos.xml") Then
            dataSet.ReadXml("ListaProductos.xml")
        End If

        Dim datas As New ReportDataSource()
        ReportViewer1.ProcessingMode = ProcessingMode.Local
        ReportViewer1.Reset()
        ReportViewer1.LocalReport.ReportPath = "Report1.rdlc"
        ' Must match the dataset name declared in Report1.rdlc, or the report gets no data.
        datas.Name = "DataSet1"
        datas.Value = dataSet.Tables(0)
        ' Clearing first keeps this the only bound source.
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(datas)
        ReportViewer1.RefreshReport()

        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)

        Me.ReportViewer1.LocalReport.Refresh()

    End Sub

End Class
