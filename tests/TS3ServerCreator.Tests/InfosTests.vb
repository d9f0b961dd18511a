Imports TS3ServerCreator

Public Class InfosTests
    Public Sub New()
        Standins.Use()
    End Sub

    <Fact>
    Public Sub GetExternalIP_cuts_the_address_out_of_the_IP_check_page()
        ' The provider URL and host both come from the settings that Standins.Use redirected; the
        ' address is cut out of the returned page.
        Assert.Equal("127.0.0.1", New Infos().GetExternalIP(TS3ServerCreator.My.MySettings.Default.IPProvider, TS3ServerCreator.My.MySettings.Default.IPProviderHost))
    End Sub

    <Fact>
    Public Sub GetExternalIP_gives_the_error_text_for_a_missing_page()
        ' Appending /fehlt requests a page that does not exist; the result is the error text, not
        ' an exception.
        Assert.Equal("Fehler beim Anfordern", New Infos().GetExternalIP(TS3ServerCreator.My.MySettings.Default.IPProvider & "/fehlt", TS3ServerCreator.My.MySettings.Default.IPProviderHost))
    End Sub
End Class
