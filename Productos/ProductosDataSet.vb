Partial Class ProductosDataSet
    Partial Class ProductosDataSetDataTable

        ''' <summary>
        ''' Handles this table's row-changing event, which is raised before a row change is
        ''' committed.
        ''' </summary>
        Private Sub ProductosDataSetDataTable_ProductosDataSetRowChanging(ByVal sender As System.Object, ByVal e As ProductosDataSetRowChangeEvent) Handles Me.ProductosDataSetRowChanging

        End Sub

    End Class
End Class
