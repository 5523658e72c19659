' Checks a food or drink's nutrient figures against per-year limits and keeps a saved list of the
' results. The calculate handler first calls ValidarCampos to confirm the required boxes are
' filled. It then copies the boxes into a Producto, and Calculo scales each nutrient to a
' per-portion figure. The year picks either ValidaProductoTrece or ValidaProductoCatorce, and on
' failure these call a Mensaje* builder that names the nutrients over the limit. Accepted and
' rejected products can be added to a DataSet found as a window resource, which is written to
' ListaProductos.xml and reloaded when the window opens. The category combo's index (0 non-drink,
' 1 non-dairy drink, 2 dairy, 3 pulp) drives the limits, the required fields, the portion unit and
' the saved category tag.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media
Imports Productos

Class MainWindow


    ''' <summary>
    ''' Lists every non-dairy drink nutrient above its limit, each as " *Name " appended in a fixed
    ''' order. Only the calorie limit differs by year: 70 for 2013 and 60 otherwise. The limits
    ''' equal the ones in the Valida functions, so when a product fails there, at least one item is
    ''' listed. For example, calories 65 in 2014 gives " *Calorías ".
    ''' </summary>
    Public Function MensajeNoLacteo(pAño As Integer, pGrasa As Double, pGrasaS As Double, pSodio As Double, pAzucar As Double, pCaloria As Double) As String
        Dim mensaje As String = ""


        ' Any year other than 2013 uses the later limits, so the 2014 value passed by
        ' ValidaProductoCatorce lands in Case Else.
        Select Case pAño
            Case 2013
                If pGrasa > 2 Then
                    mensaje = mensaje & " *Grasa "
                End If

                If pGrasaS > 1 Then
                    mensaje = mensaje & " *Grasa Saturada "
                End If

                If pAzucar > 6 Then
                    mensaje = mensaje & " *Azúcar "
                End If

                If pSodio > 50 Then
                    mensaje = mensaje & " *Sodio "
                End If

                If pCaloria > 70 Then
                    mensaje = mensaje & " *Calorías "
                End If

            Case Else
                If pGrasa > 2 Then
                    mensaje = mensaje & " *Grasa "
                End If

                If pGrasaS > 1 Then
                    mensaje = mensaje & " *Grasa Saturada "
                End If

                If pAzucar > 6 Then
                    mensaje = mensaje & " *Azúcar "
                End If

                If pSodio > 50 Then
                    mensaje = mensaje & " *Sodio "
                End If

                If pCaloria > 60 Then
                    mensaje = mensaje & " *Calorías "
                End If
        End Select

        Return mensaje
    End Function

    ''' <summary>
    ''' Dairy limits: 2013 allows fat 3, saturated fat 1.5, sugar 8, sodium 70 and calories 80.
    ''' Later years tighten these to 2, 1.3, 6, 70 and 70. Each comparison is strict, so a value
    ''' exactly at a limit is not listed.
    ''' </summary>
    Public Function MensajeLacteo(pAño As Integer, pGrasa As Double, pGrasaS As Double, pSodio As Double, pAzucar As Double, pCaloria As Double) As String
        Dim mensaje As String = ""


        Select Case pAño
            Case 2013
                If pGrasa > 3 Then
                    mensaje = mensaje & " *Grasa "
                End If

                If pGrasaS > 1.5 Then
                    mensaje = mensaje & " *Grasa Saturada "
                End If

                If pAzucar > 8 Then
                    mensaje = mensaje & " *Azúcar "
                End If

                If pSodio > 70 Then
                    mensaje = mensaje & " *Sodio "
                End If

                If pCaloria > 80 Then
                    mensaje = mensaje & " *Calorías "
                End If

            Case Else
                If pGrasa > 2 Then
                    mensaje = mensaje & " *Grasa "
                End If

                If pGrasaS > 1.3 Then
                    mensaje = mensaje & " *Grasa Saturada "
                End If

                If pAzucar > 6 Then
                    mensaje = mensaje & " *Azúcar "
                End If

                If pSodio > 70 Then
                    mensaje = mensaje & " *Sodio "
                End If

                If pCaloria > 70 Then
                    mensaje = mensaje & " *Calorías "
                End If
        End Select

        Return mensaje
    End Function

    ''' <summary>
    ''' Pulp is judged only on sugar, with a limit of 20 in 2013 and 15 afterwards. The sugar figure
    ''' here is the 250-unit value computed in Calculo.
    ''' </summary>
    Public Function MensajePulpa(pAño As Integer, pAzucar As Double) As String
        Dim mensaje As String = ""

        Select Case pAño

            Case 2013
                If pAzucar > 20 Then
                    mensaje = mensaje & " *Azúcar "
                End If

            Case Else
                If pAzucar > 15 Then
                    mensaje = mensaje & " *Azúcar "
                End If

        End Select

        Return mensaje
    End Function

    ''' <summary>
    ''' Non-drink limits are much higher than the drink limits: fat 12, saturated fat 6 and sodium
    ''' 400 in both years. Sugar drops from 25 to 20 and calories from 450 to 400 after 2013.
    ''' </summary>
    Public Function MensajeNoBebida(pAño As Integer, pGrasa As Double, pGrasaS As Double, pSodio As Double, pAzucar As Double, pCaloria As Double) As String
        Dim mensaje As String = ""


        Select Case pAño
            Case 2013
                If pGrasa > 12 Then
                    mensaje = mensaje & " *Grasa "
                End If

                If pGrasaS > 6 Then
                    mensaje = mensaje & " *Grasa Saturada "
                End If

                If pAzucar > 25 Then
                    mensaje = mensaje & " *Azúcar "
                End If

                If pSodio > 400 Then
                    mensaje = mensaje & " *Sodio "
                End If

                If pCaloria > 450 Then
                    mensaje = mensaje & " *Calorías "
                End If

            Case Else
                If pGrasa > 12 Then
                    mensaje = mensaje & " *Grasa "
                End If

                If pGrasaS > 6 Then
                    mensaje = mensaje & " *Grasa Saturada "
                End If

                If pAzucar > 20 Then
                    mensaje = mensaje & " *Azúcar "
                End If

                If pSodio > 400 Then
                    mensaje = mensaje & " *Sodio "
                End If

                If pCaloria > 400 Then
                    mensaje = mensaje & " *Calorías "
                End If
        End Select

        Return mensaje
    End Function


    'Validaciones para productos del año 2013
    Public Function ValidaProductoTrece(ByRef mensaje As String, idProducto As Integer, pGrasa As Double, pGrasaS As Double,
                                    pSodio As Double, pAzucar As Double, pCaloria As Double) As Boolean
        ' Starts as False, so an idProducto outside 0 to 3 (for example -1 when nothing is
        ' selected) returns False and leaves mensaje untouched.
        Dim esValido As Boolean = False

        Select Case idProducto
            Case 0 'No bebida
                ' Passing requires every nutrient to be at or below its limit. The ByRef mensaje
                ' is written only on failure, so the caller's initial value survives an accepted
                ' product.
                If pGrasa <= 12 AndAlso pGrasaS <= 6 AndAlso pAzucar <= 25 AndAlso pSodio <= 400 AndAlso pCaloria <= 450 Then
                    esValido = True
                Else
                    mensaje = MensajeNoBebida(2013, pGrasa, pGrasaS, pSodio, pAzucar, pCaloria)
                End If

            Case 1 'Bebida no Lactea
                If pGrasa <= 2 AndAlso pGrasaS <= 1 AndAlso pAzucar <= 6 AndAlso pSodio <= 50 AndAlso pCaloria <= 70 Then
                    esValido = True
                Else
                    mensaje = MensajeNoLacteo(2013, pGrasa, pGrasaS, pSodio, pAzucar, pCaloria)
                End If

            Case 2 'Lacteo
                If pGrasa <= 3 AndAlso pGrasaS <= 1.5 AndAlso pAzucar <= 8 AndAlso pSodio <= 70 AndAlso pCaloria <= 80 Then
                    esValido = True
                Else
                    mensaje = MensajeLacteo(2013, pGrasa, pGrasaS, pSodio, pAzucar, pCaloria)
                End If

            Case 3 'Pulpa
                If pAzucar <= 20 Then
                    esValido = True
                Else
                    mensaje = MensajePulpa(2013, pAzucar)
                End If

        End Select

        Return esValido


    End Function

    ''' <summary>
    ''' Same structure as ValidaProductoTrece but with the later limits. It passes 2014 to the
    ''' message builders so that they take their Case Else branch.
    ''' </summary>
    Public Function ValidaProductoCatorce(ByRef mensaje As String, idProducto As Integer, pGrasa As Double, pGrasaS As Double,
                                    pSodio As Double, pAzucar As Double, pCaloria As Double) As Boolean
        Dim esValido As Boolean = False

        Select Case idProducto
            Case 0 'No bebida
                If pGrasa <= 12 AndAlso pGrasaS <= 6 AndAlso pAzucar <= 20 AndAlso pSodio <= 400 AndAlso pCaloria <= 400 Then
                    esValido = True
                Else
                    mensaje = MensajeNoBebida(2014, pGrasa, pGrasaS, pSodio, pAzucar, pCaloria)
                End If

            Case 1 'Bebida no Lactea
                If pGrasa <= 2 AndAlso pGrasaS <= 1 AndAlso pAzucar <= 6 AndAlso pSodio <= 50 AndAlso pCaloria <= 60 Then
                    esValido = True
                Else
                    mensaje = MensajeNoLacteo(2014, pGrasa, pGrasaS, pSodio, pAzucar, pCaloria)
                End If

            Case 2 'Lacteo
                ' The dairy limits here are stricter than for 2013; for example, fat 2.5 passes in
                ' 2013 but fails here.
                If pGrasa <= 2 AndAlso pGrasaS <= 1.3 AndAlso pAzucar <= 6 AndAlso pSodio <= 70 AndAlso pCaloria <= 70 Then
                    esValido = True
                Else
                    mensaje = MensajeLacteo(2014, pGrasa, pGrasaS, pSodio, pAzucar, pCaloria)
                End If

            Case 3 'Pulpa
                If pAzucar <= 15 Then
                    esValido = True
                Else
                    mensaje = MensajePulpa(2014, pAzucar)
                End If

        End Select

        Return esValido


    End Function

    Public Function ProductoSeleccionado() As Integer
        ' The combo's index doubles as the idProducto that the Valida functions switch on, so the
        ' order of the combo items must match cases 0 to 3.
        Return cmb_alimento.SelectedIndex
    End Function

    ''' <summary>
    ''' Turns the category index into the text tag saved in the list. The double-click handler maps
    ''' these tags back to indices, so the two must stay in step. With no selection, an empty string
    ''' is returned.
    ''' </summary>
    Public Function AsignarProducto() As String
        Dim marcador As String = ""

        If cmb_alimento.SelectedIndex = 0 Then
            marcador = "NoBebida"

        ElseIf cmb_alimento.SelectedIndex = 1 Then
            marcador = "BebidaNoLactea"

        ElseIf cmb_alimento.SelectedIndex = 2 Then
            marcador = "BebidaLactea"
        ElseIf cmb_alimento.SelectedIndex = 3 Then
            marcador = "Pulpa"
        End If
        Return marcador
    End Function

    Public Function ValidarCampos(ByRef mensaje As String) As Boolean
        Dim camposValidos As Boolean = True
        ' The prompt text is set up front, so mensaje always carries it even when every field is
        ' filled. The caller only shows it when the result is False.
        mensaje = "Debe llenar los siguientes campos:"
        Select Case cmb_alimento.SelectedIndex
            ' Pulp needs only product, portion and sugar, because AlimentoSeleccionado and limpiar
            ' fill the other four boxes with "0".
            Case 3
                If txtProducto.Text = "" Then
                    mensaje = mensaje & " *Producto "
                    camposValidos = False
                End If

                If txtContenido.Text = "" Then
                    mensaje = mensaje & " *Porción "
                    camposValidos = False
                End If

                If txtAzucar.Text = "" Then
                    mensaje = mensaje & " *Azúcar "
                    camposValidos = False
                End If
            Case Else
                If txtProducto.Text = "" Then
                    mensaje = mensaje & " *Producto "
                    camposValidos = False
                End If
                If txtAzucar.Text = "" Then
                    mensaje = mensaje & " *Azúcar "
                    camposValidos = False
                End If
                If txtCalorias.Text = "" Then
                    mensaje = mensaje & " *Calorias "
                    camposValidos = False
                End If
                If txtContenido.Text = "" Then
                    mensaje = mensaje & " *Contenido "
                    camposValidos = False
                End If
                If txtGrasaSaturada.Text = "" Then
                    mensaje = mensaje & " *Grasa Saturada "
                    camposValidos = False
                End If
                If txtGrasa.Text = "" Then
                    mensaje = mensaje & " *Grasa "
                    camposValidos = False
                End If
                If txtSodio.Text = "" Then
                    mensaje = mensaje & " *Sodio "
                    camposValidos = False
                End If
        End Select

        Return camposValidos
    End Function

    ''' <summary>
    ''' Also runs after a product is saved. It re-enables the calculate button that the grid
    ''' double-click disables.
    ''' </summary>
    Public Sub limpiar() Handles btnLimpiar.Click
        txtAzucar.Text = ""
        txtCalorias.Text = ""
        txtContenido.Text = ""
        txtGrasaSaturada.Text = ""
        txtGrasa.Text = ""
        txtSodio.Text = ""
        txtProducto.Text = ""
        btnCalcular.IsEnabled = True
        txtProducto.Focus()
        ' For pulp the disabled nutrient boxes are set back to "0" so that the later conversion
        ' into Producto still gets numbers.
        If cmb_alimento.SelectedIndex = 3 Then
            txtCalorias.Text = "0"
            txtGrasa.Text = "0"
            txtGrasaSaturada.Text = "0"
            txtSodio.Text = "0"
        End If
    End Sub


    ''' <summary>
    ''' Converts each amount to a figure per 100 units of the portion, using amount × 100 ÷
    ''' cantidadProducto. For example, 5 g fat in a 250 ml drink gives 2, which passes the non-dairy
    ''' limit of 2.
    ''' </summary>
    Public Function Calculo(ByRef mensaje As String, pr As Producto) As Boolean

        Dim esValido As Boolean = False

        Dim pGrasa As Double = (pr.grasa * 100) / pr.cantidadProducto

        Dim pGrasaS As Double = (pr.grasaSaturada * 100) / pr.cantidadProducto

        Dim pSodio As Double = (pr.sodio * 100) / pr.cantidadProducto

        Dim pAzucar As Double
        Dim pCaloria As Double = (pr.calorias * 100) / pr.cantidadProducto


        ' Pulp sugar is scaled to 250 units instead of 100. For example, 10 g sugar in 200 ml
        ' gives 10 × 250 ÷ 200 = 12.5, under both the 2013 limit of 20 and the later limit of 15.
        If cmb_alimento.SelectedIndex.Equals(3) Then 'SI ES PULPA
            pAzucar = (pr.azucar * 250) / pr.cantidadProducto
        Else
            pAzucar = (pr.azucar * 100) / pr.cantidadProducto
        End If


        ' Only 2013 uses the first rule set; the handler sets every other year choice to 2014.
        If pr.año = 2013 Then
            esValido = ValidaProductoTrece(mensaje, ProductoSeleccionado(), pGrasa, pGrasaS, pSodio, pAzucar, pCaloria)

        Else
            esValido = ValidaProductoCatorce(mensaje, ProductoSeleccionado(), pGrasa, pGrasaS, pSodio, pAzucar, pCaloria)
        End If

        Return esValido
    End Function

    Private Sub btnCalcular_Click(sender As Object, e As RoutedEventArgs) Handles btnCalcular.Click
        ' condiciones receives the list of exceeded nutrients from Calculo. mensaje receives the
        ' missing-field prompt from ValidarCampos, so the two messages are kept apart.
        Dim condiciones As String = " "
        Dim mensaje As String = " "

        Dim mensajeResultados As String = " "
        Try
            Dim respuesta As Boolean
            Dim marcador As String
            Dim respuestaMsg As Integer

            'Si todos los datos que se ingresaron son válidos continua el proceso
            respuesta = ValidarCampos(mensaje)
            If respuesta = True Then
                Dim pr As New Producto
                ' Each assignment converts the box text to the Producto field's type. Non-numeric
                ' text throws here and lands in the Catch below.
                pr.grasa = txtGrasa.Text
                pr.azucar = txtAzucar.Text
                pr.calorias = txtCalorias.Text
                pr.cantidadProducto = txtContenido.Text
                ' The year combo's first item means 2013; any other choice is treated as 2014.
                If cmbAño.SelectedIndex.Equals(0) Then
                    pr.año = 2013
                Else
                    pr.año = 2014
                End If
                pr.sodio = txtSodio.Text
                pr.grasaSaturada = txtGrasaSaturada.Text

                marcador = ""
                respuesta = Calculo(condiciones, pr)

                If respuesta = True Then 'Esto ya valida si es aceptable o no valida
                    marcador = "Aceptado"
                Else
                    marcador = "Rechazado"
                    mensajeResultados = ". Existe un exceso de: " & condiciones
                End If

                ' Shows the classification and asks whether to save the product; both accepted and
                ' rejected products can be added.
                respuestaMsg = MessageBox.Show("El producto ha sido procesado y se clasifica como " & marcador & mensajeResultados & _
                       ", ¿Desea agregarlo a la lista? ", "Informacion", MessageBoxButton.YesNo, MessageBoxImage.Question)

                ' MessageBoxResult.Yes and the vbYes constant share the value 6, so this
                ' comparison detects a Yes click.
                If respuestaMsg = vbYes Then

                    Dim myProductosDataSet As ProductosDataSet = CType(Me.FindResource("ProductosDataSet"), ProductosDataSet)

                    ' Column order is: name with portion and unit, classification, sugar, sodium,
                    ' portion, fat, saturated fat, calories, category tag and year text. The
                    ' double-click and row-colouring handlers read these positions by index. The
                    ' unit is " g" only for category 0, matching the label set in
                    ' AlimentoSeleccionado.
                    Dim datosInsertados As String() = {txtProducto.Text & " " & txtContenido.Text & IIf(cmb_alimento.SelectedIndex.Equals(0), " g", " ml"), marcador,
                                                       txtAzucar.Text, txtSodio.Text, txtContenido.Text, txtGrasa.Text, txtGrasaSaturada.Text, txtCalorias.Text, AsignarProducto(), cmbAño.Text}
                    myProductosDataSet.Tables("ProductosDataSet").Rows.Add(datosInsertados)
                    ' The whole data set is written out each time, replacing the file. The
                    ' relative path resolves against the process's working directory.
                    myProductosDataSet.WriteXml("ListaProductos.xml")
                    limpiar()

                End If

                txtProducto.Focus()
            Else
                MessageBox.Show(mensaje, "Atención", MessageBoxButton.OK, MessageBoxImage.Exclamation)
            End If


        Catch
            ' Any exception in the block ends up here, including a failed text conversion or a
            ' problem writing the XML file.
            MessageBox.Show("Los datos ingresados no son válidos, por favor ingrese únicamente números", "Atención", MessageBoxButton.OK, MessageBoxImage.Exclamation)
        End Try


    End Sub

    ''' <summary>
    ''' Runs limpiar first so the boxes start empty, or zeroed for pulp, before any earlier list is
    ''' loaded into the shared data set resource.
    ''' </summary>
    Private Sub Window_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        limpiar()
        Dim myProductosDataSet As ProductosDataSet = CType(Me.FindResource("ProductosDataSet"), ProductosDataSet)
        If System.IO.File.Exists("ListaProductos.xml") Then
            myProductosDataSet.ReadXml("ListaProductos.xml")
        End If
        txtProducto.Focus()
    End Sub

    Public Sub MostrarSeleccionado()
        MsgBox(ProductosDataSetDataGrid.SelectedItem.ToString)
    End Sub

    ''' <summary>
    ''' Ends the whole application, not just this window.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As RoutedEventArgs) Handles Button1.Click
        Application.Current.Shutdown()
    End Sub

    Private Sub Button2_Click(sender As Object, e As RoutedEventArgs) Handles Button2.Click
        ' Opens a new, non-modal window on each click.
        Dim ventana As New AcercaDe()
        ventana.Show()
    End Sub

#Region "Validaciones de campos"

    ''' <summary>
    ''' Uses the Double parameter to force a conversion of the text; the result itself is ignored.
    ''' If the text cannot be converted, the exception clears the box, which keeps non-numeric input
    ''' out of the field. The five handlers below apply the same check to their own boxes.
    ''' </summary>
    Private Sub txtContenido_TextChanged(sender As Object, e As TextChangedEventArgs) Handles txtContenido.TextChanged
        Try
            Double.IsPositiveInfinity(txtContenido.Text)
        Catch ex As Exception
            txtContenido.Text = ""
        End Try
    End Sub

    Private Sub txtAzucar_TextChanged(sender As Object, e As TextChangedEventArgs) Handles txtAzucar.TextChanged
        Try
            Double.IsPositiveInfinity(txtAzucar.Text)
        Catch ex As Exception
            txtAzucar.Text = ""
        End Try
    End Sub

    Private Sub txtSodio_TextChanged(sender As Object, e As TextChangedEventArgs) Handles txtSodio.TextChanged
        Try
            Double.IsPositiveInfinity(txtSodio.Text)
        Catch ex As Exception
            txtSodio.Text = ""
        End Try
    End Sub

    Private Sub txtGrasa_TextChanged(sender As Object, e As TextChangedEventArgs) Handles txtGrasa.TextChanged
        Try
            Double.IsPositiveInfinity(txtGrasa.Text)
        Catch ex As Exception
            txtGrasa.Text = ""
        End Try
    End Sub

    Private Sub txtGrasaSaturada_TextChanged(sender As Object, e As TextChangedEventArgs) Handles txtGrasaSaturada.TextChanged
        Try
            Double.IsPositiveInfinity(txtGrasaSaturada.Text)
        Catch ex As Exception
            txtGrasaSaturada.Text = ""
        End Try
    End Sub

    Private Sub txtCalorias_TextChanged(sender As Object, e As TextChangedEventArgs) Handles txtCalorias.TextChanged
        Try
            Double.IsPositiveInfinity(txtCalorias.Text)
        Catch ex As Exception
            txtCalorias.Text = ""
        End Try
    End Sub

#End Region

    Private Sub Button3_Click(sender As Object, e As RoutedEventArgs) Handles Button3.Click
        ' Opens the report window and refreshes its local report so it renders on display.
        Dim ventana As New Form1()
        ventana.Show()
        ventana.ReportViewer1.LocalReport.Refresh()
    End Sub

    ''' <summary>
    ''' Loads a saved row back into the form, using the column positions written in
    ''' btnCalcular_Click. Index 0 holds the name joined with the portion and unit, so txtProducto
    ''' receives that combined text. The calculate button is then disabled until limpiar runs.
    ''' </summary>
    Private Sub ProductosDataSetDataGrid_MouseDoubleClick(sender As Object, e As System.Windows.Input.MouseButtonEventArgs) Handles ProductosDataSetDataGrid.MouseDoubleClick
        If ProductosDataSetDataGrid.CurrentCell.IsValid Then

            txtProducto.Text = ProductosDataSetDataGrid.CurrentCell.Item(0)
            txtAzucar.Text = ProductosDataSetDataGrid.CurrentCell.Item(2)
            txtSodio.Text = ProductosDataSetDataGrid.CurrentCell.Item(3)
            txtContenido.Text = ProductosDataSetDataGrid.CurrentCell.Item(4)
            txtGrasa.Text = ProductosDataSetDataGrid.CurrentCell.Item(5)
            txtGrasaSaturada.Text = ProductosDataSetDataGrid.CurrentCell.Item(6)
            txtCalorias.Text = ProductosDataSetDataGrid.CurrentCell.Item(7)
            ' Any tag other than the three named ones, including "Pulpa", selects pulp. Changing
            ' the index also fires AlimentoCambia, which for pulp overwrites the four nutrient
            ' boxes with "0".
            If ProductosDataSetDataGrid.CurrentCell.Item(8) = "NoBebida" Then
                cmb_alimento.SelectedIndex = 0
            ElseIf ProductosDataSetDataGrid.CurrentCell.Item(8) = "BebidaNoLactea" Then
                cmb_alimento.SelectedIndex = 1
            ElseIf ProductosDataSetDataGrid.CurrentCell.Item(8) = "BebidaLactea" Then
                cmb_alimento.SelectedIndex = 2
            Else
                cmb_alimento.SelectedIndex = 3
            End If
            ' The year is restored by setting the combo's text rather than its index, so the item
            ' texts must read "2013" and "2014 en adelante".
            If ProductosDataSetDataGrid.CurrentCell.Item(9) = "2013" Then
                cmbAño.Text = "2013"
            Else
                cmbAño.Text = "2014 en adelante"
            End If

            btnCalcular.IsEnabled = False
        End If



    End Sub

    'Aqui se puede hacer el cambio de color
    Private Sub ProductosDataSetDataGrid_LoadingRow(sender As Object, e As System.Windows.Controls.DataGridRowEventArgs) Handles ProductosDataSetDataGrid.LoadingRow

        ' Index 1 is the classification column; rows marked "Aceptado" get one background, and
        ' every other value gets the second.
        If e.Row.Item(1).Equals("Aceptado") Then
            e.Row.Background = New SolidColorBrush(Color.FromArgb(238, 0, 172, 240))
        Else
            e.Row.Background = New SolidColorBrush(Color.FromArgb(240, 255, 194, 15))
        End If
    End Sub

    Private Sub CamposPulpa()
        txtCalorias.Text = "0"
        txtGrasa.Text = "0"
        txtGrasaSaturada.Text = "0"
        txtSodio.Text = "0"

    End Sub

    ''' <summary>
    ''' For pulp, the four nutrients that pulp is not judged on are locked and zeroed. For other
    ''' categories they are unlocked but keep their current text.
    ''' </summary>
    Private Sub AlimentoSeleccionado()
        If cmb_alimento.SelectedIndex = 3 Then
            txtCalorias.IsEnabled = False
            txtGrasa.IsEnabled = False
            txtGrasaSaturada.IsEnabled = False
            txtSodio.IsEnabled = False
            CamposPulpa()
        Else
            txtCalorias.IsEnabled = True
            txtGrasaSaturada.IsEnabled = True
            txtGrasa.IsEnabled = True
            txtSodio.IsEnabled = True
        End If

        ' Only non-drinks (index 0) are measured in grams; every other category uses millilitres.
        If cmb_alimento.SelectedIndex = 0 Then
            lblPorcion.Content = "Porción (g)"
        Else
            lblPorcion.Content = "Porción (ml)"
        End If
    End Sub


    ''' <summary>
    ''' Runs on every category change, including changes made in code by the grid double-click.
    ''' </summary>
    Private Sub AlimentoCambia(sender As Object, e As SelectionChangedEventArgs) Handles cmb_alimento.SelectionChanged
        AlimentoSeleccionado()
    End Sub

End Class
