' Does the same work for the two cantilever arms chosen by seite: 1 for the left arm, whose loads
' carry LFeld 0, and 2 for the right arm, whose loads carry LFeld AnzF + 1. DEJKragarm sums
' closed-form tip terms for the loads on one arm, then adds LGleichWert and a rigid-body part from
' the rotation Phi. maxSchnittkraftKragarm splits the arm at load edges and samples VxKrag and
' MxKrag. It bisects for shear zeros and stores extremes in the shared Krag arrays. It reads VR,
' VL and M, which must already be present.
Imports System.Math

Module Modul4
    ''' <summary>
    ''' Each load term has the form of a cantilever's tip deflection for length LKrag(seite) times
    ''' its bending stiffness. Positions run left to right, so the left arm's free end and the right
    ''' arm's support are at 0. Any seite other than 1 or 2 returns 0.
    ''' </summary>
    Function DEJKragarm(ByRef seite As Short) As Double
        Dim l As Short
        Dim o As Double
        Dim n As Double

        o = 0

        'Kragarm links
        If seite = 1 Then

            l = 1
            Do Until l > AnzL(GB)
                If LFeld(GB, l) = 0 Then
                    Select Case LTyp(GB, l)
                        Case 1
                            ' The point load lies b = LKrag(1) − LLage from the support, which
                            ' rewrites P·b²·(3·LKrag − b)/6. Example: LLage = 0 gives P·LKrag³/3,
                            ' a load at the free tip.
                            n = LWert1(GB, l) * (LKrag(1) - LLage(GB, l)) ^ 2 * (LLage(GB, l) + 2 * LKrag(1)) / 6
                        Case 2
                            n = LWert1(GB, l) * LKrag(1) ^ 4 / 8
                        Case 3
                            ' Built from three summed terms in LLage, LBreite and the distance
                            ' LKrag − LLage − LBreite from the load's right edge to the support.
                            n = LWert1(GB, l) * LBreite(GB, l) ^ 3 / 24 * (4 * LLage(GB, l) + 3 * LBreite(GB, l))
                            n = n + LWert1(GB, l) * LBreite(GB, l) * (LKrag(1) - LLage(GB, l) - LBreite(GB, l)) / 6 * ((LKrag(1) - LLage(GB, _
                                l) - LBreite(GB, l) / 2) * (2 * LKrag(1) + LLage(GB, l) + LBreite(GB, l)))
                            n = n + LWert1(GB, l) * LBreite(GB, l) ^ 2 * (LKrag(1) - LLage(GB, l) - LBreite(GB, l)) / 12 * _
                               (LKrag(1) + 2 * LLage(GB, l) + 2 * LBreite(GB, l))
                        Case 4
                            ' The linear load has LWert1 at its left end and LWert2 at its right.
                            ' On the left arm LWert1 sits at the free tip (11/120) and LWert2 at
                            ' the support (1/30). The right arm swaps the factors.
                            n = LKrag(1) ^ 4 * (LWert1(GB, l) * 11 / 120 + LWert2(GB, l) / 30)
                    End Select
                End If
                l = l + 1
                o = o + n
                ' n is reset after every load, so loads on other arms or spans add nothing.
                n = 0
            Loop

            o = o + LGleichWert(GB) * LKrag(1) ^ 4 / 8
            ' Phi turns the arm as a rigid body, adding Phi·LKrag at the tip. The sign is reversed
            ' here because the left arm reaches in the negative x direction.
            o = o - Phi(GB, 1) * LKrag(1)

            'Kragarm rechts
        ElseIf seite = 2 Then

            l = 1
            Do Until l > AnzL(GB)
                If AnzF + 1 = LFeld(GB, l) Then
                    Select Case LTyp(GB, l)
                        Case 1
                            ' On the right arm LLage is measured from the support, giving
                            ' P·a²·(3·LKrag − a)/6. A load at the tip (a = LKrag) gives
                            ' P·LKrag³/3.
                            n = LWert1(GB, l) * LLage(GB, l) ^ 2 * (3 * LKrag(2) - LLage(GB, l)) / 6
                        Case 2
                            n = LWert1(GB, l) * LKrag(2) ^ 4 / 8
                        Case 3
                            n = LWert1(GB, l) * LBreite(GB, l) ^ 3 / 24 * (4 * LKrag(2) - 4 * LLage(GB, l) - LBreite(GB, l))
                            n = n + LWert1(GB, l) * LBreite(GB, l) * LLage(GB, l) / 6 * ((LLage(GB, l) + LBreite( _
                                GB, l) / 2) * (3 * LKrag(2) - LLage(GB, l)))
                            n = n + LWert1(GB, l) * LBreite(GB, l) ^ 2 * LLage(GB, l) / 12 * _
                               (3 * LKrag(2) - 2 * LLage(GB, l))
                        Case 4
                            n = LKrag(2) ^ 4 * (LWert2(GB, l) * 11 / 120 + LWert1(GB, l) / 30)
                    End Select
                End If
                l = l + 1
                o = o + n
                n = 0
            Loop

            o = o + LGleichWert(GB) * LKrag(2) ^ 4 / 8
            o = o + Phi(GB, AnzF + 1) * LKrag(2)
        End If

        DEJKragarm = o
    End Function
    ''' <summary>
    ''' Only the entries for seite are reset, so each arm can be evaluated on its own.
    ''' </summary>
    Sub maxSchnittkraftKragarm(ByRef seite As Short)
        Dim l As Short
        Dim f As Short
        Dim k As Short
        Dim j As Short

        Dim anzhalb As Short
        Dim hx As Short
        Dim feld(50) As Double

        Dim Vist As Double
        Dim Vistn As Double
        Dim Mist As Double
        Dim xVist As Double
        Dim xVist_ As Double
        Dim xVistn As Double
        Dim VxF2 As Double

        Dim halbK(50) As Double
        Dim Ln As Double
        Dim xn As Double

        MmaxKrag(GB, seite) = 0
        MminKrag(GB, seite) = 0
        VmaxKrag(GB, seite) = 0
        VminKrag(GB, seite) = 0
        xMmaxKrag(GB, seite) = 0
        xMminKrag(GB, seite) = 0
        xVmaxKrag(GB, seite) = 0
        xVminKrag(GB, seite) = 0

        ' l is the LFeld code of the chosen arm: 0 on the left, AnzF + 1 on the right.
        If seite = 1 Then
            l = 0
        Else
            l = AnzF + 1
        End If
        f = 1
        hx = 0
        ' Breakpoints are collected as for a span, using the type 1 offset LKrag/10000; halbK has
        ' room for 25 such loads.
        Do Until f > AnzL(GB)
            If l = LFeld(GB, f) Then
                Select Case LTyp(GB, f)
                    Case 1, 3
                        hx = hx + 1
                        halbK(hx) = LLage(GB, f)
                        hx = hx + 1
                        If LTyp(GB, f) = 1 Then
                            halbK(hx) = LLage(GB, f) + LKrag(seite) / 10000
                        ElseIf LTyp(GB, f) = 3 Then
                            halbK(hx) = LLage(GB, f) + LBreite(GB, f)
                        End If
                End Select

            End If
            f = f + 1
        Loop

        ' Sorted into feld as in maxSchnittkraftFeld, ending at LKrag(seite). Example: LKrag = 2
        ' with a type 3 load from 0.5 to 1.2 gives feld = 0.5, 1.2, 2.
        anzhalb = 0
        Ln = LKrag(seite)
        xn = 0
        For j = 1 To hx + 1

            For k = 1 To hx
                If halbK(k) > xn And halbK(k) < Ln Then
                    Ln = halbK(k)
                End If
            Next k

            If Ln > xn And Ln <= LKrag(seite) Then
                'Mehrere Halbbögen möglich
                feld(j) = Ln
                xn = Ln
                anzhalb = anzhalb + 1
            End If
            Ln = LKrag(seite)
        Next j

        'Schnittkraftlinie über Halbbögen bestimmen
        xVist_ = 0
        ' At x = 0 the left arm is its free end with no shear or moment. The right arm starts at
        ' its support with VR and M of index AnzF + 1.
        If seite = 1 Then
            Vist = 0
            Mist = 0
        ElseIf seite = 2 Then
            Vist = VR(GB, AnzF + 1)
            Mist = M(GB, AnzF + 1)
        End If

        ' The shear extremes were just reset to 0, so they are set here without comparison.
        If Sign(Vist) = 1 Then
            'maximale Vorzeichen: positiv
            VmaxKrag(GB, seite) = Vist
            xVmaxKrag(GB, seite) = 0

        ElseIf Sign(Vist) = -1 Then
            'maximale Vorzeichen: negativ
            VminKrag(GB, seite) = Vist
            xVminKrag(GB, seite) = 0
        End If

        If Sign(Mist) = 1 Then
            'maximale Vorzeichen: positiv
            If MmaxKrag(GB, seite) < Mist Then
                MmaxKrag(GB, seite) = Mist
                xMmaxKrag(GB, seite) = xVist_
            End If

        ElseIf Sign(Mist) = -1 Then
            'maximale Vorzeichen: negativ
            If MminKrag(GB, seite) > Mist Then
                MminKrag(GB, seite) = Mist
                xMminKrag(GB, seite) = xVist_
            End If
        End If

        'weitere Nullstellen über Halbbögen
        If anzhalb > 0 Then
            For j = 1 To anzhalb

                VxF2 = 0
                xVist = feld(j)
                ' At x = LKrag the left arm reaches index 1 and uses VL and M there; the right arm
                ' reaches its free end, where both are 0.
                If xVist = LKrag(seite) Then
                    If seite = 1 Then
                        Vistn = VL(GB, 1)
                        Mist = M(GB, 1)
                    ElseIf seite = 2 Then
                        Vistn = 0
                        Mist = 0
                    End If
                Else
                    Vistn = VxKrag( _
                        seite, xVist)
                    Mist = MxKrag(seite, xVist)
                End If

                If Sign(Vistn) = 1 Then
                    'maximale Vorzeichen: positiv
                    If VmaxKrag(GB, seite) < Vistn Then
                        VmaxKrag(GB, seite) = Vistn
                        xVmaxKrag(GB, seite) = xVist
                    End If

                ElseIf Sign(Vistn) = -1 Then
                    'maximale Vorzeichen: negativ
                    If VminKrag(GB, seite) > Vistn Then
                        VminKrag(GB, seite) = Vistn
                        xVminKrag(GB, seite) = xVist
                    End If
                End If

                If Sign(Mist) = 1 Then
                    'maximale Vorzeichen: positiv
                    If MmaxKrag(GB, seite) < Mist Then
                        MmaxKrag(GB, seite) = Mist
                        xMmaxKrag(GB, seite) = xVist
                    End If

                ElseIf Sign(Mist) = -1 Then
                    'maximale Vorzeichen: negativ
                    If MminKrag(GB, seite) > Mist Then
                        MminKrag(GB, seite) = Mist
                        xMminKrag(GB, seite) = xVist
                    End If
                End If

                ' And binds tighter than Or. On the left arm the first interval starts at the free
                ' end where Vist is 0, so its sign says nothing. On the right arm the last point
                ' is the free end with zero shear, which would always look like a sign change.
                ' Both cases only advance the interval and skip the zero search.
                If seite = 1 And xVist_ = 0 Or seite = 2 And xVist = LKrag(2) Then 'bei Kragarm rechts max.M bei x = l
                    xVist_ = xVist
                    Vist = Vistn

                Else
                    If Sign(Vist) = Sign(Vistn) Then
                        'keine Nullstelle in Bauabschnitt
                        xVist_ = xVist
                        Vist = Vistn

                    Else
                        'Nullstelle: Iteration sucht Nullstelle
                        If Abs(Vistn) < 0.001 Then
                            xVistn = xVist

                        Else
                            Dim di As Double
                            Dim xm As Double

                            ' Bisection as in maxSchnittkraftFeld, stopping when the interval is
                            ' below LKrag(seite)/9999 or the shear is under 0.0001.
                            di = xVist - xVist_
                            Do
                                xm = (xVist_ + xVist) / 2
                                VxF2 = VxKrag(seite, xm)
                                If Sign(Vist) = Sign(VxF2) Then
                                    xVist_ = xm
                                Else
                                    xVist = xm
                                End If
                                di = xVist - xVist_
                            Loop Until (di < LKrag(seite) / 9999) Or Abs(VxF2) < 0.0001
                            'Beenden für maximale Genaugkeit von 1/9999tel des Feldes

                            xVistn = xm
                        End If

                        ' The moment at the shear zero is a candidate for either moment extreme.
                        VxF2 = MxKrag(seite, xVistn)

                        If Sign(VxF2) = 1 Then
                            If MmaxKrag(GB, seite) < VxF2 Then
                                MmaxKrag(GB, seite) = VxF2
                                xMmaxKrag(GB, seite) = xVistn
                            End If

                        ElseIf Sign(VxF2) = -1 Then
                            'maximale Vorzeichen: negativ
                            If MminKrag(GB, seite) > VxF2 Then
                                MminKrag(GB, seite) = VxF2
                                xMminKrag(GB, seite) = xVistn
                            End If
                        End If

                        ' The next interval restarts from the breakpoint, since the bisection
                        ' moved xVist_.
                        xVist_ = feld(j)
                        Vist = VxKrag(seite, xVist_)

                    End If
                End If
            Next j
        End If

    End Sub
End Module
