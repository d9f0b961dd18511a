''' <summary>
''' Closes the dialogs that the code under test shows modally (ShowDialog, MsgBox), from a WinForms
''' timer that runs in the dialog's own message loop.
''' </summary>
Module Dialoge
    Function SchliessenWennOffen() As Timer
        Dim zeitgeber As New Timer With {.Interval = 100}
        AddHandler zeitgeber.Tick, Sub()
                                       For Each fenster As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           If fenster.Modal Then fenster.Close()
                                       Next
                                   End Sub
        zeitgeber.Start()
        Return zeitgeber
    End Function
End Module
