Partial Friend Class Form33
    Inherits System.Windows.Forms.Form
#Region "Vom Windows Form Designer generierter Code"

    Public WithEvents Line8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents _Label2_6 As System.Windows.Forms.Label
    Public WithEvents _Label2_5 As System.Windows.Forms.Label
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents _Label209_0 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents _Label60_1 As System.Windows.Forms.Label
    Public WithEvents Label130 As System.Windows.Forms.Label
    Public WithEvents Line7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label16_0 As System.Windows.Forms.Label
    Public WithEvents _Label14_0 As System.Windows.Forms.Label
    Public WithEvents _Label15_0 As System.Windows.Forms.Label
    Public WithEvents _Label20_1 As System.Windows.Forms.Label
    Public WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents Line2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents Line3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents Line4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents Line5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents Image1 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Label10 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label100 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label103 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label11 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label13 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label14 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label140 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label15 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label16 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label17 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label18 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label19 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label20 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label200 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label201 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label209 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label21 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label300 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label301 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label400 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label401 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label60 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label62 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label63 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label64 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Picture1 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Picture2 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Text2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer

#End Region
End Class
