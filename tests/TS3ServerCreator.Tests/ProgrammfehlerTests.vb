Imports System.Text
Imports System.Text.RegularExpressions
Imports TS3ServerCreator

Public Class ProgrammfehlerTests
    Public Sub New()
        Standins.Use()
    End Sub

    <Fact>
    Public Sub An_attached_file_is_listed_and_mailed_with_the_report()
        ' Sent mail is delivered into the maildir's "new" folder, which must hold only this
        ' report.
        Dim eingang As String = Path.Combine(Environment.GetEnvironmentVariable("TS3_MAILDIR"), "new")
        ' Bediene's file dialog needs a folder without pictures, so the attachment goes into a
        ' fresh, empty temp folder.
        Dim ordner As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim anhang As String = Path.Combine(ordner, "server_log_4711.txt")
        File.WriteAllText(anhang, "ERROR Port belegt")
        Dim fehler = TS3ServerCreator.My.MyProject.Forms.Programmfehler
        fehler.showerror("Testfehler 4711", "12", "TS3ServerCreator.exe", 5, "HS", "NullReferenceException", "keine")
        fehler.Show()
        ' datei is typed into the file dialog's name box, which then opens it, so the file is
        ' attached.
        Bediene(Sub() fehler.Button3.PerformClick(), datei:=anhang)
        Assert.Equal({anhang}, fehler.ListBox1.Items.Cast(Of String)())
        ' Button1 sends the report; its message box is answered by Bediene.
        Bediene(Sub() fehler.Button1.PerformClick())
        ' Mono sends the body and the attachment base64-encoded, each after its headers' blank line.
        Dim mail As String = File.ReadAllText(Directory.GetFiles(eingang).Single())
        ' Each capture is a base64 block that runs from a blank line up to the next "--" boundary:
        ' the first is the body, the last is the attachment.
        Dim teile = Regex.Matches(mail, "\n\n([A-Za-z0-9+/=\n]+)\n\n--").Cast(Of Match)().Select(Function(teil) Encoding.UTF8.GetString(Convert.FromBase64String(teil.Groups(1).Value))).ToList()
        Assert.Contains("Fehler Beschreibung: Testfehler 4711", teile.First())
        Assert.Contains("filename=server_log_4711.txt", mail)
        Assert.Equal("ERROR Port belegt", teile.Last())
        ' The form closes itself once the mail has gone out.
        Assert.True(fehler.IsDisposed)
    End Sub
End Class
