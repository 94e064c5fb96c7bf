' Declares the controls of a Windows Forms dialog (two buttons, a group box, a tooltip and many
' labels) together with the form-level values its event code shares. The Double fields hold load,
' length and factor inputs, and the Boolean and String fields hold per-handler guard flags and
' previous texts. vF and vF0 are Friend, so other code in the assembly can read them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form5
	Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' Declared Public, unlike the other controls, but the class is Friend, so it is still only
	''' reachable within the assembly.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets Handles clauses in the form's code attach to these controls' events, and
	''' reassigning a field moves those handlers to the new instance.
	''' </summary>
	Friend WithEvents Command2 As System.Windows.Forms.Button
	Friend WithEvents Label52 As System.Windows.Forms.Label
	Friend WithEvents Label51 As System.Windows.Forms.Label
	Friend WithEvents Label50 As System.Windows.Forms.Label
	Friend WithEvents Label49 As System.Windows.Forms.Label
	Friend WithEvents Label48 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
	Friend WithEvents Command1 As System.Windows.Forms.Button
	Friend WithEvents Label46 As System.Windows.Forms.Label
	Friend WithEvents Label45 As System.Windows.Forms.Label
	Friend WithEvents Label44 As System.Windows.Forms.Label
	Friend WithEvents Label43 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label42 As System.Windows.Forms.Label
	Friend WithEvents Label41 As System.Windows.Forms.Label
	Friend WithEvents Label40 As System.Windows.Forms.Label
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents Label30 As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents _Label2_7 As System.Windows.Forms.Label
	Friend WithEvents _Label2_6 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents _Label2_3 As System.Windows.Forms.Label
	Friend WithEvents _Label2_2 As System.Windows.Forms.Label
	''' <summary>
	''' A Microsoft.VisualBasic.Compatibility LabelArray, which lets labels be addressed by index
	''' and share one event handler.
	''' </summary>
	Friend WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray

	'################################################################################
	'Die Benennung der Variablen beginnt immer mit einem Kleinbuchstaben
	'Die Benennung der Module beginnt immer mit einem Großbuchstaben
	'################################################################################
	'Verbindung der Variablen zwischen den Modulen
	'################################################################################
	Dim vKledNutzlast As Double
	Dim vKledSchnee As Double
	Dim vKledAndere As Double
	Dim vFeldlaenge As Double
	''' <summary>
	''' Typed Object, so every use of this value is late-bound and checked only at run time.
	''' </summary>
	Dim vLeiteinwauswahl As Object
	Dim vLeiteinw As Double
	Dim vBegleiteinw As Double
	Dim vLastfaktorAenderung As Boolean
	Dim vStartupForm As Integer
	'Wiedereintrittssperre und alter Text der TextChanged-Routinen von Form5.5
	Dim ew, ey, fa, fc, fe, fg As Boolean
	''' <summary>
	''' All six are Strings and start as Nothing until a handler stores a text.
	''' </summary>
	Dim ex, ez, fb, fd, ff, fh As String
	'Last des Nachweises und ihr quasi-ständiger Anteil, für das Kriechen in Form4/Form28
	Friend vF, vF0 As Double
	Dim NachweisVorher As String
	Dim IsInitializing As Boolean
End Class
