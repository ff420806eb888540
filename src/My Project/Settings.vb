Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's settings store writes an empty value for each setting still at its default, which
        ' the next start cannot read back, so every setting is set to its own value before a save.
        Public Overrides Sub Save()
            For Each setting As System.Configuration.SettingsProperty In Me.Properties
                Me(setting.Name) = Me(setting.Name)
            Next
            MyBase.Save()
        End Sub

    End Class

End Namespace
