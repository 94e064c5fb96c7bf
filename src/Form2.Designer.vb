Partial Class Form2
    Inherits System.Windows.Forms.Form

    Public WithEvents Label25 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label26 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label28 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label29 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label30 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label31 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
End Class
