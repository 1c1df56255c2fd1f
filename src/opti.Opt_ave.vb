' Finds a lowest-average-cost choice for each state by alternating value solving and choice
' improvement until the choices settle. The loop's value-solving step builds a linear system from
' the transition weights in p and the current choice in das, then solves it with Ren to get the
' average v and the relative values uu. The improvement step then picks, for each inner state, the
' option in fmk with the smallest cost plus uu of its target. Finally, ek_ave holds value
' differences measured from the first state with a nonzero choice.
Partial Module opti
    ''' <summary>
    ''' p needs nc+1 rows, with columns 0 to nc holding transition weights and option h's cost and
    ''' target in columns nc+2h-1 and nc+2h; das, uu and ek_ave are indexed 0 to nc.
    ''' </summary>
    Public Sub Opt_ave(ByRef p, ByVal nc, ByVal strn, ByRef das, ByRef v, ByRef uu, ByRef ek_ave)
        Dim h, l, n, km, k, i, irv, kv As Integer
        Dim r, minb As Double
        Dim c As Integer
        Dim k1 As Integer
        Dim kr2(,) As Double
        Dim j() As Integer
        Dim ks(), kt As Double
        Dim ksai(,), er(,) As Double
        Dim fmk(,), yl(,), il(,) As Double
        Dim s As Integer
        s = nc + 2 * strn - 2
        ReDim j(nc)
        ReDim kr2(nc, 1)
        Dim fb(nc, nc) As Double
        Dim kgkb(nc, nc) As Double
        Dim ksai1(nc, nc) As Double
        Dim kgkb1(nc, nc) As Double
        ReDim ks(nc)
        ReDim ksai(nc, nc)
        ReDim er(nc, nc)
        ' Each row pairs up a cost and a target per option: option 0 is cost 0 with the state
        ' itself as target, and option h copies its pair from p.
        ReDim fmk(nc, 2 * strn - 1)
        ReDim yl(nc, nc + 1)
        ReDim il(nc - 1, nc)
        For k = 0 To nc
            fmk(k, 0) = 0
        Next k
        For k = 0 To nc
            fmk(k, 1) = k
        Next k
        For h = 1 To strn - 1
            For l = 0 To nc
                fmk(l, 2 * h) = p(l, nc + 2 * h - 1)
                fmk(l, 2 * h + 1) = p(l, nc + 2 * h)
            Next l
        Next h
        For k = 0 To nc
            das(k) = 0
        Next k
        das(0) = 0
        For k = 1 To nc - 1
            das(k) = 0
        Next k
        ' States 0 and nc keep choices 0 and 1 throughout, because only states 1 to nc-1 are
        ' revised below.
        das(nc) = 1
        Do
            For k = 0 To nc
                If das(k) = 0 Then
                    kr2(k, 0) = 0
                    kr2(k, 1) = k
                Else
                    ' For example, das(k)=2 reads cost p(k, nc+3) and target p(k, nc+4).
                    km = nc + das(k) * 2 - 1
                    kr2(k, 0) = p(k, km)
                    kr2(k, 1) = p(k, km + 1)
                End If
            Next k
            For i = 0 To nc
                For l = 0 To nc
                    kgkb(i, l) = p(i, l)
                    kgkb1(i, l) = p(i, l)
                Next l
            Next i
            ' kgkb1 keeps only the lower triangle of p, diagonal included, while kgkb keeps all of
            ' p except the diagonal.
            For i = 0 To nc - 1
                For l = i + 1 To nc
                    kgkb1(i, l) = 0
                Next l
            Next i
            For i = 0 To nc
                kgkb(i, i) = 0
            Next i
            For i = 0 To nc
                For l = 0 To nc
                    ksai1(i, l) = 0
                Next l
            Next i
            For i = 0 To nc
                For l = 0 To nc
                    If l = kr2(i, 1) Then
                        ksai1(i, l) = 1
                    End If
                Next l
            Next i
            For i = 0 To nc
                ks(i) = 0
                For l = 0 To nc
                    ks(i) = ks(i) + kgkb(i, l) * kr2(l, 0)
                Next l
            Next i
            ' ksai(i,l) totals the off-diagonal weights p(i,k) of every state k whose chosen
            ' target is l.
            For i = 0 To nc
                For l = 0 To nc
                    ksai(i, l) = 0
                    For k = 0 To nc
                        ksai(i, l) = ksai(i, l) + kgkb(i, k) * ksai1(k, l)
                    Next k
                Next l
            Next i
            For i = 0 To nc
                For l = 0 To nc
                    fb(i, l) = kgkb1(i, l) + ksai(i, l)
                Next l
            Next i
            ' The rows form I - fb, with ks as the right-hand side, which is the weighted cost of
            ' each state's successors.
            For i = 0 To nc
                For l = 0 To nc
                    yl(i, l) = -fb(i, l)
                Next l
                yl(i, nc + 1) = ks(i)
                yl(i, i) = 1 + yl(i, i)
            Next i
            For i = 0 To nc - 1
                For l = 0 To nc - 1
                    il(i, l) = yl(i, l)
                Next l
                il(i, nc) = yl(i, nc + 1)
                ' Column 0 is overwritten with 1, so the first unknown is the average v rather
                ' than uu(0).
                il(i, 0) = 1
            Next i
            Ren(il, nc - 1, 1, kt, k1)
            ' A nonzero k1 from Ren ends the routine, leaving ek_ave unfilled.
            If k1 <> 0 Then Exit Sub
            For i = 1 To nc - 1
                uu(i) = il(i, nc)
            Next i
            v = il(0, nc)
            ' State nc is not in the solved system, so its value is its target's value plus its
            ' cost.
            uu(nc) = uu(kr2(nc, 1)) + kr2(nc, 0)
            For i = 0 To nc
                j(i) = das(i)
            Next i
            For irv = 0 To nc - 2
                minb = 0
                r = 0
                k = 0
                c = 0
                ' Because the test is <=, a tie goes to the later option; option 0 sets the
                ' starting minimum.
                For kv = 0 To strn - 1
                    k = fmk(irv + 1, 2 * kv + 1)
                    If k >= 0 Then
                        r = fmk(irv + 1, 2 * kv) + uu(k)
                        If kv = 0 Then
                            minb = r
                            c = 0
                        End If
                        If kv <> 0 Then
                            If r <= minb Then
                                minb = r
                                c = kv
                            End If
                        End If
                    End If
                Next kv
                j(irv + 1) = c
            Next irv
            ' The loop ends only when no inner state's choice changed; otherwise the new choices
            ' are copied in and the system is solved again.
            For i = 1 To nc - 1
                If das(i) = j(i) Then
                Else
                    GoTo egden
                End If
            Next i
            Exit Do
egden:
            For i = 1 To nc - 1
                das(i) = j(i)
            Next i
        Loop
        uu(nc) = uu(kr2(nc, 1)) + kr2(nc, 0)
        For i = 0 To nc
            If das(i) <> 0 Then
                n = i
                Exit For
            End If
        Next i
        ' For example, if das(2) is the first nonzero choice, then ek_ave(i) = uu(2) - uu(i) for
        ' states 2 to nc.
        For i = n To nc
            ek_ave(i) = uu(n) - uu(i)
        Next i
    End Sub
End Module
