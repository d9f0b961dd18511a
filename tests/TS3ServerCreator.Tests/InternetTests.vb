Imports TS3ServerCreator

Public Class InternetTests
    Public Sub New()
        Standins.Use()
    End Sub

    <Fact>
    Public Sub Check_Updates_gives_the_version_digits_from_the_download_server()
        ' The version digits are read from the download server that the settings point at.
        Assert.Equal("1000", Internet.Check_Updates())
    End Sub

    <Fact>
    Public Sub Check_Internet_and_TestInternetConn_report_the_network_connection()
        Assert.True(Internet.Check_Internet())
        ' Both checks report the network connection, and the report text ends with a line break
        ' after each line.
        Assert.Equal("Es ist eine Internetverbindung eingerichtet." & vbNewLine & "Die Internetverbindung erfolgt über ein Netzwerk." & vbNewLine, Internet.TestInternetConn())
    End Sub
End Class
