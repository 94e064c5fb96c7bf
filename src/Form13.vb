' Fills a results table from shared arrays each time the form is activated, for the set chosen by
' GB, and offers buttons to leave or print. Each row is a control array index: row 0 takes column
' 1 of the Krag arrays, rows 1 to AnzF take the plain arrays, and row 9 takes column 2 of the Krag
' arrays. The text boxes show the overall extremes for GB. Since nothing is cached, the values are
' always those current at activation.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Compatibility = Microsoft.VisualBasic.Compatibility
Friend Class Form13
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Closes this form and brings Form2 back, so leaving discards this form rather than hiding it.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
		Form2.Visible = True
		Form2.Show()
	End Sub
	
	''' <summary>
	''' Hides instead of closing so this form can be shown again later; Activated will then refill
	''' it with whatever the arrays hold at that time.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Visible = False
        Form14.Show()
	End Sub
	
	''' <summary>
	''' Prints only the client area of this form in compatible mode, so the printout matches the
	''' table as currently filled.
	''' </summary>
	Private Sub Command3_Click() ' Print Form with PrintForm
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeClientAreaOnly)
	End Sub
	
	''' <summary>
	''' Runs on every activation, not just the first, which keeps the labels in step with GB and the
	''' arrays after another form changes them. Labels are only ever set visible here, never hidden,
	''' so a row shown once stays visible on later activations even if its condition no longer
	''' holds.
	''' </summary>
	Private Sub Form13_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		
		Dim b As Short
		 'Klaffe
		If LKrag(1) > 0 Then
            ' Row 0 appears only when LKrag(1) is positive; with zero it keeps its designer state
            ' and old text.
            Label16(0).Visible = True
            Label17(0).Visible = True
            ' Two decimals with digit grouping, so 1234.5 shows as 1,234.50 under a culture using
            ' comma groups; DEJ values use three decimals instead.
            Label17(0).Text = FormatNumber(MmaxKrag(GB, 1), 2,  ,  , TriState.True)
            Label18(0).Visible = True
            Label18(0).Text = FormatNumber(xMmaxKrag(GB, 1), 2,  ,  , TriState.True)
            Label19(0).Visible = True
            Label19(0).Text = FormatNumber(MminKrag(GB, 1), 2,  ,  , TriState.True)
            Label20(0).Visible = True
            Label20(0).Text = FormatNumber(xMminKrag(GB, 1), 2,  ,  , TriState.True)
            Label21(0).Visible = True
            Label21(0).Text = FormatNumber(VmaxKrag(GB, 1), 2,  ,  , TriState.True)
            Label22(0).Visible = True
            Label22(0).Text = FormatNumber(xVmaxKrag(GB, 1), 2,  ,  , TriState.True)
            Label23(0).Visible = True
            Label23(0).Text = FormatNumber(VminKrag(GB, 1), 2,  ,  , TriState.True)
            Label24(0).Visible = True
            Label24(0).Text = FormatNumber(xVminKrag(GB, 1), 2,  ,  , TriState.True)
            Label25(0).Visible = True
            Label25(0).Text = FormatNumber(DEJKrag(GB, 1), 3,  ,  , TriState.True)
        End If
		 ' Normalfelder
		For b = 1 To AnzF
            ' Field b fills label index b, so the field rows sit between the Krag rows at indexes
            ' 0 and 9; with AnzF of 0 the loop body never runs.
            Label16(b).Visible = True
            Label17(b).Visible = True
            Label17(b).Text = FormatNumber(Mmax(GB, b), 2,  ,  , TriState.True)
            Label18(b).Visible = True
            Label18(b).Text = FormatNumber(xMmax(GB, b), 2,  ,  , TriState.True)
            Label19(b).Visible = True
            Label19(b).Text = FormatNumber(Mmin(GB, b), 2,  ,  , TriState.True)
            Label20(b).Visible = True
            Label20(b).Text = FormatNumber(xMmin(GB, b), 2,  ,  , TriState.True)
            Label21(b).Visible = True
            Label21(b).Text = FormatNumber(Vmax(GB, b), 2,  ,  , TriState.True)
            Label22(b).Visible = True
            Label22(b).Text = FormatNumber(xVmax(GB, b), 2,  ,  , TriState.True)
            Label23(b).Visible = True
            Label23(b).Text = FormatNumber(Vmin(GB, b), 2,  ,  , TriState.True)
            Label24(b).Visible = True
            Label24(b).Text = FormatNumber(xVmin(GB, b), 2,  ,  , TriState.True)
            Label25(b).Visible = True
            Label25(b).Text = FormatNumber(DEJ(GB, b), 3,  ,  , TriState.True)
		Next b
		 ' Kragarm
		If LKrag(2) > 0 Then
            ' Index 9 is fixed for the second Krag row, used only when LKrag(2) is positive.
            Label16(9).Visible = True
            Label17(9).Visible = True
            Label17(9).Text = FormatNumber(MmaxKrag(GB, 2), 2,  ,  , TriState.True)
            Label18(9).Visible = True
            Label18(9).Text = FormatNumber(xMmaxKrag(GB, 2), 2,  ,  , TriState.True)
            Label19(9).Visible = True
            Label19(9).Text = FormatNumber(MminKrag(GB, 2), 2,  ,  , TriState.True)
            Label20(9).Visible = True
            Label20(9).Text = FormatNumber(xMminKrag(GB, 2), 2,  ,  , TriState.True)
            Label21(9).Visible = True
            Label21(9).Text = FormatNumber(VmaxKrag(GB, 2), 2,  ,  , TriState.True)
            Label22(9).Visible = True
            Label22(9).Text = FormatNumber(xVmaxKrag(GB, 2), 2,  ,  , TriState.True)
            Label23(9).Visible = True
            Label23(9).Text = FormatNumber(VminKrag(GB, 2), 2,  ,  , TriState.True)
            Label24(9).Visible = True
            Label24(9).Text = FormatNumber(xVminKrag(GB, 2), 2,  ,  , TriState.True)
            Label25(9).Visible = True
            Label25(9).Text = FormatNumber(DEJKrag(GB, 2), 3,  ,  , TriState.True)
        End If
		 ' Extremwerte
		Text11.Text = FormatNumber(Mmaximal(GB), 2,  ,  , TriState.True)
		' The two DEJ maxima keep the three-decimal format of their table columns.
		Text12.Text = FormatNumber(DEJmaximal(GB), 3,  ,  , TriState.True)
		Text13.Text = FormatNumber(DEJKragmaximal(GB), 3,  ,  , TriState.True)
		Text6.Text = FormatNumber(Mminimal(GB), 2,  ,  , TriState.True)
		Text10.Text = FormatNumber(Vmaximal(GB), 2,  ,  , TriState.True)
		Text14.Text = FormatNumber(Vminimal(GB), 2,  ,  , TriState.True)
		
	End Sub
	
	''' <summary>
	''' Left empty; all filling happens in Activated so it reflects the data at each activation.
	''' </summary>
	Private Sub Form13_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
	End Sub
End Class
