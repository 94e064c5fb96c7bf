'TODO Skelett
Friend Class Form4
	Inherits System.Windows.Forms.Form
End Class
