Namespace My

    Partial Friend Class MyApplication
        'La cartella degli album si può indicare come primo argomento, con NoCover.Jpg al suo interno
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            If e.CommandLine.Count > 0 Then
                path = e.CommandLine(0)
                nocoverp = path & IO.Path.DirectorySeparatorChar & "NoCover.Jpg"
            End If
        End Sub
    End Class
End Namespace
