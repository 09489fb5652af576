Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono writes a setting that was never assigned and still holds its default as an empty
        ''' value, so each value is assigned to itself before the save writes it.
        ''' </summary>
        Public Overrides Sub Save()
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
            MyBase.Save()
        End Sub
    End Class
End Namespace
