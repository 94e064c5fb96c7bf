'TODO Skelett
Friend Class Form25
	Inherits System.Windows.Forms.Form
End Class
