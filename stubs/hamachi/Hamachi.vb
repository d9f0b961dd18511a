' Stand-in for the VPN program Hamachi, for the main window's Hamachi page: start.sh places this
' one program twice, as the installer the program downloads and starts and as the client it
' starts. It installs and connects nothing; it only shows that it ran, on stdout and with a line
' in "<its file name>.log" beside itself.
Module Hamachi
    Sub Main()
        Dim exe As String = Reflection.Assembly.GetEntryAssembly().Location
        Dim zeile As String = Date.Now.ToString("s") & " Hamachi-Stand-in " & IO.Path.GetFileName(exe) & " wurde gestartet"
        Console.WriteLine(zeile)
        IO.File.AppendAllText(exe & ".log", zeile & Environment.NewLine)
    End Sub
End Module
