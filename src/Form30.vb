' Declares the controls of a Windows Forms form: a tooltip component, a set of labels, one
' PowerPacks line shape and four PowerPacks shape containers. The class is partial, so these
' fields belong to the same Form30 type as any other part that creates, positions and disposes of
' them. Option Strict Off lets code in this class use late binding and implicit narrowing
' conversions without compile errors.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form30
	Inherits System.Windows.Forms.Form
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' ToolTip1 is Public while the controls below are Friend, but because Form30 itself is Friend,
	''' all of them are reachable only from within the same assembly.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Declaring a field WithEvents lets a method handle that control's events through a Handles
	''' clause, and assigning a new control to the field moves those handlers to it.
	''' </summary>
	Friend WithEvents _Label7_1 As System.Windows.Forms.Label
	Friend WithEvents _Label6_1 As System.Windows.Forms.Label
	Friend WithEvents _Label5_1 As System.Windows.Forms.Label
	Friend WithEvents _Label4_1 As System.Windows.Forms.Label
	Friend WithEvents _Label3_1 As System.Windows.Forms.Label
	Friend WithEvents _Label2_1 As System.Windows.Forms.Label
	Friend WithEvents _Label15_0 As System.Windows.Forms.Label
	Friend WithEvents _Label14_0 As System.Windows.Forms.Label
	Friend WithEvents _Label13_0 As System.Windows.Forms.Label
	Friend WithEvents _Label12_0 As System.Windows.Forms.Label
	Friend WithEvents _Label11_0 As System.Windows.Forms.Label
	Friend WithEvents _Label10_0 As System.Windows.Forms.Label
	Friend WithEvents _Label9_0 As System.Windows.Forms.Label
	Friend WithEvents _Label8_0 As System.Windows.Forms.Label
	Friend WithEvents _Label7_0 As System.Windows.Forms.Label
	Friend WithEvents _Label6_0 As System.Windows.Forms.Label
	Friend WithEvents _Label5_0 As System.Windows.Forms.Label
	Friend WithEvents _Label4_0 As System.Windows.Forms.Label
	Friend WithEvents _Label3_0 As System.Windows.Forms.Label
	''' <summary>
	''' A PowerPacks LineShape is shown only after it is added to a ShapeContainer's Shapes
	''' collection; the ShapeContainer is itself a control placed on the form.
	''' </summary>
	Friend WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Friend WithEvents Label80 As System.Windows.Forms.Label
	Friend WithEvents Label81 As System.Windows.Forms.Label
	Friend WithEvents Label82 As System.Windows.Forms.Label
	Friend WithEvents Label83 As System.Windows.Forms.Label
	Friend WithEvents Label84 As System.Windows.Forms.Label
	Friend WithEvents Label85 As System.Windows.Forms.Label
	Friend WithEvents Label87 As System.Windows.Forms.Label
	''' <summary>
	''' Several labels from here on are declared out of numeric order, for example Label87 before
	''' Label86. The order of field declarations does not affect layout, tab order or z-order, which
	''' come from property values and the order in which controls are added.
	''' </summary>
	Friend WithEvents Label86 As System.Windows.Forms.Label
	Friend WithEvents Label89 As System.Windows.Forms.Label
	Friend WithEvents Label88 As System.Windows.Forms.Label
	Friend WithEvents Label91 As System.Windows.Forms.Label
	Friend WithEvents Label90 As System.Windows.Forms.Label
	Friend WithEvents Label93 As System.Windows.Forms.Label
	Friend WithEvents Label92 As System.Windows.Forms.Label
	Friend WithEvents Label95 As System.Windows.Forms.Label
	Friend WithEvents Label94 As System.Windows.Forms.Label
	Friend WithEvents Label97 As System.Windows.Forms.Label
	Friend WithEvents Label96 As System.Windows.Forms.Label
	Friend WithEvents Label99 As System.Windows.Forms.Label
	Friend WithEvents Label98 As System.Windows.Forms.Label
	Friend WithEvents Label100 As System.Windows.Forms.Label
	Friend WithEvents Label101 As System.Windows.Forms.Label
	Friend WithEvents Label102 As System.Windows.Forms.Label
	Friend WithEvents Label103 As System.Windows.Forms.Label
	Friend WithEvents Label104 As System.Windows.Forms.Label
	Friend WithEvents Label105 As System.Windows.Forms.Label
	Friend WithEvents Label106 As System.Windows.Forms.Label
	Friend WithEvents Label107 As System.Windows.Forms.Label
	Friend WithEvents Label108 As System.Windows.Forms.Label
	Friend WithEvents Label109 As System.Windows.Forms.Label
	Friend WithEvents Label110 As System.Windows.Forms.Label
	Friend WithEvents Label111 As System.Windows.Forms.Label
	Friend WithEvents Label112 As System.Windows.Forms.Label
End Class
