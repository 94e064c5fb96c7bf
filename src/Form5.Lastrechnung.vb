' Turns the entered loads into line loads, picks a load factor for each of five action types and
' sums the factored line loads. Linienlast fills Label5, Label7, Label9, Label32 and Label33 from
' the inputs, and Lastfaktor writes the factor boxes and then calls Lastrechnung to multiply and
' total. The choice of factor depends on check boxes Check4 to Check8, on Option1 to Option3 and
' on the shared Lastfall. LastfaktorUpdateEinzellasten applies the same choice to the shared
' single-load arrays of group GB.
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text11, Text12, Text14, Text15 and Text16 hold the factors for action types 1 to 5, and
    ''' Text1, Text3, Text5, Text7 and Text9 hold the entered loads.
    ''' </summary>
    Public WithEvents Text16 As Bemessen.TextBoxNumeric
    Public WithEvents Text15 As Bemessen.TextBoxNumeric
    Public WithEvents Text14 As Bemessen.TextBoxNumeric
    Public WithEvents Text12 As Bemessen.TextBoxNumeric
    Public WithEvents Option13 As System.Windows.Forms.RadioButton
    Public WithEvents Option12 As System.Windows.Forms.RadioButton
    Public WithEvents Text11 As Bemessen.TextBoxNumeric
    Public WithEvents Check8 As System.Windows.Forms.CheckBox
    Public WithEvents Option11 As System.Windows.Forms.RadioButton
    Public WithEvents Option10 As System.Windows.Forms.RadioButton
    Public WithEvents Check7 As System.Windows.Forms.CheckBox
    Public WithEvents Option9 As System.Windows.Forms.RadioButton
    Public WithEvents Option8 As System.Windows.Forms.RadioButton
    Public WithEvents Check6 As System.Windows.Forms.CheckBox
    Public WithEvents Text5 As Bemessen.TextBoxNumeric
    Public WithEvents Text3 As Bemessen.TextBoxNumeric
    Public WithEvents Text1 As Bemessen.TextBoxNumeric
    Public WithEvents Option7 As System.Windows.Forms.RadioButton
    Public WithEvents Option6 As System.Windows.Forms.RadioButton
    Public WithEvents Check5 As System.Windows.Forms.CheckBox
    Public WithEvents Option5 As System.Windows.Forms.RadioButton
    Public WithEvents Option4 As System.Windows.Forms.RadioButton
    Public WithEvents Check4 As System.Windows.Forms.CheckBox
    Public WithEvents Option3 As System.Windows.Forms.RadioButton
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents Text9 As Bemessen.TextBoxNumeric
    Public WithEvents Text7 As Bemessen.TextBoxNumeric
    ''' <summary>
    ''' Label5, Label7, Label9, Label32 and Label33 show the line loads, Label34 to Label38 show
    ''' those loads times their factors, and Label39 shows the sum.
    ''' </summary>
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents Line2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer

	'Von allen eingegebenen Einwirkungen werden die Werte Last × Lastfaktor
	'in LWert1() bzw. LWert2() abgespeichert

    Public Sub LastfaktorUpdateEinzellasten()

        ' Factors the single loads of group GB, slots 1 to 50. Slots with both entered values at
        ' zero are skipped.
        For i As Integer = 1 To 50
            ' A skipped slot keeps whatever LLastfaktor, LWert1 and LWert2 it had before.
            If LEingWert1(GB, i) <> 0 Or LEingWert2(GB, i) <> 0 Then
                ' LArt codes 1 to 5 map to Check4 to Check8, the same mapping Lastfaktor uses. An
                ' unticked box gives factor 0, so that load drops out of LWert1 and LWert2.
                If LArt(GB, i) = 1 Then
                    If Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
                        LLastfaktor(GB, i) = LastfaktorEigenAufLast(Lastfall)
                    Else
                        LLastfaktor(GB, i) = 0
                    End If
                End If
                If LArt(GB, i) = 2 Then
                    If Check5.CheckState = System.Windows.Forms.CheckState.Checked Then
                        LLastfaktor(GB, i) = LastfaktorEigenAufLast(Lastfall)
                    Else
                        LLastfaktor(GB, i) = 0
                    End If
                End If
                If LArt(GB, i) = 3 Then
                    If Check6.CheckState = System.Windows.Forms.CheckState.Checked Then
                        ' For types 3 to 5 the radio button decides the Boolean passed to the
                        ' factor function, and Lastfall is passed as well.
                        If Option1.Checked Then LLastfaktor(GB, i) = LastfaktorNutzlast(True, Lastfall) Else LLastfaktor(GB, i) = LastfaktorNutzlast(False, Lastfall)
                    Else
                        LLastfaktor(GB, i) = 0
                    End If
                End If
                If LArt(GB, i) = 4 Then
                    If Check7.CheckState = System.Windows.Forms.CheckState.Checked Then
                        If Option2.Checked Then LLastfaktor(GB, i) = LastfaktorSchnee(True, Lastfall) Else LLastfaktor(GB, i) = LastfaktorSchnee(False, Lastfall)
                    Else
                        LLastfaktor(GB, i) = 0
                    End If
                End If
                If LArt(GB, i) = 5 Then
                    If Check8.CheckState = System.Windows.Forms.CheckState.Checked Then
                        If Option3.Checked Then LLastfaktor(GB, i) = LastfaktorAndere(True, Lastfall) Else LLastfaktor(GB, i) = LastfaktorAndere(False, Lastfall)
                    Else
                        LLastfaktor(GB, i) = 0
                    End If
                End If
                ' A slot whose LArt is outside 1 to 5 is still multiplied here, using the
                ' LLastfaktor it already held.
                LWert1(GB, i) = LEingWert1(GB, i) * LLastfaktor(GB, i)
                LWert2(GB, i) = LEingWert2(GB, i) * LLastfaktor(GB, i)
            End If
        Next i

    End Sub
    ''' <summary>
    ''' Each row multiplies a line-load label by its factor box. If either text is not numeric, the
    ''' row shows 0, so a cleared factor box counts as nothing in the total. Each product is rounded
    ''' to 2 decimals with digit grouping.
    ''' </summary>
    Private Sub Lastrechnung()

        If IsNumeric(Label5.Text) And IsNumeric(Text11.Text) Then
            Label34.Text = FormatNumber(CType(Label5.Text, Double) * CType(Text11.Text, Double), 2, , , TriState.True)
        Else
            Label34.Text = CType(0, String)
        End If
        If IsNumeric(Label7.Text) And IsNumeric(Text12.Text) Then
            Label35.Text = FormatNumber(CType(Label7.Text, Double) * CType(Text12.Text, Double), 2, , , TriState.True)
        Else
            Label35.Text = CType(0, String)
        End If
        If IsNumeric(Label9.Text) And IsNumeric(Text14.Text) Then
            Label36.Text = FormatNumber(CType(Label9.Text, Double) * CType(Text14.Text, Double), 2, , , TriState.True)
        Else
            Label36.Text = CType(0, String)
        End If
        If IsNumeric(Label32.Text) And IsNumeric(Text15.Text) Then
            Label37.Text = FormatNumber(CType(Label32.Text, Double) * CType(Text15.Text, Double), 2, , , TriState.True)
        Else
            Label37.Text = CType(0, String)
        End If
        If IsNumeric(Label33.Text) And IsNumeric(Text16.Text) Then
            Label38.Text = FormatNumber(CType(Label33.Text, Double) * CType(Text16.Text, Double), 2, , , TriState.True)
        Else
            Label38.Text = CType(0, String)
        End If

        ' The total is built from the five rounded row texts, not from unrounded products, so it
        ' can differ in the last digit from an exact sum.
        Label39.Text = FormatNumber(CType(Label34.Text, Double) + CType(Label35.Text, Double) + CType(Label36.Text, Double) + CType(Label37.Text, Double) + CType(Label38.Text, Double), 2, , , TriState.True)

    End Sub
    ''' <summary>
    ''' Einwirkung selects which factor box to refresh (1 to 5). Any other value changes no box but
    ''' still recomputes the totals.
    ''' </summary>
    Private Sub Lastfaktor(ByRef Einwirkung As Integer)

        ' Static, so the flag persists between calls. While it is set, any nested call made during
        ' the text assignments below returns at once.
        Static Busy As Boolean

        If Busy Then Exit Sub

        Busy = True

        Select Case Einwirkung
            Case 1
                If Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Text11.Text = FormatNumber(LastfaktorEigenAufLast(Lastfall), 2, , , TriState.True)
                Else
                    ' Clearing the box instead of writing 0 makes IsNumeric fail in Lastrechnung,
                    ' which then shows 0 for this row.
                    Text11.Text = vbNullString
                End If
            Case 2
                If Check5.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Text12.Text = FormatNumber(LastfaktorEigenAufLast(Lastfall), 2, , , TriState.True)
                Else
                    Text12.Text = vbNullString
                End If
            Case 3
                If Check6.CheckState = System.Windows.Forms.CheckState.Checked Then
                    If Option1.Checked Then
                        Text14.Text = FormatNumber(LastfaktorNutzlast(True, Lastfall), 2, , , TriState.True)
                    Else
                        Text14.Text = FormatNumber(LastfaktorNutzlast(False, Lastfall), 2, , , TriState.True)
                    End If
                Else
                    Text14.Text = vbNullString
                End If
            Case 4
                If Check7.CheckState = System.Windows.Forms.CheckState.Checked Then
                    If Option2.Checked Then
                        Text15.Text = FormatNumber(LastfaktorSchnee(True, Lastfall), 2, , , TriState.True)
                    Else
                        Text15.Text = FormatNumber(LastfaktorSchnee(False, Lastfall), 2, , , TriState.True)
                    End If
                Else
                    Text15.Text = vbNullString
                End If
            Case 5
                If Check8.CheckState = System.Windows.Forms.CheckState.Checked Then
                    If Option3.Checked Then
                        Text16.Text = FormatNumber(LastfaktorAndere(True, Lastfall), 2, , , TriState.True)
                    Else
                        Text16.Text = FormatNumber(LastfaktorAndere(False, Lastfall), 2, , , TriState.True)
                    End If
                Else
                    Text16.Text = vbNullString
                End If
        End Select

        ' The flag is reset before Lastrechnung, so only the outermost call recomputes the totals,
        ' and it does so once.
        Busy = False

        Lastrechnung()
        Exit Sub

    End Sub
    ''' <summary>
    ''' For each row only one branch applies when its option is ticked and its text is numeric.
    ''' Otherwise the label keeps its previous value. If both options of a pair were ticked, the
    ''' later test would win.
    ''' </summary>
    Private Sub Linienlast()

        If Option4.Checked And IsNumeric(Text1.Text) Then
            ' The input is scaled by Sprung and divided by the cosine of Dachneigung, which is
            ' converted from degrees to radians. For example, with 2.0, Sprung 0.8 and 60° the
            ' result is 2.0 × 0.8 / 0.5 = 3.20.
            Label5.Text = FormatNumber(CType(Text1.Text, Double) * Sprung / Math.Cos((Dachneigung * Pi) / 180.0#), 2, , , TriState.True)
        End If
        If Option5.Checked And IsNumeric(Text1.Text) Then
            ' The same slope correction without Sprung: 2.0 at 60° gives 2.0 / 0.5 = 4.00.
            Label5.Text = FormatNumber(CType(Text1.Text, Double) / Math.Cos((Dachneigung * Pi) / 180.0#), 2, , , TriState.True)
        End If

        If Option6.Checked And IsNumeric(Text3.Text) Then
            Label7.Text = FormatNumber(CType(Text3.Text, Double) * Sprung / Math.Cos((Dachneigung * Pi) / 180.0#), 2, , , TriState.True)
        End If
        If Option7.Checked And IsNumeric(Text3.Text) Then
            Label7.Text = FormatNumber(CType(Text3.Text, Double) / Math.Cos((Dachneigung * Pi) / 180.0#), 2, , , TriState.True)
        End If

        If Option8.Checked And IsNumeric(Text5.Text) Then
            Label9.Text = FormatNumber(CType(Text5.Text, Double) * Sprung / Math.Cos((Dachneigung * Pi) / 180.0#), 2, , , TriState.True)
        End If
        If Option9.Checked And IsNumeric(Text5.Text) Then
            Label9.Text = FormatNumber(CType(Text5.Text, Double) / Math.Cos((Dachneigung * Pi) / 180.0#), 2, , , TriState.True)
        End If

        ' The last two rows get no slope correction: they are either scaled by Sprung or copied,
        ' rounded to 2 decimals.
        If Option10.Checked And IsNumeric(Text7.Text) Then
            Label32.Text = FormatNumber(CType(Text7.Text, Double) * Sprung, 2, , , TriState.True)
        End If
        If Option11.Checked And IsNumeric(Text7.Text) Then
            Label32.Text = FormatNumber(CType(Text7.Text, Double), 2, , , TriState.True)
        End If
        If Option12.Checked And IsNumeric(Text9.Text) Then
            Label33.Text = FormatNumber(CType(Text9.Text, Double) * Sprung, 2, , , TriState.True)
        End If
        If Option13.Checked And IsNumeric(Text9.Text) Then
            Label33.Text = FormatNumber(CType(Text9.Text, Double), 2, , , TriState.True)
        End If

    End Sub
End Class
