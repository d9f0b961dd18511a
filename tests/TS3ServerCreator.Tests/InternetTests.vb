Imports TS3ServerCreator

Public Class InternetTests
    Public Sub New()
        Standins.Use()
    End Sub

    <Fact>
    Public Sub Check_Updates_gives_the_version_digits_from_the_download_server()
        Assert.Equal("1000", Internet.Check_Updates())
    End Sub
End Class
