Public Class Calendar

	'   Provide focus to the notes box for easier editing
	Private Sub Calendar_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
		With ClockCalNotesBox
			.Select()
			' Selecting all lets the first keystroke replace the default notes text.
			.SelectAll()
		End With

	End Sub

End Class
