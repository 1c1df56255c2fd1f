' Turns a state matrix p into expected costs per state. In p, columns 0..nc hold transition
' probabilities, and later columns hold (cost, destination state) pairs for each strategy. ライフサイクル
' solves a system discounted by dr, and 平均費用Ｄ solves an undiscounted average-cost system. Both
' build an augmented matrix from p and das, then pass it to Ren, a Gauss-Jordan solver with full
' pivoting. das(j) picks the strategy for state j, where 0 means staying in j at no cost. When Ren
' fails, each procedure exits before writing any output array.
Imports System.Math

Module opti

    '計算モデル　有蛍光剤　64核まで対応
    '使用剤番号を再生成時に与える　fmf()
    Public Sub ライフサイクル(ByVal p(,) As Double, ByVal nc As Integer, ByVal strn As Integer, _
             ByVal das() As Integer, ByVal dr As Double, ByRef LCCA() As Double, ByRef b_ave() As Double, ByRef c_ave() As Double)

        Dim q, i, kt, j, k, kt2 As Integer
        Dim kin, dummy As Double
        Dim fmf(nc) As Integer
        Dim a(nc, 2) As Double
        Dim ye(nc, nc) As Double, u(nc, nc) As Double
        Dim cb(nc, nc) As Double, k1(nc, nc) As Double, k2(nc, nc + 1) As Double
        Dim tou(nc) As Double
        Dim tb(nc, nc) As Double
        Dim kb(nc, nc) As Double
        ' ph holds, for each state, every strategy's (cost, destination) pair. Pair 0 is (0, same
        ' state), and pair j copies columns nc+2j-1 and nc+2j of p.
        Dim ph(nc, 2 * strn - 1) As Double

        Dim sm2(nc - 1, nc) As Double   '掃き出し法配列２
        kt = nc + 2 * strn - 2
        ' 排出確率の更新(利用者数は使わない)
        For j = 0 To nc
            ph(j, 0) = 0.0
        Next
        For j = 0 To nc
            ph(j, 1) = j
        Next
        For j = 1 To strn - 1
            For k = 0 To nc
                ph(k, 2 * j) = p(k, nc + 2 * j - 1)
                ph(k, 2 * j + 1) = p(k, nc + 2 * j)
            Next
        Next
        '（交換品） 廃棄費用
        For j = 0 To nc
            If das(j) = 0 Then
                a(j, 0) = 0
                a(j, 1) = j
            Else
                ' Strategy s sits at columns nc+2s-1 (cost) and nc+2s (destination). For example,
                ' nc=3 and das(j)=2 read p(j,6) and p(j,7). The destination is kept as a Double
                ' and later used as a state index.
                kt2 = nc + das(j) * 2 - 1
                a(j, 0) = p(j, kt2)
                a(j, 1) = p(j, kt2 + 1)
            End If
        Next

        '　初期行列
        For j = 0 To nc
            For k = 0 To nc
                cb(j, k) = p(j, k)
                ' tb keeps only p's diagonal and lower triangle, meaning moves to the same or a
                ' lower-numbered state. cb keeps every move to a different state.
                tb(j, k) = p(j, k)
            Next
        Next

        '初期行列の対角要素を除く上三角成分を消去
        For j = 0 To nc - 1
            For k = j + 1 To nc
                tb(j, k) = 0.0#
            Next
        Next
        ' 　C行列の対角成分を０にする
        For j = 0 To nc
            cb(j, j) = 0
        Next


        For j = 0 To nc
            For k = 0 To nc
                ye(j, k) = 0
            Next
        Next

        For j = 0 To nc
            For k = 0 To nc
                ' ye(j,k) becomes 1 only where k equals the destination of state j's action, so
                ' each row has at most one 1.
                If k = a(j, 1) Then
                    ye(j, k) = 1
                End If
            Next
        Next


        ' ベクトルｔの確定
        For j = 0 To nc
            tou(j) = 0.0#
            For k = 0 To nc
                ' tou(j) is the expected action cost paid in the state reached when j moves to
                ' another state.
                tou(j) = tou(j) + cb(j, k) * a(k, 0)
            Next
        Next
        '　行列 U
        For j = 0 To nc
            For k = 0 To nc
                u(j, k) = 0.0#
                For q = 0 To nc
                    ' u = cb·ye gives the chance of landing in k after moving from j to another
                    ' state and applying that state's action.
                    u(j, k) = u(j, k) + cb(j, q) * ye(q, k)
                Next
            Next
        Next

        '行列k1 = I+Cの確定
        For j = 0 To nc
            For k = 0 To nc
                k1(j, k) = tb(j, k) + u(j, k)
            Next
        Next

        '行列k2  = I + droCA
        For j = 0 To nc
            For k = 0 To nc
                ' k2 is I - dr·k1, with tou appended as column nc+1. This gives the system (I -
                ' dr·k1)·LCCA = tou.
                k2(j, k) = -dr * k1(j, k)
            Next
            k2(j, nc + 1) = tou(j)
            k2(j, j) = 1.0# + k2(j, j)
        Next

        ' 逆行列を求める

        For j = 0 To nc - 1

            For k = 0 To nc - 1
                ' Only states 0..nc-1 enter the system. State nc is derived afterwards from its
                ' action's destination, which should therefore be a solved state.
                sm2(j, k) = k2(j, k)
            Next
            sm2(j, nc) = k2(j, nc + 1)
        Next
        ' With n = nc-1 and one right-hand side, Ren returns ind=10 once nc reaches 22. Any
        ' nonzero ind exits with LCCA untouched.
        Call Ren(sm2, nc - 1, 1, dummy, i)
        If i <> 0 Then Exit Sub

        For j = 0 To nc - 1
            LCCA(j) = sm2(j, nc)
        Next
        ' The last state's cost is its action cost plus the cost from the state that action leads to.
        LCCA(nc) = a(nc, 0) + LCCA(a(nc, 1))

        'rbc() 再生品の価格　このプログラムでは市場価格一定なので計算不要


        ' 平均費用　必要

        For j = 0 To nc - 1
            If das(j) = 0 Then
                b_ave(j) = 0.0#
            Else
                kin = 0.0
                For k = j To nc
                    ' kin = dr·Σ p(j,k)·(LCCA(k)+a(k,0)) over k ≥ j. The destination's cost is
                    ' then subtracted. States without an action get 0, and b_ave(nc) is never
                    ' written.
                    kin = kin + p(j, k) * (LCCA(k) + a(k, 0)) * dr
                Next
                b_ave(j) = kin - LCCA(a(j, 1))
            End If
        Next

    End Sub
    '共用型　64核まで対応　DAS 考慮
    Public Sub 平均費用Ｄ(ByVal p(,) As Double, ByVal nc As Integer, ByVal strn As Integer, ByVal das() As Integer, _
                      ByRef v As Double, ByRef uu() As Double, ByRef ek_dis() As Double)
        ' Builds the same matrices as ライフサイクル, but without the discount factor in k2.
        Dim q, i, kt, j, k, kt2 As Integer
        Dim dc As Double
        Dim fmf(nc) As Integer
        Dim a(nc, 1) As Double
        Dim ye(nc, nc) As Double, u(nc, nc) As Double
        Dim cb(nc, nc) As Double, k1(nc, nc) As Double, k2(nc, nc + 1) As Double
        Dim tou(nc) As Double
        Dim tb(nc, nc) As Double
        Dim kb(nc, nc) As Double
        Dim ph(nc, 2 * strn - 1) As Double
        Dim sm2(nc - 1, nc) As Double   '掃き出し法配列２

        kt = nc + 2 * strn - 2
        ' 排出確率の更新(利用者数は使わない)
        For j = 0 To nc
            ph(j, 0) = 0.0
        Next
        For j = 0 To nc
            ph(j, 1) = j
        Next
        For j = 1 To strn - 1
            For k = 0 To nc
                ph(k, 2 * j) = p(k, nc + 2 * j - 1)
                ph(k, 2 * j + 1) = p(k, nc + 2 * j)
            Next
        Next

        '（交換品） 廃棄費用
        For j = 0 To nc
            If das(j) = 0 Then
                a(j, 0) = 0
                a(j, 1) = j
            Else
                kt2 = nc + das(j) * 2 - 1
                a(j, 0) = p(j, kt2)
                a(j, 1) = p(j, kt2 + 1)
            End If
        Next
        '　初期行列
        For j = 0 To nc
            For k = 0 To nc
                cb(j, k) = p(j, k)
                tb(j, k) = p(j, k)
            Next
        Next

        '初期行列の対角要素を除く上三角成分を消去
        For j = 0 To nc - 1
            For k = j + 1 To nc
                tb(j, k) = 0.0#
            Next
        Next
        ' 　C行列の対角成分を０にする
        For j = 0 To nc
            cb(j, j) = 0
        Next

        For j = 0 To nc
            For k = 0 To nc
                ye(j, k) = 0
            Next
        Next

        For j = 0 To nc
            For k = 0 To nc
                If k = a(j, 1) Then
                    ye(j, k) = 1
                End If
            Next
        Next

        ' ベクトルｔの確定
        For j = 0 To nc
            tou(j) = 0.0#
            For k = 0 To nc
                tou(j) = tou(j) + cb(j, k) * a(k, 0)
            Next
        Next
        '　行列 U
        For j = 0 To nc
            For k = 0 To nc
                u(j, k) = 0.0#
                For q = 0 To nc
                    u(j, k) = u(j, k) + cb(j, q) * ye(q, k)
                Next
            Next
        Next

        '行列k1 = I+Cの確定
        For j = 0 To nc
            For k = 0 To nc
                k1(j, k) = tb(j, k) + u(j, k)
            Next
        Next

        '行列k2  = I + droCA
        For j = 0 To nc
            For k = 0 To nc
                k2(j, k) = -k1(j, k)
            Next
            k2(j, nc + 1) = tou(j)
            k2(j, j) = 1.0# + k2(j, j)
        Next

        ' 逆行列を求める

        For j = 0 To nc - 1

            For k = 0 To nc - 1
                sm2(j, k) = k2(j, k)
            Next
            sm2(j, nc) = k2(j, nc + 1)
            ' Column 0 is overwritten with ones, so the first unknown becomes the per-step average
            ' cost v instead of state 0's value. uu(0) is never written here.
            sm2(j, 0) = 1.0#
        Next
        Call Ren(sm2, nc - 1, 1, dc, i)
        If i <> 0 Then Exit Sub

        For j = 1 To nc - 1
            uu(j) = sm2(j, nc)
        Next
        ' Rows 1..nc-1 give relative values, and row 0 gives v.
        v = sm2(0, nc)
        ' If state nc's action leads to state 0, this reads whatever the caller left in uu(0).
        uu(nc) = uu(a(nc, 1)) + a(nc, 0)

        'iを探す
        For j = 0 To nc
            ' Finds the first state with an action. If every das is 0, k keeps the value nc left
            ' by the earlier copy loop, so only ek_dis(nc)=0 is written.
            If das(j) <> 0 Then
                k = j
                Exit For
            End If
        Next
        For j = k To nc
            ' Each later state's value is measured against that first action state, which
            ' therefore gets 0.
            ek_dis(j) = uu(k) - uu(j)
        Next

    End Sub

    ''' <summary>
    ''' Solves the augmented matrix a in place. Rows run 0..n, coefficient columns 0..n, and m
    ''' right-hand-side columns n+1..n+m end up holding the solutions. ind is 0 on success, 10 when
    ''' n+m ≥ 22, and 11 when no remaining entry exceeds 1e-6 in size. A failure leaves a partly
    ''' reduced.
    ''' </summary>
    Public Sub Ren(ByRef a, ByVal n, ByVal m, ByVal d, ByRef ind)
        Dim lm, k, s, i, j, t, kk, l, kp As Integer
        Dim ll, p As Double
        ' b(i) tracks which original unknown column i holds after column swaps.
        Dim b(n) As Double
        ind = 0
        If 22 <= n + m Then
            ind = 10
            Exit Sub
        End If

        kk = n + m

        ll = 0.000001#

        For j = 0 To n
            b(j) = j
        Next j

        ' d accumulates the determinant, with pivots and swap signs. It is a ByVal parameter, so
        ' the product stays local.
        d = 1#

        For k = 0 To n

            p = Math.Abs(a(k, k))
            s = k
            t = k

            For j = k To n
                For i = k To n

                    ' Because the test uses <=, a tie picks the last entry scanned.
                    If p <= Math.Abs(a(i, j)) Then
                        p = Math.Abs(a(i, j))
                        s = i
                        t = j

                    End If
                Next i
            Next j

            If p <= ll Then
                ind = 11
                Exit Sub

            End If


            If k <> s Then

                d = -d
                ' The row swap starts at column k because columns left of k are no longer read.
                For j = k To kk
                    p = a(k, j)
                    a(k, j) = a(s, j)
                    a(s, j) = p
                Next
            End If



            If k <> t Then
                d = -d
                ' Column swaps reorder the unknowns, so the swap is recorded in b for unscrambling
                ' at the end.
                For i = 0 To n
                    p = a(i, k)
                    a(i, k) = a(i, t)
                    a(i, t) = p
                Next
                lm = b(k)
                b(k) = b(t)
                b(t) = lm
            End If

            d = d * a(k, k)

            ' 除
            kp = k + 1
            For j = kp To kk
                ' a(k,k) itself is left unscaled and column k is not cleared. Later steps only
                ' read columns from kp on.
                a(k, j) = a(k, j) / a(k, k)
            Next j

            '  消去
            For i = 0 To n
                If i <> k Then
                    For j = kp To kk
                        ' Elimination runs above and below the pivot row, so after the last step
                        ' each row holds one unknown's value.
                        a(i, j) = a(i, j) - a(i, k) * a(k, j)
                    Next j
                End If
            Next i
        Next k
        l = n + 1
        For j = l To kk
            For i = 0 To n
                s = b(i)
                ' Column n serves as scratch space to undo the column permutation. For example, a
                ' = [[0,2,4],[1,1,3]] pivots first at (0,1), giving b=(1,0), and the columns end
                ' as x0=1, x1=2.
                a(s, n) = a(i, j)
            Next i
            For i = 0 To n
                a(i, j) = a(i, n)
            Next i
        Next j
    End Sub

End Module
