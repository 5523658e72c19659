''' <summary>
''' Window that closes from its button and opens a PDF when its label is double-clicked.
''' </summary>
Public Class AcercaDe

    Private Sub Button1_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub Label1_MouseDoubleClick(sender As Object, e As System.Windows.Input.MouseButtonEventArgs) Handles Label1.MouseDoubleClick
        ' The relative path is resolved against the current working directory.
        Process.Start("DECRETO.pdf")
    End Sub

End Class
