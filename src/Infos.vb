''' <summary>
''' Holds FTP and SMTP connection settings, some read from My.Settings when an instance is created,
''' plus the first address the local host name resolves to. Programmpfad returns a fixed folder when
''' Is_Debug finds the application started from one specific directory, and otherwise returns the
''' startup path. GetExternalIP pings IP_domain with a 500 ms timeout, downloads the Provider page,
''' strips a fixed HTML prefix, the closing tags and two more trailing characters, and returns the
''' rest. An unreachable host or any exception returns a German message string instead of an
''' address.
''' </summary>
Public Class Infos
	Public FTPPw As String = "<FTP_PASSWORD>"
	Public FTPUser As String = "<FTP_USER>"
	Public FTPPfad As String = My.Settings.FTPPfad
	Public IP As String = System.Net.Dns.GetHostByName(System.Net.Dns.GetHostName).AddressList(0).ToString()
	Public SMTPPort As Integer = 587
	Public SMTPServer As String = My.Settings.SMTPServer
	Public SMTPMail As String = "noreply@mailer.example"
	Public SMTPPw As String = "<SMTP_PASSWORD>"
	Function Programmpfad() As String
		Dim _Pfad As String = Application.StartupPath
		If Is_Debug() Then Return "D:\Prog Projekte\TsServerManager\Programm\TS3ServerCreator"
		Return _Pfad
	End Function
	Function Is_Debug() As Boolean
		Dim _Pfad As String = Application.StartupPath
		If _Pfad = "D:\Visual Studio\TS3ServerCreator\TS3ServerCreator\bin\Debug" Then Return True
		Return False
	End Function
	Function GetExternalIP(ByVal Provider As String, ByVal IP_domain As String) As String
		Try
			If My.Computer.Network.Ping(IP_domain, 500) = False Then Return "Server nicht erreichbar"
			Dim IP As New System.Net.WebClient
			Dim Part1 As String = "<html><head><title>Current IP Check</title></head><body>Current IP Address: " 'The part before the ip
			Dim Part2 As String = "</body></html>" 'The part after
			Dim Str As String = IP.DownloadString(Provider)
			Dim FirstCut As String = Str.Remove(0, Part1.Length)
			Dim SecondCut As String = FirstCut.Remove(FirstCut.Length - Part2.Length)
			Dim ThirdCut As String = SecondCut.Remove(SecondCut.Length - 2)
			Return ThirdCut
		Catch ex As Exception
			Return "Fehler beim Anfordern"
		End Try
	End Function
End Class
