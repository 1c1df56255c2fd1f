' Runs the yearly maintenance simulation for bridge elements. data_makes loads the source tables
' once and builds the transition array pi, and 初期部材分布 turns each group row into a
' weldavik.elements carrying its initial state counts and its repair policy. コンポーネント then copies
' ele into the array used for simulation, split into upper and lower halves or kept whole. For
' each year, 優先順位付け ranks the elements of each group, and either g (budget limit) or h (limit on
' the group's mean state) walks that ranking, decides which elements are repaired and fills each
' element's after matrix.
Imports System.Data.OleDb
Partial Public Class シミュレーション
    Inherits System.Windows.Forms.Form
#Region "優先順位付け"
    ''' <summary>
    ''' Ranks the elements of every group. y(ii).優先順位 gets the rank, with 0 for the largest 判定値, and
    ''' ch_pri(i, rank) gets the element index, so g and h can visit elements in rank order.
    ''' </summary>
    Private Sub 優先順位付け(ByVal cb As ComboBox, ByRef y() As weldavik.elements, ByRef ch_pri(,) As Integer)
        Dim i As Integer  'グループ
        Dim j, k, ii, jj As Integer
        Dim ele1, ele2 As Double
        Dim s_count As Integer
        Dim h As Object

        ' Group i covers elements グループ番号(i) to グループ番号(i+1)-1, so グループ番号 needs an entry at index
        ' グループ数+1.
        For i = 0 To グループ数
            j = グループ番号(i)
            k = グループ番号(i + 1) - 1

            ' The selected item chooses which ModuleSimulation routine runs on this group's range
            ' before 判定値 is compared. Any other item calls nothing, so the existing 判定値 values are
            ' ranked.
            h = cb.SelectedItem
            Select Case h
                Case "平均損傷度"
                    Call ModuleSimulation.平均損傷度(y, j, k)
                Case "費用／橋梁面積"
                    Call ModuleSimulation.費用by橋梁面積(y, j, k)
                Case "前期からの最悪劣化状態の放置割合"
                    Call ModuleSimulation.健全度最悪(y, j, k)
            End Select

            ' s_count counts every other element with a strictly larger 判定値, plus each later
            ' element with an equal value, so ranks are distinct. Example with values 3, 5, 5 at
            ' indices 0, 1, 2: the ranks are 2, 1, 0 and ch_pri becomes 2, 1, 0.
            For ii = j To k
                s_count = 0
                For jj = j To k

                    If ii < jj Then
                        ele1 = y(ii).判定値
                        ele2 = y(jj).判定値

                        If ele1 <= ele2 Then
                            s_count += 1
                        End If
                    End If
                    If ii > jj Then
                        ele1 = y(ii).判定値
                        ele2 = y(jj).判定値

                        If ele1 < ele2 Then
                            s_count += 1
                        End If
                    End If
                Next
                y(ii).優先順位 = s_count
                ch_pri(i, s_count) = ii
            Next
        Next
    End Sub

#End Region
#Region "補修政策"
    ''' <summary>
    ''' Spends each group's yearly budget greedily in rank order. An element is repaired only if it
    ''' is not yet marked done and its T_cost fits in what is left. An element that does not fit is
    ''' skipped, not a stopping point, so a cheaper element ranked lower can still be funded.
    ''' </summary>
    Private Sub g(ByRef y() As weldavik.elements, ByVal ch_pri(,) As Integer, ByVal it As Integer)

        Dim i As Integer  'グループ
        Dim j, k, s As Integer
        Dim b As Double
        Dim a As Double
        Dim bb As Integer

        For i = 0 To グループ数
            ' 年次予算 is multiplied by 10^4 before it is compared with T_cost. Example: a budget of 3
            ' gives 30000.
            b = 年次予算(it, i) * 10 ^ 4
            For j = 0 To グループ要素数(i)
                ' ch_pri(i, j) turns rank j into the element index, so the group is walked from
                ' rank 0 upward.
                With y(ch_pri(i, j))
                    If .実施判定 = False Then
                        If .T_cost <= b Then
                            For s = 0 To 4
                                bb = 0
                                ' For component s, the units in state k that are due for repair
                                ' move to state level(s, k). Because of +=, any value already in
                                ' repair_go is kept and the new units are added to it.
                                For k = 0 To 4   '_状態遷移確率
                                    bb = .repair(s, k)
                                    .repair_go(s, .level(s, k)) += bb
                                Next
                            Next
                            For s = 0 To 4
                                For k = 0 To 4   '_状態遷移確率
                                    ' Repaired case: the after matrix is built from still,
                                    ' no_repair and the relocated repair_go, while the unrelocated
                                    ' repair matrix is left out.
                                    bb = .still(s, k) + .no_repair(s, k) + .repair_go(s, k)
                                    .after(s, k) = bb
                                Next
                            Next


                            .費消費用 = .T_cost
                            For k = 0 To 4
                                a = .factor_cost(k)
                                .部材別費消費用(k) = a
                            Next
                            .固定費用 = fix_cost
                            ' Lowers the budget left for the rest of this group. Each group starts
                            ' again from its own 年次予算.
                            b = b - .T_cost
                            .実施判定 = True
                        Else
                            ' Unrepaired case: the units due for repair stay in their current
                            ' state, so after = still + repair + no_repair.
                            For s = 0 To 4
                                For k = 0 To 4   '_状態遷移確率
                                    bb = .still(s, k) + .repair(s, k) + .no_repair(s, k)
                                    .after(s, k) = bb
                                Next
                            Next
                        End If
                    Else
                        For s = 0 To 4
                            For k = 0 To 4   '_状態遷移確率
                                bb = .still(s, k) + .repair(s, k) + .no_repair(s, k)
                                .after(s, k) = bb
                            Next
                        Next
                    End If
                End With
            Next
        Next
    End Sub
#End Region
#Region "制約計算"
    ''' <summary>
    ''' Same repair step as g, but the limit is the group's mean state in place of a budget. Before
    ''' each ranked element, 現状は recomputes the mean for year it from 現状計算用, and the element is
    ''' repaired only while that mean is above the year-0 value 状態制約(0). Each element's after is
    ''' then written back into 現状計算用, so the next recomputation sees the effect of every decision
    ''' made so far.
    ''' </summary>
    Private Sub h(ByRef y() As weldavik.elements, ByVal ch_pri(,) As Integer, ByVal it As Integer)

        Dim i As Integer  'グループ
        Dim j, k, s, b As Integer
        Dim a, index, c As Integer
        Dim d As Double
        Dim f As Double
        Dim e As Double
        Dim bb As Integer

        For i = 0 To グループ数
            e = 状態制約(0)
            j = グループ番号(i)
            k = グループ番号(i + 1) - 1

            ' 状態制約(it) is overwritten for each element, so by the end of the group it holds the
            ' mean seen before the last ranked element.
            For s = 0 To グループ要素数(i)
                現状は(it, 状態制約, j, k)
                f = 状態制約(it)
                With y(ch_pri(i, s))
                    If .実施判定 = False Then
                        ' A NaN mean (see 現状は) makes f > e False, so nothing more is repaired in
                        ' that case.
                        If f > e Then
                            For a = 0 To 4
                                index = 0
                                For b = 0 To 4   '_状態遷移確率
                                    index = .repair(a, b)
                                    .repair_go(a, .level(a, b)) += index
                                Next
                            Next
                            For a = 0 To 4
                                For b = 0 To 4   '_状態遷移確率
                                    c = .still(a, b) + .no_repair(a, b) + .repair_go(a, b)
                                    .after(a, b) = c
                                Next
                            Next
                            .費消費用 = .T_cost
                            For b = 0 To 4
                                d = .factor_cost(b)
                                .部材別費消費用(b) = d
                            Next
                            .固定費用 = fix_cost
                            .実施判定 = True

                            ' Writing after back into 現状計算用 in every branch keeps the next mean in
                            ' step with the decisions already made.
                            For a = 0 To 4
                                For b = 0 To 4   '_状態遷移確率
                                    現状計算用(it, ch_pri(i, s), a, b) = .after(a, b)
                                Next
                            Next
                        Else
                            For a = 0 To 4
                                For b = 0 To 4   '_状態遷移確率
                                    c = .still(a, b) + .repair(a, b) + .no_repair(a, b)
                                    .after(a, b) = c
                                Next
                            Next
                            For a = 0 To 4
                                For b = 0 To 4   '_状態遷移確率
                                    現状計算用(it, ch_pri(i, s), a, b) = .after(a, b)
                                Next
                            Next
                        End If
                    Else
                        For a = 0 To 4
                            For b = 0 To 4   '_状態遷移確率
                                c = .still(a, b) + .repair(a, b) + .no_repair(a, b)
                                .after(a, b) = c
                            Next
                        Next
                        For a = 0 To 4
                            For b = 0 To 4   '_状態遷移確率
                                現状計算用(it, ch_pri(i, s), a, b) = .after(a, b)
                            Next
                        Next
                    End If
                End With
            Next
        Next
    End Sub
    ''' <summary>
    ''' Computes the count-weighted mean state index over elements begin to last and all five
    ''' components, and stores it in res(年数). Example: 3 units in state 0 and 1 unit in state 2 give
    ''' (0*3 + 2*1)/4 = 0.5.
    ''' </summary>
    Private Sub 現状は(ByVal 年数 As Integer, ByRef res() As Single, ByVal begin As Integer, ByVal last As Integer)

        Dim i, j, k As Integer     '部材
        Dim wrk_k As Integer
        Dim wrk_mean As Integer
        Dim wrk_bottom As Integer
        With Me


            For i = begin To last
                For j = 0 To 4   'k A4 A3 A22 A2 A1
                    For k = 0 To 4   'k A4 A3 A22 A2 A1
                        wrk_mean += k * 現状計算用(年数, i, j, k)
                        wrk_bottom += 現状計算用(年数, i, j, k)
                    Next
                Next
            Next

            ' Integer "/" is floating-point division in VB, so an empty range gives 0/0 = NaN, not
            ' an exception.
            res(年数) = wrk_mean / wrk_bottom
        End With
    End Sub
#End Region

#Region "初期分布"


    ''' <summary>
    ''' Builds ele from the rows of tbグループ: bridge attributes, sizes per component, initial state
    ''' counts and the policy for each of the five components. data_makes must have filled dv政策,
    ''' 推移対応 and pi first, which is why it is called at the start.
    ''' </summary>
    Private Sub 初期部材分布()
        Dim j As Integer = -1
        Dim ik As Integer
        Dim xx As Boolean = True
        Dim bb(3) As Double

        data_makes()
        ' Unchecked gives the unified unit, and checked (xx is True) gives the upper/lower split
        ' that コンポーネント later acts on.
        Select Case ckコンポーネント単位.Checked
            Case False
                新コンポーネント単位 = "橋梁単位：上下統一"
            Case xx
                新コンポーネント単位 = "橋梁単位：上下分離"
        End Select

        単位数 = tbグループ.Rows.Count - 1
        ' 単位数 is the last index, not a count, so ele holds one element per row.
        ReDim ele(単位数)
        Array.Clear(各部材数, 0, 各部材数.Length)

        For i As Integer = 0 To 単位数

            Dim baa(3) As Double
            Dim n_table(4, 4) As Integer
            ele(i) = New weldavik.elements
            With ele(i)
                .ID = CStr(tbグループ.Rows(i)("橋梁C"))
                .橋梁名 = CStr(tbグループ.Rows(i)("橋梁名"))
                .径間 = CInt(tbグループ.Rows(i)("径間数"))
                .グループ = CStr(tbグループ.Rows(i)("グループ"))
                .最適化手法 = CStr(tbグループ.Rows(i)("最適化手法"))
                .コンポーネント単位 = 新コンポーネント単位
                .再調達価額 = CLng(tbグループ.Rows(i)("再調達価額"))
                .径間番号 = "なし"
                .上下 = "上下"
                .実施判定 = False
                .橋梁面積 = CDbl(tbグループ.Rows(i)("橋面積"))
                .面積(0) = CDbl(tbグループ.Rows(i)("コ床面積"))
                .面積(1) = CDbl(tbグループ.Rows(i)("コ桁面積"))
                .面積(2) = CDbl(tbグループ.Rows(i)("コ下面積"))
                .面積(3) = CDbl(tbグループ.Rows(i)("鋼桁面積"))
                .面積(4) = CDbl(tbグループ.Rows(i)("支承面積"))
                .長さ(0) = CDbl(tbグループ.Rows(i)("コ床長さ"))
                .長さ(1) = CDbl(tbグループ.Rows(i)("コ桁長さ"))
                .長さ(2) = CDbl(tbグループ.Rows(i)("コ下長さ"))
                .長さ(3) = CDbl(tbグループ.Rows(i)("鋼桁長さ"))
                .長さ(4) = CDbl(tbグループ.Rows(i)("支承長さ"))
                .総数(0) = CInt(tbグループ.Rows(i)("コ床総数"))
                .総数(1) = CInt(tbグループ.Rows(i)("コ桁総数"))
                .総数(2) = CInt(tbグループ.Rows(i)("コ下総数"))
                .総数(3) = CInt(tbグループ.Rows(i)("鋼桁総数"))
                .総数(4) = CInt(tbグループ.Rows(i)("支承総数"))



                初期データ選択(選択損傷, tbグループ, n_table, i)
                ' ik is -1 when the element's group is not found in グループ名, and it is used as the
                ' first index of 選択戦略.
                ik = Array.IndexOf(グループ名, .グループ)
                '初期分布　作成
                For ii As Integer = 0 To 4 'コ部材
                    For jj As Integer = 1 To 4  '初期データから****'
                        .before(ii, jj) = n_table(ii, jj)
                    Next
                    ' States 1 to 4 take n_table directly, and state 0 gets the component total
                    ' minus n_table's column 0.
                    .before(ii, 0) = .総数(ii) - n_table(ii, 0)
                    .戦略(ii) = 選択戦略(ik, ii)
                Next

                For ii As Integer = 0 To 4
                    ' Looks for a policy row specific to this bridge first, then falls back to the
                    ' rows whose 橋梁名 is '一般'. Item(0) below needs at least one row to match.
                    dv政策.RowFilter = "橋梁名='" + .橋梁名 + "' and 部材='" + 部材(ii) + "' and 戦略名='" + .戦略(ii) + "' and 損傷形態='" + 選択損傷(ii) + "'"
                    If dv政策.Count = 0 Then
                        dv政策.RowFilter = "橋梁名='一般' and 部材='" + 部材(ii) + "' and 戦略名='" + .戦略(ii) + "' and 損傷形態='" + 選択損傷(ii) + "'"
                    End If
                    ' 推移対応 maps the pattern number to its first index in pi, so .prob holds a pi
                    ' index. It is -1 if the pattern is not loaded.
                    Dim wrk_han As Integer = CInt(dv政策.Item(0)("劣化過程参照ID"))
                    Dim id As Integer = Array.IndexOf(推移対応, wrk_han)
                    .prob(ii) = id
                    ' State 0 has no repair cost and keeps level 0.
                    .cost(ii, 0) = 0
                    .level(ii, 0) = 0
                    Dim mm As Integer = 0
                    ' Chooses between the average-cost columns and the discounted-present-value
                    ' columns. If 判定方法 matches neither, only the state-0 cost and level are set.
                    Select Case dv政策.Item(0)("判定方法")
                        Case "平均費用法"
                            ' Column index k in cost, level and 補修name matches rank(k), so index 1
                            ' reads the "４" fields and index 4 reads the "１" fields.
                            .cost(ii, 1) = CDbl(dv政策.Item(mm)("平均修費４"))
                            .cost(ii, 2) = CDbl(dv政策.Item(mm)("平均修費３"))
                            .cost(ii, 3) = CDbl(dv政策.Item(mm)("平均修費２"))
                            .cost(ii, 4) = CDbl(dv政策.Item(mm)("平均修費１"))

                            .level(ii, 1) = CInt(dv政策.Item(mm)("平均４水準"))
                            .level(ii, 2) = CInt(dv政策.Item(mm)("平均３水準"))
                            .level(ii, 3) = CInt(dv政策.Item(mm)("平均２水準"))
                            .level(ii, 4) = CInt(dv政策.Item(mm)("平均１水準"))

                            .補修name(ii, 1) = CStr(dv政策.Item(mm)("平均政策４"))
                            .補修name(ii, 2) = CStr(dv政策.Item(mm)("平均政策３"))
                            .補修name(ii, 3) = CStr(dv政策.Item(mm)("平均政策２"))
                            .補修name(ii, 4) = CStr(dv政策.Item(mm)("平均政策１"))

                            .LCC(ii, 0) = CDbl(dv政策.Item(mm)("LCCAOK"))
                            .LCC(ii, 1) = CDbl(dv政策.Item(mm)("LCCA4"))
                            .LCC(ii, 2) = CDbl(dv政策.Item(mm)("LCCA3"))
                            .LCC(ii, 3) = CDbl(dv政策.Item(mm)("LCCA2"))

                            .ave(ii, 0) = CDbl(dv政策.Item(mm)("平均費用"))
                            .ave(ii, 1) = CDbl(dv政策.Item(mm)("相対費用４"))
                            .ave(ii, 2) = CDbl(dv政策.Item(mm)("相対費用３"))
                            .ave(ii, 3) = CDbl(dv政策.Item(mm)("相対費用２"))

                        Case "割引現在価値法"
                            .cost(ii, 1) = CDbl(dv政策.Item(mm)("割引修費４"))
                            .cost(ii, 2) = CDbl(dv政策.Item(mm)("割引修費３"))
                            .cost(ii, 3) = CDbl(dv政策.Item(mm)("割引修費２"))
                            .cost(ii, 4) = CDbl(dv政策.Item(mm)("割引修費１"))

                            .level(ii, 1) = CInt(dv政策.Item(mm)("割引４水準"))
                            .level(ii, 2) = CInt(dv政策.Item(mm)("割引３水準"))
                            .level(ii, 3) = CInt(dv政策.Item(mm)("割引２水準"))
                            .level(ii, 4) = CInt(dv政策.Item(mm)("割引１水準"))

                            .補修name(ii, 1) = CStr(dv政策.Item(mm)("割引政策４"))
                            .補修name(ii, 2) = CStr(dv政策.Item(mm)("割引政策３"))
                            .補修name(ii, 3) = CStr(dv政策.Item(mm)("割引政策２"))
                            .補修name(ii, 4) = CStr(dv政策.Item(mm)("割引政策１"))


                            .LCC(ii, 0) = CDbl(dv政策.Item(mm)("LCCOK"))
                            .LCC(ii, 1) = CDbl(dv政策.Item(mm)("LCC4"))
                            .LCC(ii, 2) = CDbl(dv政策.Item(mm)("LCC3"))
                            .LCC(ii, 3) = CDbl(dv政策.Item(mm)("LCC2"))

                            .ave(ii, 0) = CDbl(dv政策.Item(mm)("平均費用D"))
                            .ave(ii, 1) = CDbl(dv政策.Item(mm)("相対費用４D"))
                            .ave(ii, 2) = CDbl(dv政策.Item(mm)("相対費用３D"))
                            .ave(ii, 3) = CDbl(dv政策.Item(mm)("相対費用２D"))
                    End Select
                Next

            End With

        Next
    End Sub



#End Region


#Region "データーメイク"

    ''' <summary>
    ''' Runs once, guarded by 初期データ: it fills the tables, builds 推移対応 and pi from 劣化過程, and then
    ''' prepares dv政策 for the policy lookups in 初期部材分布.
    ''' </summary>
    Private Sub data_makes()
        Dim s As String
        Dim xx As Integer
        Dim max_han As Integer
        Dim now_j, next_j, han As Integer
        Dim j As Integer
        Dim jk As Integer
        Dim str As String
        If 初期データ = False Then
            ocnsimul = New OleDbConnection()
            ocn推移政策 = New OleDbConnection()

            ocnsimul.ConnectionString = "Provider = Microsoft.Jet.OLEDB.4.0;Data Source =" & "C:\Program Files\BMS_1\data_source\simulation.mdb"
            ocn推移政策.ConnectionString = "Provider = Microsoft.Jet.OLEDB.4.0;Data Source =" & "C:\Program Files\BMS_1\data_source\dbams-o.mdb"
            inputテーブル()

            dv推移 = New DataView()

            dv推移.Table = tb推移
            ' Filtering on 損傷度='OK' gives one view row per pattern, and its order sets each
            ' pattern's index in 推移対応 and pi.
            dv推移.RowFilter = "損傷度='OK'"

            max_han = dv推移.Count - 1
            ReDim 推移対応(max_han)
            For xx = 0 To max_han
                推移対応(xx) = CInt(dv推移(xx).Item("パターン整理番号"))
            Next

            ReDim pi(max_han, 4, 4)

            Array.Clear(pi, 0, pi.Length)

            For han = 0 To max_han

                ' Within a pattern, view row jk is read as the transition row of the jk-th state.
                dv推移.RowFilter = "パターン整理番号='" + 推移対応(han).ToString + "'"
                s = CStr(dv推移.Item(0)("部材"))
                str = CStr(dv推移.Item(0)("損傷形態"))
                ' For each state except the last, 健全度に変換 turns the 1-based state into a 0-based pi
                ' index. Only targets at the same or a later position are filled, so all other
                ' entries stay 0 from the Array.Clear.
                For jk = 0 To 健全度状態数(s, str) - 1 - 1
                    now_j = 健全度に変換(s, str, jk + 1) - 1
                    For next_j = jk To 健全度状態数(s, str) - 1
                        j = 健全度に変換(s, str, next_j + 1) - 1
                        pi(han, now_j, j) = CDbl(dv推移(jk)(rank(j)))
                    Next
                Next
                ' State 4 always stays in state 4.
                pi(han, 4, 4) = 1

            Next
            ' tb推移 is released once pi is built, and after this only pi and 推移対応 carry the
            ' transition data.
            dv推移.Dispose()
            tb推移.Dispose()
            dv政策 = New DataView()

            dv政策.Table = tb政策

            初期データ = True
        End If
    End Sub
#End Region
#Region "コンポーネント変換"

    ''' <summary>
    ''' Fills c_ele from ele according to 新コンポーネント単位, then copies the chosen damage forms and the
    ''' selected priority rule. 総径間数 is added to, not reset, so repeated calls keep adding to it.
    ''' </summary>
    Public Sub コンポーネント(ByRef c_ele() As weldavik.elements) 'public!!!!!!!!!!!!
        Dim i, ji, k As Integer
        Dim yy As Integer
        Dim ni(4, 4) As Integer
        Dim cou As String
        For i = 0 To 単位数
            総径間数 = 総径間数 + ele(i).径間
        Next
        cou = 新コンポーネント単位
        Select Case cou
            Case "橋梁単位：上下分離"
                ji = 0
                ' In split mode bridge i becomes entries 2i (上) and 2i+1 (下), and 単位数 becomes the
                ' new last index 2*単位数+1.
                ReDim c_ele(単位数 * 2 + 1)
                Array.Clear(c_ele, 0, c_ele.Length)
                For i = 0 To 単位数
                    c_ele(ji) = New weldavik.elements
                    移し変え_f(ele, i, c_ele, ji)
                    移し変え_com(ele, i, c_ele, ji)
                    ' Each half gets half of the copied 再調達価額. CLng rounds halves to even, so 5
                    ' gives 2 for each half.
                    c_ele(ji).再調達価額 = CLng(c_ele(ji).再調達価額 / 2)
                    c_ele(ji).上下 = "上"
                    ji = ji + 1

                    c_ele(ji) = New weldavik.elements

                    移し変え_f(ele, i, c_ele, ji)
                    移し変え_com(ele, i, c_ele, ji)
                    c_ele(ji).上下 = "下"
                    c_ele(ji).再調達価額 = CLng(c_ele(ji).再調達価額 / 2)
                    ji = ji + 1
                Next
                単位数 = 単位数 * 2 + 1
            ' In unified mode entries keep their indices and 単位数 does not change.
            Case "橋梁単位：上下統一"
                ReDim c_ele(単位数)
                Array.Clear(c_ele, 0, c_ele.Length)
                For i = 0 To 単位数
                    c_ele(i) = New weldavik.elements
                    移し変え_f(ele, i, c_ele, i)
                    移し変え_com(ele, i, c_ele, i)
                Next
        End Select
        選択損傷.CopyTo(新選択損傷, 0)
        新決定則 = CStr(cb_pri.SelectedItem)
    End Sub
#End Region
#Region "データ受け取り"

    ''' <summary>
    ''' Fills dssimulation with the damage table, the deterioration table and the policy table,
    ''' using column lists from the item functions. xx is the last index, so the lists hold 7, 10
    ''' and 47 names.
    ''' </summary>
    Private Sub inputテーブル()
        Dim s As String
        Dim item(), type() As String
        Dim xx As Integer
        s = "部材損傷度"
        xx = 6
        oda初期分布 = New OleDbDataAdapter
        ReDim item(xx), type(xx)
        初期分布項目(item, type, xx)
        data_fill(oda初期分布, ocnsimul, dssimulation, tb初期分布, s, item, type, xx)

        s = "劣化過程"
        xx = 9
        oda推移 = New OleDbDataAdapter
        ReDim item(xx), type(xx)
        推移確率データ項目(item, type)
        data_fill(oda推移, ocn推移政策, dssimulation, tb推移, s, item, type, xx)

        ' A failure while filling the group adapter is shown in a message box, and loading goes
        ' on.
        Try
            ocnグループ.Open()
            odaグループ.Fill(dssimulation, s)
            ocnグループ.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        s = "最適修繕政策"
        xx = 46
        oda政策 = New OleDbDataAdapter
        ReDim item(xx), type(xx)
        補修政策データ項目(item, type)
        data_fill(oda政策, ocn推移政策, dssimulation, tb政策, s, item, type, xx)
    End Sub

#Region "初期値"
    ''' <summary>
    ''' Column names and types for 部材損傷度, written into indices 0 to 6.
    ''' </summary>
    Private Sub 初期分布項目(ByRef member() As String, ByRef type() As String, ByVal n As Integer)
        member(0) = "橋梁コード"
        type(0) = "文字型"
        member(1) = "橋梁名称"
        type(1) = "文字型"
        member(2) = "径間番号"
        type(2) = "文字型"
        member(3) = "部材番号"
        type(3) = "文字型"
        member(4) = "部材大区分"
        type(4) = "文字型"
        member(5) = "部材小区分"
        type(5) = "文字型"
        member(6) = "損傷度"
        type(6) = "整数"
    End Sub
#End Region
#Region "推移確率データ"
    ''' <summary>
    ''' Column names and types for 劣化過程, and it also fills rank. rank holds the state columns
    ''' without brackets, which is how data_makes reads pi values by state index.
    ''' </summary>
    Private Sub 推移確率データ項目(ByRef member() As String, ByRef type() As String)
        Dim i As Integer
        i = 0
        member(i) = "パターン整理番号"
        type(i) = "整数"
        i = i + 1
        member(i) = "パターン名"
        type(i) = "文字型"
        i = i + 1
        member(i) = "部材"
        type(i) = "文字型"
        i = i + 1
        member(i) = "損傷形態"
        type(i) = "文字型"
        i = i + 1
        member(i) = "損傷度"
        type(i) = "文字型"
        i = i + 1
        member(i) = "OK"
        type(i) = "単精度小数"
        i = i + 1
        member(i) = "[4]"
        type(i) = "単精度小数"
        i = i + 1
        member(i) = "[3]"
        type(i) = "単精度小数"
        i = i + 1
        member(i) = "[2]"
        type(i) = "単精度小数"
        i = i + 1
        member(i) = "[1]"
        type(i) = "単精度小数"
        ' rank(k) is the column for state index k: 0 is OK, then the labels go from 4 down to 1 as
        ' the index rises.
        rank(0) = "OK"
        rank(1) = "4"
        rank(2) = "3"
        rank(3) = "2"
        rank(4) = "1"
    End Sub
#End Region
#End Region
End Class
