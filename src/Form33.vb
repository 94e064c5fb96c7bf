' Holds the state of a Windows Forms form: designer-declared components (a tooltip, a PowerPacks
' print helper and four labels) plus private flags and numeric values. Option Strict Off allows
' late binding and implicit narrowing conversions throughout the file.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form33
    Inherits System.Windows.Forms.Form

#Region "Vom Windows Form Designer generierter Code "
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' PowerPacks PrintForm prints an image of a form.
    ''' </summary>
    Public PrintForm2 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm

    ''' <summary>
    ''' WithEvents lets methods bind to these labels' events through Handles clauses.
    ''' </summary>
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label

#End Region

    Dim vStartupForm As Integer

    Dim vLoadForm As Boolean

    Dim vIsPrintingNow As Boolean

    Dim vManuellWerte As Boolean
    Dim vDecklage As Double

    Dim vWahlCommand4 As Boolean
    Dim vWahlCombo1 As Boolean
    Dim vWahlCombo2 As Boolean

    ' xy -Beginn
    Dim vBaustoffNr As Integer
    Dim vAnzahlLagen As Short
    Dim vSchlankGeomH As Double

    ' xy -Ende

    Private IsInitializing As Boolean

End Class
