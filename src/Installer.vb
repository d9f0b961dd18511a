Imports Ionic.Zip

''' <summary>
''' Progress window of Erstellen: the download fills it from the form's thread, the unpacking from
''' its own task.
''' </summary>
Public Class Installer
    Public Sub MyextractProgress(sender As Object, e As ExtractProgressEventArgs)
        If e.EventType <> ZipProgressEventType.Extracting_EntryBytesWritten OrElse e.TotalBytesToTransfer = 0 Then Exit Sub
        Dim prozent As Integer = CInt(e.BytesTransferred * 100 / e.TotalBytesToTransfer)
        Me.Invoke(Sub()
                      aktprozess.Text = "Entpacker"
                      Proz.Text = prozent & "%"
                      mProgress.Width = prozent * 4
                      heruntergeladen.Text = e.BytesTransferred & " b/ " & e.TotalBytesToTransfer & "b"
                      Output.Text = "Entpacke " & e.CurrentEntry.FileName
                  End Sub)
    End Sub
End Class
