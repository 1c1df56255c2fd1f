' Loads a stored simulation result table into o_ele, a (year, unit) array, then sums the units
' into yearly series and draws them as cost, accounting and damage charts. A load (bt既存読込) fills
' o_ele through インプットシミュレーション結果 and calls chart_data(True). That call sums every unit, rebuilds
' the priority table in dssimulation and enables the result buttons. bt抽出 narrows the sums to a
' group or one bridge by filling 抽出行列 and 抽出単位数, then calls chart_data(False). The chart handlers
' only read the form-level arrays that chart_data ReDims and fills, so they depend on chart_data
' having run. 補修政策データ項目 separately writes a fixed list of field names with type labels.
Partial Public Class シミュレーション
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes 47 name and type-label pairs, indices 0 to 46, into the caller's arrays in a fixed
    ''' order. The arrays must already hold at least 47 elements, or the fill ends with an
    ''' IndexOutOfRangeException. Every line but the last advances p, so p ends at 46.
    ''' </summary>
    Private Sub 補修政策データ項目(ByRef member() As String, ByRef type() As String)
        Dim p As Integer = 0

        'フィールドの定義
        member(p) = "橋梁名" : type(p) = "文字型" : p += 1
        member(p) = "劣化過程参照ID" : type(p) = "整数" : p += 1
        member(p) = "部材" : type(p) = "文字型" : p += 1
        member(p) = "損傷形態" : type(p) = "文字型" : p += 1
        member(p) = "判定方法" : type(p) = "文字型" : p += 1

        member(p) = "平均４水準" : type(p) = "整数" : p += 1
        member(p) = "平均３水準" : type(p) = "整数" : p += 1
        member(p) = "平均２水準" : type(p) = "整数" : p += 1
        member(p) = "平均１水準" : type(p) = "整数" : p += 1

        member(p) = "平均修費４" : type(p) = "単精度小数" : p += 1
        member(p) = "平均修費３" : type(p) = "単精度小数" : p += 1
        member(p) = "平均修費２" : type(p) = "単精度小数" : p += 1
        member(p) = "平均修費１" : type(p) = "単精度小数" : p += 1
        member(p) = "平均費用" : type(p) = "単精度小数" : p += 1

        member(p) = "相対費用４" : type(p) = "単精度小数" : p += 1
        member(p) = "相対費用３" : type(p) = "単精度小数" : p += 1
        member(p) = "相対費用２" : type(p) = "単精度小数" : p += 1

        member(p) = "割引４水準" : type(p) = "整数" : p += 1
        member(p) = "割引３水準" : type(p) = "整数" : p += 1
        member(p) = "割引２水準" : type(p) = "整数" : p += 1
        member(p) = "割引１水準" : type(p) = "整数" : p += 1

        member(p) = "割引修費４" : type(p) = "単精度小数" : p += 1
        member(p) = "割引修費３" : type(p) = "単精度小数" : p += 1
        member(p) = "割引修費２" : type(p) = "単精度小数" : p += 1
        member(p) = "割引修費１" : type(p) = "単精度小数" : p += 1

        member(p) = "平均費用D" : type(p) = "単精度小数" : p += 1
        member(p) = "相対費用４D" : type(p) = "単精度小数" : p += 1
        member(p) = "相対費用３D" : type(p) = "単精度小数" : p += 1
        member(p) = "相対費用２D" : type(p) = "単精度小数" : p += 1

        member(p) = "LCCOK" : type(p) = "財務型" : p += 1
        member(p) = "LCC4" : type(p) = "財務型" : p += 1
        member(p) = "LCC3" : type(p) = "財務型" : p += 1
        member(p) = "LCC2" : type(p) = "財務型" : p += 1

        member(p) = "LCCAOK" : type(p) = "財務型" : p += 1
        member(p) = "LCCA4" : type(p) = "財務型" : p += 1
        member(p) = "LCCA3" : type(p) = "財務型" : p += 1
        member(p) = "LCCA2" : type(p) = "財務型" : p += 1

        member(p) = "平均政策４" : type(p) = "文字型" : p += 1
        member(p) = "平均政策３" : type(p) = "文字型" : p += 1
        member(p) = "平均政策２" : type(p) = "文字型" : p += 1
        member(p) = "平均政策１" : type(p) = "文字型" : p += 1
        member(p) = "割引政策４" : type(p) = "文字型" : p += 1
        member(p) = "割引政策３" : type(p) = "文字型" : p += 1
        member(p) = "割引政策２" : type(p) = "文字型" : p += 1
        member(p) = "割引政策１" : type(p) = "文字型" : p += 1
        member(p) = "戦略名" : type(p) = "文字型" : p += 1
        member(p) = "戦略ID" : type(p) = "整数"
    End Sub
#Region "既存読込み"
    ''' <summary>
    ''' oldtable is replaced only when the existing-result radio is chosen and the list selection
    ''' differs from it. An empty new choice shows a prompt and stops before anything loads.
    ''' Pressing again with the same selection reloads the same table.
    ''' </summary>
    Private Sub bt既存読込_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt既存読込.Click
        If rbold.Checked = True Then
            If oldtable <> lbox既存テーブル.SelectedItem Then
                oldtable = lbox既存テーブル.SelectedItem
                If oldtable = "" Then
                    MessageBox.Show("表示する既存シミュレーション結果を選択してください")
                    Exit Sub
                End If
            End If
        End If
        インプットシミュレーション結果()
        コンボボックス()
        chart_data(True)

        ' bl_formenable is False, so each Not sets Enabled to True, and all six result buttons
        ' become usable once the data is loaded and charted.
        Dim bl_formenable As Boolean = False
        bt既存読込.Enabled = Not bl_formenable
        bt損傷度分布.Enabled = Not bl_formenable
        bt費用分布.Enabled = Not bl_formenable
        bt実施状況.Enabled = Not bl_formenable
        bt会計.Enabled = Not bl_formenable
        bt優先順位.Enabled = Not bl_formenable
    End Sub
#End Region

#Region "既存読込みの時"
    ''' <summary>
    ''' Reloads the table named by oldtable into tbchart and rebuilds o_ele from it. 経年アウトプット項目
    ''' first fills the 193-slot (0 to 192) index and member arrays, which go to data_fill together
    ''' with nrecord, the adapter, the connection and the dataset.
    ''' </summary>
    Private Sub インプットシミュレーション結果()
        ' A table already in the dataset is read again, so o_ele always holds the chosen result.
        If dssimulation.Tables.Contains(oldtable) Then dssimulation.Tables.Remove(oldtable)

        Dim i_term As Integer
        Dim nrecord As Integer = 192
        Dim eIndex(nrecord) As String
        Dim eMember(nrecord) As String
        Dim record1 As Integer
        Dim record2 As Integer

        Call 経年アウトプット項目(eIndex, eMember)
        Call data_fill(odachart, ocnChart, dssimulation, tbchart, _
                        oldtable, eIndex, eMember, nrecord)
        ' o_ele is indexed (year, unit), with years 0 to term and units 0 to 単位数, and starts from
        ' default values before the rows are entered.
        ReDim o_ele(term, 単位数)
        Array.Clear(o_ele, 0, o_ele.Length)
        '=============  データセット  ================================================
        i_term = 0
        '=============  データセット  ================================================
        With tbchart
            ' Reads (単位数 + 1) * term rows, one per unit per year. For example, 3 units over 10
            ' years read rows 0 to 29, so tbchart must hold at least that many. Each row's 年度 and
            ' ID go to 既存データ入力 together with o_ele and the row index.
            For i_term = 0 To (単位数 + 1) * term - 1
                record1 = .Rows(i_term).Item("年度")
                record2 = .Rows(i_term).Item("ID")
                Call 既存データ入力(o_ele, record1, record2, tbchart, i_term)
            Next i_term
        End With

    End Sub
#End Region

#Region "橋梁シミュ"
    ''' <summary>
    ''' Chooses which units the charts sum: their o_ele unit indices go in 抽出行列, with 抽出単位数 as the
    ''' last used index, and chart_data(False) then redraws. Unit attributes come from year 1 of
    ''' o_ele, and 記録ID is used directly as the unit index in chart_data.
    ''' </summary>
    Private Sub bt抽出_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt抽出.Click
        Dim i_print_unit As Integer
        Dim cons As Integer
        Dim n上下 As Boolean = False
        Dim no下 As Boolean = False
        Dim i_kasho As Integer
        Dim remember As Integer
        Dim rb As Boolean = True

        ' rb is True, so the condition parses as (rb = rbグループ.Checked) = True and holds exactly
        ' when rbグループ is checked.
        If rb = rbグループ.Checked = True Then
            ' Every unit of the chosen group.
            ReDim 抽出行列(単位数)
            抽出単位数 = -1
            ' Every unit's year-1 group is compared with the combo selection. 抽出単位数 ends as the
            ' match count minus one, so it is -1 when nothing matches and chart_data then sums no
            ' unit.
            For i_kasho = 0 To 単位数
                If o_ele(1, i_kasho).グループ = cb_group.SelectedItem Then
                    抽出単位数 = 抽出単位数 + 1
                    抽出行列(抽出単位数) = o_ele(1, i_kasho).記録ID
                End If
            Next i_kasho
        Else
            ' cons is the last index of 抽出行列: 1 when both upper and lower structures are wanted,
            ' else 0. n上下 asks for the upper part and no下 for the lower, and any choice other than
            ' the two named ones means lower only.
            If rb個別橋梁.Checked = True Then
                cons = 0
                If cb上下.SelectedItem = "上部工＆下部工" Then
                    cons = 1
                    n上下 = True
                    no下 = True
                ElseIf cb上下.SelectedItem = "上部工" Then
                    n上下 = True
                Else
                    no下 = True
                End If

                抽出単位数 = cons
                ReDim 抽出行列(抽出単位数)
                i_print_unit = 0
                Select Case 新コンポーネント単位
                    ' Upper and lower parts are separate units, and the first unit with the chosen
                    ' name and the matching 上下 mark is taken. If none matches, remember keeps its
                    ' earlier value: 0 at first, or the upper unit's ID during the lower search.
                    Case Is = "橋梁単位：上下分離"

                        If n上下 = True Then
                            For i_kasho = 0 To 単位数
                                If (o_ele(1, i_kasho).橋梁名 = cb橋梁名.SelectedItem) Then
                                    If o_ele(1, i_kasho).上下 = "上" Then
                                        remember = o_ele(1, i_kasho).記録ID
                                        Exit For
                                    End If
                                End If
                            Next i_kasho
                            抽出行列(i_print_unit) = remember
                            ' Moves to slot 1 so that, with both parts selected, the lower unit
                            ' follows the upper one.
                            i_print_unit = i_print_unit + 1
                        End If


                        If no下 = True Then
                            For i_kasho = 0 To 単位数
                                If (o_ele(1, i_kasho).橋梁名 = cb橋梁名.SelectedItem) Then
                                    If o_ele(1, i_kasho).上下 = "下" Then
                                        remember = o_ele(1, i_kasho).記録ID
                                        Exit For
                                    End If
                                End If
                            Next i_kasho
                            抽出行列(i_print_unit) = remember
                        End If

                    ' Upper and lower share one unit, so the first unit whose name matches is
                    ' taken.
                    Case Is = "橋梁単位：上下統一"

                        For i_kasho = 0 To 単位数
                            If o_ele(1, i_kasho).橋梁名 = cb橋梁名.SelectedItem Then
                                remember = o_ele(1, i_kasho).記録ID
                                Exit For
                            End If
                        Next i_kasho
                        抽出行列(i_print_unit) = remember
                        ' A bridge is one unit here, whatever cb上下 shows.
                        抽出単位数 = 0

                End Select

            End If
        End If

        Call chart_data(False)

    End Sub


    ''' <summary>
    ''' Sums the per-unit values of units 抽出行列(0 to 抽出単位数) into the form-level yearly arrays that
    ''' the chart handlers read. Each result array is ReDimmed first, so every call starts from
    ''' zero. With all判定 True it first lists every unit, and at the end rebuilds the priority table
    ''' and enables the buttons.
    ''' </summary>
    Public Sub chart_data(ByVal all判定 As Boolean)

        Dim i_ele As Integer
        Dim id As Integer
        Dim i_ken As Integer
        Dim i_bu As Integer
        Dim i_yr As Integer

        Dim i_order As Integer 'ループで順位を入力するための変数

        '----------積み上げ型棒グラフの作成------------------
        ReDim 新平均全健全度分布(term, 4)
        ' Shapes are (year, index, level) and (year, level). Row 0 stays zero because years run
        ' from 1, and the middle index of the first array is what the damage chart selects with
        ' 部材種番号.
        ReDim 新平均個健全度分布(term, 4, 4)

        ReDim 全数(4)
        ReDim 平均実施数(term)
        ReDim 平均対象数(term)

        ReDim 資産価額(term)
        ReDim 普通繰入額(term)
        ReDim 不足繰入額(term)
        ReDim 普通引当金(term)
        ReDim 不足引当金(term)


        ' Column 0 takes the fixed cost and columns 1 to 5 the five 部材別費消費用 entries, matching the
        ' six legends of the cost chart.
        ReDim 平均補修費用(term, 5)

        '整数値には初期値0が設定される。
        '既に宣言されている場合にはeleの初期化はClearする。
        Array.Clear(平均補修費用, 0, 平均補修費用.Length)

        If all判定 = True Then
            ReDim 抽出行列(単位数)
            抽出単位数 = 単位数
            For i_ele = 0 To 単位数
                抽出行列(i_ele) = i_ele
            Next i_ele
        End If
        ' id is the o_ele unit index taken from 抽出行列. Every accumulation below is a plain sum over
        ' the chosen units; nothing is divided, whatever the 平均 names say.
        For i_ele = 0 To 抽出単位数 Step 1
            id = 抽出行列(i_ele)
            For i_yr = 1 To term Step 1
                '----健全度分布----
                For i_ken = 0 To 4 Step 1
                    ' The full distribution adds over the first index of before, leaving one total
                    ' per level, while the per-index distribution keeps both indices.
                    For i_bu = 0 To 4 Step 1

                        新平均個健全度分布(i_yr, i_ken, i_bu) = 新平均個健全度分布(i_yr, i_ken, i_bu) + o_ele(i_yr, id).before(i_ken, i_bu)
                        新平均全健全度分布(i_yr, i_bu) = 新平均全健全度分布(i_yr, i_bu) + _
                                                            o_ele(i_yr, id).before(i_ken, i_bu)

                    Next i_bu
                Next i_ken

            Next i_yr

            '----全数----
            For i_ken = 0 To 4 Step 1
                全数(i_ken) = 全数(i_ken) + o_ele(1, id).総数(i_ken)
            Next i_ken
            ' 全数 above takes 総数 from year 1 only, once per unit, while costs are summed for every
            ' year. 部材別費消費用(k) goes to column k + 1 and 固定費用 to column 0.
            For i_yr = 1 To term
                '----平均費用---- 
                '----金額1----
                For i_bu = 1 To 5 Step 1
                    平均補修費用(i_yr, i_bu) = 平均補修費用(i_yr, i_bu) _
                    + o_ele(i_yr, id).部材別費消費用(i_bu - 1)
                Next i_bu
                '-----項目0----
                平均補修費用(i_yr, 0) = 平均補修費用(i_yr, 0) + o_ele(i_yr, id).固定費用
            Next i_yr
            ' 資産価額 weights each count in 総数 by column 4 of the same row of that year's cost table.
            ' The four transfer and reserve series are straight sums.
            For i_yr = 1 To term

                With o_ele(i_yr, id)

                    '---資産価額
                    For i_ken = 0 To 4 Step 1
                        資産価額(i_yr) = 資産価額(i_yr) + .cost(i_ken, 4) * .総数(i_ken)
                    Next i_ken
                    '---普通繰入額---
                    普通繰入額(i_yr) = 普通繰入額(i_yr) + .維持補修引当金繰入額
                    '---不足繰入額---
                    不足繰入額(i_yr) = 不足繰入額(i_yr) + .不足維持補修引当金繰入額
                    '---普通引当額---
                    普通引当金(i_yr) = 普通引当金(i_yr) + .繰延維持補修引当金
                    '---不足引当額---
                    不足引当金(i_yr) = 不足引当金(i_yr) + .不足繰延維持補修引当金
                End With
            Next
            '平均実施数、平均対象数
            For i_yr = 1 To term Step 1
                平均実施数(i_yr) = 平均実施数(i_yr) + o_ele(i_yr, id).実施数
                平均対象数(i_yr) = 平均対象数(i_yr) + o_ele(i_yr, id).対象数
                総部材数 = 総部材数 + o_ele(i_yr, id).対象数
            Next i_yr
        Next i_ele

        ' Runs only on a full load, so the priority table always covers every unit, whatever
        ' extraction was made before.
        If all判定 = True Then

            '----優先順位表データベース作成-----
            If bl優先順位テーブル = False Then
                ' A False flag means the table is already in dssimulation from an earlier call.
                ' DataTableCollection.Remove throws when the name is absent, so the flag must be
                ' True before the first call.
                dssimulation.Tables.Remove("優先順位テーブル")
            End If
            dssimulation.Tables.Add("優先順位テーブル")
            dssimulation.Tables("優先順位テーブル").Clear()
            ' The DataTable created here is replaced on the next line, so tb優先順位 refers to the
            ' table held by dssimulation, and rows added to it appear there.
            tb優先順位 = New DataTable
            tb優先順位 = dssimulation.Tables("優先順位テーブル")
            ' Fill loads into the new, empty table and gives it the columns of the adapter's
            ' query, which the NewRow calls below rely on.
            oda優先.Fill(dssimulation, "優先順位テーブル")
            ' my_record maps rank slot to unit index. It is rebuilt for each year and reused
            ' between years without being cleared.
            Dim my_record(単位数) As Integer
            Dim i_top As Integer
            Dim dr_order As DataRow
            For i_yr = 1 To term Step 1
                For i_ele = 0 To 単位数 Step 1
                    ' Turns rank into unit index for the year, so the rows below come out in rank
                    ' order. 優先順位 is the rank within the unit's group, and the units of a group
                    ' stand together from i_top, so each group's rows follow in its rank order. For
                    ' example, ranks (1, 0, 0) for units 0 to 2 in groups (A, A, B) give my_record =
                    ' (1, 0, 2).
                    If i_ele = 0 OrElse o_ele(i_yr, i_ele).グループ <> o_ele(i_yr, i_ele - 1).グループ Then i_top = i_ele
                    ' i_top + 優先順位 must stay within 0 to 単位数, which holds when each group's ranks
                    ' run from 0 up to its size minus one.
                    my_record(i_top + o_ele(i_yr, i_ele).優先順位) = i_ele
                Next
                ' Adds one row per rank slot per year, term × (単位数 + 1) rows in all, and stores 順位
                ' one-based.
                For i_order = 0 To 単位数 Step 1
                    dr_order = tb優先順位.NewRow
                    With o_ele(i_yr, my_record(i_order))
                        dr_order.Item("年度") = i_yr
                        dr_order.Item("順位") = .優先順位 + 1
                        dr_order.Item("橋梁コード") = .ID
                        dr_order.Item("橋梁名") = .橋梁名
                        dr_order.Item("上下") = .上下
                        dr_order.Item("径間番号") = .径間番号
                        dr_order.Item("判定値") = .判定値
                        dr_order.Item("費用") = .T_cost
                        dr_order.Item("補修実施") = .実施判定.ToString
                    End With
                    tb優先順位.Rows.Add(dr_order)
                Next i_order
            Next i_yr
            ' Marks the table as present, so the next full load removes it before adding it again.
            bl優先順位テーブル = False
            Call 抽出(False)

            Call ボタン(True)
            bldata = True

        End If

    End Sub
#End Region

#Region "費用分布"

    ''' <summary>
    ''' Shows the yearly cost chart as a modal dialog. It draws the current 平均補修費用, so it reflects
    ''' whichever units chart_data summed last.
    ''' </summary>
    Private Sub bt費用分布_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt費用分布.Click
        Dim chartkeishiyou As New 経年的費消費用

        Call 費消費用グラフ(chartkeishiyou.Chart_cost, term)
        chartkeishiyou.Chart_cost.Size = New System.Drawing.Size(644, 407)
        chartkeishiyou.Text = "経年的費消費用"
        chartkeishiyou.ShowDialog()
        chartkeishiyou = Nothing

    End Sub

    ''' <summary>
    ''' Draws 平均補修費用 as a stacked bar chart with one row per year (1 to nterm) and six columns.
    ''' Values are divided by 10^4 to match the 万円 axis label, and the Y maximum is rounded up to a
    ''' single leading digit.
    ''' </summary>
    Private Sub 費消費用グラフ(ByRef chart As AxMSChart20Lib.AxMSChart, ByVal nterm As Integer)

        Dim i_bu As Integer
        Dim i_item As Integer
        Const nitem As Integer = 5
        Dim chartname As String = "経年的費消費用"
        Dim Xlabel As String = "（年）"
        Dim Ylabel As String = "万円"
        Dim legend(5) As String
        Dim sum As Integer
        Dim item As Integer
        Dim shuu As Integer
        Dim keta As Integer

        legend(0) = "固定費用"
        legend(1) = "コンクリート床版"
        legend(2) = "コンクリート桁"
        legend(3) = "コンクリート下部工"
        legend(4) = "鋼桁"
        legend(5) = "支承"

        With chart

            .chartType = MSChart20Lib.VtChChartType.VtChChartType2dBar
            .SeriesType = MSChart20Lib.VtChSeriesType.VtChSeriesType2dBar
            ''''''''''''''''''''''''''''''''''''''

            .Stacking = True
            '凡例

            With .Legend.Location
                .Visible = True
                .LocationType = MSChart20Lib.VtChLocationType.VtChLocationTypeBottom
            End With

            ' With six columns, chart column c shows cost column c - 1 under legend(c - 1), and
            ' row r shows year r.
            .ColumnCount = nitem + 1
            .RowCount = nterm

            Call chartform(chart, chartname, Xlabel, Ylabel)

            For i_item = 1 To .ColumnCount
                .DataGrid.ColumnLabel(i_item, 1) = legend(i_item - 1)
            Next i_item


            For i_bu = 1 To nterm

                .Row = i_bu
                For i_item = 1 To .ColumnCount
                    .Column = i_item
                    .Data = 平均補修費用(i_bu, i_item - 1) / 10 ^ 4
                Next i_item
            Next i_bu

            Dim color As MSChart20Lib.VtColor
            For i_item = 1 To .ColumnCount

                ' DataPoints(-1) addresses the whole series, so one fill colour is set per column,
                ' in legend order.
                color = .Plot.SeriesCollection(i_item).DataPoints(-1).Brush.FillColor
                color.Automatic = False
                Select Case i_item
                    Case Is = 1
                        color.Set(153, 153, 153)
                    Case Is = 2
                        color.Set(204, 255, 0)
                    Case Is = 3
                        color.Set(51, 255, 0)
                    Case Is = 4
                        color.Set(51, 153, 255)
                    Case Is = 5
                        color.Set(153, 153, 255)
                    Case Is = 6
                        color.Set(255, 0, 0)
                End Select
            Next i_item

            '----最大目盛----
            sum = -1
            ' Finds the tallest stack. item is an Integer, so each addition rounds to a whole 万円;
            ' for example, 0.6 + 0.6 becomes 1 and then 2.
            For i_bu = 1 To nterm
                item = 0
                For i_item = 1 To .ColumnCount
                    item = item + 平均補修費用(i_bu, i_item - 1) / 10 ^ 4
                Next i_item

                If sum < item Then sum = item
            Next i_bu

            '----
            If sum = 0 Then
                ' Log10(0) is negative infinity, which cannot become an Integer, so an all-zero
                ' chart scales to 1.
                sum = 1
            End If

            ' Rounds up to the next leading digit. A tallest stack of 3,456 gives shuu 3 and keta
            ' 3, so the maximum is 4 × 1000 = 4000 with keta + 1 = 4 major divisions of 1000 each.
            shuu = Int(Math.Log10(sum))
            keta = Int(sum / (10 ^ shuu))

            sum = Int(sum / (10 ^ shuu))
            sum = sum + 1

            sum = sum * (10 ^ shuu)


            With .Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdY).ValueScale
                .Auto = False
                .Maximum = sum
                .MajorDivision = keta + 1
            End With

        End With

    End Sub
#End Region

#Region "会計シミュレーション"
    ''' <summary>
    ''' The selection dialog closes first, and its rbグラフ option then picks the graph or the trial
    ''' balance. The dialog's result value is not read.
    ''' </summary>
    Private Sub bt会計シミュレーション_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt会計.Click
        Dim chartkeishiyou As New 会計シミュレーション
        Dim koufitype As New 会計データ選択
        Dim zanhyou As New シミュ残高試算表
        Dim koufimark As Boolean

        Call koufitype.ShowDialog()
        If koufitype.rbグラフ.Checked = True Then
            koufimark = True
        Else
            koufimark = False
        End If

        Select Case koufimark
            Case Is = True
                Call 会計シミュ(chartkeishiyou.Chart_repair, term)
                chartkeishiyou.Chart_repair.Size = New System.Drawing.Size(644, 407)
                chartkeishiyou.Text = "会計シミュレーション"
                chartkeishiyou.ShowDialog()
                chartkeishiyou = Nothing
            Case Is = False
                '財務諸表作りついでに、前回値をためておく
                ReDim pre資産価額(term)
                ReDim pre普通繰入額(term)
                ReDim pre不足繰入額(term)
                ReDim pre普通引当金(term)
                ReDim pre不足引当金(term)

                普通繰入額.CopyTo(pre普通繰入額, 0)
                不足繰入額.CopyTo(pre不足繰入額, 0)
                普通引当金.CopyTo(pre普通引当金, 0)
                不足引当金.CopyTo(pre不足引当金, 0)
                資産価額.CopyTo(pre資産価額, 0)
                pre_term = term


                zanhyou.ShowDialog()
                zanhyou = Nothing
        End Select
    End Sub

    ''' <summary>
    ''' Builds a five-series combination chart per year. Column 1 gets pitem(,2), which is set to 0
    ''' for every year; columns 2 and 3 get the regular and shortfall transfers, and columns 4 and 5
    ''' the two reserves as stored.
    ''' </summary>
    Private Sub 会計シミュ(ByRef chart As AxMSChart20Lib.AxMSChart, ByVal nterm As Integer)


        Dim i_term As Integer
        Dim i_col As Integer
        Dim chartname As String = "会計シミュレーション"
        Dim Xlabel As String = "（年）"
        Dim Ylabel As String = "円"
        Dim btitem(nterm, 1) As Double '負項目
        Dim pitem(nterm, 2) As Double 'プラス項目
        Dim item As Long
        Dim sum As Long
        Dim shuu As Long
        Dim keta As Long
        Dim total(nterm) As Double
        Dim hikiate As Long

        For i_term = 1 To nterm
            pitem(i_term, 2) = 0

            pitem(i_term, 0) = 普通繰入額(i_term)
            pitem(i_term, 1) = 不足繰入額(i_term)
            btitem(i_term, 0) = -1 * 普通引当金(i_term)
            btitem(i_term, 1) = 不足引当金(i_term)

        Next i_term

        With chart
            '柱の重なり
            .chartType = MSChart20Lib.VtChChartType.VtChChartType2dCombination
            .SeriesType = MSChart20Lib.VtChSeriesType.VtChSeriesType2dLine
            ''''''''''''''''''''''''''''''''''''''

            '凡例
            With .Legend.Location
                .Visible = True
                .LocationType = MSChart20Lib.VtChLocationType.VtChLocationTypeBottom
            End With

            ' Five series: the labels, colours and data loop below all use columns 1 to 5 in the
            ' same order.
            .ColumnCount = 1 + 4 '項目２で作り、0以下等に全ての項目を反映させる為、木１（繰入）、機３（引当）。
            '項目設定
            .RowCount = nterm

            '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
            'グラフ基本形設定
            Call chartform(chart, chartname, Xlabel, Ylabel)
            '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－


            '択項目開始
            With .DataGrid
                .ColumnLabel(1, 1) = "再調達価額"
                .ColumnLabel(2, 1) = "繰延維持補修繰入金"
                .ColumnLabel(3, 1) = "追加維持補修繰入金"
                .ColumnLabel(4, 1) = "繰延維持補修引当金"
                .ColumnLabel(5, 1) = "繰延不足維持補修引当金"
            End With

            Dim setColor As MSChart20Lib.VtColor
            For i_col = 1 To .ColumnCount
                setColor = .Plot.SeriesCollection(i_col).DataPoints(-1).Brush.FillColor
                setColor.Automatic = False
                Select Case i_col
                    Case Is = 1
                        Call setColor.Set(51, 0, 204)
                    Case Is = 2
                        Call setColor.Set(0, 204, 0)
                    Case Is = 3
                        Call setColor.Set(204, 0, 51)
                    Case Is = 4
                        Call setColor.Set(102, 51, 255)
                    Case Is = 5
                        Call setColor.Set(255, 153, 102)
                End Select
            Next i_col

            'データ挿入
            For i_term = 1 To .RowCount
                .Row = i_term
                .Column = 1
                .Data = pitem(i_term, 2)
                .Column = 2
                .Data = pitem(i_term, 0)
                .Column = 3
                .Data = pitem(i_term, 1)
                .Column = 4
                .Data = 普通引当金(i_term)
                .Column = 5
                .Data = 不足引当金(i_term)

            Next i_term

            '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
            'y軸（左側）目盛の設定（long）、多少設定ミスります
            '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－

            sum = -1

            ' Starts at year 0, since index 0 exists in every series array. sum takes the largest
            ' yearly total of the two reserves and is raised to item if that is larger, with each
            ' value rounded to a whole Long.
            For i_term = 0 To .RowCount
                item = -1

                '項目の最大値算定
                For i_col = 0 To 2 Step 1
                    If pitem(i_term, i_col) > item Then
                        item = pitem(i_term, i_col)
                    End If
                Next i_col

                hikiate = 普通引当金(i_term) + 不足引当金(i_term)

                '全配列の最大値算定
                If hikiate > sum Then
                    sum = hikiate
                End If
            Next i_term


            If sum < item Then
                sum = item
            End If

            If sum = 0 Then
                sum = 1
            End If

            ' Uses the same leading-digit rounding as the cost chart, but in Long. A maximum of
            ' 2,750,000 gives shuu 6 and keta 2, so the axis tops out at 3,000,000 with 3
            ' divisions.
            shuu = Int(Math.Log10(sum))
            keta = Int(sum / (10 ^ shuu))

            sum = Int(sum / (10 ^ shuu))
            sum = sum + 1

            sum = sum * (10 ^ shuu)


            With .Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdY).ValueScale
                .Auto = False
                .Maximum = sum
                .MajorDivision = keta + 1
            End With

        End With
    End Sub
#End Region

#Region "損傷度分布"
    ''' <summary>
    ''' Asks for a member through a dialog, then charts the yearly level distribution for that
    ''' member or for all members together. The text 全体 selects the all-index totals; any other text
    ''' is turned into an index by 部材種番号.
    ''' </summary>
    Private Sub bt損傷度分布_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt損傷度分布.Click
        Dim bukenname As String
        Dim chartkeishiyou As New シミュレーション結果
        Dim butaiSelectKen As New 部材選択
        Dim i As Integer
        Dim i_term As Integer
        Dim nterm As Integer
        Dim total As Integer
        Dim syou As Integer

        Call butaiSelectKen.ShowDialog()
        ' Scans the six radio buttons of the closed dialog and keeps the text of the checked one.
        For i = 0 To 5 Step 1
            If butaiSelectKen.rb選択部材(i).Checked = True Then
                bukenname = butaiSelectKen.rb選択部材(i).Text
            End If
        Next i


        nterm = term

        ' Sized (term, 4) to match 新平均全健全度分布. Row 0 stays zero because chart_data fills years from
        ' 1.
        Dim data(nterm, 4) As Integer

        'データフォームの定義
        chartkeishiyou = New シミュレーション結果

        With o_ele
            'データ設定はここから
            If bukenname = "全体" Then

                ' Clone replaces the array from the Dim with a separate Integer copy, so the chart
                ' code cannot change the stored distribution. The cast requires 新平均全健全度分布 to be an
                ' Integer array.
                data = CType(新平均全健全度分布.Clone, Integer(,))

                ' total is the year-1 count summed over all five indices of 全数.
                For syou = 0 To 4
                    total = total + 全数(syou)
                Next

            Else
                ' Copies the chosen index's plane row by row, year 0 included, and total becomes
                ' that index's year-1 count.
                For i_term = 0 To nterm
                    For syou = 0 To 4
                        data(i_term, syou) = 新平均個健全度分布(i_term, 部材種番号(bukenname), syou)
                    Next
                Next
                total = 全数(部材種番号(bukenname))
            End If
            'データははここまで
        End With


        Call 経年的損傷度分布(chartkeishiyou.Chart_all, bukenname, data, nterm, total)

        chartkeishiyou.Chart_all.Size = New System.Drawing.Size(644, 407)
        chartkeishiyou.Text = "経年的損傷度分布　(" & bukenname & ")"
        chartkeishiyou.ShowDialog()
        chartkeishiyou = Nothing

    End Sub
#End Region

End Class
