' Drives a line-load input form. On load it fills the usage-category list for the selected
' standard (vNorm), resets the action check boxes, options and the four top text boxes, and sets
' the load-factor globals and the Lastfall case. On activation it sets the window title from
' resources and, once per saved set, copies aLastMN back into the controls. Linienlast multiplies
' Text4 by each checked action's value to fill its line-load label. Lastfaktor fills one action's
' factor box and then always calls Lastrechnung, so recalculation follows every factor update.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form32
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form is created, before Activated; Combo53 is only appended to here, so
    ''' its item order sets the indices that aLastMN(3, 10) later restores.
    ''' </summary>
    Private Sub Form32_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' vStartupForm stays 1 while the defaults below are written and is set back to 0 at the
        ' end of the method.
        vStartupForm = 1

        ' Each standard gets its own list, so a saved SelectedIndex only maps to the right
        ' category under the same vNorm; an unmatched vNorm leaves Combo53 empty.
        Select Case vNorm
            Case "SIA"
                Combo53.Items.Add("A1 Wohnflächen")
                Combo53.Items.Add("A2 Wohnflächen (Balkone)")
                Combo53.Items.Add("A3 Wohnflächen (Treppen)")
                Combo53.Items.Add("B Büroflächen")
                Combo53.Items.Add("C1 Versammlungsflächen")
                Combo53.Items.Add("C2 Versammlungsflächen")
                Combo53.Items.Add("C3 Versammlungsflächen")
                Combo53.Items.Add("D Verkaufsflächen")
                Combo53.Items.Add("E Lager- und Fabrikationsflächen")
                Combo53.Items.Add("H nicht begehbare Dächer")
            Case "EN_D"
                Combo53.Items.Add("A1 Spitzboden")
                Combo53.Items.Add("A2 Wohnräume")
                Combo53.Items.Add("A3 Wohnräume")
                Combo53.Items.Add("B1 Bürofläche")
                Combo53.Items.Add("B2 Bürofläche")
                Combo53.Items.Add("B3 Bürofläche")
                Combo53.Items.Add("C1 Versammlung")
                Combo53.Items.Add("C2 Versammlung")
                Combo53.Items.Add("C3 Versammlung")
                Combo53.Items.Add("C4 Versammlung")
                Combo53.Items.Add("C5 Versammlung")
                Combo53.Items.Add("C6 Versammlung")
                Combo53.Items.Add("D1 Verkaufsräume bis 50 m^2")
                Combo53.Items.Add("D2 Verkaufsräume")
                Combo53.Items.Add("D3 Verkaufsräume")
                Combo53.Items.Add("E1.1 Fabriken, Werkstätte, Ställe (leicht)")
                Combo53.Items.Add("E1.2 Lager, Bibliotheken")
                Combo53.Items.Add("E2.1 Fabriken, Werkstätte (mittel/schwer)")
                Combo53.Items.Add("H nicht begehbare Dächer")
                Combo53.Items.Add("T1 Treppen")
                Combo53.Items.Add("T2 Treppen")
                Combo53.Items.Add("T3 Treppen")
                Combo53.Items.Add("Z Zugänge")
            Case "EN_UK"
                Combo53.Items.Add("A1 domestic, residential areas")
                Combo53.Items.Add("A2 domestic, residential areas")
                Combo53.Items.Add("A3 domestic, residential areas")
                Combo53.Items.Add("A4 domestic, residential areas")
                Combo53.Items.Add("A5 domestic, residential areas")
                Combo53.Items.Add("A6 domestic, residential areas")
                Combo53.Items.Add("A7 domestic, residential areas")
                Combo53.Items.Add("B1 office areas")
                Combo53.Items.Add("B2 office areas")
                Combo53.Items.Add("C11 congregation areas")
                Combo53.Items.Add("C12 congregation areas")
                Combo53.Items.Add("C13 congregation areas")
                Combo53.Items.Add("C21 congregation areas")
                Combo53.Items.Add("C22 congregation areas")
                Combo53.Items.Add("C31 congregation areas")
                Combo53.Items.Add("C32 congregation areas")
                Combo53.Items.Add("C33 congregation areas")
                Combo53.Items.Add("C34 congregation areas")
                Combo53.Items.Add("C35 congregation areas")
                Combo53.Items.Add("C36 congregation areas")
                Combo53.Items.Add("C37 congregation areas")
                Combo53.Items.Add("C38 congregation areas")
                Combo53.Items.Add("C39 congregation areas")
                Combo53.Items.Add("C41 congregation areas")
                Combo53.Items.Add("C42 congregation areas")
                Combo53.Items.Add("C51 congregation areas")
                Combo53.Items.Add("C52 congregation areas")
                Combo53.Items.Add("D1 shopping areas")
                Combo53.Items.Add("D2 shopping areas")
                Combo53.Items.Add("E11 storage areas")
                Combo53.Items.Add("E12 storage areas")
                Combo53.Items.Add("E13 storage areas")
                Combo53.Items.Add("E14 storage areas")
                Combo53.Items.Add("E15 storage areas")
                Combo53.Items.Add("E16 storage areas")
                Combo53.Items.Add("E17 storage areas")
                Combo53.Items.Add("E18 storage areas")
                Combo53.Items.Add("E19 storage areas")
                Combo53.Items.Add("H roofs maintenance")
            Case "EN_F"
                Combo53.Items.Add("A Wohnen (Decken)")
                Combo53.Items.Add("A Wohnen (Treppen)")
                Combo53.Items.Add("A Wohnen (Balkone)")
                Combo53.Items.Add("B Büro")
                Combo53.Items.Add("C1 Versammlung")
                Combo53.Items.Add("C2 Versammlung")
                Combo53.Items.Add("C3 Versammlung")
                Combo53.Items.Add("C4 Versammlung")
                Combo53.Items.Add("C5 Versammlung")
                Combo53.Items.Add("D1 Verkaufsflächen")
                Combo53.Items.Add("D2 Verkaufsflächen")
                Combo53.Items.Add("E1 Lagerflächen")
                Combo53.Items.Add("E2 Industrielle Nutzung")
                Combo53.Items.Add("H Unterhalt Dach")
        End Select
        ' Default state: only the first action (group 51) is checked. Actions 53 to 55 start
        ' unchecked, with their option buttons and sub-check boxes hidden.
        Check51.CheckState = System.Windows.Forms.CheckState.Checked
        Check52.CheckState = System.Windows.Forms.CheckState.Unchecked
        Check53.CheckState = System.Windows.Forms.CheckState.Unchecked
        Option53.Visible = False
        Check531.CheckState = System.Windows.Forms.CheckState.Unchecked
        Check531.Visible = False

        Check54.CheckState = System.Windows.Forms.CheckState.Unchecked
        Option54.Visible = False
        Check541.CheckState = System.Windows.Forms.CheckState.Unchecked
        Check541.Visible = False

        Check55.CheckState = System.Windows.Forms.CheckState.Unchecked
        Option55.Visible = False
        Check551.CheckState = System.Windows.Forms.CheckState.Unchecked
        Check551.Visible = False

        ' The group-61 action is the other one that starts checked, with its option button visible
        ' and selected, so its factor uses the True branch in Lastfaktor.
        Check61.CheckState = System.Windows.Forms.CheckState.Checked
        Option61.Visible = True
        Option61.Checked = True
        Check611.CheckState = System.Windows.Forms.CheckState.Unchecked
        Check611.Visible = False

        ' Clearing Text4 means Linienlast computes nothing until a numeric value is entered there.
        Text1.Text = Nothing
        Text2.Text = Nothing
        Text3.Text = Nothing
        Text4.Text = Nothing

        ' These factor-selection globals and vKled get fixed starting values on every load; their
        ' meaning is defined where they are read.
        vKledNutzlast = 3
        vKledSchnee = 3
        vKledAndere = 2
        vKledWind = 4
        vKled = 1 'EK Dimension1
        vStartupForm = 0

        ' Every Lastfaktor call passes this case name to the factor functions.
        Lastfall = "Tragsicherheit"
    End Sub

    ''' <summary>
    ''' Activated fires every time the window regains focus. While aLastMN holds data, the first
    ''' activation overwrites the fields with the saved values and recalculates.
    ''' </summary>
    Private Sub Form32_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        ' Events raised while the designer code is still building controls are ignored.
        If IsInitializing Then Return
        vStartupForm = 1
        Select Case vSprache
            Case "d"
            Case "f"
            Case "e"
        End Select
        ' The title comes from the resource manager gRes, using one key per standard; an unmatched
        ' vNorm keeps the current title.
        Select Case vNorm
            Case "SIA"
                Me.Text = gRes.GetString("errMNLasteingabeSIA")
            Case "EN_D"
                Me.Text = gRes.GetString("errMNLasteingabeD")
            Case "EN_UK"
                Me.Text = gRes.GetString("errMNLasteingabeUK")
            Case "EN_F"
                Me.Text = gRes.GetString("errMNLasteingabeF")
        End Select

        ' VB's And is not short-circuiting, so both tests run; the flag makes the restore happen
        ' once even though Activated fires repeatedly. Layout of aLastMN as read here: row 0 holds
        ' Text1 to Text4; rows 1 to 6 match groups 51, 52, 53, 54, 55 and 61; column 0 is the
        ' check flag, 1 the option state, 2 the sub-check, 3 to 9 field texts, 10 an extra value;
        ' row 7 holds two result labels.
        If Not IsNothing(aLastMN(0, 0)) And Not bEingabenGeholt Then
            bEingabenGeholt = True
            Text1.Text = aLastMN(0, 0).ToString
            Text2.Text = aLastMN(0, 1).ToString
            Text3.Text = aLastMN(0, 2).ToString
            Text4.Text = aLastMN(0, 3).ToString
            ' A stored flag of exactly 1 checks the box; any other integer unchecks it, and a
            ' non-numeric entry makes CInt throw.
            Check51.CheckState = IIf(CInt(aLastMN(1, 0)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)

            Text51(0).Text = aLastMN(1, 3).ToString
            Label51(3).Text = aLastMN(1, 4).ToString
            Text51(0).Text = aLastMN(1, 5).ToString
            Text51(1).Text = aLastMN(1, 6).ToString
            Text51(2).Text = aLastMN(1, 7).ToString
            Label51(7).Text = aLastMN(1, 8).ToString
            Label51(9).Text = aLastMN(1, 9).ToString

            Check52.CheckState = IIf(CInt(aLastMN(2, 0)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            Text52(0).Text = aLastMN(2, 3).ToString
            Label52(3).Text = aLastMN(2, 4).ToString
            Text52(0).Text = aLastMN(2, 5).ToString
            Text52(1).Text = aLastMN(2, 6).ToString
            Text52(2).Text = aLastMN(2, 7).ToString
            Label52(7).Text = aLastMN(2, 8).ToString
            Label52(9).Text = aLastMN(2, 9).ToString

            Check53.CheckState = IIf(CInt(aLastMN(3, 0)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            ' CBool on the text form accepts "True"/"False" or a numeric string, where a nonzero
            ' value gives True.
            Option53.Checked = CBool(aLastMN(3, 1).ToString)
            Check531.CheckState = IIf(CInt(aLastMN(3, 2)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            Text53(0).Text = aLastMN(3, 3).ToString
            Label53(3).Text = aLastMN(3, 4).ToString
            Text53(0).Text = aLastMN(3, 5).ToString
            Text53(1).Text = aLastMN(3, 6).ToString
            Text53(2).Text = aLastMN(3, 7).ToString
            Label53(7).Text = aLastMN(3, 8).ToString
            Label53(9).Text = aLastMN(3, 9).ToString
            ' Under Option Strict Off the stored value converts to Integer implicitly; an index
            ' outside the items filled in Load throws ArgumentOutOfRangeException.
            Combo53.SelectedIndex = aLastMN(3, 10)

            Check54.CheckState = IIf(CInt(aLastMN(4, 0)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            ' Assigned without conversion, relying on late-bound Boolean conversion under Option
            ' Strict Off.
            Option54.Checked = aLastMN(4, 1)
            Check541.CheckState = IIf(CInt(aLastMN(4, 2)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            Text54(0).Text = aLastMN(4, 3).ToString
            Label54(3).Text = aLastMN(4, 4).ToString
            Text54(0).Text = aLastMN(4, 5).ToString
            Text54(1).Text = aLastMN(4, 6).ToString
            Text54(2).Text = aLastMN(4, 7).ToString
            Label54(7).Text = aLastMN(4, 8).ToString
            Label54(9).Text = aLastMN(4, 9).ToString
            ' Column 10 of the row for group 54 feeds Text54(3), the box that Lastfaktor case 4
            ' defaults to 0.
            Text54(3).Text = aLastMN(4, 10).ToString

            Check55.CheckState = IIf(CInt(aLastMN(5, 0)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            Option55.Checked = aLastMN(5, 1)
            Check551.CheckState = IIf(CInt(aLastMN(5, 2)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            Text55(0).Text = aLastMN(5, 3).ToString
            Label55(3).Text = aLastMN(5, 4).ToString
            Text55(0).Text = aLastMN(5, 5).ToString
            Text55(1).Text = aLastMN(5, 6).ToString
            Text55(2).Text = aLastMN(5, 7).ToString
            Label55(7).Text = aLastMN(5, 8).ToString
            Label55(9).Text = aLastMN(5, 9).ToString

            Check61.CheckState = IIf(CInt(aLastMN(6, 0)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            Option61.Checked = aLastMN(6, 1)
            Check611.CheckState = IIf(CInt(aLastMN(6, 2)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            Text61(0).Text = aLastMN(6, 3).ToString
            Label61(3).Text = aLastMN(6, 4).ToString
            ' Group 61 restores only columns 3, 4, 7 and 9, unlike the other groups.
            Text61(2).Text = aLastMN(6, 7).ToString
            Label61(9).Text = aLastMN(6, 9).ToString

            ' Row 7 stores only two result labels, in columns 7 and 9.
            Label56(1).Text = aLastMN(7, 7).ToString
            Label62(1).Text = aLastMN(7, 9).ToString

            ' Line loads are recomputed from the restored inputs before the factors are rebuilt.
            Call Linienlast()

            ' Each Lastfaktor call ends with Lastrechnung, so restoring all six actions runs
            ' Lastrechnung six times, the last one with every factor box filled.
            Call Lastfaktor(1)
            Call Lastfaktor(2)
            Call Lastfaktor(3)
            Call Lastfaktor(4)
            Call Lastfaktor(5)
            Call Lastfaktor(6)
        End If
        vStartupForm = 0

    End Sub

    ''' <summary>
    ''' Recomputes the line-load label (index 3) for each checked action as Text4 times that
    ''' action's value box (index 0). Example: Text4 = 2.5 and Text51(0) = 4 give Label51(3) =
    ''' "10.00". If an action is unchecked, or either box is not numeric, its label keeps its
    ''' previous text and is not cleared.
    ''' </summary>
    Private Sub Linienlast()
        If Check51.CheckState = System.Windows.Forms.CheckState.Checked And IsNumeric(Text4.Text) And IsNumeric(Text51(0).Text) Then
            ' FormatNumber rounds to 2 decimals and groups digits, so 1234.5 shows as "1,234.50"
            ' under an English culture; the separators follow the current culture.
            Label51(3).Text = FormatNumber(CDbl(Text4.Text) * CDbl(Text51(0).Text), 2, TriState.UseDefault, TriState.UseDefault, True)
        End If
        If Check52.CheckState = System.Windows.Forms.CheckState.Checked And IsNumeric(Text4.Text) And IsNumeric(Text52(0).Text) Then
            Label52(3).Text = FormatNumber(CDbl(Text4.Text) * CDbl(Text52(0).Text), 2, TriState.UseDefault, TriState.UseDefault, True)
        End If
        If Check53.CheckState = System.Windows.Forms.CheckState.Checked And IsNumeric(Text4.Text) And IsNumeric(Text53(0).Text) Then
            Label53(3).Text = FormatNumber(CDbl(Text4.Text) * CDbl(Text53(0).Text), 2, TriState.UseDefault, TriState.UseDefault, True)
        End If
        If Check54.CheckState = System.Windows.Forms.CheckState.Checked And IsNumeric(Text4.Text) And IsNumeric(Text54(0).Text) Then
            Label54(3).Text = FormatNumber(CDbl(Text4.Text) * CDbl(Text54(0).Text), 2, TriState.UseDefault, TriState.UseDefault, True)
        End If
        If Check55.CheckState = System.Windows.Forms.CheckState.Checked And IsNumeric(Text4.Text) And IsNumeric(Text55(0).Text) Then
            Label55(3).Text = FormatNumber(CDbl(Text4.Text) * CDbl(Text55(0).Text), 2, TriState.UseDefault, TriState.UseDefault, True)
        End If
        If Check61.CheckState = System.Windows.Forms.CheckState.Checked And IsNumeric(Text4.Text) And IsNumeric(Text61(0).Text) Then
            Label61(3).Text = FormatNumber(CDbl(Text4.Text) * CDbl(Text61(0).Text), 2, TriState.UseDefault, TriState.UseDefault, True)
        End If
    End Sub

    ''' <summary>
    ''' Re-entry guard for Lastfaktor: while it is True, nested calls return at once.
    ''' </summary>
    Private bb As Boolean
    ''' <summary>
    ''' Einwirkung selects the action: 1 and 2 use LastfaktorEigenAufLast, 3 LastfaktorNutzlast, 4
    ''' LastfaktorSchnee, 5 LastfaktorAndere, 6 LastfaktorWind. Any other value changes no box but
    ''' still reaches Lastrechnung.
    ''' </summary>
    Private Sub Lastfaktor(ByRef Einwirkung As Integer)
        ' Writing to the factor text boxes can raise their change events; this stops a nested
        ' Lastfaktor call from starting before the current one finishes.
        If bb Then Exit Sub
        bb = True
        Select Case Einwirkung
            Case 1 'Eigenlast
                ' Checked actions get a factor rounded to 2 decimals. Unchecked ones get an empty
                ' box, which drops them from any later numeric use.
                If Check51.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Text51(2).Text = FormatNumber(LastfaktorEigenAufLast(Lastfall), 2, TriState.UseDefault, TriState.UseDefault, True)
                Else
                    Text51(2).Text = Nothing
                End If
            Case 2
                If Check52.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Text52(2).Text = FormatNumber(LastfaktorEigenAufLast(Lastfall), 2, TriState.UseDefault, TriState.UseDefault, True)
                Else
                    Text52(2).Text = Nothing
                End If
            Case 3
                If Check53.CheckState = System.Windows.Forms.CheckState.Checked Then
                    ' The option button picks which variant of the factor function is used, passed
                    ' as the Boolean first argument.
                    If Option53.Checked Then
                        Text53(2).Text = FormatNumber(LastfaktorNutzlast(True, Lastfall), 2, TriState.UseDefault, TriState.UseDefault, True)
                    Else
                        Text53(2).Text = FormatNumber(LastfaktorNutzlast(False, Lastfall), 2, TriState.UseDefault, TriState.UseDefault, True)
                    End If
                Else
                    Text53(2).Text = Nothing
                End If
            Case 4
                If Check54.CheckState = System.Windows.Forms.CheckState.Checked Then
                    ' A non-numeric snow input is replaced by 0 before the factor is computed;
                    ' Option Strict Off turns the integer into the text "0".
                    If Not IsNumeric(Text54(3).Text) Then Text54(3).Text = 0
                    If Option54.Checked Then
                        Text54(2).Text = FormatNumber(LastfaktorSchnee(True, Lastfall), 2, TriState.UseDefault, TriState.UseDefault, True)
                    Else
                        Text54(2).Text = FormatNumber(LastfaktorSchnee(False, Lastfall), 2, TriState.UseDefault, TriState.UseDefault, True)
                    End If
                Else
                    Text54(2).Text = Nothing
                End If
            Case 5
                If Check55.CheckState = System.Windows.Forms.CheckState.Checked Then
                    If Option55.Checked Then
                        Text55(2).Text = FormatNumber(LastfaktorAndere(True, Lastfall), 2, TriState.UseDefault, TriState.UseDefault, True)
                    Else
                        Text55(2).Text = FormatNumber(LastfaktorAndere(False, Lastfall), 2, TriState.UseDefault, TriState.UseDefault, True)
                    End If
                Else
                    Text55(2).Text = Nothing
                End If
            Case 6
                ' Group 61 is the sixth action, so its index skips from 55 to 61 while Einwirkung
                ' goes from 5 to 6.
                If Check61.CheckState = System.Windows.Forms.CheckState.Checked Then
                    If Option61.Checked Then
                        Text61(2).Text = FormatNumber(LastfaktorWind(True, Lastfall), 2, TriState.UseDefault, TriState.UseDefault, True)
                    Else
                        Text61(2).Text = FormatNumber(LastfaktorWind(False, Lastfall), 2, TriState.UseDefault, TriState.UseDefault, True)
                    End If
                Else
                    Text61(2).Text = Nothing
                End If
        End Select

        ' The guard is cleared before Lastrechnung runs, so any Lastfaktor call that Lastrechnung
        ' triggers is processed normally.
        bb = False
        ' Lastrechnung runs even when no box changed, for example when Einwirkung is out of range.
        Call Lastrechnung()
    End Sub
End Class
