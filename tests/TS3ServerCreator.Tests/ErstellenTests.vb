Imports TS3ServerCreator

Public Class ErstellenTests
    <Fact>
    Public Sub Erstellen_installs_the_server_package_from_the_download_server()
        Standins.Use()
        Dim ordner As String = Path.Combine(Application.StartupPath, "Server")
        If Directory.Exists(ordner) Then Directory.Delete(ordner, True)
        Dim erstellen As Erstellen = TS3ServerCreator.My.MyProject.Forms.Erstellen
        Dim dialoge = Bediene(Sub()
                                  erstellen.Show()
                                  erstellen.ListBox1.SelectedIndex = 0
                                  erstellen.list.Items(0).Selected = True
                                  erstellen.TextBox1.Text = "geheim"
                                  erstellen.Button1.PerformClick()
                              End Sub, Function() erstellen.IsDisposed)
        Assert.Equal("Ts3 Server wurde erstellt!", dialoge.Last())
        Assert.True(File.Exists(Path.Combine(ordner, "ts3server.exe")))
        Assert.Contains("query_port=10011", File.ReadAllText(Path.Combine(ordner, "Ts3Server.INI")))
        Assert.Contains("Wert=geheim", File.ReadAllText(Path.Combine(ordner, "Login.INI")))
    End Sub
End Class
