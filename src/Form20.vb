'TODO Skelett
Friend Class Form20
	Inherits System.Windows.Forms.Form
End Class
