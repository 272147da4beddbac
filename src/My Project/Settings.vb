Namespace My

    Partial Friend NotInheritable Class MySettings

        'Mono saves a setting that still holds its default as an empty value; setting each value
        'before saving makes it write them all.
        Public Overrides Sub Save()
            For Each value As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
            MyBase.Save()
        End Sub
    End Class
End Namespace
