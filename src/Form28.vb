'TODO Skelett
Friend Class Form28
	Inherits System.Windows.Forms.Form
	Public WithEvents Option4 As New System.Windows.Forms.RadioButton
End Class
