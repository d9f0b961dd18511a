''' <summary>
''' Form that moves keyboard focus to the Titel control once it is first shown.
''' </summary>
Public Class Info_Seite
	Private Sub Info_Seite_Load(sender As Object, e As EventArgs) Handles MyBase.Load

	End Sub

	Private Sub Info_Seite_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
		Titel.Focus()
	End Sub
End Class
