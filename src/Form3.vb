'TODO Skelett
Friend Class Form3
	Inherits System.Windows.Forms.Form
	Public WithEvents Text7 As New TextBoxNumeric
End Class
