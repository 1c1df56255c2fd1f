' Chooses one option for each state, where each option is a cost and target-index column pair in
' p. It works in passes: it solves a linear system for a gain v and relative values uu under the
' current choices, then re-picks for each row the option with the smallest cost plus the target's
' relative value. das holds the option numbers between passes, and xkP and k carry the candidates
' and fallbacks set up before the loop. When rows 1 to nc-1 keep their choices, the loop ends and
' uu(nc) and ek_ave are derived from the final values.
Partial Module opti
    Sub O_aft_ave(ByRef p, ByVal nc, ByVal strn, ByRef das, ByRef v, ByRef uu, ByRef ek_ave)

        Dim dArg As Double
        Dim m, j As Integer
        Dim idx, e As Integer
        Dim er1, er2 As Double
        Dim tnew As Integer
        Dim i, l, t As Integer
        Dim b As Boolean
        Dim Temp(nc), k(nc) As Integer
        Dim n2 As Integer = nc + 2 * strn - 2
        Dim kp(nc, 1) As Double
        Dim midp(nc, nc) As Double
        Dim lowP(nc, nc) As Double
        Dim xkx(nc, nc) As Double
        Dim Oxk(nc, nc) As Double
        Dim Ir(nc) As Double
        Dim xkPx(nc, nc) As Double
        Dim S(nc, nc) As Double
        ' Row j gets strn cost/target column pairs. Pair 0 is a zero-cost stay at j, and pair i
        ' copies p columns nc+2i-1 and nc+2i. A target below zero marks the option unavailable.
        Dim xkP(nc, 2 * strn - 1) As Double
        Dim AugM(nc, nc + 1) As Double
        Dim Aug(nc - 1, nc) As Double

        'Set up index tracking matrix for null value (D.C. method)
        For i = 0 To nc
            xkP(i, 0) = 0 : k(i) = 0
        Next i
        For i = 0 To nc : xkP(i, 1) = i : Next i
        For i = 1 To strn - 1
            For j = 0 To nc
                xkP(j, 2 * i) = p(j, nc + 2 * i - 1)
                xkP(j, 2 * i + 1) = p(j, nc + 2 * i)
            Next j
        Next i

        'If necessary, handle null values
        Select Case nc
            ' Any nc other than 2, 3 or 4 leaves every copied option available.
            Case 4
                For i = 1 To strn - 1
                    For j = 0 To nc - 2
                        xkP(j, 2 * i + 1) = -1 'Set flag for null values
                    Next j
                Next i
                ' Only row nc-1 keeps its options here. If any of them has a valid target, its
                ' stay option is disabled and k records the last such option as that row's
                ' fallback.
                t = 0 : b = False
                For i = 1 To strn - 1
                    t = xkP(nc - 1, 2 * i + 1)
                    If t >= 0 Then b = True : k(nc - 1) = i 'See if k has been previously assigned for valve t.
                Next i
                If b Then xkP(nc - 1, 1) = -1
            ' Same handling as for nc = 4.
            Case 3
                For i = 1 To strn - 1
                    For j = 0 To nc - 2
                        xkP(j, 2 * i + 1) = -1 'Set flag for null values
                    Next j
                Next i
                t = 0 : b = False
                For i = 1 To strn - 1
                    t = xkP(nc - 1, 2 * i + 1)
                    If t >= 0 Then b = True : k(nc - 1) = i 'See if k has been previously assigned for valve t.
                Next i
                If b Then xkP(nc - 1, 1) = -1
            ' With nc = 2, rows 0 to nc-1 are left with only their stay option.
            Case 2
                For i = 1 To strn - 1
                    For j = 0 To nc - 1
                        xkP(j, 2 * i + 1) = -1 'Set flag for null values
                    Next j
                Next i
        End Select

        'Begin O calculations
        For i = 0 To nc
            ' initial guess
            das(i) = 0
        Next
        das(0) = 0
        For i = 1 To nc - 1
            das(i) = 0
        Next i
        ' Row nc starts on option 1 and keeps it, because later updates touch only rows 1 to nc-1.
        ' This also lets the search at the end always find a nonzero entry.
        das(nc) = 1

        ' INPUT: Seqeunces of valve moves from multiple application of 
        '        moves
        ' OUTPUT: Careful analysis solution
        Do
            ' inputs
            For i = 0 To nc
                If das(i) = 0 Then
                    kp(i, 0) = 0 : kp(i, 1) = i
                Else
                    ' For example, nc = 3 and das(i) = 2 give idx 6, so the cost comes from p(i,6)
                    ' and the target from p(i,7).
                    idx = nc + das(i) * 2 - 1
                    kp(i, 0) = p(i, idx)
                    kp(i, 1) = p(i, idx + 1)
                End If
            Next i
            For i = 0 To nc
                For j = 0 To nc
                    midp(i, j) = p(i, j)
                    lowP(i, j) = p(i, j)
                Next j
            Next i
            ' midp is p without its diagonal, and lowP is its lower triangle including the
            ' diagonal.
            For i = 0 To nc - 1
                For j = i + 1 To nc
                    lowP(i, j) = 0
                Next j
            Next i
            For i = 0 To nc : midp(i, i) = 0 : Next i
            For i = 0 To nc
                For j = 0 To nc
                    xkx(i, j) = 0
                Next j
            Next i
            ' xkx is a 0/1 matrix that maps each row to its chosen target.
            For i = 0 To nc
                For j = 0 To nc
                    If j = kp(i, 1) Then xkx(i, j) = 1
                Next j
            Next i

            ' ----- compute b -----
            For i = 0 To nc
                Ir(i) = 0
                For j = 0 To nc
                    Ir(i) = Ir(i) + midp(i, j) * kp(j, 0)
                Next j
            Next i

            ' ----- compute Oxk x P -----
            For i = 0 To nc
                For j = 0 To nc
                    xkPx(i, j) = 0
                    For l = 0 To nc
                        xkPx(i, j) = xkPx(i, j) + midp(i, l) * xkx(l, j)
                    Next l
                Next j
            Next i

            ' Off-diagonal transitions are redirected through the chosen targets, while the lower
            ' triangle of p is added unchanged.
            For i = 0 To nc
                For j = 0 To nc
                    Oxk(i, j) = lowP(i, j) + xkPx(i, j)
                Next j
            Next i

            ' Builds I - Oxk, with Ir as the right-hand side in column nc+1.
            For i = 0 To nc
                For j = 0 To nc
                    AugM(i, j) = -Oxk(i, j)
                Next j
                AugM(i, nc + 1) = Ir(i)
                AugM(i, i) = 1 + AugM(i, i)
            Next i

            For i = 0 To nc - 1
                For j = 0 To nc - 1                                             ' move to aug mat
                    Aug(i, j) = AugM(i, j)
                Next j
                Aug(i, nc) = AugM(i, nc + 1)
                ' Column 0 is set to all ones, so the first unknown becomes the gain v instead of
                ' row 0's value. Row nc and column nc are left out of the system.
                Aug(i, 0) = 1
            Next i
            ' ----- begin Pseudo invers sol.
            Ren(Aug, nc - 1, 1, dArg, m)
            ' A nonzero m from Ren ends the routine with all outputs as they stand at that point.
            If m <> 0 Then Exit Sub
            For i = 1 To nc - 1
                uu(i) = Aug(i, nc)
            Next i
            v = Aug(0, nc)

            ' ----- compute error
            For i = 0 To nc
                Temp(i) = das(i)
            Next i


            ' ----- EE and EV known.  Compute min. error for each row.

            For i = 0 To nc - 2
                e = 0
                er1 = 0
                er2 = 0
                b = False
                ' tnew falls back to k when none of the row's options has a valid target.
                tnew = k(i + 1)
                For j = 0 To strn - 1
                    e = xkP(i + 1, 2 * j + 1)
                    If e >= 0 Then
                        er1 = xkP(i + 1, 2 * j) + uu(e)
                        If Not b Then er2 = er1 : tnew = j : b = True
                        If j <> 0 Then
                            ' Using <= lets a later option win ties. For example, 0 + uu = 5 and 2
                            ' + 3 = 5 pick the second option.
                            If er1 <= er2 Then
                                er2 = er1 : tnew = j
                            End If
                        End If
                    End If
                Next j
                Temp(i + 1) = tnew
            Next i

            ' Stops only when rows 1 to nc-1 all keep their choice. Otherwise the new choices are
            ' copied and the system is solved again.
            For i = 1 To nc - 1
                If Not das(i) = Temp(i) Then GoTo Line10
            Next i
            GoTo Line11

            ' ----- update das with new choice
Line10:
            For i = 1 To nc - 1
                das(i) = Temp(i)
            Next i

        Loop  ' back up for another guess till convergence
Line11:
        ' Row nc's value is the value of its fixed option's target plus that option's cost.
        uu(nc) = uu(kp(nc, 1)) + kp(nc, 0)

        ' das(0) stays 0 and das(nc) stays 1, so j always lies between 1 and nc.
        For i = 0 To nc
            If Not das(i) = 0 Then j = i : Exit For
        Next i
        For i = j To nc
            ' For example, uu(j) = 4 and uu(i) = 1 give ek_ave(i) = 3.
            ek_ave(i) = uu(j) - uu(i)
        Next i
    End Sub

End Module
