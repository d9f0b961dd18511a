' Stand-in for the voice server: one query connection. Sends the greeting ("TS3" and a welcome
' line), or a ban error line to an address of the blacklist that the whitelist does not hold, then
' answers each command line: data as "key=value" pairs (values escaped), records separated by "|",
' and an "error id=… msg=…" line to close every reply.
Imports System.Globalization
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Class Session
    Private Const NL As String = vbLf & vbCr
    Private Shared lastId As Integer
    Private ReadOnly client As TcpClient
    Public ReadOnly ClientId As Integer
    Public ReadOnly Address As String
    Public LoggedIn As Boolean
    Public ServerId As UInteger
    ' The parameters of the command being answered: key=value pairs, and the words without "=".
    Private values As Dictionary(Of String, String)
    Private words As List(Of String)

    Private Class Refusal
        Inherits Exception
        Public ReadOnly Id As Integer
        Sub New(id As Integer, text As String)
            MyBase.New(text)
            Me.Id = id
        End Sub
    End Class

    Sub New(client As TcpClient)
        Me.client = client
        ClientId = Threading.Interlocked.Increment(lastId)
        Address = CType(client.Client.RemoteEndPoint, IPEndPoint).Address.ToString()
    End Sub

    Sub Run()
        Using client
            Dim stream = client.GetStream()
            Dim reader As New StreamReader(stream, New UTF8Encoding(False))
            Dim writer As New StreamWriter(stream, New UTF8Encoding(False)) With {.AutoFlush = True, .NewLine = NL}
            Try
                If Addresses("query_ip_blacklist").Contains(Address) AndAlso Not Addresses("query_ip_whitelist").Contains(Address) Then
                    Log("WARNING", "Query", "refused banned address " & Address)
                    writer.WriteLine(Fail(3329, "connection failed, you are banned"))
                    Return
                End If
                Log("INFO", "Query", "query client connected from " & Address)
                writer.WriteLine("TS3")
                writer.WriteLine("Welcome to the query interface of the voice server stand-in.")
                SyncLock Lock
                    Sessions.Add(Me)
                End SyncLock
                Dim line As String = reader.ReadLine()
                While line IsNot Nothing AndAlso Not line.Trim().Equals("quit", StringComparison.OrdinalIgnoreCase)
                    If line.Trim() <> "" Then writer.WriteLine(Answer(line.Trim()))
                    line = reader.ReadLine()
                End While
                If line IsNot Nothing Then writer.WriteLine(Ok())
            Catch ex As IOException
            Catch ex As Exception
                Log("ERROR", "Query", "connection of " & Address & " ended: " & ex.Message)
            Finally
                SyncLock Lock
                    Sessions.Remove(Me)
                End SyncLock
            End Try
            Log("INFO", "Query", "query client disconnected: " & Address)
        End Using
    End Sub

    Private Function Answer(line As String) As String
        Dim parts = line.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim name As String = parts(0).ToLowerInvariant()
        values = New Dictionary(Of String, String)
        For Each pair In parts.Skip(1).Where(Function(p) p.Contains("="))
            values(pair.Split("="c)(0)) = Unescape(pair.Substring(pair.IndexOf("="c) + 1))
        Next
        words = parts.Skip(1).Where(Function(p) Not p.Contains("=")).Select(AddressOf Unescape).ToList()
        If name <> "login" Then Log("INFO", "Query", "query command from " & Address & ": " & line)
        Try
            If Not LoggedIn AndAlso name <> "login" Then Throw New Refusal(518, "not logged in")
            SyncLock Lock
                Return Command(name)
            End SyncLock
        Catch ex As Refusal
            Return Fail(ex.Id, ex.Message)
        End Try
    End Function

    Private Function Command(name As String) As String
        Select Case name
            Case "login"
                If Text("client_login_name", 0) <> "serveradmin" OrElse Text("client_login_password", 1) <> AdminPassword Then
                    Log("WARNING", "Query", "query login failed from " & Address & " as " & Text("client_login_name", 0))
                    Throw New Refusal(520, "invalid loginname or password")
                End If
                LoggedIn = True
                AdminConnections += 1
                AdminLastConnected = DateTime.UtcNow
                AdminLastIp = Address
                Log("INFO", "Query", "query client logged in as serveradmin from " & Address)
                Return Ok()
            Case "use"
                If Number("sid", 0) <> 1 Then Throw New Refusal(1024, "invalid serverID")
                If Not Running Then Throw New Refusal(1033, "server is not running")
                ServerId = 1
                Return Ok()
            Case "version"
                Return Ok(Record("version", "1.0.0", "build", Unix(Started), "platform", If(Environment.OSVersion.Platform = PlatformID.Unix, "Linux", "Windows")))
            Case "whoami"
                Return Ok(Record("virtualserver_status", If(ServerId = 0, "unknown", If(Running, "online", "offline")), "virtualserver_id", ServerId,
                    "virtualserver_port", If(ServerId = 0, "0", Setting("default_voice_port", "9987")), "client_id", ClientId, "client_channel_id", If(ServerId = 0, 0, 1),
                    "client_nickname", "serveradmin", "client_database_id", 1, "client_login_name", "serveradmin", "client_unique_identifier", "serveradmin"))
            Case "serverinfo"
                NeedServer()
                ' Version, platform, slot count, bandwidth limits, traffic and ping are fixed
                ' values here, unlike the real server, which reports its own configuration and
                ' counters.
                Return Ok(Record("virtualserver_id", 1, "virtualserver_name", ServerName, "virtualserver_port", Setting("default_voice_port", "9987"),
                    "virtualserver_status", "online", "virtualserver_version", "1.0.0", "virtualserver_platform", "Linux",
                    "virtualserver_welcomemessage", "Willkommen auf dem Server!", "virtualserver_hostmessage", "", "virtualserver_maxclients", 32,
                    "virtualserver_clientsonline", ClientsOnline(), "virtualserver_queryclientsonline", ClientsOnline(), "virtualserver_channelsonline", 1,
                    "virtualserver_client_connections", AdminConnections, "virtualserver_created", Unix(Started), "virtualserver_uptime", Uptime(),
                    "virtualserver_total_ping", "0.0000", "virtualserver_max_download_total_bandwidth", 10485760, "virtualserver_max_upload_total_bandwidth", 10485760,
                    "virtualserver_total_bytes_downloaded", 0, "virtualserver_total_bytes_uploaded", 0))
            Case "instanceinfo"
                ' The database version is fixed at 1, unlike the real server, which reports the
                ' version of its own database.
                Return Ok(Record("serverinstance_uptime", Uptime(), "serverinstance_database_version", 1,
                    "serverinstance_filetransfer_port", Setting("filetransfer_port", "30033"), "serverinstance_guest_serverquery_group", 1))
            Case "serverlist"
                Return Ok(Record("virtualserver_id", 1, "virtualserver_port", Setting("default_voice_port", "9987"), "virtualserver_status", If(Running, "online", "offline"),
                    "virtualserver_clientsonline", ClientsOnline(), "virtualserver_queryclientsonline", ClientsOnline(), "virtualserver_maxclients", 32,
                    "virtualserver_uptime", If(Running, Uptime(), 0), "virtualserver_name", ServerName, "virtualserver_autostart", 1))
            Case "serverstart", "serverstop"
                If Number("sid", 0) <> 1 Then Throw New Refusal(1024, "invalid serverID")
                Running = (name = "serverstart")
                Log("INFO", "VirtualServer", "virtual server 1 " & If(Running, "started", "stopped"))
                Return Ok()
            Case "clientdblist"
                NeedServer()
                Return Ok(Record("cldbid", 1, "client_unique_identifier", "serveradmin", "client_nickname", "serveradmin", "client_created", Unix(Started),
                    "client_lastconnected", Unix(AdminLastConnected), "client_totalconnections", AdminConnections, "client_description", "", "client_lastip", AdminLastIp))
            Case "clientgetids"
                NeedServer()
                ' Only the uid serveradmin is known here: any other cluid ends in error 1281,
                ' whereas the real server looks up the clients holding that uid; each logged-in
                ' query session that uses server 1 counts as one match.
                Dim found = Sessions.Where(Function(s) s.LoggedIn AndAlso s.ServerId = 1 AndAlso Text("cluid", 0) = "serveradmin").ToList()
                If found.Count = 0 Then Throw New Refusal(1281, "database empty result set")
                Return Ok(String.Join("|", found.Select(Function(s) Record("cluid", "serveradmin", "clid", s.ClientId, "name", "serveradmin"))))
            Case "channellist"
                NeedServer()
                Return Ok(Record("cid", 1, "pid", 0, "channel_order", 0, "channel_name", ChannelName, "total_clients", ClientsOnline(), "channel_needed_subscribe_power", 0))
            Case "channelinfo"
                NeedServer()
                If Number("cid", 0) <> 1 Then Throw New Refusal(768, "invalid channelID")
                Return Ok(Record("pid", 0, "channel_name", ChannelName, "channel_topic", "", "channel_description", "", "channel_password", "",
                    "channel_maxclients", -1, "channel_order", 0, "channel_flag_permanent", 1, "channel_flag_default", 1, "channel_needed_talk_power", 0))
            Case "channeldelete"
                NeedServer()
                If Number("cid", 0) <> 1 Then Throw New Refusal(768, "invalid channelID")
                Throw New Refusal(772, "the default channel can't be deleted")
            Case "servergrouplist"
                NeedServer()
                Return Ok(String.Join("|", Groups.Select(Function(g) Record("sgid", g.Id, "name", g.Name, "type", g.Type, "iconid", 0, "savedb", 1))))
            Case "servergroupadd"
                NeedServer()
                Dim groupName As String = Text("name", 0)
                If groupName = "" Then Throw New Refusal(1538, "invalid parameter")
                If Groups.Any(Function(g) g.Name = groupName) Then Throw New Refusal(1282, "database duplicate entry")
                Dim added As New Group(Groups.Max(Function(g) g.Id) + 1UI, groupName, 1)
                Groups.Add(added)
                Log("INFO", "VirtualServer", "server group " & groupName & " (id " & added.Id & ") added")
                Return Ok(Record("sgid", added.Id))
            Case "servergroupdel"
                NeedServer()
                Dim gone As Group = Group()
                Groups.Remove(gone)
                Log("INFO", "VirtualServer", "server group " & gone.Name & " (id " & gone.Id & ") deleted")
                Return Ok()
            Case "servergroupaddclient", "servergroupdelclient"
                NeedServer()
                Dim target As Group = Group()
                If Number("cldbid", 1) <> 1 Then Throw New Refusal(1281, "database empty result set")
                If name = "servergroupaddclient" AndAlso Not target.Members.Add(1) Then Throw New Refusal(2561, "duplicate entry")
                If name = "servergroupdelclient" AndAlso Not target.Members.Remove(1) Then Throw New Refusal(1281, "database empty result set")
                Return Ok()
            Case "servergrouppermlist"
                NeedServer()
                Dim target As Group = Group()
                If target.Permissions.Length = 0 Then Throw New Refusal(1281, "database empty result set")
                Dim names As Boolean = words.Contains("-permsid")
                ' Permission values are fixed, 75 for names starting with i_ and 1 for the rest,
                ' never negated or skipped, unlike the real server, which returns the values
                ' stored for each group.
                Return Ok(String.Join("|", target.Permissions.Select(Function(p) Record(If(names, "permsid", "permid"), If(names, p, CStr(Array.IndexOf(PermissionNames, p) + 1)),
                    "permvalue", If(p.StartsWith("i_"), 75, 1), "permnegated", 0, "permskip", 0))))
            Case Else
                Throw New Refusal(256, "command not found")
        End Select
    End Function

    Private Sub NeedServer()
        If ServerId <> 1 Then Throw New Refusal(1024, "invalid serverID")
        If Not Running Then Throw New Refusal(1033, "server is not running")
    End Sub

    Private Function Group() As Group
        Dim id As UInteger = Number("sgid", 0)
        Dim found As Group = Groups.FirstOrDefault(Function(g) g.Id = id)
        If found Is Nothing Then Throw New Refusal(2560, "invalid group ID")
        Return found
    End Function

    ''' <summary>A parameter given as key=value, or else the word at that place ("login name pw").</summary>
    Private Function Text(key As String, place As Integer) As String
        Dim value As String = Nothing
        If values.TryGetValue(key, value) Then Return value
        Return If(place < words.Count, words(place), "")
    End Function

    Private Function Number(key As String, place As Integer) As UInteger
        Dim value As UInteger
        If Not UInteger.TryParse(Text(key, place), value) Then Throw New Refusal(1538, "invalid parameter")
        Return value
    End Function

    Private Shared Function Record(ParamArray pairs As Object()) As String
        Dim fields As New List(Of String)
        For i As Integer = 0 To pairs.Length - 2 Step 2
            fields.Add(pairs(i) & "=" & Escape(Convert.ToString(pairs(i + 1), CultureInfo.InvariantCulture)))
        Next
        Return String.Join(" ", fields)
    End Function

    Private Shared Function Ok(Optional data As String = Nothing) As String
        Return If(data Is Nothing, "", data & NL) & "error id=0 msg=ok"
    End Function

    Private Shared Function Fail(id As Integer, text As String) As String
        Return "error id=" & id & " msg=" & Escape(text)
    End Function

    ''' <summary>
    ''' The real server's escape set also has \a, \b, \f and \v for bell, backspace, form feed and
    ''' vertical tab; this table has only these seven pairs, so those characters go out unescaped
    ''' and those sequences are read back as plain text.
    ''' </summary>
    Private Shared ReadOnly Escapes As String()() = {
        New String() {"\", "\\"}, New String() {"/", "\/"}, New String() {" ", "\s"}, New String() {"|", "\p"},
        New String() {vbLf, "\n"}, New String() {vbCr, "\r"}, New String() {vbTab, "\t"}}

    Private Shared Function Escape(text As String) As String
        Dim result As New StringBuilder()
        For Each c As Char In text
            Dim pair = Escapes.FirstOrDefault(Function(e) e(0) = c)
            result.Append(If(pair Is Nothing, CStr(c), pair(1)))
        Next
        Return result.ToString()
    End Function

    Private Shared Function Unescape(text As String) As String
        Dim result As New StringBuilder()
        Dim i As Integer = 0
        While i < text.Length
            Dim pair = If(text(i) = "\"c AndAlso i + 1 < text.Length, Escapes.FirstOrDefault(Function(e) e(1) = text.Substring(i, 2)), Nothing)
            result.Append(If(pair Is Nothing, CStr(text(i)), pair(0)))
            i += If(pair Is Nothing, 1, 2)
        End While
        Return result.ToString()
    End Function
End Class
