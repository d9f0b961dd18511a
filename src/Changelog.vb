' Downloads the changelog from the URL in settings into Update/Changelog.txt under the program
' path and reads it back as one string. It then splits the text into blocks on "|" and keeps the
' block whose header version matches the running application. That block fills the labels and the
' list of points, and the form then shows as a modal dialog. Any error inside open is caught and
' ignored. The button opens the downloaded file, so it only works once open has run.
Imports System.IO

Public Class Changelog
    Dim i As New Infos()

    Private Sub Changelog_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Sub open()
        Try
            Dim p As List(Of String) = Get_infos(Get_Log)
            ' Index 0 is the status, 1 the version and 2 the signature, so a count under 4 means
            ' no point lines. The dialog still shows in that case.
            If Not p.Count < 4 Then
                XLLbl.Text = "Veröffentlicht Version " & p(1)
                Unterschrift.Text = p(2) & " Entwicklungsstatus: " & p(0)
                For x = 3 To p.Count - 1
                    ' Lines are appended to the existing text, so calling open twice shows the
                    ' points twice.
                    Points.Text &= p(x) & vbNewLine
                Next
            End If
            Me.ShowDialog
        Catch ex As Exception

        End Try
    End Sub

    Private Function Get_Log() As String
        If My.Computer.FileSystem.FileExists(i.Programmpfad & "/Update/Changelog.txt") Then My.Computer.FileSystem.DeleteFile(i.Programmpfad & "/Update/Changelog.txt")

        Using WC As Net.WebClient = New Net.WebClient
            WC.DownloadFile(New Uri(My.Settings.ChangelogURL), i.Programmpfad & "/Update/Changelog.txt")
        End Using
        Dim r As String
        Using p As StreamReader = File.OpenText(i.Programmpfad & "/Update/Changelog.txt")
            Do Until p.Peek < 0
                r &= p.ReadLine & vbNewLine
            Loop
        End Using
        Return r
    End Function

    Private Function Get_infos(Log As String) As List(Of String)
        Dim l As New List(Of String)
        Dim lh As String() = Log.Split("|")
        For Each bl In lh
            Try
                Dim lines As String() = bl.Split(vbNewLine)
                Dim l1 As String = lines(0)
                Dim infos As String() = l1.Split("]")
                ' The header splits on "]", and two characters are cut from the start of each
                ' field before use. A later matching block replaces an earlier one.
                If infos(1).Remove(0, 2) = My.Application.Info.Version.ToString Then
                    l.Clear
                    l.Add(infos(0).Remove(0, 2))
                    l.Add(infos(1).Remove(0, 2))
                    l.Add(infos(2).Remove(0, 2))
                    For x = 1 To lines.Count - 1
                        l.Add(lines(x))
                    Next
                End If
            Catch ex As Exception

            End Try
        Next
        Return l
    End Function

    Private Sub Aufrufenbtn_Click(sender As Object, e As EventArgs) Handles Aufrufenbtn.Click
        Process.Start(i.Programmpfad & "/Update/Changelog.txt")
    End Sub
End Class
