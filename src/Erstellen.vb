Imports System.Net
Imports TS3QueryLib.Core.CommandHandling
Imports Ionic.Zip
Imports System.IO
Imports MySql.Data.MySqlClient

''' <summary>
''' Form that lists server archives found in an FTP "Data" folder, downloads the chosen one with wc
''' and extracts it into the program's Server folder while the Installer form shows progress.
''' </summary>
Public Class Erstellen
    Dim I As New Infos
    ''' <summary>
    ''' WithEvents lets wc_DownloadProgressChanged receive this client's progress events, and the
    ''' credentials set in Install stay on this same instance.
    ''' </summary>
    Private WithEvents wc As New WebClient
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' TextBox1 is required even when CheckBox1 is unchecked, and an archive must be
            ' selected; otherwise the user is warned and nothing happens.
            If TextBox1.Text = "" Or list.SelectedIndices.Count = 0 Then
                MsgBox("Bitte fülle alle Felder aus um einen Server zu Erstellen", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' Init_Views turns MultiSelect off, so this loop sees at most one item; its text is
            ' the archive name without ".zip".
            For Each index As Integer In list.SelectedIndices
                Dim filename As String = list.Items(index).Text
                ' Answering No to the overwrite prompt aborts before Installer is shown or any
                ' file is written.
                If My.Computer.FileSystem.DirectoryExists(Me.I.Programmpfad() + "/Server") = True AndAlso MsgBox("Wenn du schonmal einen Server erstellt hast wird dieser überschrieben! Willst du das?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Exit Sub
                End If
                If My.Computer.FileSystem.DirectoryExists(Me.I.Programmpfad() + "/Server") = True Then

                End If
                ' Installer must be visible before the download starts, or
                ' wc_DownloadProgressChanged ignores every progress event.
                Installer.Show()

                ' The password is kept in settings only when CheckBox1 is checked; otherwise the
                ' setting is cleared.
                If (CheckBox1.Checked) Then
                    My.Settings.PW = TextBox1.Text
                Else
                    My.Settings.PW = Nothing
                End If
                ' Install is an Async Sub, so control returns here at its first Await, and errors
                ' raised after that point never reach this Catch.
                Me.Install(filename & ".zip")

            Next

        Catch
            Programmfehler.showerror(Err.Description, Err.Erl, Err.LastDllError, Err.Number, Err.Source, Err.GetException.ToString, Err.HelpFile)
            Programmfehler.ShowDialog()
        End Try


    End Sub

    Private Sub Erstellen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Columns and images are set up on load, so rows added later can use ImageIndex 0.
        Init_Views(list)
        INI_Bild(list)
    End Sub

    Private Sub Entpacke_Standart_Settings_Ini()

        ' FileMode.Create replaces any existing Ts3Server.INI with the embedded default on every
        ' install; the Server folder must already exist, which Install ensures.
        Dim writer As New System.IO.BinaryWriter(New System.IO.FileStream((I.Programmpfad() + "/Server/Ts3Server.INI"), IO.FileMode.Create))
        writer.Write(My.Resources.ts3server)
        writer.Close()
    End Sub
    Private Function Data_Server() As List(Of String)

        Dim Data As New List(Of String)
        Dim info As String
        Try

            Dim request As FtpWebRequest = FtpWebRequest.Create(I.FTPPfad + "/Data")
            request.Method = WebRequestMethods.Ftp.ListDirectory
            request.Credentials = New NetworkCredential(I.FTPUser, I.FTPPw)

            Dim response As FtpWebResponse = request.GetResponse
            Using reader As New StreamReader(response.GetResponseStream)

                While Not reader.EndOfStream
                    info = reader.ReadLine
                    ' Dot entries are skipped and extensions are stripped, so "name_64Bit.zip" is
                    ' listed as "name_64Bit" and Button1_Click appends ".zip" again.
                    If info <> "." And info <> ".." Then

                        Data.Add(Path.GetFileNameWithoutExtension(info))

                    End If
                End While
            End Using
            Return Data
        Catch ex As Exception
            ' On failure the names read so far, possibly none, are returned instead of throwing,
            ' so callers just get a shorter list.
            MsgBox("Die Server-Versionen konnten nicht geladen werden: " & ex.Message, MsgBoxStyle.Critical)
            Return Data
        End Try
    End Function

    Private Sub wc_DownloadProgressChanged(sender As Object, e As System.Net.DownloadProgressChangedEventArgs) Handles wc.DownloadProgressChanged
        If Installer.Visible = False Then Exit Sub
        Installer.aktprozess.Invoke(Sub() Installer.aktprozess.Text = "Downloader")
        Installer.Proz.Invoke(Sub() Installer.Proz.Text = CStr(e.ProgressPercentage) + "%")
        ' The bar grows by 4 pixels per percent: 25% gives 100 pixels and 100% gives 400.
        Installer.mProgress.Invoke(Sub() Installer.mProgress.Width = e.ProgressPercentage * 4)
        Installer.heruntergeladen.Invoke(Sub() Installer.heruntergeladen.Text = CStr(e.BytesReceived) + " b/ " & CStr(e.TotalBytesToReceive) + "b")
        Installer.Output.Invoke(Sub() Installer.Output.Text = "Lade herunter...")
    End Sub
    Private Sub Erstellen_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

    End Sub
    Private Function INI_Bild(target As ListView)
        Dim list As New ImageList
        ' A single image at index 0 is registered, which every listed row refers to.
        list.ImageSize = New Size(15, 15)
        list.Images.Add("image", My.Resources.Versions_48px)
        target.SmallImageList = list
    End Function
    Private Async Sub Install(filename As String)

        ' Creating the folder first gives Login.INI, Ts3Server.INI and the downloaded zip a place
        ' to go.
        If My.Computer.FileSystem.DirectoryExists(Me.I.Programmpfad() + "/Server") = False Then

            MkDir(Me.I.Programmpfad() + "/Server")
        End If

        ' Login.INI gets the TextBox1 password under section "Passwort", key "Wert", whatever
        ' CheckBox1 says.
        Dim Erfolg = INIsave.WritePrivateProfileString("Passwort", "Wert", TextBox1.Text, Me.I.Programmpfad() + "/Server/Login.INI")
        If Erfolg Then

        End If

        Entpacke_Standart_Settings_Ini()
        Dim source As String = Me.I.FTPPfad & "/Data/" & filename
        Dim path As String = Me.I.Programmpfad() & "/Server/" & filename
        wc.Credentials = New NetworkCredential(Me.I.FTPUser, Me.I.FTPPw)
        Try
            ' The archive is saved inside the Server folder itself, next to the files later
            ' extracted from it.
            Await wc.DownloadFileTaskAsync(New Uri(source), path)
        Catch ex As Exception
            ' If the download fails, extraction is skipped, but the INI files already written stay
            ' in place.
            Installer.Close()
            MsgBox("Der Server konnte nicht heruntergeladen werden: " & ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        Dim targetDir As String = Me.I.Programmpfad() + "/Server/"

        Using myzip As ZipFile = ZipFile.Read(path)

            AddHandler myzip.ExtractProgress, AddressOf Installer.MyextractProgress
            For Each entry In myzip
                ' Entries are extracted one after another on a worker thread; awaiting each keeps
                ' the UI responsive, and existing files are overwritten without asking.
                Await Task.Run(Sub() entry.Extract(targetDir, ExtractExistingFileAction.OverwriteSilently))
            Next
        End Using

        ' Both windows close only after every entry has been extracted.
        Installer.Close()
        Me.Close()
        MsgBox("Ts3 Server wurde erstellt!", MsgBoxStyle.Information)
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        list.Items.Clear()
        ' Index 0 keeps names containing "64Bit" and index 1 keeps "32Bit"; any other index leaves
        ' the list empty, and each change queries the FTP server again.
        Select Case ListBox1.SelectedIndex
            Case 0
                Try
                    For Each Data In Data_Server()
                        If Data.Contains("64Bit") Then

                            list.Items.Add(Data)
                            list.Items(list.Items.Count - 1).ImageIndex = 0


                        End If
                    Next
                Catch ex As Exception

                End Try

            Case 1
                Try
                    For Each Data In Data_Server()
                        If Data.Contains("32Bit") Then
                            list.Items.Add(Data)
                            list.Items(list.Items.Count - 1).ImageIndex = 0
                        End If
                    Next
                Catch ex As Exception

                End Try

        End Select
    End Sub
    Private Sub Init_Views(ByVal Target As ListView)

        Target.HotTracking = True
        Target.MultiSelect = False
        Target.FullRowSelect = True
        Target.HideSelection = True
        Target.View = View.Details
        ' Column 0 must already exist here; it is widened to the full control width.
        Target.Columns(0).Width = Target.Width

    End Sub
End Class
