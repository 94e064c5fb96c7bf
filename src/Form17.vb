' Collects up to three material inputs and, per row 1 to 7, reports which checked material gives
' the smallest scaled value. Each check box shows or hides its own text box and caption label.
' Command1 compares, for each row, the table value times the entered number divided by 1000. It
' writes the winning table value into Label3 and the material name into Label4. A row-1 value
' above 500 raises a warning unless vZulassung is 854. Command2 returns to Form2.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class Form17
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' While True, all three check-box handlers return at once and leave visibility unchanged.
    ''' </summary>
    Dim IsInitializing As Boolean

    ''' <summary>
    ''' Check1, Check3 and Check4 each own one text box and the Label1 entry at index 0, 2 or 3.
    ''' </summary>
    Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
        If IsInitializing Then Exit Sub
        If Check1.CheckState = CheckState.Checked Then

            Text1.Visible = True
            Label1(0).Visible = True

        Else

            Text1.Visible = False
            Label1(0).Visible = False

        End If

    End Sub

    Private Sub Check3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check3.CheckStateChanged
        If IsInitializing Then Exit Sub
        If Check3.CheckState = CheckState.Checked Then


            Text3.Visible = True
            Label1(2).Visible = True

        Else


            Text3.Visible = False
            Label1(2).Visible = False

        End If

    End Sub

    Private Sub Check4_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check4.CheckStateChanged
        If IsInitializing Then Exit Sub
        If Check4.CheckState = CheckState.Checked Then


            Text4.Visible = True
            Label1(3).Visible = True

        Else


            Text4.Visible = False
            Label1(3).Visible = False

        End If

    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        Dim i As Integer

        ' Only indexes 1 to 7 are used. Each slot keeps the smallest product found so far for its
        ' row.
        Dim vL(7) As Object


        For i = 1 To 7

            ' 100000 is a starting ceiling, so any positive product below it wins the first
            ' comparison.
            vL(i) = 100000
            Label3(i).Text = "0"
            Label3(i).Visible = False
            Label4(i).Visible = False

        Next i

        '    -------------------------------------------------------------------
        '       Allgemeine Baustoffe für die Berechnung &
        '        aussteifende Tischlerbaustoffe usw.
        '    -------------------------------------------------------------------


        If Check1.CheckState = CheckState.Checked Then

            For i = 1 To 7

                ' For example, Text1 of 2000 and a table value of 150 gives 300, which replaces
                ' 100000. Rows whose table value is 0 or less are skipped. Non-numeric text makes
                ' CDbl throw.
                If CDbl(vL(i)) > (ahGL_24h(i) * CDbl(Text1.Text) / 1000) And ahGL_24h(i) > 0 Then

                    vL(i) = (ahGL_24h(i) * CDbl(Text1.Text) / 1000)
                    Label3(i).Text = ahGL_24h(i).ToString
                    Label4(i).Text = vGwBez(5).ToString


                End If
            Next i


        End If


        '    -------------------------------------------------------------------
        '       Allgemeine Baustoffe für die Berechnung &
        '        aussteifende Tischlerbaustoffe usw.
        '    -------------------------------------------------------------------

        If Check3.CheckState = CheckState.Checked Then


            For i = 1 To 7

                ' Example: with 300 already stored, a table value of 120 and Text3 of 3000 gives
                ' 360. That is not smaller, so the row keeps the earlier material.
                If CDbl(vL(i)) > (ahBaSH_C24(i) * CDbl(Text3.Text) / 1000) And ahBaSH_C24(i) > 0 Then

                    vL(i) = (ahBaSH_C24(i) * CDbl(Text3.Text) / 1000)

                    Label3(i).Text = ahBaSH_C24(i).ToString
                    Label4(i).Text = vGwBez(4).ToString

                End If
            Next i


        End If

        '    -------------------------------------------------------------------
        '       Allgemeine Baustoffe für die Berechnung &
        '        aussteifende Tischlerbaustoffe usw.
        '    -------------------------------------------------------------------

        If Check4.CheckState = CheckState.Checked Then


            For i = 1 To 7

                ' Here the labels are overwritten when the product is below the stored minimum,
                ' but vL(i) is left as it was.
                If CDbl(vL(i)) > (ahVH_C24(i) * CDbl(Text4.Text) / 1000) And ahVH_C24(i) > 0 Then

                    Label3(i).Text = ahVH_C24(i).ToString
                    Label4(i).Text = vGwBez(1).ToString

                End If
            Next i


        End If

        ' And evaluates both sides. When the warning shows, every label stays hidden because of
        ' the reset at the top.
        If CInt(Label3(1).Text) > 500 And vZulassung <> 854 Then

            System.Windows.Forms.MessageBox.Show(gRes.GetString("errTraegerhoehehoch"), gAppTitle, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)

        Else

            For i = 1 To 7

                ' Labels still reading "0" or "100000" stay hidden. The loop at the top hides the
                ' labels of an earlier click.
                If Label3(i).Text <> "0" And Label3(i).Text <> "100000" Then

                    Label3(i).Visible = True
                    Label4(i).Visible = True


                End If

            Next
        End If


    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click

        ' Form2 is made visible before this form closes.
        Form2.Visible = True
        Me.Close()

    End Sub

    Private Sub Form17_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        ' The vGwBez indexes 5, 4 and 1 match those written into Label4, so the captions name the
        ' reported material.
        Check1.Text = vGwBez(5).ToString
        Check3.Text = vGwBez(4).ToString
        Check4.Text = vGwBez(1).ToString

    End Sub

End Class
