Imports TS3ServerCreator

Public Class QueryTests
    ''' <summary>
    ''' Query writes its connection info and console text into this default HS instance.
    ''' </summary>
    Private ReadOnly hs As HS = TS3ServerCreator.My.MyProject.Forms.HS

    <Fact>
    Public Sub Login_then_the_lists_and_a_command_come_from_the_server()
        Using server As New VoiceServer()
            ' Port 99999 is above the highest TCP port, 65535, so only the format message shows
            ' and nothing connects.
            Assert.Contains("(IP-Adresse:Port)", Bediene(Sub() Query.Main("127.0.0.1:99999", VoiceServer.Passwort, "serveradmin")).Single())
            ' The login uses the password the server was started with; its reply is the only
            ' dialog.
            Dim dialoge = Bediene(Sub() Query.Main("127.0.0.1:" & server.Port, VoiceServer.Passwort, "serveradmin"))
            Assert.Contains("error id=0 msg=ok", dialoge.Single())
            Assert.Contains("Verbunden zu: 127.0.0.1:" & server.Port, hs.Conninfos.Text)
            ' The first three columns of the one listed user are compared.
            Assert.Equal({"serveradmin", "127.0.0.1", "serveradmin"}, Query.Userlist().Single().Cast(Of String)().Take(3))
            Assert.Equal("Default Channel", Query.channellist().Single()(0))
            Assert.Equal("1", Query.serverlist().Single()(0))
            ' RunCommand 0 with a name adds a server group, as Gruppen then lists "Moderatoren".
            Assert.Contains("error id=0 msg=ok", Query.RunCommand(0, "Moderatoren", Nothing))
            Assert.Contains(Query.Gruppen(), Function(gruppe) gruppe(0) = "Moderatoren")
            ' Disconnect comes before the Using block ends, because Dispose kills the server.
            Query.Disconnect()
        End Using
    End Sub

    <Fact>
    Public Sub A_blacklisted_address_takes_the_ban_path()
        Using server As New VoiceServer(blacklist:="127.0.0.1")
            ' A banned login raises no dialog and never reaches the login step; the ban shows only
            ' in the console.
            Assert.Empty(Bediene(Sub() Query.Main("127.0.0.1:" & server.Port, VoiceServer.Passwort, "serveradmin")))
            Assert.DoesNotContain("Führe Login aus", hs.Query_konsole_Box.Text)
            Assert.Contains("Server Verbindung geschlossen" & vbCrLf & "You're account was banned!", hs.Query_konsole_Box.Text)
            Assert.True(Query.testconn())
            Assert.Contains("Nicht verbunden", hs.Conninfos.Text)
        End Using
    End Sub
End Class
