Namespace My

    Partial Friend NotInheritable Class MySettings

        'Mono's settings provider writes every setting that has not been read or set since the start as empty (and
        'empties it in memory too); setting each one first keeps the values as they are.
        Public Overrides Sub Save()
            For Each p As System.Configuration.SettingsProperty In Me.Properties
                Me(p.Name) = Me(p.Name)
            Next
            MyBase.Save()
        End Sub
    End Class
End Namespace
