' Shows simulation results as MSChart graphs and saves, reloads and deletes named simulation
' results. The chart routines fill a year-by-column array, set the chart's row and column counts,
' call chartform for the shared title, axis titles and row labels, then write data and series
' colours. Saving runs bt結果の保存_Click → reservation. That builds the column list with 経年アウトプット項目
' and hands it to make_and_fill. Only if make_and_fill reports success through makes does it go on
' to update_charttable (rows into tbchart, then update_data) and write_record (a text summary).
' read_record parses that summary back into the shared fields term, 単位数, fix_cost, 新コンポーネント単位 and
' 制約判定.
Imports System.Data.OleDb
Imports System.IO


Partial Public Class シミュレーション
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws a stacked area chart of the health distribution for each year. Column 0 holds
    ''' 平均健全度分布(i,4), and each later column adds the next lower grade, so each column is a running
    ''' total. Example: with grades 4..0 = 10,5,3,2,0 and 数 = 20, the columns become 10,15,18,20,20
    ''' and then 0.5,0.75,0.9,1,1.
    ''' </summary>
    Private Sub 経年的損傷度分布(ByRef chart As AxMSChart20Lib.AxMSChart, ByVal str As String, ByVal 平均健全度分布(,) As Integer, ByVal nterm As Integer, ByVal 数 As Integer)
        Dim 平均健全度分布率On_グラフ(nterm, 4) As Single
        Dim tablename, chart1_1_X, chart1_1_Y As String
        Dim i, j As Integer
        Dim 項目() As String
        tablename = "経年的損傷度分布"
        chart1_1_X = "（年）"
        chart1_1_Y = "割合 %"
        tablename = tablename & "(" & str & ")"
        Array.Clear(平均健全度分布率On_グラフ, 0, 平均健全度分布率On_グラフ.Length)
        For i = 1 To nterm
            平均健全度分布率On_グラフ(i, 0) = ((平均健全度分布(i, 4)))
            ' j runs downward so that column 4-j-1 is always the column just written; for j = 3 it
            ' reads column 0, which is why column 0 must be set first.
            For j = 3 To 0 Step -1
                平均健全度分布率On_グラフ(i, 4 - j) = ((平均健全度分布(i, j))) + 平均健全度分布率On_グラフ(i, 4 - j - 1)
            Next
        Next
        For i = 1 To nterm
            For j = 0 To 4
                ' When 数 is zero, every value becomes 0 instead of being divided by zero.
                If 数 = 0 Then
                    平均健全度分布率On_グラフ(i, j) = 0
                Else
                    平均健全度分布率On_グラフ(i, j) = 平均健全度分布率On_グラフ(i, j) / 数
                End If
            Next
        Next
        ReDim 項目(4)
        項目(0) = "Ⅰ"
        項目(1) = "Ⅱ"
        項目(2) = "Ⅲ"
        項目(3) = "Ⅳ"
        項目(4) = "ＯＫ"
        With chart
            .chartType = MSChart20Lib.VtChChartType.VtChChartType2dArea
            .SeriesType = MSChart20Lib.VtChSeriesType.VtChSeriesType2dBar
            With .Legend.Location
                .Visible = True
                .LocationType = MSChart20Lib.VtChLocationType.VtChLocationTypeRight
            End With
            ' The counts must be set before chartform, because chartform labels rows by looping
            ' over .RowCount.
            .ColumnCount = 5
            .RowCount = nterm
            chartform(chart, tablename, chart1_1_X, chart1_1_Y)
            For j = 1 To .ColumnCount
                .DataGrid.ColumnLabel(j, 1) = 項目(j - 1)
            Next
            ' The MSChart grid is 1-based: row i is year i, and column j takes array column j-1.
            For i = 1 To .RowCount
                .Row = i
                For j = 1 To .ColumnCount
                    .Column = j
                    .Data = 平均健全度分布率On_グラフ(i, j - 1)
                Next
            Next
            ' Series are coloured by column position: red, orange, yellow, green, then blue.
            ' Item(-1) sets the brush for the whole series rather than one point.
            For i = 1 To .ColumnCount
                With .Plot.SeriesCollection(i).DataPoints.Item(-1).Brush.FillColor
                    .Automatic = False
                    Select Case i
                        Case 1
                            .Set(255, 0, 0)
                        Case 2
                            .Set(255, 125, 0)
                        Case 3
                            .Set(255, 255, 0)
                        Case 4
                            .Set(0, 255, 0)
                        Case 5
                            .Set(0, 0, 255)
                    End Select
                End With
            Next
        End With
    End Sub

    Private Sub bt実施状況_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt実施状況.Click
        Dim 補修候補結果 As New 補修候補結果
        補修候補結果 = New 補修候補結果
        ' Feeds the form's per-year target and done counts into q. The chart is drawn before the
        ' dialog opens.
        q(補修候補結果.Chart_repair, 平均対象数, 平均実施数, 総部材数, term)
        補修候補結果.Chart_repair.Size = New System.Drawing.Size(644, 407)
        補修候補結果.Text = "修繕対象・実施箇所"
        補修候補結果.ShowDialog()
    End Sub
    ''' <summary>
    ''' Draws a combination chart with three columns per year. The columns are the completion rate,
    ''' the number of places repaired and the number left over. Example: 10 targets and 7 done give
    ''' 0.7, 7 and 3.
    ''' </summary>
    Private Sub q(ByRef chart As AxMSChart20Lib.AxMSChart, ByVal 平均対象数() As Integer, ByVal 平均実施数() As Integer, ByVal 総部材数 As Integer, ByVal nterm As Integer)
        Dim 実施とやり残し(nterm, 1) As Integer
        Dim 達成率(nterm) As Double
        Dim 平均実施割合(nterm) As Double
        Dim tablename, chart1_1_X, chart1_1_Y As String
        Dim i, j, y1, s_scale, v_scale As Integer
        tablename = "補修対象・実施箇所"
        chart1_1_X = "（年）"
        chart1_1_Y = "箇所数"

        For i = 1 To nterm
            実施とやり残し(i, 1) = 平均対象数(i) - 平均実施数(i)
            実施とやり残し(i, 0) = 平均実施数(i)
            ' A year with no targets gets a rate of 0 instead of a division by zero.
            If 平均対象数(i) <> 0 Then
                平均実施割合(i) = 平均実施数(i) / 平均対象数(i)
            Else
                平均実施割合(i) = 0
            End If
        Next
        With chart
            .chartType = MSChart20Lib.VtChChartType.VtChChartType2dCombination
            With .Legend.Location
                .Visible = True
                .LocationType = MSChart20Lib.VtChLocationType.VtChLocationTypeBottomLeft
            End With
            .ColumnCount = 3
            .RowCount = nterm
            chartform(chart, tablename, chart1_1_X, chart1_1_Y)
            With .DataGrid
                .ColumnLabel(1, 1) = "達成率"
                .ColumnLabel(2, 1) = "実施箇所"
                .ColumnLabel(3, 1) = "やり残し"
            End With
            ' The rate series is plotted on the secondary axis. Later that axis is fixed to 0..1
            ' with 10 divisions, so the rate reads as a fraction.
            .Plot.SeriesCollection(1).SecondaryAxis = True
            For j = 1 To .ColumnCount
                With .Plot.SeriesCollection(j).DataPoints.Item(-1).Brush.FillColor
                    .Automatic = False
                    Select Case j
                        Case 1
                            .Set(0, 0, 255)
                        Case 2
                            .Set(0, 255, 0)
                        Case 3
                            .Set(255, 0, 0)
                    End Select
                End With
            Next
            For i = 1 To .RowCount
                .Row = i
                .Column = 1
                .Data = 平均実施割合(i)
                For j = 2 To .ColumnCount
                    .Column = j
                    ' Column 2 takes index 0 (done) and column 3 takes index 1 (left over) of
                    ' 実施とやり残し.
                    .Data = 実施とやり残し(i, j - 2)
                Next
            Next
            総部材数 = -1
            ' The ByVal parameter 総部材数 is reused to hold the largest yearly target count, so the
            ' caller's value is unchanged. It starts at -1 so that any count, including 0,
            ' replaces it.
            For i = 1 To nterm
                If 総部材数 < 平均対象数(i) Then
                    総部材数 = 平均対象数(i)
                End If
            Next
            ' Rounds the Y axis up to the next leading digit. A peak of 347 gives y1 = 2 and
            ' s_scale = 3, so the maximum is 400 with 4 divisions of 100. A peak of 0 is raised to 1,
            ' as in the cost chart, since Log10 of zero is not finite.
            If 総部材数 = 0 Then 総部材数 = 1
            y1 = Int(System.Math.Log10(総部材数))
            s_scale = Int(総部材数 / (10 ^ y1))
            v_scale = Int(総部材数 / (10 ^ y1))
            v_scale = v_scale + 1
            v_scale = v_scale * (10 ^ y1)
            With .Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdY).ValueScale
                .Auto = False
                .Maximum = v_scale
                .MajorDivision = s_scale + 1
            End With
            With .Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdY2).ValueScale
                .Auto = False
                .Maximum = 1
                .MajorDivision = 10
            End With
        End With
    End Sub
    ''' <summary>
    ''' Opens the priority dialog over tb優先順位 and records the current term in pre_term before
    ''' showing it.
    ''' </summary>
    Private Sub bt優先順位_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt優先順位.Click
        Dim シミュレーション優先順位 As New シミュレーション優先順位
        pre_term = term
        With シミュレーション優先順位
            .dv優先順位.Table = tb優先順位
            ' Only year 1 rows are shown at first. The filter comes before the binding, so the grid
            ' starts with those rows (Mono's DataGrid keeps the row count it was bound with).
            .dv優先順位.RowFilter = "年度='1'"
            .DataGrid1.DataSource = .dv優先順位
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Applies the shared title and axis titles, and thins the row labels to every tenth year. With
    ''' RowCount 30, row 11 is labelled "10" and row 21 is labelled "20". Row 1 is left with
    ''' whatever label it already has, and every other row is blanked. Callers must set RowCount
    ''' first.
    ''' </summary>
    Private Sub chartform(ByRef chart As AxMSChart20Lib.AxMSChart, ByVal tabletitle As String, ByVal Xtitle As String, ByVal Ytitle As String)
        Dim i As Integer
        With chart
            With .Title
                .Text = tabletitle
                .TextLayout.HorzAlignment = MSChart20Lib.VtHorizontalAlignment.VtHorizontalAlignmentCenter
                .VtFont.Size = 20
            End With
            For i = 1 To .RowCount
                If i Mod 10 = 1 Then
                    If i <> 1 Then
                        .DataGrid.RowLabel(i, 1) = (i - 1).ToString
                    End If
                Else
                    .DataGrid.RowLabel(i, 1) = ""
                End If
            Next
            With .Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdX).AxisTitle
                .Text = Xtitle
                .VtFont.Size = 14
            End With
            With .Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdY).AxisTitle
                .Text = Ytitle
                .VtFont.Size = 14
                .TextLayout.Orientation = MSChart20Lib.VtOrientation.VtOrientationVertical
            End With
        End With
    End Sub
    ''' <summary>
    ''' Fills parallel arrays of column names and type labels, advancing c once per column. The
    ''' counts run as 10 fixed columns, 5 totals, 6 single columns, 3×5 per-member columns, 6×25
    ''' member-by-grade columns and 7 closing columns. That makes indices 0..192, which must fit the
    ''' arrays reservation allocates. The names must match the keys update_charttable writes.
    ''' </summary>
    Friend Sub 経年アウトプット項目(ByRef member() As String, ByRef type() As String)
        Dim i, j, c As Integer
        c = 0
        member(c) = "ID" : type(c) = "整数"
        c = c + 1
        member(c) = "年度" : type(c) = "整数"
        c = c + 1
        member(c) = "橋梁名" : type(c) = "文字型"
        c = c + 1
        member(c) = "上下" : type(c) = "文字型"
        c = c + 1
        member(c) = "集団" : type(c) = "文字型"
        c = c + 1
        member(c) = "最適化手法" : type(c) = "文字型"
        c = c + 1
        member(c) = "補修単位" : type(c) = "文字型"
        c = c + 1
        member(c) = "径間番号" : type(c) = "文字型"
        c = c + 1
        member(c) = "径間数" : type(c) = "整数"
        c = c + 1
        member(c) = "橋梁面積" : type(c) = "単精度小数"
        For i = 0 To 4
            c = c + 1
            member(c) = y_部材Module.部材の名前(i) & "総数" : type(c) = "整数"
        Next
        c = c + 1
        member(c) = "優先順位" : type(c) = "整数"
        c = c + 1
        member(c) = "判定値" : type(c) = "単精度小数"
        c = c + 1
        member(c) = "補修費用" : type(c) = "倍精度小数"
        c = c + 1
        member(c) = "費消費用" : type(c) = "倍精度小数"
        c = c + 1
        member(c) = "実施判定" : type(c) = "整数"
        c = c + 1
        member(c) = "固定費用" : type(c) = "倍精度小数"

        For i = 0 To 4
            c = c + 1
            member(c) = y_部材Module.部材の名前(i) & "種別費用" : type(c) = "倍精度小数"
        Next
        For i = 0 To 4
            c = c + 1
            member(c) = "戦略" & y_部材Module.部材の名前(i) : type(c) = "文字型"
        Next
        For i = 0 To 4
            c = c + 1
            member(c) = "確率ID" & y_部材Module.部材の名前(i) : type(c) = "整数"
        Next
        For i = 0 To 4
            For j = 0 To 4
                c = c + 1
                member(c) = y_部材Module.部材の名前(i) & "AVE" & j.ToString : type(c) = "単精度小数"
            Next
        Next
        For i = 0 To 4
            For j = 0 To 4
                c = c + 1
                member(c) = y_部材Module.部材の名前(i) & "期首" & j.ToString : type(c) = "整数"
            Next
        Next
        For i = 0 To 4
            For j = 0 To 4
                c = c + 1
                member(c) = y_部材Module.部材の名前(i) & "repair" & j.ToString : type(c) = "整数"
            Next
        Next
        For i = 0 To 4
            For j = 0 To 4
                c = c + 1
                member(c) = y_部材Module.部材の名前(i) & "repair_go" & j.ToString : type(c) = "整数"
            Next
        Next
        For i = 0 To 4
            For j = 0 To 4
                c = c + 1
                member(c) = y_部材Module.部材の名前(i) & "still" & j.ToString : type(c) = "整数"
            Next
        Next
        For i = 0 To 4
            For j = 0 To 4
                c = c + 1
                member(c) = y_部材Module.部材の名前(i) & "no_repair" & j.ToString : type(c) = "整数"
            Next
        Next
        c = c + 1
        member(c) = "対象数" : type(c) = "整数"
        c = c + 1
        member(c) = "実施数" : type(c) = "整数"
        c = c + 1
        member(c) = "再調達価額" : type(c) = "倍精度小数"
        c = c + 1
        member(c) = "維持補修引当金繰入額" : type(c) = "倍精度小数"
        c = c + 1
        member(c) = "繰延維持補修引当金" : type(c) = "倍精度小数"
        c = c + 1
        member(c) = "不足維持補修引当金繰入額" : type(c) = "倍精度小数"
        c = c + 1
        member(c) = "不足繰延維持補修引当金" : type(c) = "倍精度小数"
    End Sub

    ''' <summary>
    ''' Adds one tbchart row per year (1..term) and per element (0..単位数) of o_ele, giving term ×
    ''' (単位数+1) rows. For example, 30 years and 単位数 = 99 give 3000 rows. Once every row is added, it
    ''' passes the adapter, connection, data set and table name to update_data.
    ''' </summary>
    Friend Sub update_charttable(ByVal tbname As String)
        Dim i, j, k, l As Integer
        Dim o_ele_temp As weldavik.elements
        Dim tempRow As DataRow
        For i = 1 To term
            For j = 0 To 単位数
                o_ele_temp = o_ele(i, j)
                tempRow = tbchart.NewRow
                tempRow("ID") = o_ele_temp.記録ID
                tempRow("年度") = i
                tempRow("橋梁名") = o_ele_temp.橋梁名
                tempRow("上下") = o_ele_temp.上下
                tempRow("集団") = o_ele_temp.グループ
                tempRow("最適化手法") = o_ele_temp.最適化手法
                tempRow("補修単位") = o_ele_temp.コンポーネント単位
                tempRow("径間番号") = o_ele_temp.径間番号
                tempRow("径間数") = o_ele_temp.径間
                tempRow("橋梁面積") = o_ele_temp.橋梁面積
                tempRow("固定費用") = o_ele_temp.固定費用
                For k = 0 To 4
                    tempRow((y_部材Module.部材の名前(k)) & "総数") = o_ele_temp.総数(k)
                Next
                tempRow("優先順位") = o_ele_temp.優先順位
                tempRow("判定値") = o_ele_temp.判定値
                tempRow("補修費用") = o_ele_temp.T_cost

                tempRow("費消費用") = o_ele_temp.費消費用
                ' The Boolean decision is stored as 1 for done and -1 for not done, matching the
                ' "整数" type given to this column.
                If o_ele_temp.実施判定 Then
                    tempRow("実施判定") = 1
                Else
                    tempRow("実施判定") = -1
                End If
                For k = 0 To 4
                    tempRow((y_部材Module.部材の名前(k)) & "種別費用") = o_ele_temp.部材別費消費用(k)
                Next
                For k = 0 To 4
                    tempRow("戦略" & (y_部材Module.部材の名前(k))) = o_ele_temp.戦略(k)
                Next
                For k = 0 To 4
                    tempRow("確率ID" & (y_部材Module.部材の名前(k))) = o_ele_temp.prob(k)
                Next
                For k = 0 To 4
                    For l = 0 To 4
                        tempRow((y_部材Module.部材の名前(k)) & "AVE" & l.ToString) = o_ele_temp.ave(k, l)
                    Next
                Next
                For k = 0 To 4
                    For l = 0 To 4
                        tempRow((y_部材Module.部材の名前(k)) & "期首" & l.ToString) = o_ele_temp.before(k, l)
                    Next
                Next
                For k = 0 To 4
                    For l = 0 To 4
                        tempRow((y_部材Module.部材の名前(k)) & "repair" & l.ToString) = o_ele_temp.repair(k, l)
                    Next
                Next
                For k = 0 To 4
                    For l = 0 To 4
                        tempRow((y_部材Module.部材の名前(k)) & "repair_go" & l.ToString) = o_ele_temp.repair_go(k, l)
                    Next
                Next
                For k = 0 To 4
                    For l = 0 To 4
                        tempRow((y_部材Module.部材の名前(k)) & "still" & l.ToString) = o_ele_temp.still(k, l)
                    Next
                Next
                For k = 0 To 4
                    For l = 0 To 4
                        tempRow((y_部材Module.部材の名前(k)) & "no_repair" & l.ToString) = o_ele_temp.no_repair(k, l)
                    Next
                Next
                tempRow("対象数") = o_ele_temp.対象数
                tempRow("実施数") = o_ele_temp.実施数
                tempRow("再調達価額") = o_ele_temp.再調達価額
                tempRow("維持補修引当金繰入額") = o_ele_temp.維持補修引当金繰入額
                tempRow("繰延維持補修引当金") = o_ele_temp.繰延維持補修引当金
                tempRow("不足維持補修引当金繰入額") = o_ele_temp.不足維持補修引当金繰入額
                tempRow("不足繰延維持補修引当金") = o_ele_temp.不足繰延維持補修引当金
                tbchart.Rows.Add(tempRow)
                ' Only the local reference is cleared; o_ele itself keeps the element.
                o_ele_temp = Nothing
            Next
        Next
        update_data(odachart, ocnChart, dssimulation, tbname)
    End Sub

    ''' <summary>
    ''' Requires a name before saving. blreserve only chooses which confirmation text is shown; both
    ''' answers of OK lead to the same reservation call. makes starts False so that nothing after
    ''' make_and_fill runs unless it reports success.
    ''' </summary>
    Private Sub bt結果の保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt結果の保存.Click
        Dim tbname As String
        Dim makes As Boolean
        tbname = tbsimname.Text
        If tbname = "" Then
            MessageBox.Show("シミュレーションの名前を設定してください。")
            Exit Sub
        End If
        makes = False
        If blreserve = False Then
            If MsgBox("本当に保存しますか？", MsgBoxStyle.OKCancel) = MsgBoxResult.Ok Then
                reservation(tbname, makes)
            End If
        Else
            If MsgBox("すでに１度保存しました。もう一度保存し直しますか？", MsgBoxStyle.OKCancel) = MsgBoxResult.Ok Then
                reservation(tbname, makes)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Saves under tbname. Rows and the text summary are written only after make_and_fill sets
    ''' makes, because update_charttable needs the new table to exist. After a success, blreserve is
    ''' set and the list box is refreshed.
    ''' </summary>
    Private Sub reservation(ByVal tbname As String, ByRef makes As Boolean)
        stb状態.Text = "保存作業中…"
        ' 192 is the last index, so member and type get 193 slots, exactly the number of columns
        ' 経年アウトプット項目 fills.
        Dim 項目数 As Integer = 192
        Dim member(項目数), type(項目数) As String
        経年アウトプット項目(member, type)
        ' A result saved or loaded before under this name is dropped from the set, which make_and_fill
        ' adds the new table to.
        If dssimulation.Tables.Contains(tbname) Then dssimulation.Tables.Remove(tbname)
        make_and_fill(odachart, ocnChart, dssimulation, tbchart, tbname, member, type, 項目数, makes)
        ' The failure message is set first, so it stays on screen whenever makes comes back False.
        stb状態.Text = "保存されませんでした"
        If makes Then
            update_charttable(tbname)
            write_record(tbname)
            blreserve = True
            MessageBox.Show("保存しました")
            リストボックスの更新()
            stb状態.Text = "保存終了"
        End If
    End Sub

    ''' <summary>
    ''' Writes a text summary next to the saved table. Lines before the marker "ここまで読み込み" are for
    ''' display. After the marker, each label line is followed by its value line, which is the
    ''' layout read_record expects. CreateText followed by Close creates or empties the file, and
    ''' the writer then overwrites it.
    ''' </summary>
    Private Sub write_record(ByVal tablename As String)
        Dim str As String
        Dim _fi As System.IO.StreamWriter
        str = ("C:\Program Files\BMS_1\data_source\simulation\" & tablename & ".txt").Replace("\"c, Path.DirectorySeparatorChar)
        _fi = System.IO.File.CreateText(str)
        _fi.Close()
        Dim sw As New StreamWriter(str, False, System.Text.Encoding.Default)
        With sw
            .WriteLine("作成日 : {0}", DateString)
            .WriteLine("計算期間 : {0}", term.ToString & "年")
            .WriteLine("試行回数 : {0}", Ncycle.ToString & "回")
            .WriteLine("条件設定 : {0}", シミュレーション制約)
            ' fix_cost is shown divided by 10^4, in units of 万円; the raw value is written again
            ' after the marker.
            .WriteLine("固定費用 : {0}", CStr(fix_cost / (10 ^ 4)) & "万円")
            .WriteLine("")
            .WriteLine("各部材の対象損傷と採用戦略")
            .WriteLine("コンクリート床版 　: {0}", 新選択損傷(y_部材Module.部材種番号("コンクリート床版")))
            .WriteLine("コンクリート桁　　 : {0}", 新選択損傷(y_部材Module.部材種番号("コンクリート桁")))
            .WriteLine("コンクリート下部工 : {0}", 新選択損傷(y_部材Module.部材種番号("コンクリート下部工")))
            .WriteLine("鋼桁　　　　　　　 : {0}", 新選択損傷(y_部材Module.部材種番号("鋼桁")))
            .WriteLine("支承　　　　　　　 : {0}", 新選択損傷(y_部材Module.部材種番号("支承")))
            .WriteLine("コンポーネント単位 : {0}", 新コンポーネント単位)
            .WriteLine("優先順位則 : {0}", cb_pri.SelectedItem)

            ' read_record stops filling its list box at this line; the label/value pairs after it
            ' are parsed.
            .WriteLine("ここまで読み込み")
            .WriteLine("試算期間")
            .WriteLine(term.ToString)
            .WriteLine("総エレメント数")
            ' The element count is written as 単位数+1, and read_record subtracts 1 to restore 単位数.
            .WriteLine((単位数 + 1).ToString)
            .WriteLine("固定費用")
            .WriteLine(fix_cost.ToString)
            .WriteLine("コンポーネント単位")
            .WriteLine(新コンポーネント単位)
            .WriteLine("制約判定")
            .WriteLine(制約判定)
            .Close()
        End With
    End Sub

    ''' <summary>
    ''' Loads the display lines into Lbox, then scans forward for each label in turn and reads the
    ''' value on the following line. The searches only move forward, so their order must follow
    ''' write_record's order. If the file is missing, neither the list box nor the fields change.
    ''' </summary>
    Private Sub read_record(ByVal txt名 As String, ByRef Lbox As ListBox)
        Dim str1 As String
        Dim sr As StreamReader
        Dim i As Integer
        ' The fixed path is written with Windows separators; read it with this system's own.
        txt名 = txt名.Replace("\"c, Path.DirectorySeparatorChar)
        If File.Exists(txt名) Then
            sr = New StreamReader(txt名, System.Text.Encoding.Default)
            str1 = sr.ReadLine
            Lbox.Items.Clear()
            ' At most 100 display lines are added; the marker line itself is not added.
            For i = 1 To 100
                If str1 = "ここまで読み込み" Then
                    Exit For
                End If
                Lbox.Items.Add(str1)
                str1 = sr.ReadLine
            Next

            ' str1 still holds the marker here, so the scan continues forward from it until
            ' "試算期間".
            For i = 1 To 40
                If str1 = "試算期間" Then
                    str1 = sr.ReadLine
                    term = CInt(str1)
                    Exit For
                End If
                str1 = sr.ReadLine
            Next
            ' If a label is not found within the allowed lines, its field keeps its old value, and
            ' the next search starts from wherever this one stopped.
            For i = 1 To 10
                If str1 = "総エレメント数" Then
                    str1 = sr.ReadLine
                    単位数 = CDbl(str1) - 1
                    Exit For
                End If
                str1 = sr.ReadLine
            Next
            For i = 1 To 10
                If str1 = "固定費用" Then
                    str1 = sr.ReadLine
                    fix_cost = CDbl(str1)
                    Exit For
                End If
                str1 = sr.ReadLine
            Next
            For i = 1 To 10
                If str1 = "コンポーネント単位" Then
                    str1 = sr.ReadLine
                    新コンポーネント単位 = str1
                    Exit For
                End If
                str1 = sr.ReadLine
            Next
            For i = 1 To 10
                If str1 = "制約判定" Then
                    str1 = sr.ReadLine
                    制約判定 = CInt(str1)
                    Exit For
                End If
                str1 = sr.ReadLine
            Next
            sr.Close()
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation first and checks the selection afterwards. It then removes the table
    ''' through delete_table, deletes the matching text summary if it exists, and refreshes the list
    ''' box.
    ''' </summary>
    Private Sub btテーブルの削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btテーブルの削除.Click
        Dim str_list As String = lbox既存テーブル.SelectedItem
        Dim i As Integer
        If MsgBox(str_list & "を削除してもいいですか", MsgBoxStyle.OKCancel Or MsgBoxStyle.Exclamation) = MsgBoxResult.Ok Then
            i = lbox既存テーブル.SelectedIndex
            Dim txt_name As String
            If i < 0 Then
                MessageBox.Show("削除するシミュレーション結果を選択してください")
                Exit Sub
            End If
            delete_table(ocnChart, str_list)
            ' The file name is built from the same selected item as str_list, using the same fixed
            ' folder as write_record.
            txt_name = ("C:\Program Files\BMS_1\data_source\simulation\" & lbox既存テーブル.SelectedItem & ".txt").Replace("\"c, Path.DirectorySeparatorChar)
            If System.IO.File.Exists(txt_name) Then
                File.Delete(txt_name)
            End If
            リストボックスの更新()

        End If
    End Sub

End Class
