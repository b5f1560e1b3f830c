Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
            ' Mono's settings provider saves a setting never assigned as empty, so each is given its own value before the exit save.
            For Each value As System.Configuration.SettingsPropertyValue In My.Settings.PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub
    End Class
End Namespace
