Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider reads only the applicationSettings and userSettings sections, so
        ''' the connection strings are taken from the connectionStrings section here, as .NET does.
        ''' </summary>
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            For Each value As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                Dim setting = System.Configuration.ConfigurationManager.ConnectionStrings(GetType(MySettings).FullName & "." & value.Name)
                If setting IsNot Nothing Then value.PropertyValue = setting.ConnectionString
            Next
        End Sub

    End Class

End Namespace
