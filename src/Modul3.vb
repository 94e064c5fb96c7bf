' Finds, for each of the AnzF spans, the largest positive and negative shear and moment and where
' they occur, and sums a mid-span deflection term for one span. maxSchnittkraftFeld reads the load
' tables, the shears VR and VL and the moments M at the span ends for index GB. It splits each
' span at load edges and calls VxFeld and MxFeld for values between the ends. Where the shear
' changes sign between two points, it bisects for the zero and records the moment there. Results
' go into the shared Vmax, Vmin, Mmax and Mmin arrays and their x arrays, so the end values must
' already be computed.
Imports System.Math

Module Modul3
    Sub maxSchnittkraftFeld()
        Dim f As Short
        Dim lst As Short
        Dim k As Short
        Dim j As Short

        Dim anzhalb As Short
        Dim hx As Short

        Dim Ln As Double
        Dim xn As Double
        Dim halbF(50) As Double
        Dim feld(50) As Double

        Dim Vist As Double
        Dim Vistn As Double
        Dim Mist As Double
        Dim xVist As Double
        Dim xVist_ As Double
        Dim xVistn As Double
        Dim VxF2 As Double

        ' Extremes start at zero, so Vmax and Mmax only hold positive values and Vmin and Mmin
        ' only negative ones. A value stays 0 when no point of that sign is found.
        For f = 1 To AnzF + 1
            Mmax(GB, f) = 0
            Mmin(GB, f) = 0
            Vmax(GB, f) = 0
            Vmin(GB, f) = 0
            xMmax(GB, f) = 0
            xMmin(GB, f) = 0
            xVmax(GB, f) = 0
            xVmin(GB, f) = 0
        Next f

        For f = 1 To AnzF
            ' Collects the breakpoints of span f. A type 1 load gives its position and a second
            ' point L(f)/10000 beyond it, so the shear just past the jump is also sampled. A type
            ' 3 load gives its start and end, and other types add none. halbF therefore holds at
            ' most 25 such loads.
            lst = 1
            hx = 0
            Do Until lst > AnzL(GB)
                If f = LFeld(GB, lst) Then
                    Select Case LTyp(GB, lst)
                        Case 1, 3
                            hx = hx + 1
                            halbF(hx) = LLage(GB, lst)
                            hx = hx + 1
                            If LTyp(GB, lst) = 1 Then
                                halbF(hx) = LLage(GB, lst) + L(f) / 10000
                            ElseIf LTyp(GB, lst) = 3 Then
                                halbF(hx) = LLage(GB, lst) + LBreite(GB, lst)
                            End If
                    End Select

                End If
                lst = lst + 1
            Loop

            ' Selection pass: each round takes the smallest breakpoint strictly above the previous
            ' one and below L(f), or L(f) once none is left. So feld(1..anzhalb) ascends without
            ' duplicates and ends at L(f), and points at or below 0 are dropped. Example: L(f) = 6
            ' with a type 1 load at 2 gives feld = 2, 2.0006, 6 and anzhalb = 3.
            anzhalb = 0
            Ln = L(f)
            xn = 0
            For j = 1 To hx + 1

                For k = 1 To hx
                    If halbF(k) > xn And halbF(k) < Ln Then
                        Ln = halbF(k)
                    End If
                Next k

                If Ln > xn And Ln <= L(f) Then
                    'Mehrere Halbbögen möglich
                    feld(j) = Ln
                    xn = Ln
                    anzhalb = anzhalb + 1
                End If
                Ln = L(f)
            Next j

            'Schnittkraftlinie über Halbbögen bestimmen
            Vist = VR(GB, f)
            ' Starts at x = 0 with the shear from VR and the moment M of this span's left end.
            ' xVist_ is the left end of the current interval and Vist the shear there.
            xVist_ = 0
            Mist = M(GB, f)

            ' Sign returns 0 for an exact zero, so such a value never changes an extreme.
            If Sign(Vist) = 1 Then
                'maximale Vorzeichen: positiv
                If Vmax(GB, f) < Vist Then
                    Vmax(GB, f) = Vist
                    xVmax(GB, f) = xVist_
                End If

            ElseIf Sign(Vist) = -1 Then
                'maximale Vorzeichen: negativ
                If Vmin(GB, f) > Vist Then
                    Vmin(GB, f) = Vist
                    xVmin(GB, f) = xVist_
                End If
            End If

            If Sign(Mist) = 1 Then
                'maximale Vorzeichen: positiv
                If Mmax(GB, f) < Mist Then
                    Mmax(GB, f) = Mist
                    xMmax(GB, f) = xVist_
                End If

            ElseIf Sign(Mist) = -1 Then
                'maximale Vorzeichen: negativ
                If Mmin(GB, f) > Mist Then
                    Mmin(GB, f) = Mist
                    xMmin(GB, f) = xVist_
                End If
            End If

            'weitere Nullstellen über Halbbögen
            If anzhalb > 0 Then
                For j = 1 To anzhalb

                    VxF2 = 0
                    xVist = feld(j)
                    ' Each breakpoint closes the interval [xVist_, xVist]. At the span end, VL and
                    ' M of the next index are used instead of VxFeld and MxFeld.
                    If xVist = L(f) Then
                        Vistn = VL(GB, f + 1)
                        Mist = M(GB, f + 1)
                    Else
                        Vistn = VxFeld(f, xVist)
                        Mist = MxFeld(f, xVist)
                    End If

                    If Sign(Vistn) = 1 Then
                        'maximale Vorzeichen: positiv
                        If Vmax(GB, f) < Vistn Then
                            Vmax(GB, f) = Vistn
                            xVmax(GB, f) = xVist
                        End If

                    ElseIf Sign(Vistn) = -1 Then
                        'maximale Vorzeichen: negativ
                        If Vmin(GB, f) > Vistn Then
                            Vmin(GB, f) = Vistn
                            xVmin(GB, f) = xVist
                        End If
                    End If

                    If Sign(Mist) = 1 Then
                        'maximale Vorzeichen: positiv
                        If Mmax(GB, f) < Mist Then
                            Mmax(GB, f) = Mist
                            xMmax(GB, f) = xVist
                        End If

                    ElseIf Sign(Mist) = -1 Then
                        'maximale Vorzeichen: negativ
                        If Mmin(GB, f) > Mist Then
                            Mmin(GB, f) = Mist
                            xMmin(GB, f) = xVist
                        End If
                    End If

                    ' Same sign at both interval ends means no shear zero is assumed inside, so
                    ' the interval just moves on.
                    If Sign(Vist) = Sign(Vistn) Then
                        'keine Nullstelle in Bauabschnitt
                        xVist_ = xVist
                        Vist = Vistn

                    Else
                        'Nullstelle: Iteration sucht Nullstelle
                        If Abs(Vistn) < 0.001 Then
                            ' A shear below 0.001 at the breakpoint is taken as the zero itself,
                            ' and the bisection is skipped.
                            xVistn = xVist

                        Else
                            Dim di As Double
                            Dim xm As Double

                            ' Bisection: xVist_ keeps the sign of Vist and xVist the other sign,
                            ' so the zero stays bracketed while each pass halves the interval. The
                            ' last midpoint is used. Example: interval 0 to 6 with the zero at 2.5
                            ' narrows to 0–3, then 1.5–3, then 2.25–3.
                            di = xVist - xVist_
                            Do
                                xm = (xVist_ + xVist) / 2
                                VxF2 = VxFeld(f, xm)
                                If Sign(Vist) = Sign(VxF2) Then
                                    xVist_ = xm
                                Else
                                    xVist = xm
                                End If
                                di = xVist - xVist_
                            Loop Until (di < L(f) / 9999) Or Abs(VxF2) < 0.0001
                            'Beenden für maximale Genaugkeit von 1/9999tel des Feldes

                            xVistn = xm
                        End If

                        ' Shear zero means a local moment extreme, so M there is checked against
                        ' both stored moment extremes.
                        VxF2 = MxFeld(f, xVistn)

                        If Sign(VxF2) = 1 Then
                            If Mmax(GB, f) < VxF2 Then
                                Mmax(GB, f) = VxF2
                                xMmax(GB, f) = xVistn
                            End If

                        ElseIf Sign(VxF2) = -1 Then
                            'maximale Vorzeichen: negativ
                            If Mmin(GB, f) > VxF2 Then
                                Mmin(GB, f) = VxF2
                                xMmin(GB, f) = xVistn
                            End If
                        End If

                        ' The bisection moved xVist_ and xVist, so the next interval restarts from
                        ' the unchanged breakpoint feld(j) with a freshly evaluated shear.
                        xVist_ = feld(j)
                        Vist = VxFeld(f, xVist_)

                    End If
                Next j
            End If

        Next f

    End Sub

    ''' <summary>
    ''' Sums one closed-form term per load on span feld. Each term has the form of the mid-span
    ''' deflection of a simply supported span of length L(feld) times its bending stiffness.
    ''' LGleichWert and the two end moments are added after the loop, and feld is only read.
    ''' </summary>
    Function DEJFeld(ByRef feld As Short) As Double
        Dim j As Short
        Dim l1 As Double
        Dim o As Double
        Dim n As Double

        o = 0

        j = 1
        Do Until j > AnzL(GB)
            If feld = LFeld(GB, j) Then
                Select Case LTyp(GB, j)
                    Case 1
                        ' The term is symmetric about mid-span, so a load past the middle uses 1 -
                        ' l1. Example: l1 = 0.5 gives 3·0.5 − 4·0.125 = 1, that is LWert1·L³/48.
                        l1 = LLage(GB, j) / L(feld)
                        If LLage(GB, j) <= L(feld) / 2 Then
                            n = LWert1(GB, j) * L(feld) ^ 3 * (3 * l1 - 4 * l1 ^ 3) / 48
                        Else
                            n = LWert1(GB, j) * L(feld) ^ 3 * (3 * (1 - l1) - _
                            4 * (1 - l1) ^ 3) / 48
                        End If
                    Case 2
                        n = LWert1(GB, j) * L(feld) ^ 4 * 5 / 384
                    Case 3
                        ' l1 and l2 are the unloaded fractions left and right of the load. l1 >
                        ' 0.5 means the load lies wholly right of mid-span, l2 > 0.5 wholly left,
                        ' and otherwise it covers mid-span. Example: l1 = l2 = 0 gives 5, matching
                        ' the full load of type 2.
                        l1 = LLage(GB, j) / L(feld)
                        Dim l2 As Double
                        l2 = (L(feld) - LLage(GB, j) - LBreite(GB, j)) / L(feld)
                        If l1 > 0.5 Then
                            n = LWert1(GB, j) * L(feld) ^ 4 / 384 * (12 * (1 - l1) ^ 2 - 8 * (1 - l1) ^ 4 - _
                             12 * l2 ^ 2 + 8 * l2 ^ 4)
                        ElseIf l2 > 0.5 Then
                            n = LWert1(GB, j) * L(feld) ^ 4 / 384 * (12 * (1 - l2) ^ 2 - 8 * (1 - l2) ^ 4 - _
                             12 * l1 ^ 2 + 8 * l1 ^ 4)
                        Else
                            n = LWert1(GB, j) * L(feld) ^ 4 / 384 * (5 - 12 * l1 ^ 2 + 8 * l1 ^ 4 - _
                             12 * l2 ^ 2 + 8 * l2 ^ 4)
                        End If
                    Case 4
                        ' Uses the mean of LWert1 and LWert2, since 5·L⁴/768 is 5·L⁴/384 halved.
                        n = (LWert1(GB, j) + LWert2(GB, j)) * 5 * L(feld) ^ 4 / 768
                End Select
            End If
            j = j + 1
            ' n is added and reset after every load, so loads on other spans or of other types
            ' contribute 0.
            o = o + n
            n = 0
        Loop

        o = o + LGleichWert(GB) * L(feld) ^ 4 * 5 / 384
        ' Each end moment contributes M·L²/16 at mid-span.
        o = o + (M(GB, feld) + M(GB, feld + 1)) * L(feld) ^ 2 / 16

        DEJFeld = o
    End Function
End Module
