' Manages one query connection to a voice server through TS3QueryLib. Main checks an address:port
' string and stores the login data in module state, and Connect opens an AsyncTcpDispatcher. The
' ReadyForSendingCommands handler then logs in, selects virtual server 1 and reads the version.
' Each request method first asks testconn whether the session is gone, then wraps the shared
' dispatcher in a new QueryRunner, stores it in the QueryRunner property and sends its request.
' The close, ban and socket-error handlers all run Disconnect, which disposes the runner and drops
' the dispatcher, so testconn reports no connection afterwards.
Imports System.Net.Sockets
Imports TS3QueryLib.Core
Imports TS3QueryLib.Core.Communication
Imports TS3QueryLib.Core.Common
Imports TS3QueryLib.Core.Common.Responses
Imports TS3QueryLib.Core.Server
Imports TS3QueryLib.Core.Server.Entities
Imports TS3QueryLib.Core.Server.Responses

Friend Module Query

    ''' <summary>
    ''' Declared WithEvents so the four Handles methods below are bound to whichever dispatcher is
    ''' assigned here; assigning Nothing in Disconnect detaches them from the old one.
    ''' </summary>
    Private WithEvents QueryDispatcher As AsyncTcpDispatcher
    ''' <summary>
    ''' Shared by all request methods: each one replaces it with a new runner over QueryDispatcher,
    ''' and Disconnect sets it to Nothing, which is the state testconn checks.
    ''' </summary>
    Public Property QueryRunner As QueryRunner
    Public Property ServerAddress As String
    ''' <summary>
    ''' Used with Name in the Login call once the dispatcher raises ReadyForSendingCommands.
    ''' </summary>
    Public Property passwort As String
    Public Property Name As String
    Public Property Port As UShort

    Delegate Sub command()

    Public Sub Main(IPin As String, Passwortin As String, namein As String)
        If Not IPin.Contains(":") Then
            MsgBox("Die Adresse ist nicht im richtigen Format angegeben: (IP-Adresse:Port)", MsgBoxStyle.Critical)
        Else
            ' Only the first two parts are read, so anything after a second colon is ignored.
            Dim ipinsplitted As String() = IPin.Split(New Char() {":"c})
            Dim portin As UInt16
            ' A non-numeric port or one above 65535 is the wrong format as well.
            If Not UInt16.TryParse(ipinsplitted(1), portin) Then
                MsgBox("Die Adresse ist nicht im richtigen Format angegeben: (IP-Adresse:Port)", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ServerAddress = ipinsplitted(0)
            Port = portin
            passwort = Passwortin
            Name = namein
            ' Closes a connection that is still open, then empties the console so each connection
            ' attempt starts with a fresh log.
            Disconnect()
            clearen(True)
            Run()
        End If
    End Sub

    ''' <summary>
    ''' True also empties the console. In every case the connection info text is reset to the
    ''' not-connected text, so the event handlers pass False to keep their last log line visible.
    ''' </summary>
    Private Sub clearen(clearbox As Boolean)
        If clearbox = True Then
            HS.Query_konsole_Box.Text = Nothing
        End If

        HS.Conninfos.Text = "Verbindungs-Informationen:" + vbCrLf + "Nicht verbunden"
    End Sub

    Sub Program(ByVal serverAddress As String, ByVal port As UInt16)
        serverAddress = serverAddress
        port = port
    End Sub


    Sub Run()
        Connect()

    End Sub

    ' Connects to the voice server.
    Sub Connect()
        ' Connect returns before the session exists. Login and server selection happen later, when
        ' the dispatcher raises ReadyForSendingCommands.
        QueryDispatcher = New AsyncTcpDispatcher(ServerAddress, Port)
        Log("Verbinde zu: " + ServerAddress + ":" + Port.ToString)
        QueryDispatcher.Connect()
    End Sub

    ''' <summary>
    ''' Appends the line, then on every call passes the whole console box with each fixed status
    ''' phrase and its colour to Mark_log_Konsole, not just the new line.
    ''' </summary>
    Private Sub Log(input As String)
        HS.Query_konsole_Box.Text += input + vbCrLf
        HS.Mark_log_Konsole(HS.Query_konsole_Box, "Verbindung abgeschlossen", Color.Green)
        HS.Mark_log_Konsole(HS.Query_konsole_Box, "error id=0 msg=ok", Color.Green)
        HS.Mark_log_Konsole(HS.Query_konsole_Box, "Sende Command: ", Color.Orange)
        HS.Mark_log_Konsole(HS.Query_konsole_Box, "Connection to server closed/lost.", Color.Red)
        HS.Mark_log_Konsole(HS.Query_konsole_Box, "You're account was banned!", Color.Red)
        HS.Mark_log_Konsole(HS.Query_konsole_Box, "Verbindungsfehler! Verbindung konnte nicht gehalten werden! Socket Error Code: ", Color.Red)
        HS.Mark_log_Konsole(HS.Query_konsole_Box, "Server Verbindung geschlossen", Color.Red)
    End Sub

    ''' <summary>
    ''' Returns True when there is no usable session: either the runner is disposed, or it is
    ''' Nothing and reading IsDisposed throws NullReferenceException. Any other exception shows the
    ''' error dialog, and the function falls through to its end, which returns False.
    ''' </summary>
    Public Function testconn() As Boolean
        Try
            If QueryRunner.IsDisposed Then
                Return True
            Else : Return False
            End If
        Catch ex As NullReferenceException
            Return True
        Catch ex As Exception
            Programmfehler.showerror(Err.Description, Err.Erl, Err.LastDllError, Err.Number, Err.Source, Err.GetException.ToString, Err.HelpFile)
            Programmfehler.ShowDialog()
            Exit Try
        End Try
    End Function
    ' Sends a custom raw message.
    Sub [Sent](input As String)
        Try
            If testconn() = True Then
                Exit Sub
            End If
            ' A fresh runner over the same dispatcher replaces the one held in the shared
            ' property.
            QueryRunner = New QueryRunner(QueryDispatcher)
            'Not recommended, please use typed APIs
            Log("Sende Command: " + input)
            HS.Mark_log_Konsole(HS.Query_konsole_Box, "Sende Command: " + input, Color.Orange)
            Dim result As String = QueryRunner.SendRaw(input)
            ' Log output of the server
            Log(result)
        Catch ex As Exception
            Programmfehler.showerror(Err.Description, Err.Erl, Err.LastDllError, Err.Number, Err.Source, Err.GetException.ToString, Err.HelpFile)
            Programmfehler.ShowDialog()
        End Try

    End Sub

    ''' <summary>
    ''' Returns the server's response text, Nothing when not connected, or the exception message on
    ''' failure. After a successful call the other query views and the info text are refreshed in a
    ''' fixed order.
    ''' </summary>
    Public Function AddClientToServerGroup(id As UInt32, servergroupid As UInt32)
        Try
            If testconn() = True Then
                Return Nothing
            End If
            QueryRunner = New QueryRunner(QueryDispatcher)
            Dim fertig As String = QueryRunner.AddClientToServerGroup(id, servergroupid).ResponseText
            QueryUser.akt()
            QueryServerGruppen.akt()
            QueryChannels.akt()
            Act_Infos()
            QueryServer.akt()
            Return fertig
        Catch ex As Exception
            Return ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Follows the same flow as AddClientToServerGroup: it looks up client ids for a unique id,
    ''' refreshes the views and returns the raw response text.
    ''' </summary>
    Public Function GetClientIdsByUniqueId(id As String)
        Try
            If testconn() = True Then
                Return Nothing
            End If
            QueryRunner = New QueryRunner(QueryDispatcher)
            Dim fertig As String = QueryRunner.GetClientIdsByUniqueId(id).ResponseText
            QueryUser.akt()
            QueryServerGruppen.akt()
            QueryChannels.akt()
            Act_Infos()
            QueryServer.akt()
            Return fertig
        Catch ex As Exception
            Return ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Builds the multi-line server summary into queryInfo. Each line calls GetServerInfo again,
    ''' and the last line adds the database version from GetInstanceInfo. On error the summary is
    ''' replaced by the message. The function itself returns Nothing on every path.
    ''' </summary>
    Public Function Act_Infos()
        Try
            If testconn() = True Then
                Return Nothing
            End If
            QueryRunner = New QueryRunner(QueryDispatcher)
            ' Starts as Nothing. VB string concatenation treats Nothing as empty, so the first +=
            ' gives just the new text.
            Dim Info As String = Nothing
            Info += "Aktuell Online: " & QueryRunner.GetServerInfo.NumberOfClientsOnline & vbCrLf
            Info += "Server Ping: " & QueryRunner.GetServerInfo.TotalPing & "ms" & vbCrLf
            Info += "User-Verbindungen hergestellt: " & QueryRunner.GetServerInfo.ClientConnections & vbCrLf
            Info += "Online seit: " & QueryRunner.GetServerInfo.Uptime.TotalHours & "Stunden" & vbCrLf
            Info += "Server Erstellt: " & QueryRunner.GetServerInfo.DateCreatedUtc & vbCrLf
            Info += "Erstellte Channel: " & QueryRunner.GetServerInfo.ChannelsOnline & vbCrLf
            Info += "Host Nachricht: " + QueryRunner.GetServerInfo.HostMessage + vbCrLf
            Info += "Maximale Download Bandbreite: " & QueryRunner.GetServerInfo.MaxDownloadTotalBandwidth & "  Maximale Upload Bandbreite: " & QueryRunner.GetServerInfo.MaxUploadTotalBandwidth & vbCrLf
            Info += "Name: " + QueryRunner.GetServerInfo.Name + vbCrLf
            ' The status enum is written as its number.
            Info += "Server Status: " & CInt(QueryRunner.GetServerInfo.ServerStatus) & vbCrLf
            Info += "Bytes Gedownloaded: " & QueryRunner.GetServerInfo.TotalBytesDownloaded & vbCrLf
            Info += "Bytes Geduploaded: " & QueryRunner.GetServerInfo.TotalBytesUploaded & vbCrLf
            Info += "Version: " + QueryRunner.GetServerInfo.Version + vbCrLf
            Info += "Willkommensnachricht: " + QueryRunner.GetServerInfo.WelcomeMessage + vbCrLf
            Info += "DatenbankVersion: " & QueryRunner.GetInstanceInfo.DatabaseVersion
            HS.queryInfo.Text = Info
        Catch ex As Exception
            HS.queryInfo.Text = "Fehler beim abrufen der Infos! Fehler: " + ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Dispatches by numeric code: 0 add group, 1 remove client from group, 2 delete group, 3 add
    ''' client to group, 4 list group permissions, 5 delete channel, 6 channel info, 7 stop a
    ''' virtual server, 8 start one, 9 select one. String1 and String2 are converted implicitly to
    ''' each library call's parameter types. A code outside 0 to 9 leaves erg as Nothing but still
    ''' refreshes the views.
    ''' </summary>
    Public Function RunCommand(command As Integer, ByVal String1 As String, ByVal String2 As String)

        Try
            If testconn() = True Then
                Return Nothing
            End If
            Dim erg As String
            QueryRunner = New QueryRunner(QueryDispatcher)
            Select Case command
                Case 0
                    erg = QueryRunner.AddServerGroup(String1).ResponseText
                Case 1
                    erg = QueryRunner.DeleteClientFromServerGroup(String1, String2).ResponseText
                Case 2
                    erg = QueryRunner.DeleteServerGroup(String1, String2).ResponseText
                Case 3
                    erg = QueryRunner.AddClientToServerGroup(String1, String2).ResponseText
                Case 4
                    ' Each permission becomes one line, such as "Id: 5 Value: 75 Negated: False".
                    ' An empty list leaves erg as Nothing.
                    Dim permissionsList As List(Of Permission) = QueryRunner.GetServerGroupPermissionList(String1, String2).ToList()
                    For Each permission As Permission In permissionsList
                        erg += "Id: " + permission.Id.ToString + " Value: " + permission.Value.ToString + " Negated: " + permission.Negated.ToString + vbCrLf
                    Next
                Case 5
                    erg = QueryRunner.DeleteChannel(String1).ResponseText
                Case 6
                    erg = QueryRunner.GetChannelInfo(String1).ResponseText
                Case 7
                    erg = QueryRunner.StopVirtualServer(String1).ResponseText
                Case 8
                    erg = QueryRunner.StartVirtualServer(String1).ResponseText
                Case 9
                    erg = QueryRunner.SelectVirtualServerById(String1).ResponseText
            End Select
            ' The refresh runs after any command that did not throw, so the other views show the
            ' change.
            QueryUser.akt()
            QueryServerGruppen.akt()
            QueryChannels.akt()
            Act_Infos()
            QueryServer.akt()
            Return erg
        Catch ex As Exception
            Return ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Each row is a String array of id, name, maximum clients, clients online, port and uptime. An
    ''' entry whose conversion throws, such as ToString on a Nothing field, is skipped silently.
    ''' When not connected the function returns Nothing; an outer failure shows the error dialog and
    ''' also ends with Nothing.
    ''' </summary>
    Public Function serverlist() As List(Of Array)
        Try
            If testconn() = True Then
                Return Nothing
            End If
            QueryRunner = New QueryRunner(QueryDispatcher)
            Dim serverstring As List(Of ServerListItem) = QueryRunner.GetServerList().ToList()
            Dim listeable As New List(Of Array)
            For Each server As ServerListItem In serverstring
                Try
                    Dim erg As String() = {server.ServerId.ToString, server.ServerName.ToString, server.ServerMaximumClientsAllowed.ToString, server.ServerNumberOfClientsOnline.ToString, server.ServerPort.ToString, server.ServerUptime.ToString}
                    listeable.Add(erg)
                Catch ex As Exception

                End Try

            Next

            Return listeable
        Catch ex As Exception
            Programmfehler.showerror(Err.Description, Err.Erl, Err.LastDllError, Err.Number, Err.Source, Err.GetException.ToString, Err.HelpFile)
            Programmfehler.ShowDialog()
        End Try

    End Function

    ''' <summary>
    ''' Rows hold nickname, last IP, unique id, last connection time and database id, taken from the
    ''' client database list. The same skip and Nothing rules apply as in serverlist.
    ''' </summary>
    Public Function Userlist() As List(Of Array)
        Try
            If testconn() = True Then
                Return Nothing
            End If
            QueryRunner = New QueryRunner(QueryDispatcher)
            Dim serverstring As List(Of ClientDbEntry) = QueryRunner.GetClientDatabaseList().ToList()
            Dim listeable As New List(Of Array)
            For Each server As ClientDbEntry In serverstring
                Try
                    Dim erg As String() = {server.NickName.ToString, server.LastIP.ToString, server.UniqueId.ToString, server.LastConnected.ToString, server.DatabaseId.ToString}
                    listeable.Add(erg)
                Catch ex As Exception

                End Try
            Next
            Return listeable
        Catch ex As Exception
            Programmfehler.showerror(Err.Description, Err.Erl, Err.LastDllError, Err.Number, Err.Source, Err.GetException.ToString, Err.HelpFile)
            Programmfehler.ShowDialog()
        End Try

    End Function

    ''' <summary>
    ''' Rows hold name, channel id, spacer flag, needed subscribe power and total clients. The same
    ''' skip and Nothing rules apply as in serverlist.
    ''' </summary>
    Public Function channellist() As List(Of Array)
        Try
            If testconn() = True Then
                Return Nothing
            End If
            QueryRunner = New QueryRunner(QueryDispatcher)
            Dim serverstring As List(Of ChannelListEntry) = QueryRunner.GetChannelList().ToList()
            Dim listeable As New List(Of Array)
            For Each server As ChannelListEntry In serverstring
                Try
                    Dim erg As String() = {server.Name.ToString, server.ChannelId.ToString, server.IsSpacer.ToString, server.NeededSubscribePower.ToString, server.TotalClients.ToString}
                    listeable.Add(erg)
                Catch ex As Exception

                End Try
            Next
            Return listeable
        Catch ex As Exception
            Programmfehler.showerror(Err.Description, Err.Erl, Err.LastDllError, Err.Number, Err.Source, Err.GetException.ToString, Err.HelpFile)
            Programmfehler.ShowDialog()
        End Try

    End Function
    ''' <summary>
    ''' Rows hold server group name, id and icon id. The same skip and Nothing rules apply as in
    ''' serverlist.
    ''' </summary>
    Public Function Gruppen() As List(Of Array)
        Try
            If testconn() = True Then
                Return Nothing
            End If
            QueryRunner = New QueryRunner(QueryDispatcher)
            Dim serverstring As List(Of ServerGroup) = QueryRunner.GetServerGroupList().ToList()
            Dim listeable As New List(Of Array)
            For Each server As ServerGroup In serverstring
                Try
                    Dim erg As String() = {server.Name.ToString, server.Id.ToString, server.IconId.ToString}
                    listeable.Add(erg)
                Catch ex As Exception

                End Try
            Next
            Return listeable
        Catch ex As Exception
            Programmfehler.showerror(Err.Description, Err.Erl, Err.LastDllError, Err.Number, Err.Source, Err.GetException.ToString, Err.HelpFile)
            Programmfehler.ShowDialog()
        End Try

    End Function

    ''' <summary>
    ''' Runs once the dispatcher can take commands. It logs in with Name and passwort, shows the
    ''' login reply in a message box, selects virtual server 1 and then reads the server version.
    ''' </summary>
    Private Sub QueryDispatcher_ReadyForSendingCommands() Handles QueryDispatcher.ReadyForSendingCommands
        QueryRunner = New QueryRunner(QueryDispatcher)
        ' Do logon
        Log("Führe Login aus")
        MsgBox("Passwort: " + vbCrLf + QueryRunner.Login(Name, passwort).ResponseText, MsgBoxStyle.Information)

        Dim response As SimpleResponse = QueryRunner.SelectVirtualServerById(1)
        Log("Wähle VirtuellenServer mit der ID = 1")
        ' Select server 1 for creator.
        ' Get a response object.
        Dim serverVersionResponse As VersionResponse = QueryRunner.GetVersion()
        ' TS3QueryLib does not throw exceptions. If something fails,
        ' the reponse's IsErroneous-Flag will be set to true, and the
        ' ErrorMessage-Property contains the error message.
        If serverVersionResponse.IsErroneous Then
            ' Closes the half set-up session, so testconn agrees with the status "Nicht verbunden".
            Disconnect()
            ' Logged after Disconnect because Disconnect empties the console; logging first would
            ' erase this message.
            Log("Could not get server version: " + serverVersionResponse.ErrorMessage)
            Return
        End If
        ' Read the required values. The parser will parse them right from the raw string.
        Log("Bekomme Server Informationen")
        Dim versionString As String = serverVersionResponse.Version
        Dim platformString As String = serverVersionResponse.Platform
        Dim buildString As String = serverVersionResponse.Build
        Dim statustext As String = serverVersionResponse.StatusText
        Log("Verbindung abgeschlossen")
        ' The connection info is filled only after a successful version query; until then the
        ' not-connected text set by clearen stays.
        HS.Conninfos.Text = "Verbindungs-Informationen:" + vbCrLf + "Verbunden zu: " + ServerAddress + ":" + Port.ToString + "               Status: " + statustext + vbCrLf + "Server Version: " + versionString + vbCrLf + "Platform: " + platformString + vbCrLf + "Build: " + buildString
        ' The whoami reply goes to the console as it arrives.
        Dim result As String = QueryRunner.SendRaw("whoami")
        Log(result)

    End Sub

    ''' <summary>
    ''' Disconnect empties the console, so the reason is logged after it. clearen(False) then resets
    ''' the info text without erasing that line.
    ''' </summary>
    Private Sub QueryDispatcher_ServerClosedConnection(sender As Object, e As EventArgs) Handles QueryDispatcher.ServerClosedConnection
        Disconnect()
        Log("Connection to server closed/lost.")
        clearen(False)
    End Sub

    ''' <summary>
    ''' Uses the same teardown order as ServerClosedConnection when the dispatcher reports a ban.
    ''' </summary>
    Private Sub QueryDispatcher_BanDetected(sender As Object, e As TS3QueryLib.Core.Common.EventArgs(Of SimpleResponse)) Handles QueryDispatcher.BanDetected
        Disconnect()
        Log("You're account was banned!")
        clearen(False)
    End Sub

    Private Sub QueryDispatcher_SocketError(sender As Object, e As SocketErrorEventArgs) Handles QueryDispatcher.SocketError
        ' A ConnectionReset error returns without tearing down. Every other socket error
        ' disconnects and logs the numeric error code.
        If e.SocketError = SocketError.ConnectionReset Then
            Return
        End If
        Disconnect()
        Log("Verbindungsfehler! Verbindung konnte nicht gehalten werden! Socket Error Code: " & CInt(e.SocketError))
        clearen(False)
    End Sub

    ''' <summary>
    ''' Main calls this before each connection, so it must cope with a runner that is already
    ''' Nothing. Afterwards testconn returns True and every request method stops early.
    ''' </summary>
    Sub Disconnect()
        If QueryRunner IsNot Nothing Then
            QueryRunner.Dispose()
        End If
        ' Assigning Nothing to the WithEvents field detaches its handlers, so later events from
        ' the old dispatcher are not handled here.
        QueryDispatcher = Nothing
        QueryRunner = Nothing
        ' Clearing comes before the closing log line so that line stays in the console.
        clearen(True)
        Log("Server Verbindung geschlossen")
    End Sub

End Module
