Imports TS3ServerCreator

Public Class ChangelogTests
    Public Sub New()
        ' Standins.Use only applies the TS3_ environment settings once per run, so calling it from
        ' every test constructor is cheap.
        Standins.Use()
    End Sub

    <Fact>
    Public Sub Open_fills_the_labels_from_the_block_of_the_running_version()
        Dim changelog = TS3ServerCreator.My.MyProject.Forms.Changelog
        ' Bediene answers any modal dialog that open raises, so the call returns and the labels
        ' can be read right after.
        Bediene(Sub() changelog.open())
        Assert.Equal("01.08.2026 Entwicklungsstatus: Beta", changelog.Unterschrift.Text)
        Assert.Contains("- Fehlerberichte werden verschlüsselt versendet", changelog.Points.Text)
        Assert.DoesNotContain("Erste Version", changelog.Points.Text)
    End Sub
End Class
