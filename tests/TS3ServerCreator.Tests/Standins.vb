''' <summary>
''' Points My.Settings at the stand-ins that stubs/standins.sh started: it exports
''' TS3_&lt;Setting&gt;=&lt;value&gt; for each setting.
''' </summary>
Module Standins
    Private angewendet As Boolean

    Sub Use()
        If angewendet Then Return
        angewendet = True
        For Each eintrag As DictionaryEntry In Environment.GetEnvironmentVariables()
            Dim name As String = CStr(eintrag.Key)
            If name.StartsWith("TS3_") AndAlso TS3ServerCreator.My.MySettings.Default.Properties(name.Substring(4)) IsNot Nothing Then
                TS3ServerCreator.My.MySettings.Default(name.Substring(4)) = CStr(eintrag.Value)
            End If
        Next
    End Sub
End Module
