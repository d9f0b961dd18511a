Public Class HS
    ''' <summary>
    ''' Colours every occurrence of text in the box.
    ''' </summary>
    Public Sub Mark_log_Konsole(box As RichTextBox, text As String, colour As Color)
        Dim start As Integer = box.Find(text, 0, RichTextBoxFinds.MatchCase)
        While start >= 0
            box.SelectionColor = colour
            If start + text.Length >= box.TextLength Then Exit While
            start = box.Find(text, start + text.Length, RichTextBoxFinds.MatchCase)
        End While
    End Sub
End Class
