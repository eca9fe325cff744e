Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Points the data library at the database named in the settings before any screen opens.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            DataManagerFactory.LocalDbType = My.Settings.LocalDbType
            DataManagerFactory.ConnectionString = My.Settings.ConnectionString
        End Sub

    End Class

End Namespace
