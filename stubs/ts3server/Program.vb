' Stand-in for the voice server, which can't be had here. Written from what the program and the
' query library stand-in need: it reads its ini, writes a log file, and serves the query port
' (text lines) with one virtual server, answering the commands that stubs/TS3QueryLib sends.
' Started as "ts3server.exe inifile=<ini> serveradmin_password=<pw>" in the server folder.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Mono.Unix
Imports Mono.Unix.Native

Module Program
    ''' <summary>The ini's keys, overridden by key=value arguments of the command line.</summary>
    Public ReadOnly Settings As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Public AdminPassword As String
    Private iniFolder As String = "."
    Private logWriter As StreamWriter
    Private ReadOnly logLock As New Object
    Private listener As TcpListener

    Function Main(args As String()) As Integer
        Dim arguments = args.Where(Function(a) a.Contains("=")).ToDictionary(Function(a) a.Split("="c)(0), Function(a) a.Substring(a.IndexOf("="c) + 1), StringComparer.OrdinalIgnoreCase)
        Dim ini As String = Nothing
        If arguments.TryGetValue("inifile", ini) AndAlso File.Exists(ini) Then
            iniFolder = Path.GetDirectoryName(Path.GetFullPath(ini))
            For Each line In File.ReadAllLines(ini)
                If line.Contains("=") Then Settings(line.Split("="c)(0).Trim()) = line.Substring(line.IndexOf("="c) + 1).Trim()
            Next
        End If
        For Each pair In arguments
            Settings(pair.Key) = pair.Value
        Next

        Dim logFolder As String = Setting("logpath", "logs")
        Directory.CreateDirectory(logFolder)
        Dim logFile As String = Path.Combine(logFolder, "ts3server_" & DateTime.Now.ToString("yyyy-MM-dd__HH_mm_ss") & ".log")
        logWriter = New StreamWriter(New FileStream(logFile, FileMode.Append, FileAccess.Write, FileShare.ReadWrite Or FileShare.Delete)) With {.AutoFlush = True}
        Log("INFO", "ServerMain", "voice server stand-in starting, ini: " & If(ini, "(none)"))
        If ini IsNot Nothing AndAlso Not File.Exists(ini) Then Log("WARNING", "ServerMain", "ini file not found, using defaults: " & ini)

        AdminPassword = Setting("serveradmin_password", "")
        If AdminPassword = "" Then
            AdminPassword = Guid.NewGuid().ToString("N").Substring(0, 8)
            Log("WARNING", "ServerMain", "no serveradmin_password given, generated: " & AdminPassword)
        End If

        Try
            listener = New TcpListener(IPAddress.Parse(Setting("query_ip", "127.0.0.1")), CInt(Setting("query_port", "10011")))
            listener.Start()
        Catch ex As Exception
            Log("ERROR", "ServerMain", "query port could not be opened: " & ex.Message)
            Return 1
        End Try
        Log("INFO", "Query", "listening on " & listener.LocalEndpoint.ToString())
        Log("INFO", "VirtualServer", "virtual server 1 started on port " & Setting("default_voice_port", "9987"))
        Dim signals As New Thread(AddressOf Shutdown) With {.IsBackground = True}
        signals.Start()

        Try
            Do
                Dim session As New Session(listener.AcceptTcpClient())
                Dim worker As New Thread(AddressOf session.Run) With {.IsBackground = True}
                worker.Start()
            Loop
        Catch ex As SocketException
            Return 0 ' the listener was stopped
        End Try
    End Function

    Function Setting(key As String, standard As String) As String
        Dim value As String = Nothing
        Return If(Settings.TryGetValue(key, value) AndAlso value <> "", value, standard)
    End Function

    ''' <summary>The addresses of a list file beside the ini (query_ip_whitelist / query_ip_blacklist).</summary>
    Function Addresses(key As String) As String()
        Dim file As String = Path.Combine(iniFolder, Setting(key, key & ".txt"))
        If Not IO.File.Exists(file) Then Return New String() {}
        Return IO.File.ReadAllLines(file).Select(Function(l) l.Trim()).Where(Function(l) l <> "").ToArray()
    End Function

    ''' <summary>Writes one timestamped line; every line is flushed so a reader can follow the file.</summary>
    Sub Log(level As String, area As String, text As String)
        SyncLock logLock
            logWriter?.WriteLine(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.ffffff") & "|" & level.PadRight(8) & "|" & area.PadRight(14) & "|" & text)
        End SyncLock
    End Sub

    ''' <summary>Waits for SIGTERM or SIGINT, logs the stop and ends Main's loop.</summary>
    Private Sub Shutdown()
        UnixSignal.WaitAny(New UnixSignal() {New UnixSignal(Signum.SIGTERM), New UnixSignal(Signum.SIGINT)})
        Log("INFO", "ServerMain", "voice server stand-in stopped")
        listener.Stop()
    End Sub
End Module
