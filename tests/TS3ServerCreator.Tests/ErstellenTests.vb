Imports TS3ServerCreator

Public Class ErstellenTests
    <Fact>
    Public Sub Erstellen_installs_the_server_which_starts_with_the_typed_password()
        Standins.Use()
        Dim ordner As String = Path.Combine(Application.StartupPath, "Server")
        ' The Server folder is removed first, so the later check for ts3server.exe only passes if
        ' this install wrote it.
        If Directory.Exists(ordner) Then Directory.Delete(ordner, True)
        Dim erstellen As Erstellen = TS3ServerCreator.My.MyProject.Forms.Erstellen
        Bediene(Sub()
                    erstellen.Show()
                    erstellen.ListBox1.SelectedIndex = 0
                    erstellen.list.Items(0).Selected = True
                    erstellen.TextBox1.Text = "geheim"
                End Sub)
        ' The package has gone from the download server since the list was read: a message says so,
        ' the installer closes and Erstellen stays open for another try.
        Dim paket As String = Path.GetFullPath(Path.Combine(Environment.GetEnvironmentVariable("TS3SERVER_STANDIN"), "..", "..", "..", "..", "ftp", "Data", "TS3Server_64Bit.zip"))
        ' Renaming the package makes the download fail. The Finally block moves it back even when
        ' an assert fails, so the second click and later tests find it.
        File.Move(paket, paket & ".weg")
        Try
            ' The wait ends once no Installer form is open. The last collected dialog text is the
            ' final message the failed download shows.
            Dim fehler = Bediene(Sub() erstellen.Button1.PerformClick(), Function() Not Application.OpenForms.OfType(Of Installer)().Any())
            Assert.Contains("Der Server konnte nicht heruntergeladen werden", fehler.Last())
        Finally
            File.Move(paket & ".weg", paket)
        End Try
        Assert.False(erstellen.IsDisposed)
        ' The second click runs the install through. Erstellen disposes itself when done, which
        ' ends the wait.
        Dim dialoge = Bediene(Sub() erstellen.Button1.PerformClick(), Function() erstellen.IsDisposed)
        Assert.Equal("Ts3 Server wurde erstellt!", dialoge.Last())
        Assert.True(File.Exists(Path.Combine(ordner, "ts3server.exe")))
        Dim ini As String = Path.Combine(ordner, "Ts3Server.INI")
        Assert.Contains("query_port=10011", File.ReadAllText(ini))
        ' PW stays Nothing because the password was not saved.
        Assert.Null(TS3ServerCreator.My.MySettings.Default.PW)

        ' "Passwort Speichern" was not ticked: the server starts with the typed password all the same.
        Dim port As Integer = VoiceServer.FreierPort()
        ' The default query port 10011 is replaced by a free one, so the started server cannot
        ' clash with another process on that port.
        File.WriteAllText(ini, File.ReadAllText(ini).Replace("query_port=10011", "query_port=" & port))
        Dim hs As HS = TS3ServerCreator.My.MyProject.Forms.HS
        Bediene(Sub() hs.Show())
        ' Gestartet clicks ServerStarten and kills the new ts3server process after the step, even
        ' if an assert inside it fails.
        VoiceServer.Gestartet(hs, Sub(server)
                                      ' Logging in before the log reports "listening" would hit a
                                      ' closed port.
                                      VoiceServer.Bereit(ordner)
                                      ' Single expects exactly one dialog, the login answer from
                                      ' the server.
                                      Dim login = Bediene(Sub() Query.Main("127.0.0.1:" & port, "geheim", "serveradmin"))
                                      Query.Disconnect()
                                      Assert.Contains("error id=0 msg=ok", login.Single())
                                  End Sub)
    End Sub
End Class
