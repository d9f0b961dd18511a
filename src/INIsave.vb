''' <summary>
''' Managed replacement of kernel32's WritePrivateProfileString: sets key=value in [section] of an
''' ini file, creating the file, the section or the key as needed.
''' </summary>
Module INIsave
    Public Function WritePrivateProfileString(section As String, key As String, value As String, file As String) As Boolean
        Try
            Dim zeilen As New List(Of String)
            If IO.File.Exists(file) Then zeilen.AddRange(IO.File.ReadAllLines(file))
            Dim kopf As Integer = zeilen.FindIndex(Function(z) z.Trim().Equals("[" & section & "]", StringComparison.OrdinalIgnoreCase))
            If kopf < 0 Then
                zeilen.Add("[" & section & "]")
                kopf = zeilen.Count - 1
            End If
            ' The section ends at the next header or at the end of the file.
            Dim ende As Integer = kopf + 1
            While ende < zeilen.Count AndAlso Not zeilen(ende).TrimStart().StartsWith("[")
                If zeilen(ende).Split("="c)(0).Trim().Equals(key, StringComparison.OrdinalIgnoreCase) Then
                    zeilen(ende) = key & "=" & value
                    IO.File.WriteAllLines(file, zeilen)
                    Return True
                End If
                ende += 1
            End While
            zeilen.Insert(ende, key & "=" & value)
            IO.File.WriteAllLines(file, zeilen)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Module
