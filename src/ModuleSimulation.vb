' Helpers for a year-by-year simulation over weldavik.elements records, whose array fields are
' indexed 0–4 by component and, where two-dimensional, 0–4 in the second index. Starting data is
' read from DataTable and DataView rows by 既存データ入力, 初期データ選択, 数え上げ, 平均読込 and 割引読込. Copy routines
' move records between a working array and a grid indexed by year and slot. T_cost adds repair
' costs, three ranking routines each set 判定値, 会計情報作成 rolls the allowance balances, and 記録_def sums
' results into the grid, whose previous-year cells sim_matrix reads back. The module keeps no
' state of its own; every array is passed in, and grid cells must exist before anything copies or
' sums into them.
Option Strict Off
Option Explicit On
Module ModuleSimulation
    ''' <summary>
    ''' Resets the combo box to the three ranking-rule captions and selects the first. Assigning
    ''' SelectedIndex raises the combo's SelectedIndexChanged event, so any attached handler runs
    ''' during this call. cb is ByRef, but only its contents change.
    ''' </summary>
    Public Sub 順位決定則(ByRef cb As System.Windows.Forms.ComboBox)
        With cb
            .Items.Clear()
            .Items.Add("平均損傷度")
            .Items.Add("費用／橋梁面積")
            .Items.Add("前期からの最悪劣化状態の放置割合")
            .SelectedIndex = 0
        End With
    End Sub
    ''' <summary>
    ''' Copies record e(i) into c(j) by writing fields into an Object buffer and then reading them
    ''' back in the same order. The read-back sequence must mirror the capture sequence exactly:
    ''' with Option Strict Off, a one-slot shift would silently convert each value into the wrong
    ''' field. Slots 0..159 are used (15 scalars plus 5 × (4 + 5 × 5)). Fields not listed here, such
    ''' as 総数, before or repair, are left as they are in c(j). c(j)'s array fields must already be
    ''' allocated with at least 5 and 5×5 entries, or the indexed writes fail.
    ''' </summary>
    Public Sub 移し変え_f(ByRef e() As BMS_fin.weldavik.elements, ByVal i As Integer, ByRef c() As BMS_fin.weldavik.elements, ByVal j As Integer)

        ' Declared without a type, so each element is Object and can hold strings, numbers and
        ' booleans alike; the 1001 slots leave ample room over the 160 used.
        Dim x(1000)
        Dim z, y, m As Integer

        m = 0
        With e(i)
            x(m) = .ID
            m = m + 1
            x(m) = .記録ID
            m = m + 1
            x(m) = .橋梁名
            m = m + 1
            x(m) = .上下
            m = m + 1
            x(m) = .グループ
            m = m + 1
            x(m) = .最適化手法
            m = m + 1
            x(m) = .コンポーネント単位
            m = m + 1
            x(m) = .径間番号
            m = m + 1
            x(m) = .径間
            m = m + 1
            x(m) = .優先順位
            m = m + 1
            x(m) = .判定値
            m = m + 1
            x(m) = .実施判定
            m = m + 1
            x(m) = .再調達価額
            m = m + 1
            x(m) = .橋梁面積
            m = m + 1
            x(m) = .実施判定

            ' For each component z the order is 戦略, prob, 面積, 長さ, then five groups of level,
            ' 補修name, cost, LCC and ave. m is pre-incremented, so slot 15 is the first slot of
            ' this block.
            For z = 0 To 4
                m = m + 1
                x(m) = .戦略(z)
                m = m + 1
                x(m) = .prob(z)
                m = m + 1
                x(m) = .面積(z)
                m = m + 1
                x(m) = .長さ(z)
                For y = 0 To 4
                    m = m + 1
                    x(m) = .level(z, y)
                    m = m + 1
                    x(m) = .補修name(z, y)
                    m = m + 1
                    x(m) = .cost(z, y)
                    m = m + 1
                    x(m) = .LCC(z, y)
                    m = m + 1
                    x(m) = .ave(z, y)
                Next
            Next
        End With

        ' m restarts at 0 so the read-back walks the slots in the order they were filled.
        m = 0
        With c(j)
            .ID = x(m)
            m = m + 1
            .記録ID = x(m)
            m = m + 1
            .橋梁名 = x(m)
            m = m + 1
            .上下 = x(m)
            m = m + 1
            .グループ = x(m)
            m = m + 1
            .最適化手法 = x(m)
            m = m + 1
            .コンポーネント単位 = x(m)
            m = m + 1
            .径間番号 = x(m)
            m = m + 1
            .径間 = x(m)
            m = m + 1
            .優先順位 = x(m)
            m = m + 1
            .判定値 = x(m)
            m = m + 1
            .実施判定 = x(m)
            m = m + 1
            .再調達価額 = x(m)
            m = m + 1
            .橋梁面積 = x(m)
            m = m + 1
            .実施判定 = x(m)

            For z = 0 To 4
                m = m + 1
                .戦略(z) = x(m)
                m = m + 1
                .prob(z) = x(m)
                m = m + 1
                .面積(z) = x(m)
                m = m + 1
                .長さ(z) = x(m)
                For y = 0 To 4
                    m = m + 1
                    .level(z, y) = x(m)
                    m = m + 1
                    .補修name(z, y) = x(m)
                    m = m + 1
                    .cost(z, y) = x(m)
                    m = m + 1
                    .LCC(z, y) = x(m)
                    m = m + 1
                    .ave(z, y) = x(m)
                Next
            Next
        End With

    End Sub
    ''' <summary>
    ''' Copies only 総数 and before from e(i) into c(j). m is incremented before each write, so slot 0
    ''' is never used and slots 1..30 carry 5 × (1 + 5) values. The rest of c(j) is untouched, which
    ''' makes this usable after 移し変え_f to complete the count fields that it skips.
    ''' </summary>
    Public Sub 移し変え_com(ByRef e() As BMS_fin.weldavik.elements, ByVal i As Integer, ByRef c() As BMS_fin.weldavik.elements, ByVal j As Integer)


        Dim x(100)
        Dim z, y, m As Integer

        m = 0
        With e(i)

            For z = 0 To 4
                m = m + 1
                x(m) = .総数(z)
                For y = 0 To 4
                    m = m + 1
                    x(m) = .before(z, y)
                Next
            Next
        End With

        m = 0
        With c(j)
            For z = 0 To 4
                m = m + 1
                .総数(z) = x(m)
                For y = 0 To 4
                    m = m + 1
                    .before(z, y) = x(m)
                Next
            Next
        End With

    End Sub

    ''' <summary>
    ''' Copies c(i) into grid cell o(年数, n). Unlike 移し変え_f, it includes 総数 and omits 優先順位, 判定値 and
    ''' 実施判定; 記録_def copies those three separately when ic equals y_pri. The scalars take slots
    ''' 0..10, followed by 5 × 30 slots, so the last slot is 160. o(年数, n) must already hold an
    ''' object with allocated arrays, such as one created by 既存データ入力.
    ''' </summary>
    Public Sub 移し変え_sim_f(ByRef c() As BMS_fin.weldavik.elements, ByVal i As Integer, ByRef o(,) As BMS_fin.weldavik.elements, ByVal 年数 As Integer, ByVal n As Integer)
        Dim x(1000)
        Dim z, y, m As Integer

        m = 0
        With c(i)
            x(m) = .ID
            m = m + 1
            x(m) = .記録ID
            m = m + 1
            x(m) = .橋梁名
            m = m + 1
            x(m) = .上下
            m = m + 1
            x(m) = .グループ
            m = m + 1
            x(m) = .最適化手法
            m = m + 1
            x(m) = .コンポーネント単位
            m = m + 1
            x(m) = .径間番号
            m = m + 1
            x(m) = .径間
            m = m + 1
            x(m) = .再調達価額
            m = m + 1
            x(m) = .橋梁面積

            For z = 0 To 4
                m = m + 1
                x(m) = .戦略(z)
                m = m + 1
                x(m) = .prob(z)
                m = m + 1
                x(m) = .面積(z)
                m = m + 1
                x(m) = .長さ(z)
                m = m + 1
                x(m) = .総数(z)
                For y = 0 To 4
                    m = m + 1
                    x(m) = .level(z, y)
                    m = m + 1
                    x(m) = .補修name(z, y)
                    m = m + 1
                    x(m) = .cost(z, y)
                    m = m + 1
                    x(m) = .LCC(z, y)
                    m = m + 1
                    x(m) = .ave(z, y)
                Next
            Next
        End With

        ' The same reset and replay as in 移し変え_f. The field order here must stay identical to the
        ' capture block above.
        m = 0
        With o(年数, n)
            .ID = x(m)
            m = m + 1
            .記録ID = x(m)
            m = m + 1
            .橋梁名 = x(m)
            m = m + 1
            .上下 = x(m)
            m = m + 1
            .グループ = x(m)
            m = m + 1
            .最適化手法 = x(m)
            m = m + 1
            .コンポーネント単位 = x(m)
            m = m + 1
            .径間番号 = x(m)
            m = m + 1
            .径間 = x(m)
            m = m + 1
            .再調達価額 = x(m)
            m = m + 1
            .橋梁面積 = x(m)

            For z = 0 To 4
                m = m + 1
                .戦略(z) = x(m)
                m = m + 1
                .prob(z) = x(m)
                m = m + 1
                .面積(z) = x(m)
                m = m + 1
                .長さ(z) = x(m)
                m = m + 1
                .総数(z) = x(m)
                For y = 0 To 4
                    m = m + 1
                    .level(z, y) = x(m)
                    m = m + 1
                    .補修name(z, y) = x(m)
                    m = m + 1
                    .cost(z, y) = x(m)
                    m = m + 1
                    .LCC(z, y) = x(m)
                    m = m + 1
                    .ave(z, y) = x(m)
                Next
            Next
        End With

    End Sub

    ''' <summary>
    ''' For each component k from 0 to 4, st(k) chooses one damage form by matching a caption from
    ''' 損傷形態(k, n). The four grade columns of that form in row i of dt are copied into a(k, 1..4),
    ''' with the column suffixed 4 stored first. a(k, 0) is then the sum of a(k, 1..4). If st(k)
    ''' matches no caption, row k is not read, and a(k, 0) is rebuilt from whatever a(k, 1..4)
    ''' already hold. All reads rely on implicit conversion, so a DBNull cell throws.
    ''' </summary>
    Public Sub 初期データ選択(ByVal st() As String, ByVal dt As System.Data.DataTable, ByRef a(,) As Integer, ByVal i As Integer)
        Dim k As Integer
        With dt
            '**********************************************************************************************
            Select Case st(0)
                Case 損傷形態(0, 0)
                    a(0, 1) = .Rows(i)("コ床ひび4")
                    a(0, 2) = .Rows(i)("コ床ひび3")
                    a(0, 3) = .Rows(i)("コ床ひび2")
                    a(0, 4) = .Rows(i)("コ床ひび1")
                Case 損傷形態(0, 1)
                    a(0, 1) = .Rows(i)("コ床遊離4")
                    a(0, 2) = .Rows(i)("コ床遊離3")
                    a(0, 3) = .Rows(i)("コ床遊離2")
                    a(0, 4) = .Rows(i)("コ床遊離1")
                Case 損傷形態(0, 2)
                    a(0, 1) = .Rows(i)("コ床剥離4")
                    a(0, 2) = .Rows(i)("コ床剥離3")
                    a(0, 3) = .Rows(i)("コ床剥離2")
                    a(0, 4) = .Rows(i)("コ床剥離1")
            End Select

            Select Case st(1)
                Case 損傷形態(1, 0)
                    a(1, 1) = .Rows(i)("コ桁ひび4")
                    a(1, 2) = .Rows(i)("コ桁ひび3")
                    a(1, 3) = .Rows(i)("コ桁ひび2")
                    a(1, 4) = .Rows(i)("コ桁ひび1")
                Case 損傷形態(1, 1)
                    a(1, 1) = .Rows(i)("コ桁剥離4")
                    a(1, 2) = .Rows(i)("コ桁剥離3")
                    a(1, 3) = .Rows(i)("コ桁剥離2")
                    a(1, 4) = .Rows(i)("コ桁剥離1")
            End Select

            Select Case st(2)
                Case 損傷形態(2, 0)
                    a(2, 1) = .Rows(i)("コ下ひび4")
                    a(2, 2) = .Rows(i)("コ下ひび3")
                    a(2, 3) = .Rows(i)("コ下ひび2")
                    a(2, 4) = .Rows(i)("コ下ひび1")
                Case 損傷形態(2, 1)
                    a(2, 1) = .Rows(i)("コ下剥離4")
                    a(2, 2) = .Rows(i)("コ下剥離3")
                    a(2, 3) = .Rows(i)("コ下剥離2")
                    a(2, 4) = .Rows(i)("コ下剥離1")
            End Select

            Select Case st(3)
                Case 損傷形態(3, 0)
                    a(3, 1) = .Rows(i)("鋼桁塗装4")
                    a(3, 2) = .Rows(i)("鋼桁塗装3")
                    a(3, 3) = .Rows(i)("鋼桁塗装2")
                    a(3, 4) = .Rows(i)("鋼桁塗装1")
                Case 損傷形態(3, 1)
                    a(3, 1) = .Rows(i)("鋼桁腐食4")
                    a(3, 2) = .Rows(i)("鋼桁腐食3")
                    a(3, 3) = .Rows(i)("鋼桁腐食2")
                    a(3, 4) = .Rows(i)("鋼桁腐食1")
                ' The crack form has only two grade columns. Slots 1 and 2, which for the other
                ' forms receive the 4 and 3 columns, are therefore set to 0.
                Case 損傷形態(3, 2)
                    a(3, 1) = 0
                    a(3, 2) = 0
                    a(3, 3) = .Rows(i)("鋼桁亀裂2")
                    a(3, 4) = .Rows(i)("鋼桁亀裂1")
            End Select

            Select Case st(4)
                ' Bearings have three grade columns. Slot 1 is zeroed, and the 3, 2 and 1 columns
                ' fill slots 2–4.
                Case 損傷形態(4, 0)
                    a(4, 1) = 0
                    a(4, 2) = .Rows(i)("支承3")
                    a(4, 3) = .Rows(i)("支承2")
                    a(4, 4) = .Rows(i)("支承1")
            End Select
            ' Worked example: コ床ひび4..1 = 2, 3, 0, 5 give a(0, 1..4) = 2, 3, 0, 5 and a(0, 0) = 10.
            For k = 0 To 4
                a(k, 0) = a(k, 1) + a(k, 2) + a(k, 3) + a(k, 4)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Records c(i) into o(年数, i), using the same index for both source and grid slot. 記録_def takes
    ''' the slot as a separate argument, so several sources can be summed into one cell.
    ''' </summary>
    Public Sub 記録(ByRef c() As BMS_fin.weldavik.elements, ByRef o(,) As BMS_fin.weldavik.elements, ByVal 年数 As Integer, ByVal i As Integer, ByVal ic As Integer, ByVal y_pri As Integer)
        記録_def(c, o, 年数, i, ic, y_pri, i)
    End Sub

    ''' <summary>
    ''' 記録 with the unit taken from c(i) and recorded at o(年数, n).
    ''' </summary>
    Public Sub 記録_def(ByRef c() As BMS_fin.weldavik.elements, ByRef o(,) As BMS_fin.weldavik.elements, ByVal 年数 As Integer, ByVal i As Integer, ByVal ic As Integer, ByVal y_pri As Integer, ByVal n As Integer)

        ' With ic = 1, the cell's identity, cost-table and 総数 fields are overwritten from c(i),
        ' and execution continues into the accumulation below. With ic = -1, the same copy is
        ' made, but the sub returns at once, so no matrices, costs or accounting totals are added.
        ' Any other ic skips the copy and only accumulates.
        Select Case ic
            Case 1 '初回記録
                移し変え_sim_f(c, i, o, 年数, n)
            Case -1 '最終回記録(わざと全部使っていない)
                移し変え_sim_f(c, i, o, 年数, n)
                Exit Sub
        End Select

        ' 移し変え_sim_f does not carry 優先順位, 判定値 or 実施判定, so they are copied here, and only on the
        ' call whose ic equals y_pri. When ic = 1 and y_pri = 1, both the full copy and this step
        ' run.
        If ic = y_pri Then
            Dim lw As Long = c(i).優先順位
            o(年数, n).優先順位 = lw
            Dim d As Double = c(i).判定値
            o(年数, n).判定値 = d
            Dim b As Boolean = c(i).実施判定
            o(年数, n).実施判定 = b
        End If

        ' Each matrix cell is added through the Long temporaries am and bm, so repeated calls for
        ' the same cell accumulate. For example, two sources with still(0, 1) = 3 and 4 leave
        ' still(0, 1) = 7 in the grid.
        Dim am, bm As Long
        Dim a, c_s, a_c_t As Double
        'コンポーネント別や変化を記録
        With o(年数, n)
            For ii As Long = 0 To 4
                For j As Long = 0 To 4
                    am = .before(ii, j)
                    bm = c(i).before(ii, j)
                    .before(ii, j) = am + bm

                    am = .still(ii, j)
                    bm = c(i).still(ii, j)
                    .still(ii, j) = am + bm

                    am = .candi(ii, j)
                    bm = c(i).candi(ii, j)
                    .candi(ii, j) = am + bm

                    am = .no_repair(ii, j)
                    bm = c(i).no_repair(ii, j)
                    .no_repair(ii, j) = am + bm

                    am = .repair(ii, j)
                    bm = c(i).repair(ii, j)
                    .repair(ii, j) = am + bm

                    am = .repair_go(ii, j)
                    bm = c(i).repair_go(ii, j)
                    .repair_go(ii, j) = am + bm

                    am = .after(ii, j)
                    bm = c(i).after(ii, j)
                    .after(ii, j) = am + bm
                Next
            Next

            ' Only in year 0 is the accumulated before matrix added into after, so the first
            ' year's after includes the starting counts. For example, before(2, 1) = 5 and
            ' after(2, 1) = 1 give after(2, 1) = 6. In later years, after is kept exactly as
            ' summed from the sources.
            Select Case 年数
                Case 0
                    For ii As Long = 0 To 4
                        For j As Long = 0 To 4
                            am = .after(ii, j)
                            bm = .before(ii, j)
                            .after(ii, j) = am + bm
                        Next
                    Next
            End Select


            ' The per-component spent cost, T_cost, 費消費用 and the five accounting amounts below are
            ' summed into the cell in the same way, through Double temporaries.
            For ii As Long = 0 To 4
                a = .部材別費消費用(ii)
                c_s = c(i).部材別費消費用(ii)
                .部材別費消費用(ii) = a + c_s
            Next

            a_c_t = .T_cost
            c_s = c(i).T_cost
            .T_cost = a_c_t + c_s

            a_c_t = .費消費用
            c_s = c(i).費消費用
            .費消費用 = a_c_t + c_s

            '会計情報
            a_c_t = .固定費用
            c_s = c(i).固定費用
            .固定費用 = a_c_t + c_s

            a_c_t = .維持補修引当金繰入額
            c_s = c(i).維持補修引当金繰入額
            .維持補修引当金繰入額 = a_c_t + c_s

            a_c_t = .不足維持補修引当金繰入額
            c_s = c(i).不足維持補修引当金繰入額
            .不足維持補修引当金繰入額 = a_c_t + c_s
            a_c_t = .繰延維持補修引当金
            c_s = c(i).繰延維持補修引当金
            .繰延維持補修引当金 = a_c_t + c_s
            a_c_t = .不足繰延維持補修引当金
            c_s = c(i).不足繰延維持補修引当金
            .不足繰延維持補修引当金 = a_c_t + c_s
        End With

    End Sub
    ''' <summary>
    ''' Rebuilds component j of y(i) from the previous year's results. Grade counts come from
    ''' past(term - 1, i, j, 0..4) into before(j, 0..4). prob, 総数, 橋梁面積 and the level, cost, ave and
    ''' LCC rows for j come from grid cell o(term - 1, i). term must be at least 1 and that cell
    ''' must exist, or the indexing fails. The other components of y(i) are left alone.
    ''' </summary>
    Public Sub sim_matrix(ByRef o(,) As weldavik.elements, ByRef y() As weldavik.elements, ByVal term As Integer, ByVal i As Integer, ByVal j As Integer, ByRef past(,,,) As Integer)
        '集計結果をもとに，再度マトリクスに成形
        Dim lw2 As Integer
        Dim aa As Double

        For ii As Integer = 0 To 4
            lw2 = past(term - 1, i, j, ii)
            y(i).before(j, ii) = lw2
        Next

        ' prob, 総数 and level pass through the Integer lw2, so any fractional source value is
        ' rounded on the way. Area, cost, ave and LCC pass through the Double aa.
        With o(term - 1, i)
            lw2 = .prob(j)
            y(i).prob(j) = lw2

            lw2 = .総数(j)
            y(i).総数(j) = lw2

            aa = .橋梁面積
            y(i).橋梁面積 = aa

            For k As Integer = 0 To 4
                lw2 = .level(j, k)
                y(i).level(j, k) = lw2

                aa = .cost(j, k)
                y(i).cost(j, k) = aa

                aa = .ave(j, k)
                y(i).ave(j, k) = aa

                aa = .LCC(j, k)
                y(i).LCC(j, k) = aa
            Next
        End With  '情報の成形（以上）

        ' ave(j, 4) is recomputed from the values just copied: cost(j, 4), plus ave at the column
        ' named by level(j, 4) (or 0 when that level is 0), minus ave(j, 0). Example: cost(j, 4) =
        ' 300, level(j, 4) = 2, ave(j, 2) = 120 and ave(j, 0) = 50 give ave(j, 4) = 370. level(j,
        ' 4) must lie in 0..4 for the lookup to succeed.
        With y(i)
            If .level(j, 4) = 0 Then
                aa = 0
            Else
                aa = .ave(j, .level(j, 4))
            End If
            .ave(j, 4) = .cost(j, 4) + aa - .ave(j, 0)
        End With

    End Sub
    ''' <summary>
    ''' Updates y(i)'s allowance accounting for one period. It raises the provision, adds a
    ''' shortfall provision when 実施判定 is False, and then moves amounts into the deferred balances
    ''' 繰延維持補修引当金 and 不足繰延維持補修引当金 according to 実施判定 and 費消費用. Every field is added to rather than
    ''' set, so the starting values must be the intended ones. The comparisons further down read the
    ''' provision after the first loop has already raised it.
    ''' </summary>
    Sub 会計情報作成(ByRef y() As weldavik.elements, ByVal i As Integer)
        Dim aaa As Double
        With y(i)
            ' The provision is Σ ave(j, 0) × 総数(j). For example, ave(0, 0) = 40 with 総数(0) = 10,
            ' plus ave(3, 0) = 100 with 総数(3) = 2, adds 600.
            For j As Integer = 0 To 4
                y(i).維持補修引当金繰入額 += y(i).ave(j, 0) * y(i).総数(j)
            Next
            For j As Integer = 0 To 4
                For k As Integer = 0 To 4
                    ' The shortfall, counted only when 実施判定 is False, is repair(j, k) × (ave(j, k)
                    ' − ave(j, level(j, k))), taking the second term as 0 when the level is 0. For
                    ' example, repair(1, 3) = 2, ave(1, 3) = 90, level(1, 3) = 1 and ave(1, 1) =
                    ' 30 add 120.
                    If .実施判定 = False Then
                        If y(i).level(j, k) = 0 Then
                            aaa = 0
                        Else
                            aaa = y(i).ave(j, y(i).level(j, k))
                        End If
                        y(i).不足維持補修引当金繰入額 += y(i).repair(j, k) * (y(i).ave(j, k) - aaa)
                    End If
                Next
            Next
            ' With no work done, both provisions go straight into the deferred balances. With work
            ' done, 費消費用 is covered in turn by the provision, then the provision plus the
            ' shortfall, then 繰延, then 不足繰延, and each branch writes only the balances that absorb
            ' the difference. Example: provision 100, shortfall 20, 費消費用 150 and 繰延 50 fail the
            ' first two tests and pass the third (50 ≥ 30), so 繰延 becomes 20.
            If .実施判定 = False Then
                y(i).繰延維持補修引当金 += y(i).維持補修引当金繰入額
                y(i).不足繰延維持補修引当金 += y(i).不足維持補修引当金繰入額
            Else
                If .維持補修引当金繰入額 >= .費消費用 Then
                    y(i).繰延維持補修引当金 += (.維持補修引当金繰入額 - .費消費用)
                    y(i).不足繰延維持補修引当金 += .不足維持補修引当金繰入額
                ElseIf (.維持補修引当金繰入額 + .不足維持補修引当金繰入額) >= .費消費用 Then
                    y(i).不足繰延維持補修引当金 += (.不足維持補修引当金繰入額 + .維持補修引当金繰入額 - .費消費用)
                ElseIf .繰延維持補修引当金 >= (.費消費用 - .維持補修引当金繰入額 - .不足維持補修引当金繰入額) Then
                    y(i).繰延維持補修引当金 += (.維持補修引当金繰入額 + .不足維持補修引当金繰入額 - .費消費用)
                ' 不足繰延 is updated before 繰延 is zeroed because the amount added still reads the old
                ' 繰延; swapping the two lines would change the result. The last branch likewise
                ' reads 不足繰延 before clearing it. When that branch is reached, the new 繰延 is below
                ' zero.
                ElseIf .不足繰延維持補修引当金 >= (.費消費用 - .維持補修引当金繰入額 - .不足維持補修引当金繰入額 - .繰延維持補修引当金) Then
                    y(i).不足繰延維持補修引当金 += (.維持補修引当金繰入額 + .不足維持補修引当金繰入額 + .繰延維持補修引当金 - .費消費用)
                    y(i).繰延維持補修引当金 = 0
                Else
                    y(i).繰延維持補修引当金 += .維持補修引当金繰入額 + .不足維持補修引当金繰入額 + .不足繰延維持補修引当金 - .費消費用
                    y(i).不足繰延維持補修引当金 = 0
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Returns through 部材数 the before count of record コンポーネント番号, at row 部材種番号 and column 健全度. y is
    ''' passed ByVal, but as an array it still reads the caller's elements.
    ''' </summary>
    Public Sub make_e_num(ByVal y() As BMS_fin.weldavik.elements, ByVal コンポーネント番号 As Integer, ByVal 部材種番号 As Integer, ByVal 健全度 As Integer, ByRef 部材数 As Integer)

        部材数 = y(コンポーネント番号).before(部材種番号, 健全度)

    End Sub
    ''' <summary>
    ''' For records 0 through 単位数 inclusive, each nonzero repair(j, k) × cost(j, k) is added to
    ''' T_cost and to factor_cost(j). A record with at least one such product also gets F_cost added
    ''' once. A record with none gets 実施判定 = True and no charge. Sums add to existing values, so an
    ''' earlier call's totals remain. Example: repair(2, 3) = 2, cost(2, 3) = 150 and F_cost = 1000
    ''' add 1300 to T_cost and 300 to factor_cost(2).
    ''' </summary>
    Public Sub T_cost(ByRef y() As weldavik.elements, ByVal 単位数 As Integer, ByRef F_cost As Double)
        Dim bb As Boolean
        For i As Integer = 0 To 単位数
            With y(i)
                ' b starts as True for each record and falls to False once any component has had a
                ' nonzero product.
                Dim b As Boolean = True
                For j As Integer = 0 To 4
                    bb = True
                    For k As Integer = 0 To 4
                        If .repair(j, k) * .cost(j, k) <> 0 Then
                            .T_cost += .repair(j, k) * .cost(j, k)
                            .factor_cost(j) = .factor_cost(j) + .repair(j, k) * .cost(j, k)
                            bb = False ' すでに始まっている部材の劣化状態では0になってしまうことを防ぐ
                        End If
                    Next
                    If bb = False Then b = False
                Next
                If b = False Then
                    .T_cost += F_cost
                Else
                    .実施判定 = True
                End If
            End With
        Next

    End Sub
    ''' <summary>
    ''' Sets 判定値 for records begin..last to a weighted count divided by the sum of 総数. For component
    ''' ii, columns 0..3 take still + candi, column 3 additionally adds before(ii, 3) + candi(ii,
    ''' 3), column 4 stays 0, and column 5 holds 総数(ii). Each weight is then multiplied by the
    ''' component index ii.
    ''' </summary>
    Public Sub 平均損傷度(ByRef y() As weldavik.elements, ByVal begin As Integer, ByVal last As Integer)
        Dim weight(4, 5) As Integer
        For i As Integer = begin To last
            With y(i)
                ' In VB, locals declared inside a loop body without an initializer keep their
                ' values across iterations. The explicit resets below are what restart the sums
                ' for each record, and Array.Clear empties all 30 cells of weight.
                Dim sum_weight, max_weight As Integer

                sum_weight = 0
                Array.Clear(weight, 0, weight.Length)
                max_weight = 0
                For ii As Integer = 0 To 4
                    '重みを求める
                    weight(ii, 5) += .総数(ii)
                    For j As Integer = 0 To 3
                        weight(ii, j) = .still(ii, j) + .candi(ii, j)
                    Next
                    weight(ii, 3) += .before(ii, 3) + .candi(ii, 3)

                Next
                '重み付けをする
                For ii As Integer = 0 To 4
                    For j As Integer = 0 To 4
                        sum_weight += ii * weight(ii, j)
                    Next
                    max_weight += weight(ii, 5)
                Next
                ' Example: 総数(1) = 10, still(1, 0) = 4, candi(1, 0) = 1 and everything else 0 give
                ' weight(1, 0) = 5, sum_weight = 1 × 5 = 5, and 判定値 = 5 / 10 = 0.5. The / operator
                ' on Integers yields a Double, so a zero total gives NaN or Infinity rather than
                ' an exception.
                .判定値 = sum_weight / max_weight
            End With
        Next
    End Sub
    ''' <summary>
    ''' Sets 判定値 to total repair cost per unit bridge area for records begin..last. For example,
    ''' T_cost = 500000 and 橋梁面積 = 250 give 2000. Each pass of the inner loops assigns the same
    ''' quotient.
    ''' </summary>
    Public Sub 費用by橋梁面積(ByRef y() As weldavik.elements, ByVal begin As Integer, ByVal last As Integer)
        For i As Integer = begin To last
            With y(i)
                For j As Integer = 0 To 4
                    For kk As Integer = 0 To 4
                        .判定値 = .T_cost / .橋梁面積
                    Next
                Next
            End With
        Next
    End Sub

    ''' <summary>
    ''' Sets 判定値 to Σ repair(k, 4) / Σ 総数(k) over the five components. For example, a repair column
    ''' 4 summing to 3 against totals of 60 gives 0.05. If all totals are zero, the Integer / yields
    ''' NaN or Infinity rather than throwing.
    ''' </summary>
    Public Sub 健全度最悪(ByRef y() As weldavik.elements, ByVal begin As Integer, ByVal last As Integer)
        Dim x, xx As Integer
        For i As Integer = begin To last
            With y(i)
                x = 0
                xx = 0
                For k As Integer = 0 To 4
                    x += .repair(k, 4)
                    xx += .総数(k)
                Next
                .判定値 = x / xx
            End With
        Next
    End Sub
    ''' <summary>
    ''' Replaces grid cell o(年数, 単位数) with a new record filled from row i of tb. Per-component
    ''' column names are 部材の名前(ii) from y_部材Module plus a fixed suffix; per-grade columns also
    ''' append the grade as text, so the name &amp; "期首" &amp; "2" column feeds before(ii, 2).
    ''' Fields with no column, such as level, cost, LCC, candi and after, keep whatever the
    ''' constructor gives them. ID is not set, while 記録ID comes from the ID column. Every read
    ''' relies on implicit conversion, so a DBNull cell throws.
    ''' </summary>
    Public Sub 既存データ入力(ByRef o(,) As BMS_fin.weldavik.elements, ByVal 年数 As Integer, ByVal 単位数 As Integer, ByVal tb As System.Data.DataTable, ByVal i As Integer)

        o(年数, 単位数) = New BMS_fin.weldavik.elements

        Dim ii, j As Integer

        With tb
            o(年数, 単位数).記録ID = .Rows(i)("ID")
            o(年数, 単位数).橋梁名 = .Rows(i)("橋梁名")
            o(年数, 単位数).上下 = .Rows(i)("上下")
            o(年数, 単位数).グループ = .Rows(i)("集団")
            o(年数, 単位数).最適化手法 = .Rows(i)("最適化手法")
            o(年数, 単位数).コンポーネント単位 = .Rows(i)("補修単位")
            o(年数, 単位数).径間番号 = .Rows(i)("径間番号")
            o(年数, 単位数).径間 = .Rows(i)("径間数")
            o(年数, 単位数).橋梁面積 = .Rows(i)("橋梁面積")

            For ii = 0 To 4
                o(年数, 単位数).総数(ii) = .Rows(i)(y_部材Module.部材の名前(ii) & "総数")
            Next
            o(年数, 単位数).優先順位 = .Rows(i)("優先順位")
            o(年数, 単位数).判定値 = .Rows(i)("判定値")
            o(年数, 単位数).T_cost = .Rows(i)("補修費用")
            o(年数, 単位数).費消費用 = .Rows(i)("費消費用")
            ' Only a stored value of exactly 1 gives True; 0, 2 or any other number gives False.
            If .Rows(i)("実施判定") <> 1 Then
                o(年数, 単位数).実施判定 = False
            Else
                o(年数, 単位数).実施判定 = True
            End If
            o(年数, 単位数).固定費用 = .Rows(i)("固定費用")
            For ii = 0 To 4
                o(年数, 単位数).部材別費消費用(ii) = .Rows(i)(部材の名前(ii) & "種別費用")
            Next
            For ii = 0 To 4
                o(年数, 単位数).戦略(ii) = .Rows(i)("戦略" & 部材の名前(ii))
            Next
            For ii = 0 To 4
                o(年数, 単位数).prob(ii) = .Rows(i)("確率ID" & 部材の名前(ii))
            Next
            For ii = 0 To 4
                For j = 0 To 4
                    o(年数, 単位数).ave(ii, j) = .Rows(i)(部材の名前(ii) & "AVE" & j.ToString)
                Next
            Next
            For ii = 0 To 4
                For j = 0 To 4
                    o(年数, 単位数).before(ii, j) = .Rows(i)(部材の名前(ii) & "期首" & j.ToString)
                Next
            Next
            For ii = 0 To 4
                For j = 0 To 4
                    o(年数, 単位数).repair(ii, j) = .Rows(i)(部材の名前(ii) & "repair" & j.ToString)
                Next
            Next
            For ii = 0 To 4
                For j = 0 To 4
                    o(年数, 単位数).repair_go(ii, j) = .Rows(i)(部材の名前(ii) & "repair_go" & j.ToString)
                Next
            Next
            For ii = 0 To 4
                For j = 0 To 4
                    o(年数, 単位数).still(ii, j) = .Rows(i)(部材の名前(ii) & "still" & j.ToString)
                Next
            Next
            For ii = 0 To 4
                For j = 0 To 4
                    o(年数, 単位数).no_repair(ii, j) = .Rows(i)(部材の名前(ii) & "no_repair" & j.ToString)
                Next
            Next
            o(年数, 単位数).対象数 = .Rows(i)("対象数")
            o(年数, 単位数).実施数 = .Rows(i)("実施数")
            o(年数, 単位数).再調達価額 = .Rows(i)("再調達価額")
            o(年数, 単位数).維持補修引当金繰入額 = .Rows(i)("維持補修引当金繰入額")
            o(年数, 単位数).繰延維持補修引当金 = .Rows(i)("繰延維持補修引当金")
            o(年数, 単位数).不足維持補修引当金繰入額 = .Rows(i)("不足維持補修引当金繰入額")
            o(年数, 単位数).不足繰延維持補修引当金 = .Rows(i)("不足繰延維持補修引当金")
        End With
    End Sub
    ''' <summary>
    ''' Maps component index 0–4 to a display name, in the same order 初期データ選択 and 数え上げ use for their
    ''' columns. Any other k returns Nothing.
    ''' </summary>
    Public Function 部材(ByVal k As Integer) As String
        Select Case k
            Case 0
                部材 = "コンクリート床版"
            Case 1
                部材 = "コンクリート桁"
            Case 2
                部材 = "コンクリート下部工"
            Case 3
                部材 = "鋼桁"
            Case 4
                部材 = "支承"
        End Select
    End Function
    ''' <summary>
    ''' Number of damage forms for each component, matching the n values that 損傷形態 accepts for that
    ''' k (3, 2, 2, 3, 1). Any other k returns 0.
    ''' </summary>
    Public Function 形態数(ByVal k As Integer) As Integer
        Select Case k
            Case 0
                形態数 = 3
            Case 1
                形態数 = 2
            Case 2
                形態数 = 2
            Case 3
                形態数 = 3
            Case 4
                形態数 = 1
        End Select
    End Function
    ''' <summary>
    ''' Caption for damage form n of component k. These strings are what 初期データ選択 compares st(k)
    ''' against and what 損傷形態逆 maps back. Pairs not listed return Nothing.
    ''' </summary>
    Public Function 損傷形態(ByVal k As Integer, ByVal n As Integer) As String
        Select Case k
            Case 0
                Select Case n
                    Case 0
                        損傷形態 = "床版ひびわれ"
                    Case 1
                        損傷形態 = "遊離石灰"
                    Case 2
                        損傷形態 = "剥離・鉄筋露出"
                End Select
            Case 1
                Select Case n
                    Case 0
                        損傷形態 = "ひびわれ"
                    Case 1
                        損傷形態 = "剥離・鉄筋露出"
                End Select
            Case 2
                Select Case n
                    Case 0
                        損傷形態 = "ひびわれ"
                    Case 1
                        損傷形態 = "剥離・鉄筋露出"
                End Select
            Case 3
                Select Case n
                    Case 0
                        損傷形態 = "塗装劣化"
                    Case 1
                        損傷形態 = "腐食"
                    Case 2
                        損傷形態 = "亀裂"
                End Select
            Case 4
                Select Case n
                    Case 0
                        損傷形態 = "全形態"
                End Select
        End Select
    End Function
    ''' <summary>
    ''' Inverse of 損傷形態 within one component. Unmatched text also returns 0, the Integer default,
    ''' which is the same value as the first form.
    ''' </summary>
    Public Function 損傷形態逆(ByVal k As Integer, ByVal a As String) As Integer
        Select Case k
            Case 0
                Select Case a
                    Case "床版ひびわれ"
                        損傷形態逆 = 0
                    Case "遊離石灰"
                        損傷形態逆 = 1
                    Case "剥離・鉄筋露出"
                        損傷形態逆 = 2
                End Select
            Case 1
                Select Case a
                    Case "ひびわれ"
                        損傷形態逆 = 0
                    Case "剥離・鉄筋露出"
                        損傷形態逆 = 1
                End Select
            Case 2
                Select Case a
                    Case "ひびわれ"
                        損傷形態逆 = 0
                    Case "剥離・鉄筋露出"
                        損傷形態逆 = 1
                End Select
            Case 3
                Select Case a
                    Case "塗装劣化"
                        損傷形態逆 = 0
                    Case "腐食"
                        損傷形態逆 = 1
                    Case "亀裂"
                        損傷形態逆 = 2
                End Select
            Case 4
                Select Case a
                    Case "全形態"
                        損傷形態逆 = 0
                End Select

        End Select
    End Function
    ''' <summary>
    ''' With no As clause, the return type is Object under Option Strict Off. It returns 4 for most
    ''' pairs, 2 for k = 3, n = 2, and 3 for k = 4. Those two values match the counts of grade
    ''' columns that 初期データ選択 reads for the crack and bearing forms. Pairs not listed return Nothing.
    ''' </summary>
    Public Function レイティング(ByVal k As Integer, ByVal n As Integer)
        Select Case k
            Case 0
                Select Case n
                    Case 0
                        レイティング = 4
                    Case 1
                        レイティング = 4
                    Case 2
                        レイティング = 4
                End Select
            Case 1
                Select Case n
                    Case 0
                        レイティング = 4
                    Case 1
                        レイティング = 4
                    Case 2
                        レイティング = 4
                End Select
            Case 2
                Select Case n
                    Case 0
                        レイティング = 4
                    Case 1
                        レイティング = 4
                    Case 2
                        レイティング = 4
                End Select
            Case 3
                Select Case n
                    Case 0
                        レイティング = 4
                    Case 1
                        レイティング = 4
                    Case 2
                        レイティング = 2
                End Select
            Case 4
                Select Case n
                    Case 0
                        レイティング = 3
                End Select
        End Select
    End Function
    ''' <summary>
    ''' Loads the 平均 columns from the first row of dv into lcc, uu, benf and cost at indices 0–3, so
    ''' dv needs at least one row. bbyc(1..3) is benf(1..3) divided by cost(0..2), one index lower
    ''' because cost(0) holds the 4 column. A zero cost leaves that bbyc entry as it was. Example:
    ''' benf(1) = 600 and cost(0) = 200 give bbyc(1) = 3. bbyc is ByVal, but element writes still
    ''' reach the caller's array.
    ''' </summary>
    Public Sub 平均読込(ByRef lcc() As Double, ByRef uu() As Double, ByRef benf() As Double, ByRef cost() As Double, ByRef 面積 As Double, ByRef costby() As Double, ByVal dv As System.Data.DataView, ByVal nc As Integer, ByVal k As Integer, ByVal n As Integer, ByVal bbyc() As Double)
        lcc(0) = dv.Item(0)("LCCAOK")
        lcc(1) = dv.Item(0)("LCCA4")
        lcc(2) = dv.Item(0)("LCCA3")
        lcc(3) = dv.Item(0)("LCCA2")
        uu(0) = dv.Item(0)("平均費用")
        uu(1) = dv.Item(0)("相対費用４")
        uu(2) = dv.Item(0)("相対費用３")
        uu(3) = dv.Item(0)("相対費用２")
        benf(0) = dv.Item(0)("平均ＯＫ便益")
        benf(1) = dv.Item(0)("平均４便益")
        benf(2) = dv.Item(0)("平均３便益")
        benf(3) = dv.Item(0)("平均２便益")

        cost(0) = dv.Item(0)("平均修費４")
        cost(1) = dv.Item(0)("平均修費３")
        cost(2) = dv.Item(0)("平均修費２")
        cost(3) = dv.Item(0)("平均修費１")

        If cost(0) <> 0 Then
            bbyc(1) = benf(1) / cost(0)
        End If
        If cost(1) <> 0 Then
            bbyc(2) = benf(2) / cost(1)
        End If
        If cost(2) <> 0 Then
            bbyc(3) = benf(3) / cost(2)
        End If
    End Sub
    ''' <summary>
    ''' Same layout and ratio rule as 平均読込, but reading the 割引 and D-suffixed columns, and here bbyc
    ''' is ByRef. cost(3) is loaded but is not used in any ratio.
    ''' </summary>
    Public Sub 割引読込(ByRef lcc() As Double, ByRef v As Double, ByRef uu() As Double, ByRef benf() As Double, ByRef cost() As Double, ByRef 面積 As Double, ByRef costby() As Double, ByRef bbyc() As Double, ByVal dv As System.Data.DataView, ByVal nc As Integer, ByVal k As Integer, ByVal n As Integer)

        lcc(0) = dv.Item(0)("LCCOK")
        lcc(1) = dv.Item(0)("LCC4")
        lcc(2) = dv.Item(0)("LCC3")
        lcc(3) = dv.Item(0)("LCC2")
        uu(0) = dv.Item(0)("平均費用D")
        uu(1) = dv.Item(0)("相対費用４D")
        uu(2) = dv.Item(0)("相対費用３D")
        uu(3) = dv.Item(0)("相対費用２D")
        benf(0) = dv.Item(0)("割引ＯＫ便益")
        benf(1) = dv.Item(0)("割引４便益")
        benf(2) = dv.Item(0)("割引３便益")
        benf(3) = dv.Item(0)("割引２便益")

        cost(0) = dv.Item(0)("割引修費４")
        cost(1) = dv.Item(0)("割引修費３")
        cost(2) = dv.Item(0)("割引修費２")
        cost(3) = dv.Item(0)("割引修費１")

        If cost(0) <> 0 Then
            bbyc(1) = benf(1) / cost(0)
        End If
        If cost(1) <> 0 Then
            bbyc(2) = benf(2) / cost(1)
        End If
        If cost(2) <> 0 Then
            bbyc(3) = benf(3) / cost(2)
        End If
    End Sub
    ''' <summary>
    ''' For component k and form n, reads the first row of dv. l gets the component total, 部材数(1..4)
    ''' get the form's counts from the 4 column down to the 1 column, and 部材数(0) may become total
    ''' minus their sum. The test compares the value 部材数(0) holds on entry against that sum.
    ''' Example: total 20 and counts 2, 3, 1, 4 give 10 when 部材数(0) enters as 20, and 0 when it
    ''' enters as 5. An unmatched k or n leaves every output unchanged.
    ''' </summary>
    Public Sub 数え上げ(ByRef 部材数() As Integer, ByVal k As Integer, ByVal n As Integer, ByVal dv As System.Data.DataView, ByRef l As Integer)
        Dim ll As Integer = 0
        Select Case k
            Case 0
                Select Case n
                    Case 0
                        l = dv.Item(0)("コ床総数")
                        部材数(1) = dv.Item(0)("コ床ひび4")
                        部材数(2) = dv.Item(0)("コ床ひび3")
                        部材数(3) = dv.Item(0)("コ床ひび2")
                        部材数(4) = dv.Item(0)("コ床ひび1")
                        ll = 部材数(1) + 部材数(2) + 部材数(3) + 部材数(4)
                        If 部材数(0) >= ll Then
                            部材数(0) = dv.Item(0)("コ床総数") - ll
                        Else
                            部材数(0) = 0
                        End If
                    Case 1
                        l = dv.Item(0)("コ床総数")
                        部材数(1) = dv.Item(0)("コ床遊離4")
                        部材数(2) = dv.Item(0)("コ床遊離3")
                        部材数(3) = dv.Item(0)("コ床遊離2")
                        部材数(4) = dv.Item(0)("コ床遊離1")

                        ll = 部材数(1) + 部材数(2) + 部材数(3) + 部材数(4)
                        If 部材数(0) >= ll Then
                            部材数(0) = dv.Item(0)("コ床総数") - ll
                        Else
                            部材数(0) = 0
                        End If
                    Case 2
                        l = dv.Item(0)("コ床総数")
                        部材数(1) = dv.Item(0)("コ床剥離4")
                        部材数(2) = dv.Item(0)("コ床剥離3")
                        部材数(3) = dv.Item(0)("コ床剥離2")
                        部材数(4) = dv.Item(0)("コ床剥離1")

                        ll = 部材数(1) + 部材数(2) + 部材数(3) + 部材数(4)
                        If 部材数(0) >= ll Then
                            部材数(0) = dv.Item(0)("コ床総数") - ll
                        Else
                            部材数(0) = 0
                        End If
                End Select
            Case 1
                Select Case n
                    Case 0
                        l = dv.Item(0)("コ桁総数")
                        部材数(1) = dv.Item(0)("コ桁ひび4")
                        部材数(2) = dv.Item(0)("コ桁ひび3")
                        部材数(3) = dv.Item(0)("コ桁ひび2")
                        部材数(4) = dv.Item(0)("コ桁ひび1")
                        ll = 部材数(1) + 部材数(2) + 部材数(3) + 部材数(4)
                        If 部材数(0) >= ll Then
                            部材数(0) = dv.Item(0)("コ桁総数") - ll
                        Else
                            部材数(0) = 0
                        End If
                    Case 1
                        l = dv.Item(0)("コ桁総数")
                        部材数(1) = dv.Item(0)("コ桁剥離4")
                        部材数(2) = dv.Item(0)("コ桁剥離3")
                        部材数(3) = dv.Item(0)("コ桁剥離2")
                        部材数(4) = dv.Item(0)("コ桁剥離1")
                        ll = 部材数(1) + 部材数(2) + 部材数(3) + 部材数(4)
                        If 部材数(0) >= ll Then
                            部材数(0) = dv.Item(0)("コ桁総数") - ll
                        Else
                            部材数(0) = 0
                        End If
                End Select
            Case 2
                Select Case n
                    Case 0
                        l = dv.Item(0)("コ下総数")
                        部材数(1) = dv.Item(0)("コ下ひび4")
                        部材数(2) = dv.Item(0)("コ下ひび3")
                        部材数(3) = dv.Item(0)("コ下ひび2")
                        部材数(4) = dv.Item(0)("コ下ひび1")
                        ll = 部材数(1) + 部材数(2) + 部材数(3) + 部材数(4)
                        If 部材数(0) >= ll Then
                            部材数(0) = dv.Item(0)("コ下総数") - ll
                        Else
                            部材数(0) = 0
                        End If
                    Case 1
                        l = dv.Item(0)("コ下総数")
                        部材数(1) = dv.Item(0)("コ下剥離4")
                        部材数(2) = dv.Item(0)("コ下剥離3")
                        部材数(3) = dv.Item(0)("コ下剥離2")
                        部材数(4) = dv.Item(0)("コ下剥離1")
                        ll = 部材数(1) + 部材数(2) + 部材数(3) + 部材数(4)
                        If 部材数(0) >= ll Then
                            部材数(0) = dv.Item(0)("コ下総数") - ll
                        Else
                            部材数(0) = 0
                        End If
                End Select

            Case 3
                Select Case n
                    Case 0
                        l = dv.Item(0)("鋼桁総数")
                        部材数(1) = dv.Item(0)("鋼桁塗装4")
                        部材数(2) = dv.Item(0)("鋼桁塗装3")
                        部材数(3) = dv.Item(0)("鋼桁塗装2")
                        部材数(4) = dv.Item(0)("鋼桁塗装1")
                        ll = 部材数(1) + 部材数(2) + 部材数(3) + 部材数(4)
                        If 部材数(0) >= ll Then
                            部材数(0) = dv.Item(0)("鋼桁総数") - ll
                        Else
                            部材数(0) = 0
                        End If
                    Case 1
                        l = dv.Item(0)("鋼桁総数")
                        部材数(1) = dv.Item(0)("鋼桁腐食4")
                        部材数(2) = dv.Item(0)("鋼桁腐食3")
                        部材数(3) = dv.Item(0)("鋼桁腐食2")
                        部材数(4) = dv.Item(0)("鋼桁腐食1")
                        ll = 部材数(1) + 部材数(2) + 部材数(3) + 部材数(4)
                        If 部材数(0) >= ll Then
                            部材数(0) = dv.Item(0)("鋼桁総数") - ll
                        Else
                            部材数(0) = 0
                        End If
                    Case 2
                        l = dv.Item(0)("鋼桁総数")
                        部材数(1) = dv.Item(0)("鋼桁亀裂4")
                        部材数(2) = dv.Item(0)("鋼桁亀裂3")
                        部材数(3) = dv.Item(0)("鋼桁亀裂2")
                        部材数(4) = dv.Item(0)("鋼桁亀裂1")
                        ll = 部材数(1) + 部材数(2) + 部材数(3) + 部材数(4)
                        If 部材数(0) >= ll Then
                            部材数(0) = dv.Item(0)("鋼桁総数") - ll
                        Else
                            部材数(0) = 0
                        End If
                End Select
            Case 4
                Select Case n
                    Case 0
                        l = dv.Item(0)("支承総数")
                        部材数(1) = dv.Item(0)("支承4")
                        部材数(2) = dv.Item(0)("支承3")
                        部材数(3) = dv.Item(0)("支承2")
                        部材数(4) = dv.Item(0)("支承1")
                        ll = 部材数(1) + 部材数(2) + 部材数(3) + 部材数(4)
                        If 部材数(0) >= ll Then
                            部材数(0) = dv.Item(0)("支承総数") - ll
                        Else
                            部材数(0) = 0
                        End If
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Returns the form index for component k from the radio buttons on fr. Select Case True takes
    ''' the first checked button in the order listed. With none checked, the result is 0, the
    ''' Integer default. The indices agree with those of 損傷形態 and 損傷形態逆.
    ''' </summary>
    Public Function 損傷形態選択(ByVal k As Integer, ByVal fr As 損傷) As Integer
        Select Case k
            Case 0
                Select Case True
                    Case fr.rbコ床ひび.Checked
                        損傷形態選択 = 0
                    Case fr.rbコ床遊離.Checked
                        損傷形態選択 = 1
                    Case fr.rbコ床剥離.Checked
                        損傷形態選択 = 2
                End Select
            Case 1
                Select Case True
                    Case fr.rbコ桁ひび.Checked
                        損傷形態選択 = 0
                    Case fr.rbコ桁剥離.Checked
                        損傷形態選択 = 1
                End Select
            Case 2
                Select Case True
                    Case fr.rbコ下ひび.Checked
                        損傷形態選択 = 0
                    Case fr.rbコ下剥離.Checked
                        損傷形態選択 = 1
                End Select
            Case 3
                Select Case True
                    Case fr.rb鋼桁塗装.Checked
                        損傷形態選択 = 0
                    Case fr.rb鋼桁腐食.Checked
                        損傷形態選択 = 1
                    Case fr.rb鋼桁亀裂.Checked
                        損傷形態選択 = 2
                End Select
            Case 4
                Select Case True
                    Case fr.rb全形態.Checked
                        損傷形態選択 = 0
                End Select
        End Select
    End Function
End Module
