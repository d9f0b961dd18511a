''' <summary>
''' Reports the machine's network state and fetches content from an FTP server into the program
''' folder. The connection checks call the wininet connected-state function and read its flag bits,
''' returning either German status text or a single Boolean; Ping_Server instead pings the host
''' named in the settings. The download routines list an FTP directory with NLST, then fetch each
''' listed name with the same user and password, passing every local path through IsInsideFolder
''' first. Check_Updates downloads a version file and returns its number as text, or a message
''' starting with Update_ERRROR.
''' </summary>
Module Internet
    Private Declare Function InternetGetConnectedState Lib "wininet.dll" (ByRef lpdwFlags As Integer, ByVal dwReserved As Integer) As Integer

    ''' <summary>
    ''' Bit values tested against the flags that the connected-state call writes; several can be set
    ''' at once.
    ''' </summary>
    Private Const INTERNET_CONNECTION_MODEM As Integer = &H1
    Private Const INTERNET_CONNECTION_LAN As Integer = &H2
    Private Const INTERNET_CONNECTION_PROXY As Integer = &H4
    Private Const INTERNET_CONNECTION_MODEM_BUSY As Integer = &H8
    Private Const INTERNET_CONNECTION_OFFLINE As Integer = &H20
    Private Const INTERNET_CONNECTION_CONFIGURED As Integer = &H40
    Private Const INTERNET_RAS_INSTALLED As Integer = &H10

    Function TestInternetConn() As String
        'Weiterleitung
        Return TestInternet()
    End Function

    Function TestInternet() As String
        Dim lpdwFlags As Integer
        Dim Ret As String = ""
        ' A zero result means no connection, so the flags are ignored and only the offline
        ' sentence is returned.
        If InternetGetConnectedState(lpdwFlags, 0) > 0 Then
            If (lpdwFlags And INTERNET_CONNECTION_CONFIGURED) <> 0 Then
                Ret += "Es ist eine Internetverbindung eingerichtet." & vbNewLine
            End If
            If (lpdwFlags And INTERNET_CONNECTION_LAN) <> 0 Then
                Ret += "Die Internetverbindung erfolgt über ein Netzwerk"
            End If
            If (lpdwFlags And INTERNET_CONNECTION_MODEM) <> 0 Then
                Ret += "Die Internetverbindung erfolgt über ein Modem"
            End If
            ' The proxy suffix or the period closes the LAN or modem sentence just appended; flags
            ' &H2 Or &H4 give "...über ein Netzwerk mittels eines Proxy-Servers.".
            If (lpdwFlags And INTERNET_CONNECTION_PROXY) <> 0 Then
                Ret += " mittels eines Proxy-Servers." & vbNewLine
            Else
                Ret += "." & vbNewLine
            End If
            If (lpdwFlags And INTERNET_CONNECTION_OFFLINE) <> 0 Then
                Ret += "Es besteht z.Zt. keine Internetverbindung. "
            End If
            If (lpdwFlags And INTERNET_CONNECTION_MODEM_BUSY) <> 0 Then
                Ret += "Das Modem nutzt z.Zt eine andere Verbindung. "
            End If
            If (lpdwFlags And INTERNET_RAS_INSTALLED) <> 0 Then
                Ret += "Ein Remote Access Service (RAS) ist installiert. "
            End If
        Else
            Ret = "Es besteht z.Zt. keine Internetverbindung."
        End If
        Return Ret
    End Function

    Function Check_Internet() As Boolean
        Dim lpdwFlags As Integer
        Dim Ret As Boolean = False
        ' Order decides the result: LAN or modem returns True before the offline and busy bits are
        ' read, so &H2 Or &H20 gives True while &H40 Or &H20 gives False; &H40 alone leaves Ret
        ' True and falls through to the end.
        If InternetGetConnectedState(lpdwFlags, 0) > 0 Then
            If (lpdwFlags And INTERNET_CONNECTION_CONFIGURED) <> 0 Then
                Ret = True
            End If
            If (lpdwFlags And INTERNET_CONNECTION_LAN) <> 0 Then
                Return True
            End If
            If (lpdwFlags And INTERNET_CONNECTION_MODEM) <> 0 Then
                Return True
            End If
            If (lpdwFlags And INTERNET_CONNECTION_OFFLINE) <> 0 Then
                Return False
            End If
            If (lpdwFlags And INTERNET_CONNECTION_MODEM_BUSY) <> 0 Then
                Return False
            End If
            If (lpdwFlags And INTERNET_RAS_INSTALLED) <> 0 Then
                Return True
            End If
        Else
            Return False
        End If
        Return Ret
    End Function

    ''' <summary>
    ''' Declared without a return type, so it returns an Object holding a Boolean; any ping
    ''' exception, such as an unknown host, becomes False.
    ''' </summary>
    Function Ping_Server()

        'Testing try to ping Server
        Try
            If My.Computer.Network.Ping(My.Settings.PingServer) = True Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    Sub Download_News()
        'Download news from us
        Try
            Dim l As New Infos
            ' The folder is removed with its contents and then recreated, so after the run it
            ' holds only names the server currently lists.
            If System.IO.Directory.Exists(l.Programmpfad() & "\Text_News") = True Then
                System.IO.Directory.Delete(l.Programmpfad() & "\Text_News", True)
            End If
            MkDir(l.Programmpfad() & "\Text_News")
            Dim ftpRequest1 As System.Net.FtpWebRequest = System.Net.FtpWebRequest.Create(l.FTPPfad & "/News") 'server und Zielverzeichnis angeben.
            ' NLST returns bare file names, one per line, which the loop below reads.
            ftpRequest1.Method = "NLST"
            ftpRequest1.Credentials = New System.Net.NetworkCredential(l.FTPUser, l.FTPPw)
            Dim ftpResponse1 As System.Net.FtpWebResponse = ftpRequest1.GetResponse()
            Using sw = New System.IO.StreamReader(ftpResponse1.GetResponseStream())
                While sw.EndOfStream = False
                    Dim file = sw.ReadLine
                    ' Each file has its own Try so one failed download does not stop the rest; the
                    ' outer Try silences listing and folder errors.
                    Try
                        Dim target As String = l.Programmpfad() & "\Text_News" & "\" & file
                        ' A listed name such as ..\x would resolve outside Text_News, so such
                        ' names are skipped.
                        If IsInsideFolder(l.Programmpfad() & "\Text_News", target) Then
                            My.Computer.Network.DownloadFile(l.FTPPfad & "/News" & "/" & file, target, l.FTPUser, l.FTPPw)
                        End If
                    Catch ex As Exception

                    End Try
                End While
            End Using
        Catch ex As Exception

        End Try

    End Sub

    Sub Download_News_Images()
        'Download news from us (Only Pictures)
        Try
            ' Unlike Download_News, the Images folder is neither cleared nor created here.
            Dim l As New Infos

            Dim ftpRequest1 As System.Net.FtpWebRequest = System.Net.FtpWebRequest.Create(l.FTPPfad & "/Images") 'server und Zielverzeichnis angeben.
            ftpRequest1.Method = "NLST"
            ftpRequest1.Credentials = New System.Net.NetworkCredential(l.FTPUser, l.FTPPw)
            Dim ftpResponse1 As System.Net.FtpWebResponse = ftpRequest1.GetResponse()
            Using sw = New System.IO.StreamReader(ftpResponse1.GetResponseStream())
                While sw.EndOfStream = False
                    Dim file = sw.ReadLine
                    Try
                        Dim target As String = l.Programmpfad() & "\Images" & "\" & file
                        If IsInsideFolder(l.Programmpfad() & "\Images", target) Then
                            ' This DownloadFile overload does not overwrite, so a name already
                            ' present throws and is skipped by the inner Catch.
                            My.Computer.Network.DownloadFile(l.FTPPfad & "/Images" & "/" & file, target, l.FTPUser, l.FTPPw)
                        End If
                    Catch ex As Exception

                    End Try
                End While
            End Using
        Catch ex As Exception

        End Try

    End Sub

    Function Check_Updates() As String
        'Check Updates
        Dim l As New Infos
        Try
            ' The old file is deleted first because DownloadFile would otherwise refuse to
            ' overwrite it.
            If System.IO.File.Exists(l.Programmpfad() & "\Update\Version") = True Then
                System.IO.File.Delete(l.Programmpfad() & "\Update\Version")
            End If
            My.Computer.Network.DownloadFile(l.FTPPfad & "/Update" & "/" & "New_Version.txt", l.Programmpfad() & "\Update" & "\" & "Version", l.FTPUser, l.FTPPw)
            Dim Versionstext As String
            Using reader As System.IO.StreamReader = System.IO.File.OpenText(l.Programmpfad() & "\Update" & "\" & "Version")
                ' ReadToEnd consumes everything on the first pass, so the loop body runs at most
                ' once.
                While reader.Peek() >= 0
                    Versionstext = reader.ReadToEnd()
                End While
            End Using

            Try
                ' Implicit String-to-Integer conversion: text such as 12 returns "12", while text
                ' that is not a number throws and yields the filter error message.
                Dim Versionsnummer As Integer = Versionstext
                Return CStr(Versionsnummer)
            Catch ex As Exception
                Return "Update_ERRROR: Version kann nicht gefiltert werden"
            End Try
        Catch ex As Exception
            ' Download or file errors come back as a message rather than an exception, so callers
            ' must check for the Update_ERRROR prefix.
            Return "Update_ERRROR: " & ex.Message
        End Try
    End Function

    Private Function IsInsideFolder(folder As String, target As String) As Boolean
        ' Trimming and then appending one separator makes C:\P\Images match C:\P\Images\a.txt but
        ' not C:\P\ImagesOld\a.txt.
        Dim root As String = System.IO.Path.GetFullPath(folder).TrimEnd(System.IO.Path.DirectorySeparatorChar, System.IO.Path.AltDirectorySeparatorChar) & System.IO.Path.DirectorySeparatorChar
        Dim full As String = System.IO.Path.GetFullPath(target)
        ' The length test rejects a target that resolves to the folder itself, such as an empty
        ' name; case is ignored in the comparison.
        Return full.StartsWith(root, StringComparison.OrdinalIgnoreCase) AndAlso full.Length > root.Length
    End Function
End Module
