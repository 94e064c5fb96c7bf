' Clicking Command5 hides this form and shows Form12, calling its Franz when vSprache is "f".
Partial Friend Class Form9
	Inherits System.Windows.Forms.Form

	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
		Me.Visible = False
		Form12.Show()
		If vSprache = "f" Then Form12.Franz()
	End Sub
End Class
