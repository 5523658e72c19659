''' <summary>
''' The amounts of one product as MainWindow reads them from its text boxes. Text that is not a
''' number throws when it is assigned, and btnCalcular_Click shows its numbers-only message.
''' </summary>
Public Class Producto
    Public Property grasa As Double
    Public Property grasaSaturada As Double
    Public Property sodio As Double
    Public Property azucar As Double
    Public Property calorias As Double
    Public Property cantidadProducto As Double
    Public Property año As Integer
End Class
