Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider writes a setting that still holds its default value as empty,
        ''' which the next start cannot read back; each setting is set to its own value first.
        ''' </summary>
        Public Overrides Sub Save()
            For Each Nastavitev As Global.System.Configuration.SettingsProperty In Properties
                Me(Nastavitev.Name) = Me(Nastavitev.Name)
            Next
            MyBase.Save()
        End Sub
    End Class
End Namespace
