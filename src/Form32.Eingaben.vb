' Three handlers, one per control array of text boxes, keep each box numeric: a non-numeric entry
' is put back to the last accepted text, and an emptied box becomes a selected "0". When
' vStartupForm is 0, each accepted change reruns Linienlast, then Lastfaktor with the group's
' number (4, 5 or 6) unless the box has index 2, then Lastrechnung. The Text54 group also has a
' zero-value warning and recomputes vKledSchnee.
Option Strict Off
Option Explicit On
Partial Friend Class Form32
	Inherits System.Windows.Forms.Form

    Private Sub Text54_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text54.TextChanged
        If IsInitializing Then Exit Sub
        Dim Index As Short = Text54.GetIndex(eventSender)
        ' Static locals keep their values between calls; lastValidText holds one text per index, 0
        ' to 3.
        Static lastTextChangedFlag As Boolean
        Static lastValidText(3) As String
        ' Setting Text below raises TextChanged again at once; this flag makes that nested call
        ' exit, so the restored text is not checked again.
        If lastTextChangedFlag = True Then Exit Sub
        lastTextChangedFlag = True
        If Len(Text54(Index).Text) = 0 Or IsNumeric(Text54(Index).Text) Then
            lastValidText(Index) = Text54(Index).Text
        Else
            ' Before any valid entry the stored value is Nothing, so the box empties here and
            ' becomes "0" just below.
            Text54(Index).Text = lastValidText(Index)
        End If
        If Len(Text54(Index).Text) = 0 Then
            Text54(Index).Text = "0"
            ' Selecting the "0" lets the next keystroke replace it.
            Text54(Index).SelectionStart = 0 : Text54(Index).SelectionLength = 1
        End If
        lastTextChangedFlag = False
        lastValidText(Index) = Text54(Index).Text

        If vStartupForm = 0 Then


            ' Under Option Strict Off the text is converted to a number, so "0" and "0.0" both
            ' match. Edits to index 2 skip this check. Exit Sub skips all recalculation, so
            ' results keep their previous values.
            If Text54(3).Text = 0 And Check54.CheckState = System.Windows.Forms.CheckState.Checked And Index <> 2 Then
                MessageBox.Show(gRes.GetString("errSchneeHoehe"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Text54(3).SelectionStart = 0 : Text54(3).SelectionLength = 1 : Text54(3).Focus() : Exit Sub
            End If

            If Index = 3 Then
                Select Case vNorm
                    Case "EN_D", "EN_F"
                        ' A value of 1000 gives 4.0 and 1001 gives 3.0; norms not listed leave
                        ' vKledSchnee unchanged.
                        If Text54(3).Text <= 1000 Then
                            vKledSchnee = 4.0
                        Else
                            vKledSchnee = 3.0
                        End If
                    Case "EN_UK"
                        vKledSchnee = 4.0
                End Select
                ' After an index 3 edit, Lastfaktor(4) therefore runs twice, before and after
                ' Linienlast.
                Lastfaktor(4)
            End If
            Linienlast()
            If Index <> 2 Then Lastfaktor(4)
            Lastrechnung()

        End If
    End Sub

    Private Sub Text55_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text55.TextChanged
        If IsInitializing Then Exit Sub
        Dim Index As Short = Text55.GetIndex(eventSender)
        Static lastTextChangedFlag As Boolean
        Static lastValidText(2) As String
        If lastTextChangedFlag = True Then Exit Sub
        lastTextChangedFlag = True
        If Len(Text55(Index).Text) = 0 Or IsNumeric(Text55(Index).Text) Then
            lastValidText(Index) = Text55(Index).Text
        Else
            Text55(Index).Text = lastValidText(Index)
        End If
        If Len(Text55(Index).Text) = 0 Then
            Text55(Index).Text = "0"
            Text55(Index).SelectionStart = 0 : Text55(Index).SelectionLength = 1
        End If
        lastTextChangedFlag = False
        lastValidText(Index) = Text55(Index).Text

        If vStartupForm = 0 Then
            Linienlast()
            ' As with Text54, an index 2 edit skips Lastfaktor but still reruns Linienlast and
            ' Lastrechnung.
            If Index <> 2 Then Lastfaktor(5)
            Lastrechnung()
        End If
    End Sub

    Private Sub Text61_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text61.TextChanged
        If IsInitializing Then Exit Sub
        Dim Index As Short = Text61.GetIndex(eventSender)
        Static lastTextChangedFlag As Boolean
        Static lastValidText(2) As String
        If lastTextChangedFlag = True Then Exit Sub
        lastTextChangedFlag = True
        If Len(Text61(Index).Text) = 0 Or IsNumeric(Text61(Index).Text) Then
            lastValidText(Index) = Text61(Index).Text
        Else
            Text61(Index).Text = lastValidText(Index)
        End If
        If Len(Text61(Index).Text) = 0 Then
            Text61(Index).Text = "0"
            Text61(Index).SelectionStart = 0 : Text61(Index).SelectionLength = 1
        End If
        lastTextChangedFlag = False
        lastValidText(Index) = Text61(Index).Text

        If vStartupForm = 0 Then
            Linienlast()
            If Index <> 2 Then Lastfaktor(6)
            Lastrechnung()
        End If
    End Sub

End Class
