''' <summary>
''' Computes transition-probability matrices for states 1..JMAX that only move forward, where
''' pi(j,k) is filled for k &gt;= j, plus two 1-based linear-algebra helpers. 推移確率の算出 uses the
''' closed-form sum of exponentials in Markov1 when all rates differ, and otherwise Markov2. Markov2
''' forms conditional probabilities from survival and density functions (SERV, f), which read the
''' shared alpha and LTHETA arrays. Those probabilities need convolution integrals: INFSUM0 and
''' INFSUM1 do one-dimensional double-exponential quadrature on node tables that DEdata must fill
''' first, and GLP does lattice-rule quadrature in 2 to 4 dimensions over the integrands F2 and G2.
''' MATRIX_1 solves a linear system by LU factorisation and matrix_inverse inverts a matrix in place
''' by Gauss-Jordan elimination.
''' </summary>
Module y_CulModule

    ''' <summary>
    ''' Nodes on each side of zero; with step 1/256 the outermost node sits at 608/256 = 2.375 in
    ''' the transformed variable.
    ''' </summary>
    Private Const NEND As Integer = 608
    ''' <summary>
    ''' 2^NPOW = 128 is the coarsest node stride in INFSUM0/INFSUM1, and NPOW is also the number of
    ''' halvings, ending at stride 1.
    ''' </summary>
    Private Const NPOW As Integer = 7
    ''' <summary>
    ''' At 0 the integration interval is exactly [0, DUM], mapped as x = DUM/2·(t+1).
    ''' </summary>
    Private Const limitU As Double = 0.0
    ''' <summary>
    ''' Per-state shape and rate for SERV and f; Markov2 sizes and fills them, so it must run before
    ''' either is called.
    ''' </summary>
    Dim alpha(), LTHETA() As Double
    ''' <summary>
    ''' Filled by DEdata: column 1 of tp/tm is the node ±tanh(π/2·sinh(jh)), column 2 its distance
    ''' from ±1, bi the weights, t0/b0 the centre node 0 and its weight π/2.
    ''' </summary>
    Dim tm(NEND, 2), t0(2), tp(NEND, 2), bi(NEND), b0 As Double
    ' Markovの推移確率微分方程式の算出
    Public Sub 推移確率の算出(ByRef 推移確率 As Double(,), theta() As Double, JMAX As Integer, Z As Double)
        ' Two equal rates among 1..JMAX-1 (exact Double comparison) would make a Markov1
        ' denominator θm−θi zero, so that case goes to Markov2; index JMAX is left out because
        ' both routines overwrite it with 0.
        For j = 1 To JMAX - 1
            Dim wt As Double = theta(j)
            For k = j + 1 To JMAX - 1
                If wt = theta(k) Then
                    Markov2(推移確率, theta, JMAX, Z)
                    Exit Sub
                End If
            Next k
        Next j
        Markov1(推移確率, theta, JMAX, Z)

    End Sub
    ''' <summary>
    ''' Closed form for distinct rates: pi(j,k) = Π θi (i=j..k−1) · Σ exp(−θi·Z)/Π(θm−θi) over m≠i
    ''' in j..k. Example θ1=0.2, θ2=0.1: pi(1,2) = 0.2·(e^(−0.2Z)/(−0.1) + e^(−0.1Z)/0.1) =
    ''' 2(e^(−0.1Z) − e^(−0.2Z)), and pi(j,j) reduces to exp(−θj·Z).
    ''' </summary>
    Private Sub Markov1(ByRef pi(,) As Double, ByVal THETA() As Double, _
                        ByVal JMAX As Integer, ByVal Z As Double)
        Dim thetasa(JMAX, JMAX) As Double
        ' Arrays are reference types, so this 0 reaches the caller's theta despite ByVal; it gives
        ' the last state no exit rate.
        THETA(JMAX) = 0.0#
        Array.Clear(pi, 0, pi.Length)
        Call value_difference(thetasa, THETA, 1, JMAX)

        For j = 1 To JMAX - 1
            For k = j To JMAX
                Dim sum, PROD As Double
                sum = 0.0 : PROD = 1.0
                For i = j To k - 1
                    PROD = PROD * THETA(i)
                Next i
                For i = j To k
                    sum = sum + Math.Exp(-THETA(i) * Z) / _
                        PROD1(thetasa, j, k, i)
                Next i
                pi(j, k) = PROD * sum
            Next k
        Next j
        ' The j loop stops at JMAX−1, so the absorbing last state's self-transition is set here;
        ' entries with k < j stay 0 from the clear.
        pi(JMAX, JMAX) = 1.0#
    End Sub
    ''' <summary>
    ''' Each pi(j,k) is WEIBULL0(j,k,K0,ZK)/WEIBULL1(j,K0): the term for being in j at time K0 and
    ''' in k after a further ZK, divided by the probability of being in j at K0 when starting from
    ''' state 1.
    ''' </summary>
    Private Sub Markov2(ByRef pi(,) As Double, ByVal THETA() As Double, _
                        ByVal JMAX As Integer, ByVal ZK As Double)
        ' K0 is the elapsed time T handed to WEIBULL0/WEIBULL1; at 3.0 the K0 <= 0 branch below is
        ' not taken.
        Dim K0 As Double = 3.0
        Dim RR As Double
        ReDim alpha(JMAX)
        ReDim LTHETA(JMAX)

        Array.Clear(pi, 0, pi.Length)
        ' Shape 1 for every state makes SERV(i,y) = exp(−θi·y) and f the matching exponential
        ' density.
        For i As Integer = 0 To JMAX
            alpha(i) = 1.0
        Next
        THETA(JMAX) = 0.0
        ' LTHETA receives the rates, including the 0 just written at JMAX.
        THETA.CopyTo(LTHETA, 0)
        '*/ ＞デブリスの準備
        DEdata()

        '*/ ＞推移確率を計算
        For j As Integer = 1 To JMAX
            For k As Integer = j To JMAX
                If K0 <= 0.0 Then
                    If j = 1 Then
                        RR = WEIBULL1(k, ZK)
                    Else
                        RR = 0.0
                    End If
                Else
                    ' The last state is absorbing, so its only entry, pi(JMAX,JMAX), is 1.
                    If j = JMAX Then
                        RR = 1.0
                    Else
                        RR = WEIBULL0(j, k, K0, ZK) / WEIBULL1(j, K0)
                    End If
                End If
                pi(j, k) = RR
            Next
        Next


    End Sub
    ''' <summary>
    ''' After clearing, THETASA(i,j) = THETA(i) − THETA(j) for i,j in IK..JK, giving an
    ''' antisymmetric matrix with a zero diagonal; entries outside the range are 0.
    ''' </summary>
    Sub value_difference(ByRef THETASA(,) As Double, ByVal THETA() As Double, _
                        ByVal IK As Integer, ByVal JK As Integer)
        Array.Clear(THETASA, 0, THETASA.Length)
        For j As Integer = IK To JK
            For i As Integer = IK To JK
                THETASA(i, j) = THETA(i) - THETA(j)
            Next
        Next

    End Sub

    ''' <summary>
    ''' Returns Π(θi − θcc) over i = aa..bb except cc; for aa = bb = cc every term is skipped and
    ''' the result is 1.
    ''' </summary>
    Function PROD1(ByVal thetasa(,) As Double, ByVal aa As Integer, ByVal bb As Integer, ByVal cc As Integer) As Double
        Dim prod As Double = 1.0
        For i As Integer = aa To bb
            If i <> cc Then
                prod = thetasa(i, cc) * prod
            End If

        Next
        Return prod
    End Function
    ''' <summary>
    ''' Solves A·X = b by LU factorisation with partial pivoting done in A; rows are never moved,
    ''' and the permutation lives in IP. Each pivot is replaced by its reciprocal with multipliers
    ''' stored below it, so substitution multiplies instead of dividing. stay is 1 normally and 2
    ''' when a pivot magnitude is at or below 1e-75, after which control jumps straight to the
    ''' substitution.
    ''' </summary>
    Sub MATRIX_1(ByVal N As Integer, ByRef A(,) As Double, ByRef b() As Double, _
                 ByRef X() As Double, ByRef stay As Integer)

        Dim PIV As Double
        Dim i As Integer
        Dim IP() As Integer
        Dim j, k, mi, g As Integer
        Dim WK(N) As Double
        ReDim IP(N)
        stay = 1
        For i = 1 To N
            IP(i) = i
        Next i
        For k = 1 To N
            mi = k
            PIV = Math.Abs(A(IP(mi), k))
            For i = k + 1 To N
                ' With >=, ties between equal magnitudes go to the last row.
                If Math.Abs(A(IP(i), k)) >= PIV Then
                    mi = i
                    PIV = Math.Abs(A(IP(mi), k))
                End If
            Next i
            If mi <> k Then
                g = IP(k)
                IP(k) = IP(mi)
                IP(mi) = g
            End If
            If Math.Abs(A(IP(k), k)) <= 1.0E-75 Then GoTo 100
            A(IP(k), k) = 1.0 / A(IP(k), k)
            For i = k + 1 To N
                A(IP(i), k) = A(IP(i), k) * A(IP(k), k)
            Next i
            For j = k + 1 To N
                For i = k + 1 To N
                    ' WK holds the updated column j for rows below k before it is written back.
                    WK(i) = A(IP(i), j) - A(IP(i), k) * A(IP(k), j)
                Next i
                For i = k + 1 To N
                    A(IP(i), j) = WK(i)
                Next i
            Next j
        Next k
        GoTo 200
100:
        stay = 2
200:
        ' Forward substitution with the unit lower factor, reading b in pivot order.
        For j = 1 To N
            X(j) = b(IP(j))
        Next j
        For j = 1 To N
            For i = j + 1 To N
                X(i) = X(i) - A(IP(i), j) * X(j)
            Next i
        Next j
        ' Back substitution: each diagonal holds 1/pivot, so X(j) is scaled by multiplication.
        X(N) = X(N) * A(IP(N), N)
        For j = N To 2 Step -1
            For i = 1 To j - 1
                X(i) = X(i) - A(IP(i), j) * X(j)
            Next i
            X(j - 1) = X(j - 1) * A(IP(j - 1), j - 1)
        Next j

    End Sub
    ''' <summary>
    ''' Replaces A (N×N, 1-based) with its inverse by Gauss-Jordan elimination with full pivoting.
    ''' The largest element of the remaining block is swapped to (k,k), with row swaps recorded in
    ''' jpos and column swaps in ipos. Setting A(k,k)=1 before dividing the row leaves 1/pivot on
    ''' the diagonal, so no separate identity matrix is needed.
    ''' </summary>
    Sub matrix_inverse(ByRef A(,) As Double, ByVal N As Integer)

        Dim PIV, EPS, AKK As Double
        Dim j, mj, jj, mi, m, i, k, g As Integer
        Dim ipos(N), jpos(N) As Integer
        Dim G_(N) As Double
        EPS = 1.0E-10
        For k = 1 To N
            ipos(k) = k
            jpos(k) = k
        Next k
        For k = 1 To N
            PIV = System.Math.Abs(A(k, k))
            mi = k : mj = k
            For m = k To N
                For j = k To N
                    ' Strict < keeps the first maximum found, scanning column by column.
                    If (PIV < Math.Abs(A(j, m))) Then
                        PIV = Math.Abs(A(j, m))
                        mi = j
                        mj = m
                    End If
                Next j
            Next m
            If (PIV < EPS) Then
            End If
            If (k <> mi) Then
                For j = 1 To N
                    PIV = A(k, j)
                    A(k, j) = A(mi, j)
                    A(mi, j) = PIV
                Next j
                jj = jpos(k)
                jpos(k) = jpos(mi)
                jpos(mi) = jj
            End If
            If (k <> mj) Then
                For i = 1 To N
                    PIV = A(i, k)
                    A(i, k) = A(i, mj)
                    A(i, mj) = PIV
                Next i
                g = ipos(k)
                ipos(k) = ipos(mj)
                ipos(mj) = g
            End If
            AKK = A(k, k)
            A(k, k) = 1.0
            For j = 1 To N
                A(k, j) = A(k, j) / AKK
            Next j
            For i = 1 To N
                If (i <> k) Then
                    AKK = A(i, k)
                    A(i, k) = 0.0
                    For j = 1 To N
                        A(i, j) = A(i, j) - AKK * A(k, j)
                    Next j
                End If
            Next i
        Next k
        ' G_(ipos(i)) = A(i,j) moves row i to row ipos(i) in each column, undoing the column
        ' exchanges.
        For j = 1 To N
            For i = 0 To N
                m = ipos(i)
                G_(m) = A(i, j)
            Next i
            For i = 1 To N
                A(i, j) = G_(i)
            Next i
        Next j
        ' Then, row by row, column j moves to column jpos(j), undoing the row exchanges.
        For i = 1 To N
            For j = 1 To N
                k = jpos(j)
                G_(k) = A(i, j)
            Next j
            For j = 1 To N
                A(i, j) = G_(j)
            Next j
        Next i

    End Sub
    
    ''' <summary>
    ''' Turns diagonal entries into rates θi = −ln pi(i,i), the inverse of pi(i,i) = exp(−θi·Z) from
    ''' Markov1 with Z = 1; for 0.9, θ ≈ 0.10536. pi needs indices up to 4 and positive diagonals
    ''' for 1..JMAX−1, and the caller's arrays are changed.
    ''' </summary>
    Private Sub ask_THETA(ByRef THETA() As Double, ByVal pi(,) As Double, _
                          ByVal JMAX As Integer)
        'pi(1, 1) = 円形状態  0.9の形状を選んでいるため 0.9おいた
        pi(1, 1) = 0.9
        pi(2, 2) = 0.9
        pi(3, 3) = 0.9
        pi(4, 4) = 0.9

        For i As Integer = 1 To JMAX - 1
            THETA(i) = (-Math.Log(pi(i, i))) / 1.0
        Next
    End Sub
    Private Function WEIBULL0(ByVal I As Integer, ByVal J As Integer, ByVal T As Double, _
                            ByVal Z As Double) As Double

        Dim IK, DUMMY2 As Integer
        Dim RR, DUMMY1 As Double

        Dim R_test As Double

        '* ＞ワイブル分布で用いるサービスタイムの算出
        R_test = 0.0
        If I <= J Then
            '*/ ＞一般式による分布　用いる時は以下の値を記載
            IK = 2
            Select Case J
                Case 1
                    RR = SERV(1, T + Z)
                Case 2
                    Call INFSUM0(I, T, Z, RR)
                Case 3, 4, 5
                    Call GLP(I, J, T, Z, RR, IK)
            End Select
            R_test = RR
        End If
        Return R_test

    End Function
    Private Function WEIBULL1(ByVal I As Integer, ByVal T As Double) As Double
        Dim RR As Double
        Dim IK As Integer
        Dim R_test As Double

        '* ＞ワイブル分布で用いるサービスタイムの算出
        R_test = 0.0
        '*/ ＞一般式による分布　用いる時は以下の値を記載
        IK = 1
        Select Case I
            Case 1
                RR = SERV(1, T)
            Case 2
                Call INFSUM1(2, T, 0.0, RR)
            Case 3, 4, 5
                Call GLP(1, I, T, 0.0, RR, IK)
        End Select
        R_test = RR
        Return R_test

    End Function


    ' ****************************************************
    '*  サービスタイム　分布関数:Point goal
    ' ****************************************************
    Private Function SERV(ByVal I As Integer, ByVal YI As Double) As Double
        ' Survival function exp(−θI·YI^αI) from the shared tables.
        Dim YA, YB As Double

        If YI <= 0.0 Then YB = 1.0
        YA = Math.Pow(YI, alpha(I))
        YB = Math.Exp(-LTHETA(I) * YA)
        Return YB
    End Function
    ' ****************************************************
    '*  サービスタイム　確立密度関数:Point goal
    ' ****************************************************
    Private Function f(ByVal I As Integer, ByVal YI As Double) As Double

        ' Density θ·α·y^(α−1)·exp(−θ·y^α); y^α is formed as y·YA to reuse YA = y^(α−1).
        Dim YA, YB As Double
        Dim YC As Double

        YA = Math.Pow(YI, alpha(I) - 1.0)
        YB = YI * YA
        YC = Math.Exp(-LTHETA(I) * YB)
        Return LTHETA(I) * alpha(I) * YA * YC

    End Function
    '* ＞ＳＡＣＯＭ-2　②式のΨデータベースの作成
    Public Sub DEdata()
        ' Tabulates the tanh-sinh rule on (−1,1) with step h = 1/2^(NPOW+1) = 1/256;
        ' INFSUM0/INFSUM1 only read these tables.
        Dim H As Double
        Dim j As Integer
        Dim HH As Double
        ' 2·atan(1) = π/2.
        Dim PIH As Double = 2.0 * Math.Atan(1.0)
        Dim EPS As Double = 0.9999998

        'DATA FOR DOUBLE EXPONENTIAL
        H = 1.0 / (2.0 ^ (NPOW + 1))
        t0(1) = 0.0
        t0(2) = 1.0
        b0 = PIH
        For j = 1 To NEND
            HH = j * H
            tp(j, 1) = Math.Tanh(PIH * Math.Sinh(HH))
            ' Caps nodes just below 1 so the mapped point stays inside the interval; tm mirrors
            ' the capped value.
            If tp(j, 1) >= EPS Then tp(j, 1) = EPS
            ' e^(−u)/cosh(u) equals 1 − tanh(u), computed without subtracting two numbers near 1.
            tp(j, 2) = Math.Exp(-PIH * Math.Sinh(HH)) / _
                        Math.Cosh(PIH * Math.Sinh(HH))

            tm(j, 1) = -tp(j, 1)
            tm(j, 2) = -tp(j, 2)

            bi(j) = (PIH * Math.Cosh(HH)) / (Math.Cosh(PIH * Math.Sinh(HH)) ^ 2)
        Next j
        tp(NEND, 2) = tp(NEND - 1, 2)
        tm(NEND, 2) = tm(NEND - 1, 2)
    End Sub
    ''' <summary>
    ''' Integrand for INFSUM1: density of leaving state 1 at X times survival in state 2 for the
    ''' rest of T; DUMMY1/DUMMY2 only fill the signature INFSUM1 calls with.
    ''' </summary>
    Private Function F1(ByVal X As Double, ByVal DUMMY1 As Integer, ByVal T As Double, _
                        ByVal DUMMY2 As Double) As Double
        Dim RR As Double
        RR = f(1, X) * SERV(2, T - X)
        Return RR
    End Function
    ''' <summary>
    ''' GLP integrand for NT=1: sojourn YJ(J) in state J is the fraction P(J) of the time left,
    ''' HJ(J) is that time left (the Jacobian), and the last state takes the remainder of T. Example
    ''' I=3, T=10, P=(0.5,0.4): YJ=(5,2,3), HJ=(10,5), RR = f(1,5)·10·f(2,2)·5·SERV(3,3). A
    ''' non-positive sojourn returns 0.
    ''' </summary>
    Private Function F2(ByVal I As Integer, ByVal T As Double, ByVal P() As Double) As Double
        'NORMAL
        Dim RR As Double
        Dim J, K As Integer
        Dim YJ(5), HJ(5) As Double

        RR = 0.0
        YJ(1) = T
        For J = 1 To I - 1
            HJ(J) = YJ(J) : YJ(J) = YJ(J) * P(J)
            YJ(J + 1) = T
            For K = 1 To J
                YJ(J + 1) = YJ(J + 1) - YJ(K)
            Next K
        Next J
        For J = 1 To I
            If YJ(J) <= 0.0 Then GoTo 100
        Next J
        RR = 1.0
        For J = 1 To I - 1
            RR = RR * f(J, YJ(J)) * HJ(J)
        Next J
        RR = RR * SERV(I, YJ(I))
100:
        Return RR
    End Function
    ''' <summary>
    ''' IK=1: leave state 1 at T+X and stay in state 2 for the remaining Z−X, X in [0,Z]. IK=2:
    ''' leave state 1 at X and stay in state 2 until T+Z, X in [0,T].
    ''' </summary>
    Private Function G1(ByVal X As Double, ByVal IK As Integer, ByVal T As Double, ByVal Z As Double) As Double

        Dim RR As Double
        If IK = 1 Then
            RR = f(1, T + X) * SERV(2, Z - X)
        ElseIf IK = 2 Then
            RR = f(1, X) * SERV(2, T - X + Z)
        End If
        Return RR
    End Function
    Private Function G2(ByVal I As Integer, ByVal J As Integer, ByVal TK As Double, ByVal ZK As Double, ByVal P() As Double) As Double

        Dim RR As Double
        Dim K, L As Integer
        Dim YL(5), HL(5) As Double

        RR = 0.0
        YL(1) = TK
        For K = 1 To I - 1
            HL(K) = YL(K) : YL(K) = YL(K) * P(K)
            YL(K + 1) = TK
            For L = 1 To K
                YL(K + 1) = YL(K + 1) - YL(L)
            Next L
        Next K
        HL(I) = ZK : YL(I) = YL(I) + (ZK * P(I))
        For K = I + 1 To J
            YL(K) = ZK - (ZK * P(I))
            For L = I + 1 To K - 1
                YL(K) = YL(K) - YL(L)
            Next L
            HL(K) = YL(K) : YL(K) = YL(K) * P(K)
        Next K
        For K = 1 To J
            If YL(K) <= 0.0 Then GoTo 100
        Next K
        RR = 1.0
        For K = 1 To J - 1
            RR = RR * f(K, YL(K)) * HL(K)
        Next K
        RR = RR * SERV(J, YL(J))
100:
        Return RR

    End Function
    ''' <summary>
    ''' Integrates F1 over [0, DUM] by tanh-sinh quadrature with step halving. A first pass at
    ''' stride 128 (jh = 0.5, 1, 1.5, 2) finds, on each side, where two consecutive terms reach
    ''' |term| &lt;= 1e-32 and stops there. Later passes add only new midpoints up to those cut-offs
    ''' and return once the estimate moves by less than DEL.
    ''' </summary>
    Public Sub INFSUM1(ByVal IK As Integer, ByVal TK As Double, ByVal ZK As Double, ByRef SUM As Double)

        Dim AS_ As Double
        Dim UINF As Double = 1.0E-32 '*InfinitySmallNumber
        AS_ = 0.0
        Dim BS As Double = 0.0
        Dim A, C1, C2 As Double
        Dim AW As Double = 0.5
        Dim BIGA, LIMIT, DEL As Double
        Dim I, KNT4, J, M, I1, I2, NIN, NSA, NSB, III As Integer
        Dim SUMA, AA, BB As Double
        Const SMALL As Double = 1.0E-32
        Dim DUM As Double '*dummy 代入用

        '*/ 無限級数の上限と下限を設定 点ゴールの場合 TA＝0
        Select Case IK
            Case 1
                DUM = ZK
            Case 2
                DUM = TK
        End Select
        ' With limitU = 0, BIGA = LIMIT = DUM/2, so t in (−1,1) maps onto (0, DUM) and BIGA is the
        ' Jacobian.
        BIGA = (DUM - limitU) * AW
        LIMIT = (DUM + limitU) * AW

        '* ＞Double exponential 変換の tj,O母量を決定(NJ=最初に評価する数),
        I = 1
        '* ＞既定の下限に対してExp(-A2)の数項一般に2または4項を評価する).
        If Math.Abs(SMALL) >= UINF Then
            A = Math.Abs(SMALL)
        Else
            A = UINF
        End If

        ' Base tolerance 0.2·sqrt(1e−32) = 2e−17.
        DEL = 0.2 * Math.Sqrt(A)

        SUMA = F1(t0(I) * BIGA + LIMIT, IK, TK, ZK) * b0

        ' I2 (negative side) and NIN (positive side) count consecutive negligible terms and reset
        ' on a large one.
        I1 = 2 ^ NPOW : KNT4 = I1 : I2 = 0 : NIN = 0 : NSA = 0 : NSB = 0
        For J = I1 To NEND Step KNT4

            If I2 <= 1 Then
                AA = F1(tm(J, I) * BIGA + LIMIT, IK, TK, ZK) * bi(J)
                SUMA = SUMA + AA
                If Math.Abs(AA) <= A Then
                    I2 = I2 + 1
                    ' NSA keeps the node before the second small term; later passes visit nodes up
                    ' to it.
                    If I2 >= 2 Then NSA = J - KNT4
                Else
                    I2 = 0
                End If
            End If

            If NIN <= 1 Then
                BB = F1(tp(J, I) * BIGA + LIMIT, IK, TK, ZK) * bi(J)
                SUMA = SUMA + BB
                If Math.Abs(BB) <= A Then
                    NIN = NIN + 1
                    If NIN >= 2 Then NSB = J - KNT4
                Else
                    NIN = 0
                End If
            End If

            If I2 = 2 And NIN = 2 Then Exit For
        Next J

        ' A side that never decayed keeps all NEND nodes, and DEL is raised to the square root of
        ' its last term.
        If NSA = 0 Then
            NSA = NEND
            AS_ = Math.Sqrt(Math.Abs(AA))
        End If
        If NSB = 0 Then
            NSB = NEND
            BS = Math.Sqrt(Math.Abs(BB))
        End If
        DEL = Math.Max(DEL, Math.Max(AS_, BS))   '/*  区間を決定  */

        ' C2 is the step 128/256 = 0.5, so C1 is the coarse trapezoid sum scaled by BIGA.
        C2 = AW
        C1 = C2 * BIGA * SUMA


        For III = 1 To (NPOW)
            ' M is the old stride and I1 the new one, so J = I1, I1+M, ... are the midpoints not
            ' yet evaluated (first time 64, 192, 320, 448, 576).
            SUMA = 0.0 : M = I1 : I1 = I1 / 2

            For J = I1 To NSA Step M
                SUMA = SUMA + F1(tm(J, I) * BIGA + LIMIT, IK, TK, ZK) * bi(J)
            Next J
            For J = I1 To NSB Step M

                SUMA = SUMA + F1(tp(J, I) * BIGA + LIMIT, IK, TK, ZK) * bi(J)

            Next J

            ' New estimate = old/2 + (C2/2)·BIGA·(sum over new nodes), where C2/2 is the halved
            ' step.
            SUMA = (C1 + C2 * BIGA * SUMA) * AW
            If (Math.Abs(SUMA - C1)) < DEL Then SUM = SUMA : Return
            C2 = AW * C2
            C1 = SUMA
        Next III
        SUM = SUMA
    End Sub
    ''' <summary>
    ''' Same quadrature as INFSUM1 with G1 as integrand; IK picks both the interval length (ZK for
    ''' 1, TK for 2) and G1's form.
    ''' </summary>
    Public Sub INFSUM0(ByVal IK As Integer, ByVal TK As Double, ByVal ZK As Double, ByRef SUM As Double)

        Dim AS_ As Double
        Dim UINF As Double = 1.0E-32 '*InfinitySmallNumber
        AS_ = 0.0
        Dim BS As Double = 0.0
        Dim A, C1, C2 As Double
        Dim AW As Double = 0.5
        Dim BIGA, LIMIT, DEL As Double
        Dim I, KNT4, J, M, I1, I2, NIN, NSA, NSB, III As Integer
        Dim SUMA, AA, BB As Double
        Const SMALL As Double = 1.0E-32
        Dim DUM As Double '*dummy 代入用

        '*/ 無限級数の上限と下限を設定 点ゴールの場合 TA＝0
        Select Case IK
            Case 1
                DUM = ZK
            Case 2
                DUM = TK
        End Select
        BIGA = (DUM - limitU) * AW
        LIMIT = (DUM + limitU) * AW

        '* ＞Double exponential 変換の tj,O母量を決定(NJ=最初に評価する数),
        I = 1
        '* ＞既定の下限に対してExp(-A2)の数項一般に2または4項を評価する).
        If Math.Abs(SMALL) >= UINF Then
            A = Math.Abs(SMALL)
        Else
            A = UINF
        End If

        DEL = 0.2 * Math.Sqrt(A)

        SUMA = G1(t0(I) * BIGA + LIMIT, IK, TK, ZK) * b0

        I1 = 2 ^ NPOW : KNT4 = I1 : I2 = 0 : NIN = 0 : NSA = 0 : NSB = 0
        For J = I1 To NEND Step KNT4

            If I2 <= 1 Then
                AA = G1(tm(J, I) * BIGA + LIMIT, IK, TK, ZK) * bi(J)
                SUMA = SUMA + AA
                If Math.Abs(AA) <= A Then
                    I2 = I2 + 1
                    If I2 >= 2 Then NSA = J - KNT4
                Else
                    I2 = 0
                End If
            End If

            If NIN <= 1 Then
                BB = G1(tp(J, I) * BIGA + LIMIT, IK, TK, ZK) * bi(J)
                SUMA = SUMA + BB
                If Math.Abs(BB) <= A Then
                    NIN = NIN + 1
                    If NIN >= 2 Then NSB = J - KNT4
                Else
                    NIN = 0
                End If
            End If

            If I2 = 2 And NIN = 2 Then Exit For
        Next J

        If NSA = 0 Then
            NSA = NEND
            AS_ = Math.Sqrt(Math.Abs(AA))
        End If
        If NSB = 0 Then
            NSB = NEND
            BS = Math.Sqrt(Math.Abs(BB))
        End If
        DEL = Math.Max(DEL, Math.Max(AS_, BS))   '*  区間を決定  *

        C2 = AW
        C1 = C2 * BIGA * SUMA


        For III = 1 To (NPOW)
            SUMA = 0.0 : M = I1 : I1 = I1 / 2

            For J = I1 To NSA Step M
                SUMA = SUMA + G1(tm(J, I) * BIGA + LIMIT, IK, TK, ZK) * bi(J)
            Next J
            For J = I1 To NSB Step M

                SUMA = SUMA + G1(tp(J, I) * BIGA + LIMIT, IK, TK, ZK) * bi(J)

            Next J

            SUMA = (C1 + C2 * BIGA * SUMA) * AW
            If (Math.Abs(SUMA - C1)) < DEL Then SUM = SUMA : Return
            C2 = AW * C2
            C1 = SUMA
        Next III
        SUM = SUMA

    End Sub

    ''' <summary>
    ''' Averages F2 or G2 (NT = 1 or 2) over a rank-1 lattice in G = JK−1 dimensions: point k0 has
    ''' coordinates k0/JT and (k0·generator mod JT)/JT, skipping points with a zero coordinate.
    ''' Larger rules are tried until the relative change drops below 1e−4; otherwise NT comes back
    ''' negated and V holds the last average. Only G = 2, 3, 4 have rules.
    ''' </summary>
    Private Sub GLP(ByVal IK As Integer, ByVal JK As Integer, _
        ByVal TK As Double, ByVal ZK As Double, ByRef V As Double, ByRef NT As Integer)
        Dim CFF() As Double = {0, -252, 1386, -3080, 3465, -1980, 462}
        Dim X(4), W(4), P(5) As Double
        Dim K, K0, JM, L, G, ROW, JT, LAMBDA As Integer
        Dim Y, V0, V1, BP, Q, Q1, CUT, RR As Double
        Dim IFC(4), IFT(12, 4), LFT(12, 4, 4) As Integer
        Dim MORJ() As Integer = {0, 0, 11, 12, 6}
        Dim MT() As Integer = {0, 13, 21, 34, 55, 89, 144, 233, 377, 610, 987, 1597, 0}
        Dim MOA() As Integer = {0, 185, 266, 418, 597, 828, 1010, 1459, 1958, 2440, 3237, 4044, 5037}
        Dim MOB() As Integer = {0, 1142, 3001, 6007, 10007, 28117, 57091, 0, 0, 0, 0, 0, 0}

        ' IFT(λ,G) is the point count of the λ-th rule in dimension G, and LFT(λ,K,G) the
        ' generator for coordinate K.
        For JM = 1 To 12
            IFT(JM, 2) = MT(JM)
            IFT(JM, 3) = MOA(JM)
            IFT(JM, 4) = MOB(JM)
        Next

        Dim ML() As Integer = {0, 8, 13, 21, 34, 55, 89, 144, 233, 377, 610, 987, 0}
        Dim MM() As Integer = {0, 26, 27, 90, 63, 285, 140, 256, 202, 638, 456, 400, 580}
        Dim MN() As Integer = {0, 64, 69, 130, 169, 358, 237, 373, 696, 1002, 1107, 1054, 1997}
        Dim M22() As Integer = {0, 150, 174, 1351, 1206, 17549, 52590, 0, 0, 0, 0, 0, 0}
        Dim M23() As Integer = {0, 187, 266, 5080, 3421, 1900, 48787, 0, 0, 0, 0, 0, 0}
        Dim M33() As Integer = {0, 274, 1269, 3086, 2842, 24455, 38790, 0, 0, 0, 0, 0, 0}

        For JM = 1 To 12
            LFT(JM, 2, 2) = ML(JM)
            LFT(JM, 2, 3) = MM(JM)
            LFT(JM, 3, 3) = MN(JM)
            LFT(JM, 2, 4) = M22(JM)
            LFT(JM, 3, 4) = M23(JM)
            LFT(JM, 4, 4) = M33(JM)
        Next
        '* ＞基本公式による重み関数　G:=重み関数添字(ガウス)
        '*   W(),フェルミ分布の添字はlと同じである(L→G)
        G = JK - 1
        ' Large start so the first rule cannot pass the convergence test.
        Q1 = 1.0E+06
        ' Set once; only P(1..G) is overwritten, so P(JK) stays 1 for G2.
        For L = 0 To 5
            P(L) = 1.0
        Next
        For LAMBDA = 1 To MORJ(G)
            JT = IFT(LAMBDA, G)
            BP = 1.0 / JT
            V = 0.0
            For K = 2 To G
                IFC(K) = 0
            Next
            For K0 = 1 To JT - 1
                JM = 1 : W(1) = BP * K0
                For K = 2 To G
                    ' Adding the generator each step keeps IFC(K) = k0·generator mod JT without
                    ' multiplying.
                    IFC(K) = (IFC(K) + LFT(LAMBDA, K, G)) Mod JT '/*   インデックスの確定  */
                    If IFC(K) = 0 Then JM = 0
                    W(K) = BP * IFC(K) '*    ノードの確定  */
                Next
                If JM = 0 Then GoTo 200
                '*規格化された変数10⁻の計算
                For K = 1 To G
                    Y = W(K)                                 'Y:=式(Yi=T/aj)
                    ' Horner evaluation of −252y^5 + 1386y^4 − 3080y^3 + 3465y^2 − 1980y + 462;
                    ' times y^6 this maps [0,1] onto itself with P(1) = 1.
                    V0 = CFF(1)
                    For ROW = 2 To 6
                        V0 = (V0 * Y) + CFF(ROW)
                    Next
                    V1 = Math.Pow(Y, 5.0)
                    P(K) = (V1 * Y) * V0
                    ' 2772·y^5·(1−y)^5 is the derivative of P(K) in y, the Jacobian of that
                    ' substitution.
                    X(K) = (((2772.0 * V1) * Math.Pow(1.0 - Y, 5.0)))
                Next
                If NT = 1 Then
                    RR = F2(JK, TK, P)
                ElseIf NT = 2 Then
                    RR = G2(IK, JK, TK, ZK, P)
                End If
                For K = 1 To G
                    RR = (RR * X(K)) '/*      被積分関数値を数値積分する  */
                Next
                V = (V + RR)
200:
            Next
            '* ＞関数値がサービスタイムの打切りなし無限数列の収束する値として
            '* ＞前と今の値が収束if文で示されているが再検証
            Q = (BP * V) '* Qは（Yi=T/aj）が追加されている
            ' Q = V/JT is the lattice average, compared with the previous rule's.
            CUT = Math.Abs((Q - Q1) / Q)
            Q1 = Q
            If CUT < 1.0E-04 Then V = Q1 : Exit Sub
        Next
        NT = 0 - NT
        V = Q1
    End Sub

End Module
