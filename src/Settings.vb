Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider writes a setting that still holds its default value as empty, so
        ''' each value is assigned to itself before the user settings file is written.
        ''' </summary>
        Public Overrides Sub Save()
            For Each Value As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                Value.PropertyValue = Value.PropertyValue
            Next
            MyBase.Save()
        End Sub
    End Class
End Namespace
