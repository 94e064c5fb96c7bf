<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form32
    Inherits System.Windows.Forms.Form

#Region "Deklarationen"
    ''' <summary>
    ''' Class-level Dim makes these Private to the form, and each starts at 0. Reading one before it
    ''' is assigned yields 0 rather than an error, which a calculation would take as a real
    ''' utilisation.
    ''' </summary>
    Dim vKledNutzlast, vKledSchnee, vKledAndere, vKledWind As Double              'Auslastung links oder rechts ist maßgebend
    ''' <summary>
    ''' Starts as False. Code that checks it sees False unless something sets it first.
    ''' </summary>
    Dim IsInitializing As Boolean
    ''' <summary>
    ''' Set once Activated has put the saved entries back, so a later activation keeps the edits.
    ''' </summary>
    Dim bEingabenGeholt As Boolean
#End Region

#Region "Designer-Code"
    'Hinweis: Die folgende Funktion ist für den Windows Form-Designer erforderlich.
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Declared Public, unlike the Friend controls, but the class itself is Friend. So it is
    ''' reachable only inside the assembly, the same as the others.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    'container - Bereitstellung von bestimmten Variablen
    Dim vLeiteinwauswahl As Object
    ''' <summary>
    ''' Both Doubles start at 0 until assigned. Code that divides by either must handle the zero
    ''' case.
    ''' </summary>
    Dim vLeiteinw As Double
    Dim vBegleiteinw As Double
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Dim vStartupForm As Integer
#End Region

End Class
