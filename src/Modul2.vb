''' <summary>
''' Computes bending moments and shear forces along a continuous beam with optional cantilevers at
''' either end, for the loads stored under index GB. Berechnung first reduces each cantilever to an
''' end shear and an end moment through VxKrag and MxKrag. It then carries a recurrence from support
''' to support in two passes to find the support values M and Phi, and stores the shears beside each
''' support in VL and VR and their jump in AV. MxFeld and VxFeld read the M values that Berechnung
''' leaves, so they give full field results only after Berechnung has run for the same GB. Every
''' routine handles load types 1 to 4 alike: a concentrated LWert1 at LLage, a uniform LWert1 over
''' the whole part, a uniform LWert1 over LBreite starting at LLage, and a linear load running from
''' LWert1 at the lower-X end to LWert2.
''' </summary>
Module Modul2

    'Momente am Kragarm
    'Festlegung der Abfrage:
    'Seite=1:links
    'Seite=2:rechts
    'X=Lage auf der Seite
    Function MxKrag(ByRef seite As Short, ByRef X As Double) As Double
        MxKrag = 0
        Dim i As Short
        Dim Mi As Double
        ' On the left side X is measured from the outer end, so X=LKrag(1) is the support; on the
        ' right side X runs from the support and LKrag(2)-X is the lever arm to the outer end.
        ' Only loads with LFeld 0 (left) or AnzF+1 (right) count.
        If seite = 1 Then
            For i = 1 To AnzL(GB)
                If LFeld(GB, i) = 0 Then
                    Select Case LTyp(GB, i)
                        Case 1
                            ' On the left only loads between the outer end and X act on the
                            ' section, e.g. LWert1=5, LLage=1, X=3 gives -5*2 = -10.
                            If X <= LLage(GB, i) Then
                                Mi = 0
                            Else
                                Mi = -LWert1(GB, i) * (X - LLage(GB, i))
                            End If
                        Case 2
                            Mi = -LWert1(GB, i) * (X ^ 2) / 2
                        Case 3
                            If X <= LLage(GB, i) Then
                                Mi = 0
                            ElseIf X < LLage(GB, i) + LBreite(GB, i) Then
                                Mi = -LWert1(GB, i) * ((X - LLage(GB, i)) ^ 2) / 2
                            Else
                                ' Past the block its whole resultant acts at the block centre,
                                ' e.g. LWert1=2, LLage=1, LBreite=2, X=4 gives -2*2*(4-1-1) = -8.
                                Mi = -LWert1(GB, i) * LBreite(GB, i) * (X - LLage(GB, i) - LBreite(GB, i) / 2)
                            End If
                        Case 4
                            ' Expands to -LWert1*X^2/2 - (LWert2-LWert1)*X^3/(6*LKrag(1)), a load
                            ' running linearly from LWert1 at X=0 to LWert2 at the support.
                            Mi = -LWert2(GB, i) * (X ^ 3) / (6 * LKrag(1)) - LWert1(GB, i) * (X ^ 2) * ((LKrag(1) - X) / (6 * LKrag(1)) + 1 / 3)
                    End Select
                End If
                MxKrag += Mi
                ' Resetting Mi makes loads of another part or an unlisted type add nothing, rather
                ' than repeating the previous load's value.
                Mi = 0
            Next i
            ' LGleichWert is applied as an extra uniform load over the full cantilever.
            MxKrag -= LGleichWert(GB) * X ^ 2 / 2
        ElseIf seite = 2 Then
            For i = 1 To AnzL(GB)
                If AnzF + 1 = LFeld(GB, i) Then
                    Select Case LTyp(GB, i)
                        Case 1
                            ' Mirrored split: on the right, loads lying between X and the outer
                            ' end act on the section.
                            If X <= LLage(GB, i) Then
                                Mi = -LWert1(GB, i) * (LLage(GB, i) - X)
                            Else
                                Mi = 0
                            End If
                        Case 2
                            Mi = -LWert1(GB, i) * (LKrag(2) - X) ^ 2 / 2
                        Case 3
                            If X <= LLage(GB, i) Then
                                Mi = -LWert1(GB, i) * LBreite(GB, i) * (LLage(GB, i) + LBreite(GB, i) / 2 - X)
                            ElseIf X < LLage(GB, i) + LBreite(GB, i) Then
                                Mi = -LWert1(GB, i) * (LLage(GB, i) + LBreite(GB, i) - X) ^ 2 / 2
                            Else
                                Mi = 0
                            End If
                        Case 4
                            ' Same expansion as on the left with the lever arm LKrag(2)-X; here
                            ' LWert1 sits at the support (X=0) and LWert2 at the outer end.
                            Mi = -LWert1(GB, i) * (LKrag(2) - X) ^ 3 / (6 * LKrag(2)) - LWert2(GB, i) * (LKrag(2) - X) ^ 2 * (X / (6 * LKrag(2)) + 1 / 3)
                    End Select
                End If
                MxKrag += Mi
                Mi = 0
            Next i
            MxKrag -= LGleichWert(GB) * (LKrag(2) - X) ^ 2 / 2
        End If
    End Function

    'Momente am Feld
    Function MxFeld(ByRef feld As Short, ByRef X As Double) As Double
        MxFeld = 0
        Dim i As Short
        Dim Mi As Double = 0

        ' Each case gives the moment of a beam simply supported at X=0 and X=L(feld); the support
        ' moments are added after the loop.
        For i = 1 To AnzL(GB)
            If feld = LFeld(GB, i) Then
                Select Case LTyp(GB, i)
                    Case 1
                        If X <= LLage(GB, i) Then
                            ' Example: LWert1=10, LLage=2, L(feld)=5 gives 6 at X=1 and 8 at X=3.
                            Mi = X * LWert1(GB, i) * (L(feld) - LLage(GB, i)) / L(feld)
                        Else
                            Mi = (L(feld) - X) * LWert1(GB, i) * LLage(GB, i) / L(feld)
                        End If
                    Case 2
                        Mi = X * LWert1(GB, i) * (L(feld) - X) / 2
                    Case 3
                        If X <= LLage(GB, i) Then
                            Mi = X * LWert1(GB, i) * LBreite(GB, i) * (L(feld) - LLage(GB, i) - LBreite(GB, i) / 2) / L(feld)
                        ElseIf X < LLage(GB, i) + LBreite(GB, i) Then
                            ' Inside the block: the left-end share of the block resultant times X,
                            ' minus the part of the block already passed, LWert1*(X-LLage)^2/2.
                            Mi = X * LWert1(GB, i) * LBreite(GB, i) * (L(feld) - LLage(GB, i) - LBreite(GB, i) / 2) / L(feld) - LWert1(GB, i) * ((X - LLage(GB, i)) ^ 2) / 2
                        Else
                            Mi = (L(feld) - X) * LWert1(GB, i) * LBreite(GB, i) * (LLage(GB, i) + LBreite(GB, i) / 2) / L(feld)
                        End If
                    Case 4
                        ' Linear load from LWert1 at X=0 to LWert2 at X=L(feld); both terms vanish
                        ' at X=0 and at X=L(feld).
                        Mi = LWert2(GB, i) / 6 * (L(feld) * X - (X ^ 3) / L(feld)) + LWert1(GB, i) / 3 * (L(feld) * X - (X ^ 2) - (L(feld) - X) * (X ^ 2) / (2 * L(feld)))
                End Select
            End If
            MxFeld += Mi
            Mi = 0
        Next i
        MxFeld += X * LGleichWert(GB) * (L(feld) - X) / 2
        ' Adds the straight line between the support moments, e.g. M(GB,feld)=-4, M(GB,feld+1)=-8,
        ' L(feld)=4, X=1 adds -3-2 = -5.
        MxFeld = MxFeld + M(GB, feld) / L(feld) * (L(feld) - X) + M(GB, feld + 1) / L(feld) * X

    End Function

    'Querkraft am Kragarm
    Function VxKrag(ByRef seite As Short, ByRef X As Double) As Double
        VxKrag = 0
        Dim i As Short
        Dim Vi As Double
        ' Each term is the X-derivative of the matching MxKrag term, so the left and right
        ' conventions match; positive loads give negative left values and positive right values.
        If seite = 1 Then
            For i = 1 To AnzL(GB)
                If LFeld(GB, i) = 0 Then
                    Select Case LTyp(GB, i)
                        Case 1
                            If X <= LLage(GB, i) Then
                                Vi = 0
                            Else
                                Vi = -LWert1(GB, i)
                            End If
                        Case 2
                            Vi = -LWert1(GB, i) * X
                        Case 3
                            If X <= LLage(GB, i) Then
                                Vi = 0
                            ElseIf X < LLage(GB, i) + LBreite(GB, i) Then
                                Vi = -LWert1(GB, i) * (X - LLage(GB, i))
                            Else
                                Vi = -LWert1(GB, i) * LBreite(GB, i)
                            End If
                        Case 4
                            ' Derivative of the left linear-load moment: -LWert1*X -
                            ' (LWert2-LWert1)*X^2/(2*LKrag(1)).
                            Vi = -LWert2(GB, i) * X ^ 2 / (2 * LKrag(1)) - LWert1(GB, i) * X / 2 * ((LKrag(1) - X) / LKrag(1) + 1)
                    End Select
                End If
                VxKrag += Vi
                Vi = 0
            Next i
            VxKrag -= LGleichWert(GB) * X
        ElseIf seite = 2 Then
            For i = 1 To AnzL(GB)
                If AnzF + 1 = LFeld(GB, i) Then
                    Select Case LTyp(GB, i)
                        Case 1
                            If X <= LLage(GB, i) Then
                                Vi = LWert1(GB, i)
                            Else
                                Vi = 0
                            End If
                        Case 2
                            Vi = LWert1(GB, i) * (LKrag(2) - X)
                        Case 3
                            If X <= LLage(GB, i) Then
                                Vi = LWert1(GB, i) * LBreite(GB, i)
                            ElseIf X < LLage(GB, i) + LBreite(GB, i) Then
                                Vi = LWert1(GB, i) * (LLage(GB, i) + LBreite(GB, i) - X)
                            Else
                                Vi = 0
                            End If
                        Case 4
                            Vi = LWert1(GB, i) * (LKrag(2) - X) ^ 2 / (2 * LKrag(2)) + LWert2(GB, i) * (LKrag(2) - X) / 2 * (X / LKrag(2) + 1)
                    End Select
                End If
                VxKrag += Vi
                Vi = 0
            Next i
            VxKrag += LGleichWert(GB) * (LKrag(2) - X)
        End If
    End Function

    'Querkraft am Feld
    Function VxFeld(ByRef feld As Short, ByRef X As Double) As Double
        VxFeld = 0
        Dim i As Short = 1
        Dim Vi As Double

        ' Same per-load sum as MxFeld; i must be advanced at the end of each iteration for the
        ' While to terminate.
        While i <= AnzL(GB)
            If feld = LFeld(GB, i) Then
                Select Case LTyp(GB, i)
                    Case 1
                        If X <= LLage(GB, i) Then
                            ' Example: LWert1=10, LLage=2, L(feld)=5 gives 6 before the load and
                            ' -4 after it, a jump equal to LWert1.
                            Vi = LWert1(GB, i) * (L(feld) - LLage(GB, i)) / L(feld)
                        Else
                            Vi = -LWert1(GB, i) * LLage(GB, i) / L(feld)
                        End If
                    Case 2
                        Vi = LWert1(GB, i) * L(feld) / 2 - LWert1(GB, i) * X
                    Case 3
                        If X <= LLage(GB, i) Then
                            Vi = LWert1(GB, i) * LBreite(GB, i) * (L(feld) - LLage(GB, i) - LBreite(GB, i) / 2) / L(feld)
                        ElseIf X < LLage(GB, i) + LBreite(GB, i) Then
                            Vi = LWert1(GB, i) * LBreite(GB, i) * (L(feld) - LLage(GB, i) - LBreite(GB, i) / 2) / L(feld) - LWert1(GB, i) * (X - LLage(GB, i))
                        Else
                            Vi = -1 * LWert1(GB, i) * LBreite(GB, i) * (LLage(GB, i) + LBreite(GB, i) / 2) / L(feld)
                        End If
                    Case 4
                        Vi = LWert2(GB, i) * (L(feld) / 6 - (X ^ 2) / (2 * L(feld))) + LWert1(GB, i) * (L(feld) / 3 - X + (X ^ 2) / (2 * L(feld)))
                End Select
            End If
            VxFeld += Vi
            Vi = 0
            i += 1
        End While
        VxFeld = VxFeld + LGleichWert(GB) * L(feld) / 2 - LGleichWert(GB) * X
        ' The support-moment line has the constant slope (M(feld+1)-M(feld))/L(feld), added at
        ' every X.
        VxFeld += (M(GB, feld + 1) - M(GB, feld)) / L(feld)

    End Function

    'Konstante Zweifeldträger!!
    Public Sub Berechnung()
        Dim Durchgang, j, i, feld As Short
        Dim Verhaeltnis, A, B, GAM, Omega, Alpha As Double
        Dim Lambda(10) As Double
        Dim B0(2) As Double
        Dim Q0(2) As Double
        Dim MV(11) As Double
        Dim MP(11) As Double
        Dim D(11) As Double
        Dim K(11) As Double

        ' Clears results at all AnzF+1 supports so earlier runs do not leak into the sums below.
        For feld = 1 To AnzF + 1
            M(GB, feld) = 0
            Phi(GB, feld) = 0
            VL(GB, feld) = 0
            VR(GB, feld) = 0
            AV(GB, feld) = 0
        Next feld

        MKrag(GB, 1) = 0
        MKrag(GB, 2) = 0

        Verhaeltnis = 1

        ' RL=2 marks a left cantilever: its values at X=LKrag(1) become VL(GB,1) and MKrag(GB,1),
        ' and RL is overwritten with 0, so from here on (and for later readers of RL) the end
        ' counts as RL=0 with an applied moment.
        If RL = 2 Then
            VL(GB, 1) = VxKrag(1, LKrag(1))
            MKrag(GB, 1) = MxKrag(1, LKrag(1))
            RL = 0
        End If

        ' Same for a right cantilever, read at its support X=0.
        If RR = 2 Then
            VR(GB, AnzF + 1) = VxKrag(2, 0)
            MKrag(GB, 2) = MxKrag(2, 0)
            RR = 0
        End If


        ' Pass 0 carries a load-free chain (MV,D) and a loaded chain (MP,K) from the left end,
        ' both started at Verhaeltnis=1; their right-end values fix the correct start value, and
        ' pass 1 repeats the recurrence with it into M and Phi.
        For Durchgang = 0 To 1 Step 1

            ' RL=0 fixes the start moment at 0 and leaves Phi free; RL=1 fixes Phi at 0 and leaves
            ' the moment free. The free one receives Verhaeltnis.
            If RL = 0 Then
                MV(1) = 0
                MP(1) = 0
                M(GB, 1) = 0
                D(1) = Verhaeltnis
                K(1) = Verhaeltnis
                Phi(GB, 1) = Verhaeltnis
            ElseIf RL = 1 Then
                MV(1) = Verhaeltnis
                MP(1) = Verhaeltnis
                M(GB, 1) = Verhaeltnis
                D(1) = 0
                K(1) = 0
                Phi(GB, 1) = 0
            End If

            For feld = 1 To AnzF
                B = 0
                A = 0
                GAM = 0
                Omega = 0

                ' The arrays hold feld up to 10 and feld+1 up to 11.
                Lambda(feld) = 2 / L(feld) * S(feld)

                i = 1

                'Einfluesse aus Einzellasten ueber Lkn,BJ und VJ 
                While i <= AnzL(GB)
                    If feld = LFeld(GB, i) Then
                        Select Case LTyp(GB, i)
                            Case 1
                                Alpha = LLage(GB, i) / L(feld)
                                ' Fixed-end moments and end shears of a point load, e.g.
                                ' LWert1=10, Alpha=0.4, L(feld)=5 gives B0 = -7.2 and -4.8, Q0 = 6
                                ' and -4.
                                B0(1) = -LWert1(GB, i) * Alpha * ((1 - Alpha) ^ 2) * L(feld)
                                B0(2) = -LWert1(GB, i) * (Alpha ^ 2) * (1 - Alpha) * L(feld)
                                Q0(1) = LWert1(GB, i) * (1 - Alpha)
                                Q0(2) = -LWert1(GB, i) * Alpha

                            Case 2
                                B0(1) = -LWert1(GB, i) * (L(feld) ^ 2) / 12
                                B0(2) = -LWert1(GB, i) * (L(feld) ^ 2) / 12
                                Q0(1) = LWert1(GB, i) * L(feld) / 2
                                Q0(2) = -LWert1(GB, i) * L(feld) / 2
                            Case 3
                                ' The block is placed at its centre Alpha, with a correction term
                                ' in (LBreite/L(feld))^2 for its width.
                                Alpha = (LLage(GB, i) + LBreite(GB, i) / 2) / L(feld)
                                B0(1) = -LWert1(GB, i) * LBreite(GB, i) * (Alpha * L(feld) * ((1 - Alpha) ^ 2) + ((LBreite(GB, i) / L(feld)) ^ 2) / 12 * (L(feld) - 3 * (1 - Alpha) * L(feld)))
                                B0(2) = -LWert1(GB, i) * LBreite(GB, i) * ((1 - Alpha) * L(feld) * (Alpha ^ 2) + ((LBreite(GB, i) / L(feld)) ^ 2) / 12 * (L(feld) - 3 * Alpha * L(feld)))
                                Q0(1) = LWert1(GB, i) * LBreite(GB, i) * (1 - Alpha)
                                Q0(2) = -LWert1(GB, i) * LBreite(GB, i) * Alpha
                            Case 4
                                B0(1) = -LWert1(GB, i) * L(feld) ^ 2 / 20 - LWert2(GB, i) * L(feld) ^ 2 / 30
                                B0(2) = -LWert1(GB, i) * L(feld) ^ 2 / 30 - LWert2(GB, i) * L(feld) ^ 2 / 20
                                Q0(1) = (LWert1(GB, i) * 2 + LWert2(GB, i)) * L(feld) / 6
                                Q0(2) = -(LWert1(GB, i) + 2 * LWert2(GB, i)) * L(feld) / 6
                        End Select

                        ' B adds 2*B0(1)+B0(2) and A adds -B0(1)/Lambda for every load on the
                        ' field; GAM and Omega sum the left and right end shears.
                        B = B + 2 * B0(1) + B0(2)
                        A = A - B0(1) / Lambda(feld)
                        GAM = GAM + Q0(1)
                        Omega = Omega + Q0(2)
                    End If
                    i += 1
                End While

                'Einfluesse der Gleichlast
                B = B - 3 * LGleichWert(GB) * L(feld) * L(feld) / 12
                ' LGleichWert uses the uniform fixed-end moment -LGleichWert*L^2/12 at both ends,
                ' the same pattern as a type 2 load.
                A = A + LGleichWert(GB) * L(feld) * L(feld) / (12 * Lambda(feld))
                GAM = GAM + LGleichWert(GB) * L(feld) / 2
                Omega = Omega - LGleichWert(GB) * L(feld) / 2

                'Kragarmeinfluesse
                If feld = 1 And RL = 0 Then
                    B = B - 2 * MKrag(GB, 1)
                    A = A + MKrag(GB, 1) / Lambda(1)
                    GAM = GAM - MKrag(GB, 1) / L(1)
                    Omega = Omega - MKrag(GB, 1) / L(1)
                End If

                If feld = AnzF And RR = 0 Then
                    B = B - MKrag(GB, 2)
                    GAM = GAM + MKrag(GB, 2) / L(AnzF)
                    Omega = Omega + MKrag(GB, 2) / L(AnzF)
                End If


                If Durchgang = 0 Then
                    ' MV/D carry no load terms, while MP/K add B and A; since both are linear in
                    ' the start value, the loaded end values shift by the load-free values per
                    ' unit change of that start.
                    MV(feld + 1) = -2 * MV(feld) + 3 * Lambda(feld) * D(feld)
                    D(feld + 1) = MV(feld) / Lambda(feld) - 2 * D(feld)
                    MP(feld + 1) = B - 2 * MP(feld) + 3 * Lambda(feld) * K(feld)
                    K(feld + 1) = A + MP(feld) / Lambda(feld) - 2 * K(feld)
                End If

                If Durchgang = 1 Then
                    ' Same recurrence as MP/K, now from the corrected start value, so the
                    ' right-end condition holds.
                    M(GB, feld + 1) = B - 2 * M(GB, feld) + 3 * Lambda(feld) * Phi(GB, feld)
                    Phi(GB, feld + 1) = A + M(GB, feld) / Lambda(feld) - 2 * Phi(GB, feld)
                    Dim Quer As Double
                    ' End shears are the simple-beam shears GAM and Omega plus the constant shear
                    ' of the support-moment line.
                    Quer = (M(GB, feld + 1) - M(GB, feld)) / L(feld)
                    VR(GB, feld) = GAM + Quer
                    VL(GB, feld + 1) = Omega + Quer
                End If
            Next feld

            If Durchgang = 0 Then
                If RR = 0 Then
                    ' With both chains started at 1, the true start s meets MP+(s-1)*MV=0, so s =
                    ' -MP/MV+1, e.g. MP=4, MV=2 gives -1. RR=1 applies the same step to K and D.
                    Verhaeltnis = -MP(AnzF + 1) / MV(AnzF + 1)
                ElseIf RR = 1 Then
                    Verhaeltnis = -K(AnzF + 1) / D(AnzF + 1)
                End If
                Verhaeltnis += 1
            End If
        Next Durchgang

        ' On an RL=0 or RR=0 end the recurrence leaves that end moment at 0, so the cantilever
        ' root moments are added here.
        M(GB, 1) = M(GB, 1) + MKrag(GB, 1)
        M(GB, AnzF + 1) = M(GB, AnzF + 1) + MKrag(GB, 2)

        For j = 1 To (AnzF + 1)
            ' AV is the jump from the shear just left (VL) to just right (VR) of support j; at the
            ' outer supports one side stays 0 unless a cantilever supplied it.
            AV(GB, j) = -VL(GB, j) + VR(GB, j)
        Next j

    End Sub
End Module
