Imports System.IO

''' <summary>
''' Main window: a menu bar above the pages of HSControl (Startseite, server settings, log console,
''' query console, Hamachi) and a status line at the bottom.
''' </summary>
Public Class HS
    Dim I As New Infos

    ''' <summary>
    ''' Fills the lists and the status line, then restores a saved login. Aktualisieren catches its
    ''' own errors, so a failed status check or news download still lets the lists below load.
    ''' </summary>
    Private Sub HS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The lists show one entry per line in their single column.
        For Each liste As ListView In {ES_View, Neuigkeiten_View, CommandSammlung}
            liste.View = View.Details
        Next
        Aktualisieren()
        ' Pages are sorted by full path, which inside one folder is file-name order, so
        ' "1_Start.txt" comes before "2_Server.txt". The Tag keeps the path that Seite_Anzeigen
        ' reads back.
        For Each seite As String In Directory.GetFiles(I.Programmpfad() & "/Erste_Schritte", "*.txt").OrderBy(Function(d) d)
            ES_View.Items.Add(Path.GetFileNameWithoutExtension(seite)).Tag = seite
        Next
        For Each zeile As String In File.ReadAllLines(I.Programmpfad() & "/Query_Befehle.txt")
            ' One command per line: name|usage|description.
            Dim teile As String() = zeile.Split("|"c)
            ' The whole split array goes into the Tag. CommandSammlung_SelectedIndexChanged reads
            ' parts 1 and 2, so each line needs at least two "|" to be shown without an index
            ' error.
            CommandSammlung.Items.Add(teile(0)).Tag = teile
        Next
        ' Login_Login_Click stores an empty address when saving is off. An empty address therefore
        ' means nothing was saved, and the box stays unchecked.
        If My.Settings.LoginAdresse <> "" Then
            Loginadresse.Text = My.Settings.LoginAdresse
            LoginName.Text = My.Settings.LoginName
            Loginpasswort.Text = My.Settings.LoginPasswort
            Login_savedata.Checked = True
        End If
        ' Setting the first page raises no SelectedIndexChanged, so this call shows the arrow of
        ' the page TabControl1 starts on.
        TabControl1_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Must be called from inside a Catch block, where Err holds the exception just caught;
    ''' Err.GetException is read unconditionally.
    ''' </summary>
    Private Sub Fehler()
        Programmfehler.showerror(Err.Description, Err.Erl, Err.LastDllError, Err.Number, Err.Source, Err.GetException.ToString, Err.HelpFile)
        Programmfehler.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the message and returns False while no server has been created in the program folder.
    ''' </summary>
    Private Function Server_Erstellt() As Boolean
        ' Guards starting the server and saving the settings and IP lists. It only checks that the
        ' folder exists, not what is in it.
        If Directory.Exists(I.Programmpfad() & "/Server") Then Return True
        MsgBox("Es wurde noch kein Server erstellt. Erstelle zuerst einen Server.", MsgBoxStyle.Exclamation)
        Return False
    End Function

    ''' <summary>
    ''' Fills the status line and the news list.
    ''' </summary>
    Private Sub Aktualisieren()
        ' One Try covers every step, so a failure skips all the steps after it. If a news download
        ' fails, the news list keeps its earlier entries, because clearing comes after the
        ' downloads.
        Try
            Network.Text = If(Internet.Check_Internet(), "Verbunden", "Keine Verbindung")
            SConn.Text = If(Internet.Ping_Server(), "Erreichbar", "Nicht erreichbar")
            Version.Text = My.Application.Info.Version.ToString
            Dim neu As String = Internet.Check_Updates()
            Update.Text = neu
            ' A result starting with this prefix is shown as a failure: red, with the full text as
            ' tooltip. Any other text is shown green.
            If neu.StartsWith("Update_ERRROR") Then
                Update.ForeColor = Color.Red
                WarnTip.SetToolTip(Update, neu)
            Else
                Update.ForeColor = Color.Green
            End If
            Internet.Download_News()
            Internet.Download_News_Images()
            ' The list is cleared before refilling so repeated refreshes don't duplicate entries.
            ' Without a Text_News folder it stays empty.
            Neuigkeiten_View.Items.Clear()
            If Directory.Exists(I.Programmpfad() & "/Text_News") Then
                For Each news As String In Directory.GetFiles(I.Programmpfad() & "/Text_News")
                    Neuigkeiten_View.Items.Add(Path.GetFileNameWithoutExtension(news)).Tag = news
                Next
            End If
        Catch
            Fehler()
        End Try
    End Sub

    Private Sub Akt_Click(sender As Object, e As EventArgs) Handles Akt.Click
        Aktualisieren()
    End Sub

    Private Sub Network_Click(sender As Object, e As EventArgs) Handles Network.Click
        MsgBox(Internet.TestInternetConn(), MsgBoxStyle.Information)
    End Sub

    Private Sub Update_Click(sender As Object, e As EventArgs) Handles Update.Click
        Changelog.open()
    End Sub

    ''' <summary>
    ''' Opens a news or first-steps page in Info_Seite: its file name is the title, and its pictures
    ''' are the files in Images whose names start with the title and "_".
    ''' </summary>
    Private Sub Seite_Anzeigen(sender As Object, e As EventArgs) Handles Neuigkeiten_View.SelectedIndexChanged, ES_View.SelectedIndexChanged
        Dim liste As ListView = sender
        ' SelectedIndexChanged also fires when the old selection is dropped before the new one is
        ' set. That call finds no selected item and returns.
        If liste.SelectedItems.Count = 0 Then Exit Sub
        Try
            Dim titel As String = liste.SelectedItems(0).Text
            Info_Seite.Titel.Text = titel
            ' The Tag holds the full file path stored when the list was filled.
            Info_Seite.A_Text.Text = File.ReadAllText(liste.SelectedItems(0).Tag)
            ' Pictures belong to a page by name: for the title "Server", "Server_1.png" and
            ' "Server_2.png" match, sorted by path. Only the first three are shown, and boxes
            ' without a match are emptied.
            Dim bilder As String() = Directory.GetFiles(I.Programmpfad() & "/Images", titel & "_*").OrderBy(Function(d) d).ToArray
            Dim boxen As PictureBox() = {Info_Seite.Bild1, Info_Seite.Bild2, Info_Seite.Bild3}
            For nr As Integer = 0 To boxen.Length - 1
                ' Image.FromFile keeps each picture file open until its Image is disposed.
                boxen(nr).Image = If(nr < bilder.Length, Image.FromFile(bilder(nr)), Nothing)
            Next
            Info_Seite.Show()
        Catch
            Fehler()
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        HSControl.SelectedTab = Startseite
    End Sub

    Private Sub Settingbtn_Click(sender As Object, e As EventArgs) Handles Settingbtn.Click
        HSControl.SelectedTab = Settings
    End Sub

    Private Sub LogKonsole_Click(sender As Object, e As EventArgs) Handles LogKonsole.Click
        HSControl.SelectedTab = Konsole
    End Sub

    Private Sub KonsoleBtn_Click(sender As Object, e As EventArgs) Handles KonsoleBtn.Click
        HSControl.SelectedTab = QueryKonsole
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        HSControl.SelectedTab = Hamachi
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        ' Reuses the error window for a support request, filling its error fields with fixed texts
        ' and 0.
        Programmfehler.showerror("Support-Anfrage", "", "", 0, "Support", "", "")
        Programmfehler.ShowDialog()
    End Sub

    ''' <summary>
    ''' Loads what the chosen page shows: the server's settings and IP lists, or its log.
    ''' </summary>
    Private Sub HSControl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles HSControl.SelectedIndexChanged
        Try
            If HSControl.SelectedTab Is Settings Then
                Einstellungen.Read_Out_Settings(I.Programmpfad() & "/Server/Ts3Server.INI")
                Allowed_IP_I.Text = Einstellungen.Get_Whitelist(I.Programmpfad() & "/Server/query_ip_whitelist.txt")
                Unallowed_ips_I.Text = Einstellungen.Get_blacklist(I.Programmpfad() & "/Server/query_ip_blacklist.txt")
            ElseIf HSControl.SelectedTab Is Konsole Then
                ' The watcher is made once, and only when the logs folder exists. If the folder
                ' appears later, the next visit to the page creates it. SynchronizingObject = Me
                ' raises its events on the window's thread, so Log_Laden may touch the controls.
                If logwatcher Is Nothing AndAlso Directory.Exists(I.Programmpfad() & "/Server/logs") Then
                    logwatcher = New FileSystemWatcher(I.Programmpfad() & "/Server/logs") With {.SynchronizingObject = Me, .EnableRaisingEvents = True}
                End If
                ' The log reloads on every visit to the page, whether or not the watcher exists.
                Log_Laden()
            End If
        Catch
            Fehler()
        End Try
    End Sub

    ' --- Server ---

    Private Sub ServerErstellenbtn_Click(sender As Object, e As EventArgs) Handles ServerErstellenbtn.Click
        Erstellen.Show()
    End Sub

    Private Sub ServerStartenbtn_Click(sender As Object, e As EventArgs) Handles ServerStartenbtn.Click
        If Not Server_Erstellt() Then Exit Sub
        Try
            ' The password typed in Erstellen, which it writes to Login.INI as [Passwort] Wert=.
            Dim passwort As String = File.ReadAllLines(I.Programmpfad() & "/Server/Login.INI").First(Function(zeile) zeile.StartsWith("Wert=")).Substring(5)
            Dim start As New ProcessStartInfo(I.Programmpfad() & "/Server/ts3server.exe", "inifile=Ts3Server.INI serveradmin_password=" & passwort)
            ' The relative inifile=Ts3Server.INI is resolved against the working directory, so
            ' that directory must be the Server folder.
            start.WorkingDirectory = I.Programmpfad() & "/Server"
            Process.Start(start)
        Catch
            Fehler()
        End Try
    End Sub

    Private Sub ServerStoppenbtn_Click(sender As Object, e As EventArgs) Handles ServerStoppenbtn.Click
        ServerStoppen.ShowDialog()
    End Sub

    ' --- Server settings ---

    ''' <summary>
    ''' The side panels in the order of TabControl1's pages; a click on a panel or on its label or
    ''' picture picks that page.
    ''' </summary>
    Private Sub Seitenpanel_Click(sender As Object, e As EventArgs) Handles Verbindungspanel.Click, Verbindungbtn.Click, PictureBox1.Click,
            Sourcepanel.Click, Dateibtn.Click, PictureBox2.Click, Abfragepanel.Click, Abfragebtn.Click, PictureBox4.Click,
            Dateipanel.Click, Filetbtn.Click, PictureBox3.Click, Datenbankpanel.Click, Datenbankbutton.Click, PictureBox6.Click,
            Logspanel.Click, Logsbtn.Click, PictureBox5.Click, whitelistpanel.Click, Whitelistbtn.Click, PictureBox8.Click,
            blacklistpanel.Click, blacklistbtn.Click, PictureBox7.Click
        Dim panels As Control() = {Verbindungspanel, Sourcepanel, Abfragepanel, Dateipanel, Datenbankpanel, Logspanel, whitelistpanel, blacklistpanel}
        ' A label's or picture's Parent is its panel, and the panel's position in the array is the
        ' page index. A click on PictureBox3 gives Dateipanel, index 3, the fourth page. The array
        ' order must match TabControl1's page order.
        TabControl1.SelectedIndex = Array.IndexOf(panels, If(TypeOf sender Is Panel, sender, sender.Parent))
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The arrow labels are in the same order as the panels. Only the one at the selected index
        ' is visible, and none when the index is -1.
        Dim pfeile As Label() = {Label36, Label2, Label6, Label4, Label10, Label8, Label33, Label31}
        For nr As Integer = 0 To pfeile.Length - 1
            pfeile(nr).Visible = (nr = TabControl1.SelectedIndex)
        Next
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click, PictureBox9.Click
        If Not Server_Erstellt() Then Exit Sub
        Try
            ' The confirmation appears only when Ride_Settings raises no exception; otherwise
            ' Fehler shows the error.
            Einstellungen.Ride_Settings(I.Programmpfad() & "/Server/Ts3Server.INI")
            MsgBox("Die Einstellungen wurden gespeichert.", MsgBoxStyle.Information)
        Catch
            Fehler()
        End Try
    End Sub

    Private Sub Save_Whitelist_Click(sender As Object, e As EventArgs) Handles Save_Whitelist.Click
        If Not Server_Erstellt() Then Exit Sub
        ' Overwrites the whole file with the box text. HSControl_SelectedIndexChanged reads it
        ' back on the next visit to the settings page.
        File.WriteAllText(I.Programmpfad() & "/Server/query_ip_whitelist.txt", Allowed_IP_I.Text)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not Server_Erstellt() Then Exit Sub
        ' Works as the whitelist save does, for the blacklist file.
        File.WriteAllText(I.Programmpfad() & "/Server/query_ip_blacklist.txt", Unallowed_ips_I.Text)
    End Sub

    Private Sub Label102_Click(sender As Object, e As EventArgs) Handles Label102.Click
        Clipboard.SetText(Private_IP.Text)
    End Sub

    Private Sub Label103_Click(sender As Object, e As EventArgs) Handles Label103.Click
        Clipboard.SetText(Network_IP.Text)
    End Sub

    Private Sub PictureBox17_Click(sender As Object, e As EventArgs) Handles PictureBox17.Click
        ' Asks the provider and host stored in the settings for the external address and shows the
        ' result.
        Network_IP.Text = I.GetExternalIP(My.Settings.IPProvider, My.Settings.IPProviderHost)
    End Sub

    ''' <summary>
    ''' Reads the clicked label aloud; these labels have the tooltip "Klicke um Text vorzulesen".
    ''' </summary>
    Private Sub Label43_Click(sender As Object, e As EventArgs) Handles Label43.Click, Label46.Click, Label48.Click, Label50.Click,
            Label52.Click, Label55.Click, Label57.Click, Label60.Click, Label62.Click, Label64.Click, Label67.Click, Label70.Click,
            Label72.Click, Label75.Click, Label77.Click, Label78.Click, Label80.Click, Label84.Click, Label85.Click, Label88.Click,
            Label91.Click, Label93.Click, Label95.Click, Label100.Click, Label106.Click
        Try
            ' Late-bound COM call to the Windows speech object. With default flags Speak waits
            ' until the text has been read, so the window is busy meanwhile. An error, such as a
            ' missing speech engine, goes to Fehler.
            CreateObject("SAPI.SpVoice").Speak(sender.Text)
        Catch
            Fehler()
        End Try
    End Sub

    ' --- Log console ---

    ''' <summary>
    ''' Shows the newest log file of the server, coloured when "Log mit Farben" is checked.
    ''' </summary>
    Private Sub Log_Laden()
        If Not Directory.Exists(I.Programmpfad() & "/Server/logs") Then Exit Sub
        ' Takes the newest file by last write time. LastOrDefault gives Nothing on an empty
        ' folder, and the next line then leaves the box unchanged.
        Dim neuester As FileInfo = New DirectoryInfo(I.Programmpfad() & "/Server/logs").GetFiles().OrderBy(Function(d) d.LastWriteTimeUtc).LastOrDefault
        If neuester Is Nothing Then Exit Sub
        ' The server keeps the file open for writing.
        Using leser As New StreamReader(New FileStream(neuester.FullName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            ' The whole file is read each time, so every change reloads the full log.
            Log_Konsole_Inhalt = leser.ReadToEnd
        End Using
        ' Replacing Text drops all colours, so marking runs again after each load. With the box
        ' unchecked the text stays plain.
        KonsoleBox.Text = Log_Konsole_Inhalt
        If Farbig_Log_Konsole.Checked Then
            Mark_log_Konsole(KonsoleBox, "INFO", Color.Green)
            Mark_log_Konsole(KonsoleBox, "WARNING", Color.Orange)
            Mark_log_Konsole(KonsoleBox, "ERROR", Color.Red)
        End If
    End Sub

    ''' <summary>
    ''' Both a new log file and writes to an existing one trigger a reload, and Log_Laden always
    ''' picks the newest file. Only IOException is ignored; other errors go up to the caller.
    ''' </summary>
    Private Sub logwatcher_Changed(sender As Object, e As FileSystemEventArgs) Handles logwatcher.Changed, logwatcher.Created
        Try
            Log_Laden()
        Catch ex As IOException
            ' The server may be writing; the next change reads the file again.
        End Try
    End Sub

    ''' <summary>
    ''' Colours every occurrence of text in the box.
    ''' </summary>
    Public Sub Mark_log_Konsole(box As RichTextBox, text As String, colour As Color)
        ' MatchCase keeps lowercase "info" in message text uncoloured. Find gives -1 when nothing
        ' more matches, which ends the loop.
        Dim start As Integer = box.Find(text, 0, RichTextBoxFinds.MatchCase)
        While start >= 0
            box.Select(start, text.Length)
            box.SelectionColor = colour
            ' Stops once a match ends at the last character, so the next search never starts past
            ' the text. In "INFO x INFO" (11 characters) the matches are at 0 and 7, and 7 + 4 =
            ' 11 ends the loop. The last match stays selected.
            If start + text.Length >= box.TextLength Then Exit While
            start = box.Find(text, start + text.Length, RichTextBoxFinds.MatchCase)
        End While
    End Sub

    Private Sub Schrift_Waehlen(box As RichTextBox)
        ' The dialog opens with the box's current font; Cancel leaves it unchanged.
        Dim dialog As New FontDialog With {.Font = box.Font}
        If dialog.ShowDialog = DialogResult.OK Then box.Font = dialog.Font
    End Sub

    Private Sub Text_Speichern(box As RichTextBox)
        ' Both consoles save through here, with the default name Log.txt.
        Dim dialog As New SaveFileDialog With {.Filter = "Textdatei|*.txt|Alle Dateien|*.*", .FileName = "Log.txt"}
        If dialog.ShowDialog = DialogResult.OK Then File.WriteAllText(dialog.FileName, box.Text)
    End Sub

    Private Sub Font_Log_Konsole_Click(sender As Object, e As EventArgs) Handles Font_Log_Konsole.Click
        Schrift_Waehlen(KonsoleBox)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Text_Speichern(KonsoleBox)
    End Sub

    ' --- Query console ---

    Private Sub Login_Login_Click(sender As Object, e As EventArgs) Handles Login_Login.Click
        ' Settings are saved before the connection attempt, so they are remembered or cleared even
        ' when the login fails. The empty values are what HS_Load treats as nothing saved.
        Dim speichern As Boolean = Login_savedata.Checked
        My.Settings.LoginAdresse = If(speichern, Loginadresse.Text, "")
        My.Settings.LoginName = If(speichern, LoginName.Text, "")
        My.Settings.LoginPasswort = If(speichern, Loginpasswort.Text, "")
        My.Settings.Save()
        Try
            ' Query.Main takes address, password and name in that order.
            Query.Main(Loginadresse.Text, Loginpasswort.Text, LoginName.Text)
            If Not Query.testconn() Then TabControl2.SelectedTab = Query_Konsole
        Catch
            Fehler()
        End Try
    End Sub

    Private Sub Login_Forgetpasswort_Click(sender As Object, e As EventArgs) Handles Login_Forgetpasswort.Click
        ' Shows My.Settings.PW, which this window never writes; the login password above is kept
        ' in LoginPasswort.
        If String.IsNullOrEmpty(My.Settings.PW) Then
            MsgBox("Es ist kein Passwort gespeichert.", MsgBoxStyle.Information)
        Else
            MsgBox("Dein gespeichertes Passwort: " & My.Settings.PW, MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub PictureBox14_Click(sender As Object, e As EventArgs) Handles PictureBox14.Click
        Loginadresse.Text = ""
    End Sub

    Private Sub PictureBox15_Click(sender As Object, e As EventArgs) Handles PictureBox15.Click
        Loginpasswort.Text = ""
    End Sub

    Private Sub PictureBox16_Click(sender As Object, e As EventArgs) Handles PictureBox16.Click
        LoginName.Text = ""
    End Sub

    Private Sub LoginName_Click(sender As Object, e As EventArgs) Handles LoginName.Click
        ' Clears the box only while it still shows the hint "LoginName:".
        If LoginName.Text = "LoginName:" Then LoginName.Text = ""
    End Sub

    Private Sub Queryinputbox_KeyDown(sender As Object, e As KeyEventArgs) Handles Queryinputbox.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        ' SuppressKeyPress keeps Enter from reaching the box, so no line break or beep follows.
        e.SuppressKeyPress = True
        ' Sends the line as typed and empties the box for the next command.
        Query.Sent(Queryinputbox.Text)
        Queryinputbox.Text = ""
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Query.Disconnect()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Text_Speichern(Query_konsole_Box)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Schrift_Waehlen(Query_konsole_Box)
    End Sub

    Private Sub CommandSammlung_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CommandSammlung.SelectedIndexChanged
        If CommandSammlung.SelectedItems.Count = 0 Then Exit Sub
        Dim befehl As String() = CommandSammlung.SelectedItems(0).Tag
        ' Shows the usage, a blank line, then the description, from the parts stored in HS_Load.
        Commandoutput.Text = befehl(1) & vbCrLf & vbCrLf & befehl(2)
        ' The send button stays hidden until a command is chosen.
        sendBefehlbtn.Visible = True
    End Sub

    Private Sub sendBefehlbtn_Click(sender As Object, e As EventArgs) Handles sendBefehlbtn.Click
        If CommandSammlung.SelectedItems.Count = 0 Then Exit Sub
        ' Only copies the usage into the input box; it is sent when Enter is pressed there.
        Queryinputbox.Text = CommandSammlung.SelectedItems(0).Tag(1)
        TabControl2.SelectedTab = Query_Konsole
    End Sub

    ''' <summary>
    ''' Refreshes the list of a query console page from the connected server.
    ''' </summary>
    Private Sub Liste_Laden(seite As TabPage)
        ' TabPage6 refreshes only on a page change, because TabPage_Click doesn't handle its
        ' clicks. Any other page loads nothing.
        If seite Is TabPage2 Then
            QueryUser.akt()
        ElseIf seite Is TabPage3 Then
            QueryServerGruppen.akt()
        ElseIf seite Is TabPage4 Then
            QueryChannels.akt()
        ElseIf seite Is TabPage5 Then
            Query.Act_Infos()
        ElseIf seite Is TabPage6 Then
            QueryServer.akt()
        End If
    End Sub

    Private Sub TabControl2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl2.SelectedIndexChanged
        Liste_Laden(TabControl2.SelectedTab)
    End Sub

    ''' <summary>
    ''' A click on an empty area of one of these pages fetches its list again.
    ''' </summary>
    Private Sub TabPage_Click(sender As Object, e As EventArgs) Handles TabPage2.Click, TabPage3.Click, TabPage4.Click, TabPage5.Click
        Liste_Laden(sender)
    End Sub

    ' --- Hamachi ---

    ''' <summary>
    ''' Downloads the Hamachi installer from its address into the program folder and starts it.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            ' The file name is the last segment of the download address's path. For example,
            ' "/files/setup.msi" becomes setup.msi in the program folder.
            Dim ziel As String = I.Programmpfad() & "/" & Path.GetFileName(New Uri(My.Settings.HamachiDownload).LocalPath)
            ' Passes no user name or password, shows no progress dialog, uses a 100000 ms timeout
            ' and overwrites an existing file. The call blocks until the download ends.
            My.Computer.Network.DownloadFile(My.Settings.HamachiDownload, ziel, "", "", False, 100000, True)
            ' Opens the downloaded file through the shell.
            Process.Start(ziel)
        Catch
            Fehler()
        End Try
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Try
            ' Starts the client from the path in the settings; a wrong path goes to Fehler.
            Process.Start(My.Settings.HamachiClient)
        Catch
            Fehler()
        End Try
    End Sub
End Class
