' Error dialog that shows a summary of a program error, can expand to the full details, and can
' mail both to a fixed report address. showerror must run first, because it fills the two text
' fields that the expand button and the mail body read. Files the user picks are collected in a
' list and attached when sending. Sending disables the form; on success the form closes, and on
' failure it is re-enabled.
Imports System.Net.Mail

Public Class Programmfehler
    ''' <summary>
    ''' Supplies the SMTP server, port, sender address and password used in Senden.
    ''' </summary>
    Dim I As New Infos
    Private Sub Programmfehler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Dim Fehlerb As String
    Dim Detailfehler As String
    ''' <summary>
    ''' Only the summary is shown now; the detail text waits in Detailfehler until the expand button
    ''' shows it.
    ''' </summary>
    Public Sub showerror(Beschreibung As String, Zeile As String, dlle As String, Nummer As Integer, Source As String, Exeption As String, help As String)
        'Prepare error and show to user
        Fehlerb = "Fehler Beschreibung: " & Beschreibung & vbNewLine & vbNewLine & "Fehler aufgetreten in: " & Source & vbNewLine & vbNewLine & "Der Entwickler entschuldigt sich für alle unanehmlichkeiten"
        Detailfehler = "Exakte Fehlerdatails:_" & vbNewLine & "Fehler aufgetreten in: " & Source & vbNewLine & "Fehler in Laufzeile: " & Zeile & vbNewLine & "Fehler aus dll: " & dlle & vbNewLine & "Fehler Nummer: " & Nummer & vbNewLine & "Auslöser: " & Exeption & vbNewLine & vbNewLine & "Windows Hilfe hierzu: " & help
        Bericht1.Text = Fehlerb
    End Sub

    Private Sub Programmfehler_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub

    Private Sub Programmfehler_Closed(sender As Object, e As EventArgs) Handles Me.Closed
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'Show more info
        If Button2.Text = "> Genauer Fehlerbericht anzeigen" Then
            Label3.Visible = True
            Label3.Text = Detailfehler
            Button2.Text = "> Genauer Fehlerbericht ausblenden"
            ' Panel2 moves down and the form grows by the label height; hiding subtracts the same
            ' height.
            Panel2.Location = New Point(Panel2.Location.X, Panel2.Location.Y + Label3.Height)
            Me.Size = New Size(Label3.Width + 50, Me.Height + Label3.Height)
        Else
            Label3.Visible = False
            Button2.Text = "> Genauer Fehlerbericht anzeigen"
            Panel2.Location = New Point(Panel2.Location.X, Panel2.Location.Y - Label3.Height)
            Me.Size = New Size(Panel2.Width, Me.Height - Label3.Height)
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Send to Mail
        Me.Enabled = False
        Senden()
    End Sub

    Private anhänge As New List(Of String)
    Sub Senden()
        Dim newmail As New MailMessage()
        Dim smtp As SmtpClient = Nothing
        Try
            newmail.From = New MailAddress(I.SMTPMail)
            newmail.To.Add("fehlerberichte@reports.example")
            newmail.Subject = "Fehlerbericht-TS3ServerCreator"
            ' Both report parts are empty if showerror was not called before sending.
            newmail.Body = Date.Today & " Ein neuer Fehlerbericht wurde erstellt: " & Fehlerb & " | " & Detailfehler & ""


            For Each l In anhänge
                newmail.Attachments.Add(New Net.Mail.Attachment(l))
            Next
            System.Threading.Thread.Sleep(200)
            smtp = New SmtpClient(I.SMTPServer)
            smtp.Port = I.SMTPPort
            smtp.Credentials = New System.Net.NetworkCredential(I.SMTPMail, I.SMTPPw)
            smtp.EnableSsl = True
            smtp.Send(newmail)
            MsgBox("Der Fehlerbericht wurde versendet! Wir danken ihnen dass sie uns dabei unterstützen das Programm weiter zu verbessern. Sollten die Probleme weiterhin bestehen kontaktieren sie bitte den Support ", MsgBoxStyle.Information)
            ' Under Mono a disabled form does not close.
            Me.Enabled = True
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("Bei der Datenweiterleitung trat der Fehler '" & ex.Message & "' auf! Bitte Probiere es später erneut", "Support anfordern", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The form stays open and the attachment list is kept, so the user can retry.
            Me.Enabled = True
        Finally
            ' Releases the attached files; under Mono, MailMessage.Dispose leaves its attachments open.
            newmail.Attachments.Dispose()
            newmail.Dispose()
            If smtp IsNot Nothing Then smtp.Dispose()
        End Try

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'Add File
        Dim OPscreen As New OpenFileDialog
        OPscreen.Title = "Wähle einen oder mehrere Screenhots oder Logs aus"
        OPscreen.Multiselect = True
        If OPscreen.ShowDialog = DialogResult.OK Then
            For Each a As String In OPscreen.FileNames
                ' Selections accumulate across dialogs, and a file picked twice is attached twice.
                anhänge.Add(a)
            Next
        End If
        ' Filled through Items: a DataSource sets SelectedIndex, which SelectionMode.None refuses.
        ListBox1.Items.Clear()
        ListBox1.Items.AddRange(anhänge.ToArray())
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
    End Sub
End Class
