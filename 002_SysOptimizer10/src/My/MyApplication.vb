Namespace My
    Partial Friend Class MyApplication
        ' The program has no main window of its own: it opens the product activation and then ends.
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            SerialCheck.ShowDialog()
            e.Cancel = True
        End Sub
    End Class
End Namespace
