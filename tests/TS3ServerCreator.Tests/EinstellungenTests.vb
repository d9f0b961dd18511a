Imports TS3ServerCreator

Public Class EinstellungenTests
    Public Sub New()
        Standins.Use()
    End Sub

    <Fact>
    Public Sub Ride_Settings_then_Read_Out_Settings_gives_the_same_fields()
        Dim hs = TS3ServerCreator.My.MyProject.Forms.HS
        hs.Query_port_i.Text = "10022"
        hs.Skipbf_I.Checked = True
        ' GetTempFileName creates an empty file, which serves as the settings file written and
        ' read back.
        Dim pfad = Path.GetTempFileName()
        Einstellungen.Ride_Settings(pfad)
        ' Both fields are cleared before reading, so the asserted values can only come from the
        ' file.
        hs.Query_port_i.Text = ""
        hs.Skipbf_I.Checked = False
        Einstellungen.Read_Out_Settings(pfad)
        Assert.Equal("10022", hs.Query_port_i.Text)
        Assert.True(hs.Skipbf_I.Checked)
    End Sub
End Class
