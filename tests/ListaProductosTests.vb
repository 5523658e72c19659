Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Reporting.WinForms
Imports Productos
Imports Sodas
Imports Xunit

''' <summary>
''' Checks that product rows saved in ProductosDataSet come back intact, both through the report
''' window and through the list file. Lista builds a dataset holding the two fixed rows. The first
''' test writes that dataset to ListaProductos.xml in the working folder and opens Form1. The second
''' test writes it to a temporary file and reads it back. The first test depends on order: the file
''' is deleted before the empty form opens, and written before the second form opens.
''' </summary>
Public Class ListaProductosTests

    ' Rows as btnCalcular_Click adds them: product with portion and unit, result, sugar, sodium,
    ' portion, fat, saturated fat, calories, category marker, year text.
    Private Shared ReadOnly Jugo As String() = {"Jugo 250 ml", "Aceptado", "5", "20", "250", "1", "0.5", "50", "BebidaNoLactea", "2013"}
    Private Shared ReadOnly Galleta As String() = {"Galleta 30 g", "Rechazado", "12", "150", "30", "6", "3", "140", "NoBebida", "2014 en adelante"}

    Private Shared Function Lista() As ProductosDataSet
        Dim productos As New ProductosDataSet()
        ' Rows.Add fills the columns by position, so each array must keep the column order
        ' described above.
        productos.Tables("ProductosDataSet").Rows.Add(Jugo)
        productos.Tables("ProductosDataSet").Rows.Add(Galleta)
        Return productos
    End Function

    <Fact>
    Public Sub ElReporteMuestraLosProductosGuardados()
        ' Form1 reads ListaProductos.xml and Report1.rdlc from the working folder, as Sodas.exe does.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory

        ' Before any product is saved there is no list yet: the report opens empty.
        File.Delete("ListaProductos.xml")
        Using vacia As New Form1()
            vacia.Show()
            Assert.Equal(0, vacia.Controls(0).Controls.OfType(Of DataGridView)().Single().Rows.Count)
        End Using

        Lista().WriteXml("ListaProductos.xml")

        Using ventana As New Form1()
            ventana.Show()
            Dim visor As ReportViewer = CType(ventana.Controls(0), ReportViewer)
            ' Refresh reloads the report file and binds the grid to the data source named like the
            ' dataset the report declares; it throws when no name matches.
            visor.LocalReport.Refresh()

            Assert.Equal("DataSet1", visor.LocalReport.DataSources.Single().Name)
            Dim grid As DataGridView = visor.Controls.OfType(Of DataGridView)().Single()
            Assert.Equal({"Jugo 250 ml", "Galleta 30 g"}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("Producto").Value))
            Assert.Equal({"Aceptado", "Rechazado"}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("Condicion").Value))
        End Using
    End Sub

    <Fact>
    Public Sub LaListaGuardadaVuelveConLosMismosValores()
        ' A random temporary name keeps this test away from the ListaProductos.xml file that the
        ' other test writes.
        Dim archivo As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Try
            Lista().WriteXml(archivo)
            Dim leida As New ProductosDataSet()
            leida.ReadXml(archivo)

            Assert.Equal(2, leida._ProductosDataSet.Count)
            Dim galleta As ProductosDataSet.ProductosDataSetRow = leida._ProductosDataSet(1)
            Assert.Equal({"Galleta 30 g", "Rechazado", "NoBebida", "2014 en adelante"}, {galleta.Producto, galleta.Condicion, galleta.TipoAlimento, galleta.Anio})
            ' The cast to String requires every column to read back as text, so a year like "2013"
            ' stays a string.
            Assert.Equal(Jugo, leida._ProductosDataSet(0).ItemArray.Cast(Of String)())
        Finally
            File.Delete(archivo)
        End Try
    End Sub

End Class
