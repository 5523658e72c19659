<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainWindow
    Inherits System.Windows.Window
    Implements System.Windows.Markup.IComponentConnector

    Friend WithEvents ProductosDataSetDataGrid As System.Windows.Controls.DataGrid
    Friend WithEvents ProductoColumn As System.Windows.Controls.DataGridTextColumn
    Friend WithEvents CondicionColumn As System.Windows.Controls.DataGridTextColumn
    Friend WithEvents Button2 As System.Windows.Controls.Button
    Friend WithEvents Button3 As System.Windows.Controls.Button
    Friend WithEvents txtContenido As System.Windows.Controls.TextBox
    Friend WithEvents txtAzucar As System.Windows.Controls.TextBox
    Friend WithEvents txtSodio As System.Windows.Controls.TextBox
    Friend WithEvents txtGrasa As System.Windows.Controls.TextBox
    Friend WithEvents cmbAño As System.Windows.Controls.ComboBox
    Friend WithEvents Label2 As System.Windows.Controls.Label
    Friend WithEvents lblPorcion As System.Windows.Controls.Label
    Friend WithEvents Label5 As System.Windows.Controls.Label
    Friend WithEvents Label6 As System.Windows.Controls.Label
    Friend WithEvents txtGrasaSaturada As System.Windows.Controls.TextBox
    Friend WithEvents txtCalorias As System.Windows.Controls.TextBox
    Friend WithEvents Label7 As System.Windows.Controls.Label
    Friend WithEvents Label8 As System.Windows.Controls.Label
    Friend WithEvents Label9 As System.Windows.Controls.Label
    Friend WithEvents btnCalcular As System.Windows.Controls.Button
    Friend WithEvents Label10 As System.Windows.Controls.Label
    Friend WithEvents txtProducto As System.Windows.Controls.TextBox
    Friend WithEvents btnLimpiar As System.Windows.Controls.Button
    Friend WithEvents cmb_alimento As System.Windows.Controls.ComboBox
    Friend WithEvents Button1 As System.Windows.Controls.Button

    Private _contentLoaded As Boolean

    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "4.0.0.0")>  _
    Public Sub InitializeComponent() Implements System.Windows.Markup.IComponentConnector.InitializeComponent
        If _contentLoaded Then
            Return
        End If
        _contentLoaded = true
        Dim resourceLocater As System.Uri = New System.Uri("/Sodas;component/mainwindow.xaml", System.UriKind.Relative)
        
        #ExternalSource("..\..\MainWindow.xaml",8)
        System.Windows.Application.LoadComponent(Me, resourceLocater)
        
        #End ExternalSource
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Sub Connect(ByVal connectionId As Integer, ByVal target As Object) Implements System.Windows.Markup.IComponentConnector.Connect
        If (connectionId = 1) Then
            Me.ProductosDataSetDataGrid = CType(target,System.Windows.Controls.DataGrid)
            Return
        End If
        If (connectionId = 2) Then
            Me.ProductoColumn = CType(target,System.Windows.Controls.DataGridTextColumn)
            Return
        End If
        If (connectionId = 3) Then
            Me.CondicionColumn = CType(target,System.Windows.Controls.DataGridTextColumn)
            Return
        End If
        If (connectionId = 4) Then
            Me.Button2 = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 5) Then
            Me.Button3 = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 6) Then
            Me.txtContenido = CType(target,System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 7) Then
            Me.txtAzucar = CType(target,System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 8) Then
            Me.txtSodio = CType(target,System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 9) Then
            Me.txtGrasa = CType(target,System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 10) Then
            Me.cmbAño = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 11) Then
            Me.Label2 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 12) Then
            Me.lblPorcion = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 13) Then
            Me.Label5 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 14) Then
            Me.Label6 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 15) Then
            Me.txtGrasaSaturada = CType(target,System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 16) Then
            Me.txtCalorias = CType(target,System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 17) Then
            Me.Label7 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 18) Then
            Me.Label8 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 19) Then
            Me.Label9 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 20) Then
            Me.btnCalcular = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 21) Then
            Me.Label10 = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 22) Then
            Me.txtProducto = CType(target,System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 23) Then
            Me.btnLimpiar = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 24) Then
            Me.cmb_alimento = CType(target,System.Windows.Controls.ComboBox)
            Return
        End If
        If (connectionId = 25) Then
            Me.Button1 = CType(target,System.Windows.Controls.Button)
            Return
        End If
        Me._contentLoaded = true
    End Sub
End Class
