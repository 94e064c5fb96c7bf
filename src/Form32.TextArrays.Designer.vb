Partial Class Form32
    Inherits System.Windows.Forms.Form

    Public WithEvents Text53 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text54 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text55 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text61 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
