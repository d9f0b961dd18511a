Imports System.Text
Imports TS3ServerCreator

Public Class ProgrammfehlerTests
    Public Sub New()
        Standins.Use()
    End Sub

    <Fact>
    Public Sub Senden_mails_the_report_to_the_mail_server()
        Dim eingang As String = Path.Combine(Environment.GetEnvironmentVariable("TS3_MAILDIR"), "new")
        Dim fehler = TS3ServerCreator.My.MyProject.Forms.Programmfehler
        fehler.showerror("Testfehler 4711", "12", "TS3ServerCreator.exe", 5, "HS", "NullReferenceException", "keine")
        Bediene(Sub() fehler.Senden())
        ' Mono sends the UTF-8 body base64-encoded, after the headers' blank line.
        Dim mail As String = File.ReadAllText(Directory.GetFiles(eingang).Single())
        Dim körper As String = mail.Substring(mail.IndexOf(vbLf & vbLf)).Trim()
        Assert.Contains("Fehler Beschreibung: Testfehler 4711", Encoding.UTF8.GetString(Convert.FromBase64String(körper)))
    End Sub
End Class
