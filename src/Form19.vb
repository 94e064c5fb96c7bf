' Declares the controls and form-level state of a Windows Forms form, Form19, for its
' designer-generated partial part. The controls are numeric and plain text boxes, buttons, radio
' buttons with a group box, many labels, and drawn line and rectangle shapes. The indexed labels
' are also reachable through VB6 LabelArray fields, and the shapes are hosted by ShapeContainer1.
' WithEvents on each control lets Handles clauses bind event handlers to whatever instance the
' field currently holds. The private fields at the end keep numeric, Object and string values
' alive for the lifetime of each Form19 instance. Option Strict Off is what allows the
' Object-typed fields to be used in late-bound arithmetic and implicit conversions.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form19
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Holds components that are not child controls; disposing this container disposes every
	''' component that was added to it.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Public rather than Friend, but Form19 itself is Friend, so in practice this is still
	''' reachable only within the same assembly.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Because the field is WithEvents, assigning a new instance detaches Handles-bound handlers
	''' from the old control and attaches them to the new one.
	''' </summary>
	Friend WithEvents Text2 As TextBoxNumeric
	Friend WithEvents Command7 As System.Windows.Forms.Button
	Friend WithEvents Text9 As TextBoxNumeric
	Friend WithEvents Text8 As TextBoxNumeric
	''' <summary>
	''' This is a plain TextBox, unlike the TextBoxNumeric fields around it, so it does not carry
	''' whatever behaviour that type adds.
	''' </summary>
	Friend WithEvents Text7 As System.Windows.Forms.TextBox
	Friend WithEvents Text6 As TextBoxNumeric
	Friend WithEvents Command6 As System.Windows.Forms.Button
	''' <summary>
	''' Radio buttons that share a parent container are mutually exclusive. Moving one into or out
	''' of Frame1 therefore changes which choices clear each other.
	''' </summary>
	Friend WithEvents Option1 As System.Windows.Forms.RadioButton
	Friend WithEvents Option9 As System.Windows.Forms.RadioButton
	Friend WithEvents Option8 As System.Windows.Forms.RadioButton
	Friend WithEvents Option7 As System.Windows.Forms.RadioButton
	Friend WithEvents Option6 As System.Windows.Forms.RadioButton
	Friend WithEvents Option5 As System.Windows.Forms.RadioButton
	Friend WithEvents Option4 As System.Windows.Forms.RadioButton
	Friend WithEvents Option3 As System.Windows.Forms.RadioButton
	Friend WithEvents Option2 As System.Windows.Forms.RadioButton
	Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
	Friend WithEvents Text5 As TextBoxNumeric
	Friend WithEvents Text4 As TextBoxNumeric
	Friend WithEvents Text3 As TextBoxNumeric
	Friend WithEvents Text1 As TextBoxNumeric
	Friend WithEvents Command1 As System.Windows.Forms.Button
	Friend WithEvents Label34 As System.Windows.Forms.Label
	Friend WithEvents Label17 As System.Windows.Forms.Label
	''' <summary>
	''' Fields named _LabelN_i follow the same N and i pattern as the LabelArray fields LabelN
	''' declared further down, with i as the element index.
	''' </summary>
	Friend WithEvents _Label24_2 As System.Windows.Forms.Label
	Friend WithEvents _Label23_4 As System.Windows.Forms.Label
	Friend WithEvents Label30 As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label33 As System.Windows.Forms.Label
	Friend WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	''' <summary>
	''' LineShape items are drawn shapes, not controls; they appear only while they belong to
	''' ShapeContainer1.
	''' </summary>
	Friend WithEvents Line16 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents Line15 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents Line14 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents Line13 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents _Label16_6 As System.Windows.Forms.Label
	Friend WithEvents _Label16_5 As System.Windows.Forms.Label
	Friend WithEvents _Label16_4 As System.Windows.Forms.Label
	Friend WithEvents _Label16_3 As System.Windows.Forms.Label
	Friend WithEvents _Label16_2 As System.Windows.Forms.Label
	Friend WithEvents _Label16_1 As System.Windows.Forms.Label
	Friend WithEvents _Label16_0 As System.Windows.Forms.Label
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents _Label23_3 As System.Windows.Forms.Label
	Friend WithEvents _Label23_2 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents _Label24_1 As System.Windows.Forms.Label
	Friend WithEvents _Label23_1 As System.Windows.Forms.Label
	Friend WithEvents _Label24_0 As System.Windows.Forms.Label
	Friend WithEvents _Label23_0 As System.Windows.Forms.Label
	Friend WithEvents Line12 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents _Label18_6 As System.Windows.Forms.Label
	Friend WithEvents _Label18_5 As System.Windows.Forms.Label
	Friend WithEvents _Label18_4 As System.Windows.Forms.Label
	Friend WithEvents _Label18_3 As System.Windows.Forms.Label
	Friend WithEvents _Label18_2 As System.Windows.Forms.Label
	Friend WithEvents _Label18_1 As System.Windows.Forms.Label
	Friend WithEvents _Label18_0 As System.Windows.Forms.Label
	Friend WithEvents _Label15_6 As System.Windows.Forms.Label
	Friend WithEvents _Label15_5 As System.Windows.Forms.Label
	Friend WithEvents _Label15_4 As System.Windows.Forms.Label
	Friend WithEvents _Label15_3 As System.Windows.Forms.Label
	Friend WithEvents _Label15_2 As System.Windows.Forms.Label
	Friend WithEvents _Label15_1 As System.Windows.Forms.Label
	Friend WithEvents _Label15_0 As System.Windows.Forms.Label
	Friend WithEvents Line11 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents _Label13_7 As System.Windows.Forms.Label
	Friend WithEvents _Label13_6 As System.Windows.Forms.Label
	Friend WithEvents _Label13_5 As System.Windows.Forms.Label
	Friend WithEvents _Label13_4 As System.Windows.Forms.Label
	Friend WithEvents _Label13_3 As System.Windows.Forms.Label
	Friend WithEvents _Label13_2 As System.Windows.Forms.Label
	Friend WithEvents _Label13_1 As System.Windows.Forms.Label
	Friend WithEvents _Label13_0 As System.Windows.Forms.Label
	Friend WithEvents _Label12_6 As System.Windows.Forms.Label
	Friend WithEvents _Label12_5 As System.Windows.Forms.Label
	Friend WithEvents _Label12_4 As System.Windows.Forms.Label
	Friend WithEvents _Label12_3 As System.Windows.Forms.Label
	Friend WithEvents _Label12_2 As System.Windows.Forms.Label
	Friend WithEvents _Label12_1 As System.Windows.Forms.Label
	Friend WithEvents _Label12_0 As System.Windows.Forms.Label
	Friend WithEvents _Label9_6 As System.Windows.Forms.Label
	Friend WithEvents _Label9_5 As System.Windows.Forms.Label
	Friend WithEvents _Label9_4 As System.Windows.Forms.Label
	Friend WithEvents _Label9_3 As System.Windows.Forms.Label
	Friend WithEvents _Label9_2 As System.Windows.Forms.Label
	Friend WithEvents _Label9_1 As System.Windows.Forms.Label
	Friend WithEvents _Label9_0 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents _Label6_6 As System.Windows.Forms.Label
	Friend WithEvents _Label6_5 As System.Windows.Forms.Label
	Friend WithEvents _Label6_4 As System.Windows.Forms.Label
	Friend WithEvents _Label6_3 As System.Windows.Forms.Label
	Friend WithEvents _Label6_2 As System.Windows.Forms.Label
	Friend WithEvents _Label6_1 As System.Windows.Forms.Label
	Friend WithEvents _Label6_0 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Line10 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents Line9 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents Line8 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents Line7 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents Line6 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents Line5 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents Line4 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents Line3 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents Line2 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
	''' <summary>
	''' Shape1 is a RectangleShape and, like the LineShape fields, has to sit in ShapeContainer1 to
	''' be drawn.
	''' </summary>
	Friend WithEvents Shape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	''' <summary>
	''' Each LabelArray groups labels so code can address them by Integer index. An array event
	''' handler can also read which element raised the event.
	''' </summary>
	Friend WithEvents Label12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label13 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label15 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label16 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label18 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label23 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label24 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	''' <summary>
	''' This is the drawing surface that owns every LineShape and the RectangleShape, and it is
	''' itself a control on the form.
	''' </summary>
	Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer

	''' <summary>
	''' Dim at class level declares Private fields. Double fields start at 0 and keep their values
	''' between calls on the same form instance.
	''' </summary>
	Dim vBreite As Double
	''' <summary>
	''' Declared As Object, so these start as Nothing rather than 0. Any arithmetic on them is
	''' resolved at run time, which relies on Option Strict Off.
	''' </summary>
	Dim vStartbreite, vBreitensprung As Object
	''' <summary>
	''' Double fields start at 0, so dividing by one before it is assigned yields Infinity or NaN
	''' rather than raising an error.
	''' </summary>
	Dim vSchlankGeomH, vSchlankGeomB As Double
	Dim vSchlankGeomHeff, vSchlankGeomBeff, vBetaC As Double
	Dim vSchlankRelH, vSchlankRelB As Double 'Schlankheitsgrad
	''' <summary>
	''' These Object fields pair by H and B suffix with the Double fields vkcH and vkcB. Values read
	''' from them are converted at run time when assigned to Double.
	''' </summary>
	Dim vkH, vkB As Object
	Dim vkcH, vkcB As Double 'Knickzahl
	''' <summary>
	''' Same late-bound Object pattern as vkH and vkB, paired with vkcHeff and vkcBeff.
	''' </summary>
	Dim vkHeff, vkBeff As Object
	Dim vkcHeff, vkcBeff As Double 'Knickzahl
	''' <summary>
	''' vkceff is a single Double with no H or B variant, unlike the paired fields above it.
	''' </summary>
	Dim vkceff As Double
	Dim vBeiwertSigma As Double
	Dim vSigdruck, vSigdruckQuer As Double
	''' <summary>
	''' vBaustoffNr is an Integer starting at 0, so assigning a fractional Double to it rounds with
	''' banker's rounding under Option Strict Off.
	''' </summary>
	Dim vBaustoffNr As Integer
	''' <summary>
	''' Baustoff starts as Nothing until it is assigned.
	''' </summary>
	Dim Baustoff As String
	''' <summary>
	''' IsInitializing defaults to False, and this declaration does not set it.
	''' </summary>
	Dim IsInitializing As Boolean

End Class
