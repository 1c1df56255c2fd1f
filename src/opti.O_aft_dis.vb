' Runs a policy-iteration loop over states 0 to nc, where das holds each state's chosen option and
' that option's immediate value and target state come from columns of p after its first nc+1. For
' the current choices it builds a linear system from p, the discount dr and those values, hands
' its first nc rows to Ren, and reads the solution into uu. It then re-chooses options for states
' 1 to nc-1 by least cost plus dr times the target's value, and repeats until no choice changes.
' Last, it sets uu(nc) and fills b_dis from the settled choices.
Partial Module opti
    Public Sub O_aft_dis(ByRef p, ByVal nc, ByVal strn, ByVal dr, ByRef das, ByRef uu, ByRef b_dis, ByRef c_dis)
        Dim max_iter As Integer
        Dim iter, ds(nc), act_cl(nc), si, ti, i, j, min_di, ncl As Integer
        Dim set1 As Boolean
        Dim v1, v2, min_v, ai As Double
        Dim n_line(nc, 2) As Double
        Dim a1(nc, nc) As Double
        Dim a3(nc, nc) As Double
        Dim a4(nc, nc) As Double
        Dim a2(nc, nc) As Double
        Dim b1(nc) As Double
        Dim a31(nc, nc) As Double
        Dim a5(nc, nc) As Double
        ' Column 2i holds option i's cost and column 2i+1 its target state, where -1 marks the
        ' option as off; option 0 costs nothing and keeps the state where it is.
        Dim eqn(nc, (2 * strn) - 1) As Double
        Dim a22(nc, (nc + 1)) As Double
        Dim a51(nc - 1, nc) As Double
        Dim dsd As Integer

        Dim k As Integer = nc + (2 * strn) - 2

        For j = 0 To nc
            eqn(j, 0) = 0
            act_cl(j) = 0
        Next

        For j = 0 To nc
            eqn(j, 1) = j
        Next
        For i = 1 To strn - 1
            For j = 0 To nc
                eqn(j, 2 * i) = p(j, nc + (2 * i) - 1)
                eqn(j, (2 * i) + 1) = p(j, nc + (2 * i))
            Next
        Next
        ' For nc of 3 or 4 only state nc-1 keeps the options from p, and it loses option 0 if any
        ' of them has a target of zero or more; for nc=2, states 0 and 1 are left with option 0
        ' alone.
        Select Case nc
            Case Is = 4
                For i = 1 To strn - 1
                    For j = 0 To nc - 2
                        eqn(j, (2 * i) + 1) = -1
                    Next
                Next

                dsd = 0
                set1 = False
                For i = 1 To strn - 1
                    dsd = eqn(nc - 1, (2 * i) + 1)
                    If dsd >= 0 Then
                        set1 = True : act_cl(nc - 1) = i
                    End If
                Next
                If set1 Then eqn(nc - 1, 1) = -1
            Case Is = 3
                For i = 1 To strn - 1
                    For j = 0 To nc - 2
                        eqn(j, (2 * i) + 1) = -1
                    Next
                Next
                dsd = 0
                set1 = False
                For i = 1 To strn - 1
                    dsd = eqn(nc - 1, (2 * i) + 1)
                    If dsd >= 0 Then
                        set1 = True : act_cl(nc - 1) = i
                    End If
                Next
                If set1 Then eqn(nc - 1, 1) = -1
            Case Is = 2
                For i = 1 To strn - 1
                    For j = 0 To nc - 1
                        eqn(j, (2 * i) + 1) = -1
                    Next
                Next
        End Select

        For j = 0 To nc
            das(j) = 0
        Next
        das(0) = 0
        For j = 1 To nc - 1
            das(j) = 0
        Next
        ' State nc stays on option 1 and is never re-chosen; label 10 re-enters here after any
        ' choice changes.
        das(nc) = 1
10:     For j = 0 To nc
            If das(j) = 0 Then
                n_line(j, 0) = 0
                n_line(j, 1) = j
            Else
                ' For example, nc=3 and das(j)=2 give si=6, so the value is p(j,6) and the target
                ' is p(j,7).
                si = nc + (das(j) * 2) - 1
                n_line(j, 0) = p(j, si)
                n_line(j, 1) = p(j, si + 1)
            End If
        Next

        For j = 0 To nc
            For i = 0 To nc
                a1(j, i) = p(j, i)
                a3(j, i) = p(j, i)
            Next
        Next

        For j = 0 To nc - 1
            For i = j + 1 To nc
                a3(j, i) = 0
            Next
        Next
        For j = 0 To nc
            a1(j, j) = 0
        Next
        For j = 0 To nc
            For i = 0 To nc
                a4(j, i) = 0
            Next
        Next
        ' a4 holds a single 1 in each row, at the column of that state's current target.
        For j = 0 To nc
            For i = 0 To nc
                If i = n_line(j, 1) Then a4(j, i) = 1
            Next
        Next
        For j = 0 To nc
            b1(j) = 0
            For i = 0 To nc
                b1(j) = b1(j) + (a1(j, i) * n_line(i, 0))
            Next
        Next
        For j = 0 To nc
            For i = 0 To nc
                a31(j, i) = 0
                For ti = 0 To nc
                    a31(j, i) = a31(j, i) + (a1(j, ti) * a4(ti, i))
                Next
            Next
        Next
        ' build eq (a2) equn 22
        For j = 0 To nc
            For i = 0 To nc
                a2(j, i) = a3(j, i) + a31(j, i)
            Next
        Next
        'building eq 24
        For j = 0 To nc
            For i = 0 To nc
                a22(j, i) = (-dr) * a2(j, i)
            Next
            a22(j, nc + 1) = b1(j)
            a22(j, j) = 1 + a22(j, j)
        Next
        For j = 0 To nc - 1
            For i = 0 To nc - 1
                a51(j, i) = a22(j, i)
            Next
            a51(j, nc) = a22(j, nc + 1)
        Next
        ' The last column of a51 is then read as the values of states 0 to nc-1; a nonzero ncl
        ' leaves the routine at once.
        Ren(a51, nc - 1, 1, v2, ncl)
        If ncl <> 0 Then Exit Sub
        For j = 0 To nc - 1
            uu(j) = a51(j, nc)
        Next
        For j = 0 To nc
            ds(j) = das(j)
        Next
        ' With dr=0.9, uu(0)=1 and uu(1)=3, option 0 on state 1 scores 0.9*3=2.7, while an option
        ' of cost 2 into state 0 scores 2+0.9*1=2.9, so option 0 is chosen.
        For j = 0 To nc - 2
            Dim ccl As Integer = 0
            Dim dc As Double = 0
            Dim ads As Double = Double.MaxValue
            Dim cds As Integer = act_cl(j + 1)
            For i = 0 To strn - 1
                ccl = eqn(j + 1, (2 * i) + 1)
                If ccl >= 0 Then
                    dc = eqn(j + 1, (2 * i)) + (dr * uu(ccl))
                    If i = 0 Then
                        ads = dc : cds = 0
                    End If
                    ' Because of <=, ties go to the higher option; when option 0 is off, ads
                    ' starts at Double.MaxValue, so the first enabled option wins.
                    If ((i <> 0) And (dc <= ads)) Then
                        ads = dc : cds = i
                    End If
                End If
            Next
            ds(j + 1) = cds
        Next
        ' Only states 1 to nc-1 are compared.
        For iter = 1 To nc - 1
            If (das(iter) <> ds(iter)) Then GoTo 20
        Next
        GoTo 30
20:     For iter = 1 To nc - 1
            das(iter) = ds(iter)
        Next
15:     GoTo 10
30:     uu(nc) = n_line(nc, 0) + uu(n_line(nc, 1))
        ' Option 0 gives zero; otherwise b_dis is dr times the p-weighted sum of value plus
        ' immediate value over states j to nc, less the value of the state's target.
        For j = 0 To nc - 1
            If das(j) = 0 Then
                b_dis(j) = 0
            Else
                v1 = 0
                For i = j To nc
                    v1 = v1 + (((p(j, i) * (uu(i) + n_line(i, 0))) / 1) * dr)
                Next
                b_dis(j) = v1 - uu(n_line(j, 1))
            End If
        Next
    End Sub
End Module
