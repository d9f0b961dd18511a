Imports TS3ServerCreator

''' <summary>
''' The main window as the program starts it, driven through its controls.
''' </summary>
Public Class HSTests
    ''' <summary>
    ''' These are the default form instances, shared by all tests; xUnit makes a new HSTests object
    ''' for each test, so the constructor runs before every one.
    ''' </summary>
    Private ReadOnly hs As HS = TS3ServerCreator.My.MyProject.Forms.HS
    ''' <summary>
    ''' The logs folder is created here so the console tests can put log files into it.
    ''' </summary>
    Private ReadOnly ordner As String = New Infos().Programmpfad()

    Public Sub New()
        Standins.Use()
        ' Show runs inside Bediene, so dialogs raised while Load runs are answered instead of
        ' blocking the test.
        Bediene(Sub() hs.Show())
        Directory.CreateDirectory(ordner & "/Server/logs")
    End Sub

    Private Sub Seite(page As TabPage)
        ' Going through Startseite makes the second assignment a real tab change, even when page
        ' was already selected, so its change handling runs every time.
        hs.HSControl.SelectedTab = hs.Startseite
        hs.HSControl.SelectedTab = page
    End Sub

    <Fact>
    Public Sub Load_fills_the_status_line_and_the_lists()
        ' These are the values Load produces once Standins.Use has redirected the settings.
        Assert.Equal("Verbunden", hs.Network.Text)
        Assert.Equal("Erreichbar", hs.SConn.Text)
        Assert.Equal("1.0.0.0", hs.Version.Text)
        Assert.Equal("1000", hs.Update.Text)
        Assert.Contains("Willkommen", hs.Neuigkeiten_View.Items.Cast(Of ListViewItem).Select(Function(eintrag) eintrag.Text))
        Assert.Equal("1 Server erstellen", hs.ES_View.Items(0).Text)
    End Sub

    <Fact>
    Public Sub A_chosen_news_entry_opens_in_Info_Seite_with_its_picture()
        ' Selecting the entry is enough to open Info_Seite; no click is needed.
        hs.Neuigkeiten_View.Items.Cast(Of ListViewItem).First(Function(eintrag) eintrag.Text = "Willkommen").Selected = True
        Dim seite = TS3ServerCreator.My.MyProject.Forms.Info_Seite
        Assert.Equal("Willkommen", seite.Titel.Text)
        Assert.Contains("Server-Manager", seite.A_Text.Text)
        Assert.NotNull(seite.Bild1.Image)
        ' This entry carries one picture, so Bediene2 stays empty.
        Assert.Null(seite.Bild2.Image)
        seite.Close()
    End Sub

    <Fact>
    Public Sub Whitelist_and_blacklist_are_saved_and_loaded_again()
        hs.Allowed_IP_I.Text = "127.0.0.1"
        hs.Unallowed_ips_I.Text = "127.0.0.2"
        Seite(hs.Settings)
        hs.Allowed_IP_I.Text = "127.0.0.3"
        hs.Unallowed_ips_I.Text = "127.0.0.4"
        hs.TabControl1.SelectedTab = hs.Whitelist
        ' Each list is saved with its own tab selected: Save_Whitelist on Whitelist, Button2 on
        ' Blacklist.
        hs.Save_Whitelist.PerformClick()
        hs.TabControl1.SelectedTab = hs.Blacklist
        hs.Button2.PerformClick()
        ' The fields are cleared and the page is opened again, so the asserted addresses can only
        ' come from the saved lists.
        hs.Allowed_IP_I.Text = ""
        hs.Unallowed_ips_I.Text = ""
        Seite(hs.Settings)
        Assert.Equal("127.0.0.3", hs.Allowed_IP_I.Text)
        Assert.Equal("127.0.0.4", hs.Unallowed_ips_I.Text)
    End Sub

    <Fact>
    Public Sub A_side_panel_picks_its_page_and_shows_only_its_arrow()
        Seite(hs.Settings)
        hs.TabControl1.SelectedIndex = 0
        ' A label has no PerformClick: raise its Click as a mouse click does.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(hs.Logsbtn, {EventArgs.Empty})
        Assert.Same(hs.Logs, hs.TabControl1.SelectedTab)
        ' Label8 is the arrow next to Logs; Label36 belongs to another page and must be hidden.
        Assert.True(hs.Label8.Visible)
        Assert.False(hs.Label36.Visible)
    End Sub

    <Fact>
    Public Sub Mark_log_Konsole_colours_every_occurrence()
        ' In "a ERROR b ERROR c" the two matches start at 2 and 10 and are 5 characters long;
        ' index 8 is the "b" between them.
        Dim box As New RichTextBox With {.Text = "a ERROR b ERROR c"}
        hs.Mark_log_Konsole(box, "ERROR", Color.Red)
        For Each start As Integer In {2, 10}
            box.Select(start, 5)
            Assert.Equal(Color.Red.ToArgb, box.SelectionColor.ToArgb)
        Next
        box.Select(8, 1)
        ' The "b" between the matches must keep its colour, which proves only the matches are
        ' coloured.
        Assert.NotEqual(Color.Red.ToArgb, box.SelectionColor.ToArgb)
    End Sub

    <Fact>
    Public Sub The_log_console_shows_the_newest_log_and_follows_it()
        Dim alt As String = ordner & "/Server/logs/alt.log"
        Dim neu As String = ordner & "/Server/logs/neu.log"
        File.WriteAllText(alt, "INFO alter Start" & vbLf)
        ' alt.log is dated back an hour, so neu.log is the newest file by write time.
        File.SetLastWriteTimeUtc(alt, Date.UtcNow.AddHours(-1))
        File.WriteAllText(neu, "INFO Server gestartet" & vbLf)
        ' With the coloured console on, the INFO prefix is shown in green, which is checked below.
        hs.Farbig_Log_Konsole.Checked = True
        Seite(hs.Konsole)
        Assert.Equal("INFO Server gestartet" & vbLf, hs.KonsoleBox.Text)
        hs.KonsoleBox.Select(0, 4)
        Assert.Equal(Color.Green.ToArgb, hs.KonsoleBox.SelectionColor.ToArgb)
        File.AppendAllText(neu, "ERROR Port belegt" & vbLf)
        ' The appended line only shows up while messages are pumped. The loop gives up after 10
        ' seconds, and the assert then fails.
        Dim bis As Date = Date.Now.AddSeconds(10)
        While Not hs.KonsoleBox.Text.Contains("Port belegt") AndAlso Date.Now < bis
            Application.DoEvents()
        End While
        Assert.Contains("ERROR Port belegt", hs.KonsoleBox.Text)
    End Sub

    <Fact>
    Public Sub Login_with_an_address_without_port_connects_nothing()
        Seite(hs.QueryKonsole)
        hs.TabControl2.SelectedTab = hs.Login
        hs.Loginadresse.Text = "127.0.0.1"
        ' With no port in the address, only the format message appears, so the returned list holds
        ' exactly that text.
        Assert.Equal({"Die Adresse ist nicht im richtigen Format angegeben: (IP-Adresse:Port)"}, Bediene(Sub() hs.Login_Login.PerformClick()))
        Assert.True(Query.testconn())
        Assert.Same(hs.Login, hs.TabControl2.SelectedTab)
    End Sub

    <Fact>
    Public Sub A_chosen_command_is_written_into_the_console_input()
        Seite(hs.QueryKonsole)
        hs.TabControl2.SelectedTab = hs.TabPage1
        ' Selecting a command shows its description in Commandoutput.
        hs.CommandSammlung.Items.Cast(Of ListViewItem).First(Function(eintrag) eintrag.Text = "channelinfo").Selected = True
        Assert.Contains("Zeigt die Daten eines Channels.", hs.Commandoutput.Text)
        ' The button writes the command with its example argument into the input box and switches
        ' to the console tab.
        hs.sendBefehlbtn.PerformClick()
        Assert.Equal("channelinfo cid=1", hs.Queryinputbox.Text)
        Assert.Same(hs.Query_Konsole, hs.TabControl2.SelectedTab)
    End Sub

    <Fact>
    Public Sub ServerStarten_starts_the_server_and_ServerStoppen_ends_it()
        ' The executable named by TS3SERVER_STANDIN is copied in as ts3server.exe, with an ini on
        ' a free query port and a Login.INI that holds the password.
        File.Copy(Environment.GetEnvironmentVariable("TS3SERVER_STANDIN"), ordner & "/Server/ts3server.exe", True)
        File.WriteAllText(ordner & "/Server/Ts3Server.INI", "query_ip=127.0.0.1" & vbLf & "query_port=" & VoiceServer.FreierPort() & vbLf & "logpath=logs" & vbLf)
        File.WriteAllText(ordner & "/Server/Login.INI", "[Passwort]" & vbLf & "Wert=geheim" & vbLf)
        VoiceServer.Gestartet(hs, Sub(server)
                                      Dim stoppen = TS3ServerCreator.My.MyProject.Forms.ServerStoppen
                                      ' ids reads column 1 of every row again on each call, so the
                                      ' check after the kill sees the grid as it is then.
                                      Dim ids = Function() stoppen.ProzessGrid.Rows.Cast(Of DataGridViewRow)().Select(Function(zeile) CInt(zeile.Cells(1).Value)).ToList()
                                      Dim dialoge = Bediene(Sub()
                                                                stoppen.Show()
                                                                ' The row is found by the position of the server's
                                                                ' id in that column.
                                                                stoppen.ProzessGrid.CurrentCell = stoppen.ProzessGrid(0, ids().IndexOf(server.Id))
                                                                stoppen.Button1.PerformClick()
                                                            End Sub)
                                      ' The confirmation is the only dialog, and Bediene's timer
                                      ' answers it with Yes.
                                      Assert.Equal({"Willst du wirklich den Prozess mit der ID " & server.Id & " beenden?"}, dialoge)
                                      Assert.True(server.HasExited)
                                      Assert.DoesNotContain(server.Id, ids())
                                      stoppen.Close()
                                  End Sub)
    End Sub

    <Fact>
    Public Sub A_label_with_the_reading_tooltip_is_spoken()
        ' The old wav is deleted so only a freshly written one counts; more than 1000 bytes rules
        ' out an empty or header-only file.
        File.Delete(ordner & "/SpVoice.wav")
        Seite(hs.Settings)
        hs.TabControl1.SelectedTab = hs.Verbindung
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(hs.Label43, {EventArgs.Empty})
        Assert.True(New FileInfo(ordner & "/SpVoice.wav").Length > 1000)
    End Sub

    <Fact>
    Public Sub The_Hamachi_buttons_start_the_installer_download_and_the_client()
        ' The log name is the HamachiClient setting plus ".log". It is deleted first so a file
        ' left from an earlier run cannot pass.
        Dim client As String = TS3ServerCreator.My.MySettings.Default.HamachiClient & ".log"
        File.Delete(client)
        Seite(hs.Hamachi)
        hs.Button6.PerformClick()
        hs.Button7.PerformClick()
        ' Both programs write their logs on their own, so the test waits up to Warte's 30 seconds
        ' for both files.
        Warte(Function() File.Exists(client) AndAlso File.Exists(ordner & "/Hamachi-Setup.exe.log"))
        Assert.Contains("hamachi-2-ui.exe wurde gestartet", File.ReadAllText(client))
        Assert.Contains("Hamachi-Setup.exe wurde gestartet", File.ReadAllText(ordner & "/Hamachi-Setup.exe.log"))
    End Sub
End Class
