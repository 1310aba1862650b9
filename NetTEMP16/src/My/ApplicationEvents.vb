Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' On the first run the language is chosen before the main window opens.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            If My.Settings.firstRunProgramer Then FormFirsSelectLanguage.ShowDialog()
        End Sub

    End Class

End Namespace
