Public Class SplashSodas

    ' The start window: it shows the program's name for two seconds, then opens MainWindow.
    Private WithEvents reloj As New System.Windows.Threading.DispatcherTimer With {.Interval = TimeSpan.FromSeconds(2)}

    Private Sub SplashSodas_Loaded(sender As Object, e As System.Windows.RoutedEventArgs) Handles Me.Loaded
        reloj.Start()
    End Sub

    Private Sub reloj_Tick(sender As Object, e As EventArgs) Handles reloj.Tick
        reloj.Stop()
        Dim ventana As New MainWindow()
        ventana.Show()
        Close()
    End Sub

End Class
