Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

''' <summary>
''' The voice server stand-in ($TS3SERVER_STANDIN, from stubs/ts3server/start.sh), started in a
''' temp folder with the program's default ini on a free query port; ended by Dispose.
''' </summary>
Class VoiceServer
    Implements IDisposable
    Public Const Passwort As String = "geheim"
    Public ReadOnly Port As Integer
    Private ReadOnly ordner As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly prozess As Process

    Sub New(Optional blacklist As String = "")
        Port = FreierPort()
        Directory.CreateDirectory(ordner)
        Dim ini As String = Text.Encoding.UTF8.GetString(TS3ServerCreator.My.Resources.ts3server)
        File.WriteAllText(Path.Combine(ordner, "Ts3Server.INI"), ini.Replace("query_port=10011", "query_port=" & Port))
        File.WriteAllText(Path.Combine(ordner, "query_ip_blacklist.txt"), blacklist)
        prozess = Process.Start(New ProcessStartInfo(Environment.GetEnvironmentVariable("TS3SERVER_STANDIN"),
            "inifile=Ts3Server.INI serveradmin_password=" & Passwort) With {.WorkingDirectory = ordner, .UseShellExecute = False})
        Bereit(ordner)
    End Sub

    ''' <summary>Waits until the server in the folder logs that its query port listens.</summary>
    Shared Sub Bereit(ordner As String)
        Dim logs As String = Path.Combine(ordner, "logs")
        Dialoge.Warte(Function() Directory.Exists(logs) AndAlso Directory.GetFiles(logs).Any(Function(f) Gelesen(f).Contains("listening")))
    End Sub

    ''' <summary>
    ''' Clicks ServerStarten, hands the ts3server process that the click started to the step, and
    ''' ends that process afterwards, also when the step fails.
    ''' </summary>
    Shared Sub Gestartet(hs As HS, schritt As Action(Of Process))
        Dim vorher As Integer() = Process.GetProcessesByName("ts3server").Select(Function(p) p.Id).ToArray()
        hs.ServerStartenbtn.PerformClick()
        Dim server As Process = Nothing
        Dialoge.Warte(Function()
                          server = Process.GetProcessesByName("ts3server").FirstOrDefault(Function(p) Not vorher.Contains(p.Id))
                          Return server IsNot Nothing
                      End Function)
        Assert.NotNull(server)
        Try
            schritt(server)
        Finally
            If Not server.HasExited Then server.Kill()
        End Try
    End Sub

    Shared Function FreierPort() As Integer
        Dim frei As New TcpListener(IPAddress.Loopback, 0)
        frei.Start()
        FreierPort = CType(frei.LocalEndpoint, IPEndPoint).Port
        frei.Stop()
    End Function

    Private Shared Function Gelesen(datei As String) As String
        Using leser As New StreamReader(New FileStream(datei, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return leser.ReadToEnd()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        prozess.Kill()
        prozess.WaitForExit()
        Directory.Delete(ordner, True)
    End Sub
End Class

''' <summary>
''' Drives the program's forms like a user: runs a step with the WinForms synchronization context
''' that Application.Run would have, answers every modal dialog (MsgBox, Programmfehler) with
''' "Yes" from a timer and keeps its text, and pumps messages until a condition holds. A file
''' dialog gets the file typed into its name box and is opened; the file's folder must hold no pictures.
''' </summary>
Module Dialoge
    Function Bediene(schritt As Action, Optional fertig As Func(Of Boolean) = Nothing, Optional datei As String = Nothing) As List(Of String)
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Dim texte As New List(Of String)
        ' Mono's file dialog opens in the folder it used last, and hangs when it closes while it still
        ' draws the thumbnails of pictures there: it opens in the file's own folder instead.
        If datei IsNot Nothing Then Type.GetType("System.Windows.Forms.MWFConfig, System.Windows.Forms").GetMethod("SetValue").Invoke(Nothing, {"FileDialog", "LastFolder", Path.GetDirectoryName(datei)})
        Using timer As New Windows.Forms.Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.DialogResult = DialogResult.None).ToList()
                                           Dim namensfeld = dialog.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown)
                                           If namensfeld IsNot Nothing Then
                                               namensfeld.Text = datei
                                               CType(dialog.AcceptButton, Button).PerformClick()
                                               Continue For
                                           End If
                                           Dim feld = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                           texte.Add(If(feld Is Nothing, dialog.Text, CStr(feld.GetValue(dialog))))
                                           dialog.DialogResult = DialogResult.Yes
                                       Next
                                   End Sub
            timer.Start()
            schritt()
            If fertig IsNot Nothing Then Warte(fertig)
        End Using
        Return texte
    End Function

    Sub Warte(fertig As Func(Of Boolean))
        Dim bis As DateTime = DateTime.Now.AddSeconds(30)
        While Not fertig() AndAlso DateTime.Now < bis
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub
End Module
