' A form that runs a repeated random simulation of how the members of each element move between
' five damage ranks year by year, and keeps the averaged results per year and per element. On load
' it reads the grouping table, collects the distinct group names and sets a default strategy for
' every group. The run button checks the settings in 条件確認, prepares c_ele and its record IDs in
' グループ化, and then calls 主シミュレーション once per cycle. Every cycle adds into the same o_ele records,
' and 後処理 divides those totals by Ncycle. Shared arrays (o_ele, past, 現状計算用, 状態制約, 年次予算) and flags
' (計算実施判定, blreserve, bl予算制約, 制約判定) link the handlers, so their order of calls matters.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports ADOX

Partial Public Class シミュレーション
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the starting state. The screen is set up before the flags are reset, and the group
    ''' table must be loaded before the group names, strategies and priority rule that depend on it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        画面設計()
        初期データ = False
        計算実施判定 = False
        blreserve = True
        bl優先順位テーブル = True
        bl同期化 = False
        bldata = False
        bl予算制約 = False

        'データセットのデータテーブルに対し、標準の方法で行います。
        '定義済みのdatasetを実体化する
        dssimulation = New DataSet


        ' Each row of グルーピング carries a group name, and several rows may share one name.
        odaグループ.Fill(dssimulation, "グルーピング")
        tbグループ = dssimulation.Tables("グルーピング")


        Dim i, j, k As Integer
        Dim sa As Boolean
        Dim max As Integer
        ' k is the last row index, which is the most distinct names there can be; j counts the
        ' names kept so far.
        k = tbグループ.Rows.Count - 1
        j = 0
        ReDim グループ名(k)

        For i = 0 To k

            If j = 0 Then
                グループ名(j) = tbグループ.Rows(i).Item("グループ")
                j = j + 1
            Else
                ' A name is added only if none of the j names kept so far equals it. For rows A,
                ' B, A this keeps A and B, so j ends at 2.
                sa = False

                For max = 0 To j - 1
                    If グループ名(max) = tbグループ.Rows(i).Item("グループ") Then
                        sa = True
                    End If

                Next
                If sa = False Then
                    グループ名(j) = tbグループ.Rows(i).Item("グループ")
                    j = j + 1
                End If

            End If

        Next
        グループ数 = j - 1
        ' グループ数 is the last index, not the count: two distinct names give 1. Preserve trims the
        ' array without losing the names.
        ReDim Preserve グループ名(グループ数)
        ' One strategy per group and per member type 0 to 4, all starting as 予防補修.
        ReDim 選択戦略(グループ数, 4)

        ' Loads the starting damage choice for each of the five member types.
        For max = 0 To 4

            選択損傷(max) = 部材と損傷(部材の名前(max), 0)

        Next

        For j = 0 To グループ数
            For i = 0 To 4
                選択戦略(j, i) = "予防補修"
            Next
        Next
        シミュレーション制約 = "予算制約"

        ' The priority rule comes from cb_pri and is read again each year in 主シミュレーション.
        Call 順位決定則(cb_pri)

    End Sub

    ''' <summary>
    ''' Starts in "existing result" mode with the chart and extraction controls disabled, because no
    ''' simulation has run yet.
    ''' </summary>
    Private Sub 画面設計()

        rbold.Checked = True
        Call 既存選択()


        ProgressBar1.Visible = False

        ' The chart database holds the saved result tables that are listed for loading or
        ' deleting.
        ocnChart = New OleDb.OleDbConnection
        ocnChart.ConnectionString = "Provider = Microsoft.Jet.OLEDB.4.0;Data Source =C:\Program Files\BMS_1\data_source\simChart.mdb"

        get_tablename(ocnChart, lbox既存テーブル)

        ' Selecting the first entry raises SelectedIndexChanged, which loads that entry's detail
        ' text.
        lbox既存テーブル.SelectedIndex = 0

        lb_p.Visible = False
        lb_penalty.Visible = False
        tx指定損傷度.Enabled = False

        Call 抽出(False)
        Call ボタン(False)
    End Sub



    Private Sub リストボックスの更新()

        lbox既存テーブル.Items.Clear()
        get_tablename(ocnChart, lbox既存テーブル)

    End Sub

    ''' <summary>
    ''' Each saved table has a text file with the same name in the simulation folder, and its lines
    ''' are shown in lbox詳細.
    ''' </summary>
    Private Sub lbox既存テーブル_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbox既存テーブル.SelectedIndexChanged

        Dim filename As String
        filename = "C:\Program Files\BMS_1\data_source\simulation\" & lbox既存テーブル.SelectedItem & ".txt"
        lbox詳細.Items.Clear()

        Call read_record(filename, lbox詳細)

    End Sub

    ''' <summary>
    ''' rbnew and rbold form a pair, so this handler also runs when rbnew is cleared; in that case
    ''' it switches back to existing mode and reloads the detail text of the selected table.
    ''' </summary>
    Private Sub rbnew_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnew.CheckedChanged

        'より適切な情報処理を表示する。
        If rbnew.Checked = True Then

            Call 新規選択()
        ElseIf rbold.Checked = True Then

            Call 既存選択()

            Dim filename As String
            filename = "C:\Program Files\BMS_1\data_source\simulation\" & lbox既存テーブル.SelectedItem & ".txt"
            lbox詳細.Items.Clear()

            Call read_record(filename, lbox詳細)

        End If

    End Sub

    Private Sub rbnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnew.Click

        Call 新規選択()


    End Sub
    Private Sub rbold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbold.Click

        Call 既存選択()


    End Sub

    ''' <summary>
    ''' New mode is allowed only once a calculation has finished. Before that the user is sent back
    ''' to existing mode.
    ''' </summary>
    Private Sub 新規選択()

        If 計算実施判定 = False Then
            MessageBox.Show("まずシミュレーションを行ってください。")
            ' Checking rbold clears rbnew, which raises rbnew_CheckedChanged and so runs 既存選択.
            rbold.Checked = True

        Else
            Call 選択共通部分(False)

        End If


    End Sub
    Private Sub 既存選択()
        Call 選択共通部分(True)

        bt既存読込.Enabled = True
    End Sub

    ''' <summary>
    ''' True gives existing mode (browse, load, delete); False gives new mode (name and save the
    ''' latest result). The two sets of controls are always opposite.
    ''' </summary>
    Private Sub 選択共通部分(ByVal bl As Boolean)

        lbox既存テーブル.Enabled = bl
        bt結果の保存.Enabled = Not bl
        lbsimname.Visible = Not bl
        tbsimname.Visible = Not bl
        btテーブルの削除.Enabled = bl
        bt既存読込.Enabled = bl

    End Sub

    Private Sub rb個別橋梁_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb個別橋梁.CheckedChanged

        ' Comparing True with each Checked value picks the option now selected. All-bridge view
        ' turns off extraction and redraws the chart. The individual and group views fill the
        ' combo boxes, but only once data exists (bldata).
        Dim test As Boolean = True


        'より適切な情報処理を表示する。

        If test = rb全橋梁.Checked Then
            Call 抽出(False)
            If bldata = True Then Call chart_data(True)

        ElseIf test = rb個別橋梁.Checked Then

            If bldata = True Then
                Call 抽出(True)
                Call コンボボックス()
            End If

        ElseIf test = rbグループ.Checked Then
            If bldata = True Then
                Call 抽出(True)
                Call コンボボックス()
            End If


        End If

    End Sub

    ''' <summary>
    ''' Same selection logic as rb個別橋梁_CheckedChanged, so whichever radio raises the event, the
    ''' result is the same.
    ''' </summary>
    Private Sub rbグループ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbグループ.CheckedChanged
        Dim test As Boolean = True
        If test = rb全橋梁.Checked Then
            Call 抽出(False)
            If bldata = True Then Call chart_data(True)

        ElseIf test = rb個別橋梁.Checked Then

            If bldata = True Then
                Call 抽出(True)
                Call コンボボックス()
            End If

        ElseIf test = rbグループ.Checked Then
            If bldata = True Then
                Call 抽出(True)
                Call コンボボックス()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Turns on or off the controls used to pick one bridge or side for extraction.
    ''' </summary>
    Private Sub 抽出(ByVal bl As Boolean)

        cb橋梁名.Enabled = bl
        cb上下.Enabled = bl
        bt抽出.Enabled = bl

    End Sub

    ''' <summary>
    ''' Turns on or off all five chart buttons together.
    ''' </summary>
    Private Sub ボタン(ByVal bl As Boolean)

        bt損傷度分布.Enabled = bl
        bt費用分布.Enabled = bl
        bt実施状況.Enabled = bl
        bt会計.Enabled = bl
        bt優先順位.Enabled = bl

    End Sub

    ''' <summary>
    ''' Opens the strategy editor as a modal dialog.
    ''' </summary>
    Private Sub bt選択戦略_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt選択戦略.Click

        Dim フォーム As New System.Windows.Forms.Form
        フォーム = New 選択戦略
        フォーム.ShowDialog()

    End Sub

    Private Sub bt選択損傷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt選択損傷.Click
        Dim フォーム As New System.Windows.Forms.Form
        フォーム = New 損傷
        フォーム.ShowDialog()

    End Sub

    ''' <summary>
    ''' Reads o_ele year 1, so it can run only after a simulation has filled o_ele. The second index
    ''' of o_ele is the record ID.
    ''' </summary>
    Private Sub コンボボックス()

        Dim i As Integer
        cb橋梁名.Items.Clear()
        cb上下.Items.Clear()
        cb上下.Items.Add("上部工")
        cb上下.Items.Add("下部工")
        cb上下.Items.Add("上部工＆下部工")
        cb上下.SelectedIndex = 0

        Select Case 新コンポーネント単位

            ' In split mode each bridge has separate upper and lower records. Only the upper ones
            ' are listed, so each bridge name appears once.
            Case "橋梁単位：上下分離"
                For i = 0 To 単位数
                    If o_ele(1, i).上下 = "上" Then
                        cb橋梁名.Items.Add(o_ele(1, i).橋梁名)
                    End If
                    cb上下.Enabled = True
                Next

            Case "橋梁単位：上下統一"
                For i = 0 To 単位数
                    cb橋梁名.Items.Add(o_ele(1, i).橋梁名)
                Next
                ' In unified mode the side is fixed to index 2 (上部工＆下部工) and cannot be changed.
                cb上下.SelectedIndex = 2
                cb上下.Enabled = False
        End Select

        cb橋梁名.SelectedIndex = 0

        ' Builds the distinct group names from the records, skipping any name already in the list.
        cb_group.Items.Clear()
        For i = 0 To 単位数

            If cb_group.Items.Contains(o_ele(1, i).グループ) Then

            Else
                cb_group.Items.Add(o_ele(1, i).グループ)
            End If

        Next

        cb_group.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' 制約判定 0 means budget constraint, and only this mode uses the group budget dialog.
    ''' </summary>
    Private Sub rb予算制約_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb予算制約.Click
        シミュレーション制約 = "予算制約"
        制約判定 = 0
        tx指定損傷度.Enabled = False
        bt_gr制約.Enabled = True

    End Sub

    ''' <summary>
    ''' 制約判定 1 means a fixed target damage level. The label takes the text box value at the time of
    ''' the click.
    ''' </summary>
    Private Sub rb指定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb指定.Click
        シミュレーション制約 = "状態制約・平均損傷度－" + tx指定損傷度.Text
        制約判定 = 1

        tx指定損傷度.Enabled = True
        bt_gr制約.Enabled = False
    End Sub

    ''' <summary>
    ''' 制約判定 2 means the year-0 state is used as the target.
    ''' </summary>
    Private Sub rb現状維持_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb現状維持.Click
        シミュレーション制約 = "状態制約・現状維持"
        制約判定 = 2
        tx指定損傷度.Enabled = False
        bt_gr制約.Enabled = False
    End Sub

    ''' <summary>
    ''' Prepares 年次予算, sized years 0..年 by groups, before opening the budget dialog. 年 records the
    ''' term the budget was built for, and 条件確認 compares it with term.
    ''' </summary>
    Private Sub bt_gr制約_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_gr制約.Click

        Dim フォーム As System.Windows.Forms.Form


        Dim j As Boolean = True
        年 = CInt(tb_term.Text)
        Dim i As Boolean = bl予算制約
        Select Case i

            ' No budget set yet: every year and group gets 10000, and every group gets ratio 10.
            Case False

                ReDim 年次予算(年, グループ数)
                ReDim 割合(グループ数)
                Dim k, j1 As Integer
                For k = 0 To 年
                    For j1 = 0 To グループ数
                        年次予算(k, j1) = 10000
                        割合(j1) = 10
                    Next
                Next


            ' A budget is already set: ReDim without Preserve returns every amount to zero before
            ' the dialog opens.
            Case j
                ReDim 年次予算(年, グループ数)

        End Select


        フォーム = New グループ予算制約
        フォーム.ShowDialog()

    End Sub


    '********************************
    '   計算開始
    '********************************
    Private Sub 計算_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_s_cul.Click
        Dim i, j, k, n, max As Integer
        Dim r As Double
        Dim x As System.Random
        Dim over As Integer = 0
        Dim icycle As Integer
        ' Ncycle is the number of repeated runs that 後処理 averages over.
        Ncycle = CInt(tb_cycle.Text)           'シミュレーション回数


        ' Stops here with no change when the term, the unsaved-result check or the constraint
        ' settings fail.
        If Not 条件確認() Then Exit Sub

        lb_p.Visible = False
        lb_penalty.Visible = False
        bt_s_cul.Enabled = False



        '****************************
        stb状態.Text = "初期データ入力"
        '****************************
        Call 初期部材分布()
        ' 姫路計算補正 must follow コンポーネント because it rescales cost and ave, which then feed the reserve
        ' totals below.
        Call コンポーネント(c_ele)
        Call 姫路計算補正() '**************姫路高速一時的変更

        ' Gives each element its 記録ID, which is the index used by o_ele, past and y_ele.
        Call グループ化()

        '*******************
        '全体の時間
        '********************************************
        ProgressBar1.Visible = True
        '   進捗バー設定
        ProgressBar1.Minimum = 0
        ' 主シミュレーション adds one step per simulated year, so after all cycles the bar reaches term ×
        ' Ncycle.
        ProgressBar1.Maximum = term * Ncycle
        ProgressBar1.Value = 0
        '***********************************************
        '
        '*****************************************

        '       乱数発生
        x = New System.Random
        '*****************************************
        '***********************************************
        '   ここから はじめ
        '   __________________________________________________

        ReDim o_ele(term, 単位数)
        ' Clears every slot to Nothing. Records are created during the first cycle and then added
        ' to in later cycles.
        Array.Clear(o_ele, 0, o_ele.Length)


        '    過去情報用配列作成
        ReDim past(term, 単位数, 4, 4)
        ReDim past普通引当金(term, 単位数)
        ReDim past不足引当金(term, 単位数)

        ReDim 現状計算用(term, 単位数, 4, 4)

        ' Starting reserves are worked out once from c_ele before any cycle, and each cycle copies
        ' them into year 0.
        For j = 0 To 単位数

            With c_ele(j)
                For n = 0 To 4
                    ' Adds, for each member type, the rank-0 average cost times the member count.
                    .維持補修引当金繰入額 = .維持補修引当金繰入額 + (c_ele(j).ave(n, 0) * c_ele(j).総数(n))
                Next


                For max = 0 To 4
                    ' Deferred reserve weights the members in each rank. Rank 0 counts nothing,
                    ' ranks 1 to 3 use ave, and rank 4 uses cost plus the ave of its repair level
                    ' minus the rank-0 ave. For example, 3 members in rank 2 with ave 10 add 30.
                    For k = 0 To 4

                        '繰延引当金
                        If k = 0 Then
                            r = 0
                        ElseIf k = 4 Then
                            r = c_ele(j).cost(max, k) + c_ele(j).ave(max, c_ele(j).level(max, 4)) - c_ele(j).ave(max, 0)
                        Else
                            r = c_ele(j).ave(max, k)
                        End If
                        .繰延維持補修引当金 = .繰延維持補修引当金 + (c_ele(j).before(max, k) * r)

                    Next
                Next

            End With


        Next


        '   各サイクル毎に発生させる

        For icycle = 1 To Ncycle
            '****************************
            stb状態.Text = "シミュレーション" + icycle.ToString + "回目"
            '****************************

            '    過去情報用配列作成
            Array.Clear(past, 0, past.Length)
            ' All past arrays are cleared each cycle so that one run's history does not leak into
            ' the next.
            Array.Clear(現状計算用, 0, 現状計算用.Length)
            Array.Clear(past普通引当金, 0, past普通引当金.Length)
            Array.Clear(past不足引当金, 0, past不足引当金.Length)

            For j = 0 To 単位数
                ' Data for c_ele(j) goes under its record ID n, not under j.
                n = c_ele(j).記録ID

                If icycle = 1 Then
                    o_ele(0, n) = New weldavik.elements
                End If
                ' Writes element j's starting state into year-0 record n.
                Call 記録_def(c_ele, o_ele, 0, j, icycle, 1, n)

                past普通引当金(0, n) = c_ele(j).繰延維持補修引当金
                For max = 0 To 4
                    For k = 0 To 4
                        past(0, n, max, k) = c_ele(j).before(max, k)

                        ' 現状計算用 holds the rank counts that the state constraint works from, so
                        ' year 0 is filled only when the mode is not the budget constraint.
                        If Not (制約判定 = 0) Or 制約判定 = 3 Then

                            現状計算用(0, n, max, k) = c_ele(j).before(max, k)

                        End If

                    Next
                Next
            Next

            '現状維持方策の時は比較状態を0年度に設定

            If 制約判定 = 2 Then
                ' In status-quo mode the target for every year is taken from the year-0 state.
                ReDim 状態制約(term)
                Call 現状は(0, 状態制約, 0, 単位数)
            End If


            '   次の年次の集計　以下の過程を term 年次行う
            Call 主シミュレーション(x, over, icycle)

        Next

        ' Turns the totals over all cycles into averages and works out the penalty count.
        Call 後処理(over)

        lb_p.Visible = True
        lb_penalty.Visible = True
        lb_penalty.Text = over.ToString
        MessageBox.Show("計算が終了しました")
        stb状態.Text = "計算終了"

        bt_s_cul.Enabled = True
        ProgressBar1.Visible = False

        ' The new result is not saved yet, and the budget must be set again before the next budget
        ' run.
        blreserve = False
        bl予算制約 = False

        '上記の計算が終了したらこれを実行
        計算実施判定 = True
        ' This enters new mode so the result can be named and saved; 新規選択 is called directly as
        ' well.
        rbnew.Checked = True


        Call 新規選択()
        Call コンボボックス()

        Call chart_data(True)


    End Sub
    ' The term is read here, once it is known to be a number.
    Private Function 条件確認() As Boolean

        ' Returns False (the default) whenever it exits early, which makes the caller stop. It
        ' always returns True when it reaches the end.
        If Not IsNumeric(tb_term.Text) Then
            MessageBox.Show("シミュレーション期間を設定してください．")
            Exit Function

        End If
        term = CInt(tb_term.Text)

        ' If the last result was not saved, the user must confirm before it is overwritten.
        If blreserve = False Then

            If MsgBox("前回の結果が保存されていません。シミュレーションを続けてよろしいですか？", MsgBoxStyle.OKCancel) = MsgBoxResult.Cancel Then
                Exit Function
            End If

        End If

        If 制約判定 = 0 Then

            ' The budget array fits only if it was built for the same term. With a matching term
            ' and a budget already confirmed, the check passes with no prompt.
            If 年 = term Then


                If bl予算制約 = False Then
                    Dim フォーム As System.Windows.Forms.Form

                    Select Case MessageBox.Show("予算制約を設定し直してください。", "やり直し", MessageBoxButtons.OKCancel, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                        ' OK resets the defaults and opens the budget dialog; the run then
                        ' continues with whatever the dialog leaves.
                        Case DialogResult.OK

                            年 = term
                            ReDim 年次予算(term, グループ数)
                            ReDim 割合(グループ数)

                            Dim k, j1 As Integer
                            For k = 0 To term
                                For j1 = 0 To グループ数
                                    年次予算(k, j1) = 10000
                                    割合(j1) = 10
                                Next
                            Next

                            フォーム = New グループ予算制約
                            フォーム.ShowDialog()
                        Case DialogResult.Cancel

                            Exit Function

                    End Select


                End If

            Else

                ' The term has changed since the budget was built, so the user must rebuild it or
                ' cancel.
                Select Case MessageBox.Show("予算制約を設定し直してください。", "やり直し", MessageBoxButtons.OKCancel, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                    Case DialogResult.OK

                        Dim フォーム As System.Windows.Forms.Form

                        年 = term
                        ReDim 割合(グループ数)
                        ReDim 年次予算(term, グループ数)
                        ' The same defaults as above, so that step 1 of the wizard has ratios to split by.
                        For k As Integer = 0 To term
                            For j1 As Integer = 0 To グループ数
                                年次予算(k, j1) = 10000
                                割合(j1) = 10
                            Next
                        Next

                        フォーム = New グループ予算制約
                        フォーム.ShowDialog()

                    Case DialogResult.Cancel
                        Exit Function

                End Select

            End If

        ElseIf 制約判定 = 1 Then


            ' The target must be numeric and between 1 and 5. OrElse makes sure the numeric
            ' comparisons below run only on numeric text.
            If tx指定損傷度.Text = "" Then
                MessageBox.Show("管理水準をを設定してください．")
                Exit Function

            ElseIf Not IsNumeric(tx指定損傷度.Text) OrElse tx指定損傷度.Text > 5 Then
                MessageBox.Show("管理水準は１～５の値を代入してください．")
                Exit Function
            ElseIf tx指定損傷度.Text < 1 Then
                MessageBox.Show("管理水準は１～５の値を代入してください．")
                Exit Function
            End If

            ' The same target is used for every year from 0 to term.
            ReDim 状態制約(term)
            Dim i As Integer
            For i = 0 To term
                状態制約(i) = CSng(tx指定損傷度.Text)
            Next

        End If

        条件確認 = True
    End Function



    'シミュレーションの前段階で、グループの名前による象徴と部材数の記録を行う
    Private Sub グループ化()

        ' A DataView filtered by each group name counts that group's rows in the grouping table.
        Dim 象徴 As New DataView
        Dim i, j, k, n As Integer
        象徴.Table = tbグループ
        ' グループ番号(i) is the first record ID of group i, found as a running sum of each group's
        ' share of the 単位数+1 elements. For example, 20 elements, 10 rows and a group with 3 rows
        ' give 3*20\10 = 6 slots, and グループ要素数 is 5, its last offset.
        ReDim グループ番号(グループ数 + 1)
        ReDim グループ要素数(グループ数)
        グループ番号(0) = 0
        For i = 0 To グループ数
            象徴.RowFilter = "グループ='" + Replace(グループ名(i), "'", "''") + "'"
            グループ番号(i + 1) = グループ番号(i) + 象徴.Count * (単位数 + 1) \ tbグループ.Rows.Count
            グループ要素数(i) = 象徴.Count * (単位数 + 1) \ tbグループ.Rows.Count - 1
        Next


        ' Record IDs go up one by one in group order, so each group's elements take a block of IDs
        ' that follow each other.
        n = 0
        For k = 0 To グループ数

            For j = 0 To 単位数

                If グループ名(k) = c_ele(j).グループ Then
                    c_ele(j).記録ID = n
                    n = n + 1
                End If
            Next
        Next
        象徴.Dispose()


    End Sub




    ''' <summary>
    ''' Runs after all cycles. Every total gathered in o_ele is divided by Ncycle, and over is the
    ''' penalty count that the caller shows.
    ''' </summary>
    Public Sub 後処理(ByRef over As Integer)

        stb状態.Text = "後処理"

        Dim i, j, k, n As Integer
        Dim pn(4) As Long         ' 平均情報損傷度分布
        Dim cn(10) As Long
        Dim r As Double
        Dim cp(10, 4) As Long
        Dim p(4) As Double
        Dim lp(10, 4, 4) As Double

        ' Reserve figures are averaged for every year, including year 0.
        For i = 0 To term
            For j = 0 To 単位数

                With o_ele(i, j)
                    .維持補修引当金繰入額 = .維持補修引当金繰入額 / Ncycle
                    .繰延維持補修引当金 = .繰延維持補修引当金 / Ncycle
                    .不足維持補修引当金繰入額 = .不足維持補修引当金繰入額 / Ncycle
                    .不足繰延維持補修引当金 = .不足繰延維持補修引当金 / Ncycle

                End With
            Next
        Next
        '    平均値に置き換える処理

        For i = 1 To term
            ' Rank counts are averaged only for years 1 to term; year 0 keeps its counts as
            ' recorded.
            For j = 0 To 単位数
                With o_ele(i, j)
                    Array.Clear(cp, 0, cp.Length)

                    ''''''''''''''''''''小数点''''''''''''''''''''

                    For k = 0 To 4

                        For n = 0 To 4

                            ' Each averaged count is cut down to a whole number. lp keeps the
                            ' fraction that was dropped.
                            lp(0, k, n) = CDbl(.before(k, n) / Ncycle)
                            .before(k, n) = CInt(System.Math.Round(Int(lp(0, k, n))))
                            lp(0, k, n) = lp(0, k, n) - .before(k, n)

                            cp(0, k) += .before(k, n)
                            .実施数 = .実施数 + .repair_go(k, n)
                            .対象数 = .対象数 + .repair(k, n)
                        Next

                        ' Dropped fractions make the counts sum to less than 総数. The gap is added
                        ' one by one starting from rank 0. For example, total 10 and averages 3.4,
                        ' 3.3, 3.3 give 3+3+3=9, so rank 0 becomes 4.
                        r = CInt(.総数(k) - cp(0, k))            '小数点による余り
                        If r <> 0 Then                    '余りが存在する制度のとき
                            For n = 0 To r - 1                '余りの数分繰り返す
                                .before(k, n) = .before(k, n) + 1
                            Next

                        End If

                    Next

                End With
            Next

        Next




        For i = 1 To term
            For j = 0 To 単位数

                With o_ele(i, j)
                    For k = 0 To 4

                        ' Sums the rounded rank-4 counts over all years, elements and member
                        ' types.
                        over += .before(k, 4)

                        r = CDbl(.部材別費消費用(k) / Ncycle)
                        .部材別費消費用(k) = r

                    Next

                    ' 実施数 and 対象数 were summed over every rank above, and are averaged here.
                    .実施数 = System.Math.Round(.実施数 / Ncycle)
                    .対象数 = System.Math.Round(.対象数 / Ncycle)

                    r = CDbl(.T_cost / Ncycle)
                    .T_cost = r

                    r = CDbl(.費消費用 / Ncycle)
                    .費消費用 = r

                    r = CDbl(.固定費用 / Ncycle)
                    .固定費用 = r


                End With
            Next
        Next


        ' Turns the sum into a per-year average. Math.Round rounds halves to even, so 25 over 10
        ' years gives 2.
        over = System.Math.Round(over / term)

    End Sub

    'pelrobex
    Public Sub 姫路計算補正() '**************姫路高速一時的変更

        ' For member types other than 2 and 4, scales cost and ave by 橋梁面積 / 総数. For example, cost
        ' 100, area 50 and count 10 give 500. Types with no members are skipped, which avoids
        ' dividing by zero.
        Dim i, j, k As Integer

        For i = 0 To 単位数

            For j = 0 To 4

                For k = 0 To 4

                    With c_ele(i)

                        Select Case j

                            Case 2

                            Case 4

                            Case Else

                                If .総数(j) <> 0 Then

                                    .cost(j, k) = .cost(j, k) * .橋梁面積 / .総数(j)
                                    .ave(j, k) = .ave(j, k) * .橋梁面積 / .総数(j)

                                End If

                        End Select

                    End With
                Next

            Next

        Next


    End Sub

    ''' <summary>
    ''' Simulates years 1 to term of one cycle. The index of y_ele is the record ID, the same as in
    ''' o_ele and past, and c_ele is found again through FindIndex on 記録ID.
    ''' </summary>
    Public Sub 主シミュレーション(ByRef myrand As System.Random, ByRef over As Integer, ByVal icycle As Integer)


        Dim j, n, m, min, max As Integer
        Dim r As Double
        Dim upper, ridx As Integer, reidx As Integer
        Dim i_sub, ridx_upper, wrank, dum As Integer

        For m = 1 To term
            ProgressBar1.Value = ProgressBar1.Value + 1

            '****************************


            ' 局所的な変数の配列を定義
            ReDim y_ele(単位数)
            ' A fresh y_ele each year, so counts from one year never carry into the next.
            Array.Clear(y_ele, 0, y_ele.Length)
            For i_sub = 0 To 単位数
                y_ele(i_sub) = New weldavik.elements

                ' For each member type, sim_matrix fills this year's data from the records and
                ' past; then every member in each current rank draws its next rank.
                For ridx = 0 To 4
                    '****************************
                    ' 時間，要素数，劣化度を代入して，要素にシミュレーションの命令権を与える
                    '   sim_matrix
                    '****************************
                    Call sim_matrix(o_ele, y_ele, m, i_sub, ridx, past)


                    For reidx = 0 To 4     ' リニューアル部材の指定
                        Call make_e_num(y_ele, i_sub, ridx, reidx, upper)
                        If upper <> 0 Then


                            For ridx_upper = 0 To upper - 1
                                ' Next(100001) returns 0 to 100000, so r lies in [0, 1] in steps
                                ' of 0.00001.
                                r = (myrand.Next(100001)) / 100000


                                With y_ele(i_sub)
                                    Call 劣化シミュレーション(r, reidx, wrank, .prob(ridx))
                                    ' A move to a worse rank is a candidate. It goes to no_repair
                                    ' when the new rank equals level for that rank, and to repair
                                    ' otherwise.
                                    If (wrank > reidx) Then            '機能の移行があった場合，　reidx -> wrank　である。
                                        .candi(ridx, wrank) = .candi(ridx, wrank) + 1


                                        If (wrank = .level(ridx, wrank)) Then           ' 最大の機能への移行
                                            dum = .no_repair(ridx, wrank)
                                            .no_repair(ridx, wrank) = dum + 1
                                        Else                                                      ' 未満の機能への移行
                                            dum = .repair(ridx, wrank)
                                            .repair(ridx, wrank) = dum + 1
                                        End If

                                    Else                                      '機能の移行がない場合，　reidx -> reidx　である。
                                        dum = .still(ridx, reidx)
                                        .still(ridx, reidx) = dum + 1                 ' 現状の機能を維持した場合の要素数

                                    End If
                                End With
                            Next
                        End If
                    Next
                    ' Members that stay in rank 4 are moved into repair(ridx, 4) and counted in
                    ' over_still, so every rank-4 member is a repair candidate.
                    With y_ele(i_sub)
                        max = .repair(ridx, 4)
                        n = .still(ridx, 4)
                        .over_still(ridx) = n
                        .repair(ridx, 4) = max + n
                        .still(ridx, 4) = 0

                    End With
                Next

            Next

            ' The fixed cost from the text box is multiplied by 10^4 before use.
            fix_cost = CDbl(tx固定費用.Text) * (10 ^ 4)
            Call T_cost(y_ele, 単位数, fix_cost)

            ' Priorities are worked out again each year from that year's costs, per group and
            ' element.
            ReDim ch_pri(グループ数, 単位数)
            Call 優先順位付け(cb_pri, y_ele, ch_pri)


            ' For the state-constraint modes, stores this year's counts per rank, counting still,
            ' repair and no_repair.
            If 制約判定 <> 0 Then

                If 制約判定 <> 3 Then

                    For i_sub = 0 To 単位数
                        For ridx = 0 To 4
                            For reidx = 0 To 4

                                With y_ele(i_sub)
                                    現状計算用(m, i_sub, ridx, reidx) = .still(ridx, reidx) + .repair(ridx, reidx) + .no_repair(ridx, reidx)
                                End With

                            Next
                        Next

                    Next

                End If

            End If

            ' g applies the budget constraint and h applies the state constraints; both use the
            ' priorities.
            Select Case 制約判定

                Case 0
                    '    予算制約
                    Call g(y_ele, ch_pri, m)

                Case 1
                    '   指定した状態制約
                    Call h(y_ele, ch_pri, m)


                Case 2
                    '    現状を基準とした状態制約
                    Call h(y_ele, ch_pri, m)

            End Select

            '   ここに記録と情報作成

            For n = 0 To 単位数
                With y_ele(n)

                    ' The accounting step starts from last year's reserves and its results are
                    ' saved for next year, so the records must be handled in year order.
                    .繰延維持補修引当金 = past普通引当金(m - 1, n)
                    .不足繰延維持補修引当金 = past不足引当金(m - 1, n)

                    Call 会計情報作成(y_ele, n)

                    past普通引当金(m, n) = .繰延維持補修引当金
                    past不足引当金(m, n) = .不足繰延維持補修引当金

                End With


            Next

            ' Keeps each record's post-repair state, which becomes next year's starting point in
            ' past and, outside budget mode, in 現状計算用.
            For max = 0 To 単位数
                For min = 0 To 4
                    For j = 0 To 4
                        past(m, max, min, j) = y_ele(max).after(min, j)
                        If (制約判定 <> 0) And (m <> term) Then
                            現状計算用(m + 1, max, min, j) = y_ele(max).after(min, j)
                        End If

                    Next
                Next
                ' Records are created only in the first cycle; later cycles add into the same
                ' objects.
                If icycle = 1 Then
                    o_ele(m, max) = New weldavik.elements
                End If

                Call 記録(y_ele, o_ele, m, max, icycle, y_ic)
                ' FindIndex finds the c_ele element whose 記録ID matches this record.
                Call 記録_def(c_ele, o_ele, m, Array.FindIndex(c_ele, Function(e) e.記録ID = max), -1, 0, max)

            Next

        Next        'Next M

    End Sub

    ''' <summary>
    ''' 劣化シミュレーションを行う
    ''' </summary>
    ''' <param name="x">一様乱数</param>
    ''' <param name="rank">劣化する前のランク</param>
    ''' <param name="wrank">劣化した後のランク</param>
    ''' <param name="type">部材の種類</param>
    Private Sub 劣化シミュレーション(ByVal x As Double, ByVal rank As Integer, ByRef wrank As Integer, ByVal type As Integer)

        ' Picks the new rank by adding up the transition probabilities from the current rank
        ' upward, and stops at the first rank whose running total reaches x. The rank can
        ' therefore only stay the same or get worse.
        Dim i As Integer
        Dim R_Pi As Double = 0

        For i = rank To 4

            R_Pi += pi(type, rank, i)
            ' For example, rank 1 with probabilities 0.7, 0.2, 0.1 and x = 0.85 gives totals 0.7
            ' then 0.9, so wrank is 2. If x is above the full sum, wrank keeps the value it had on
            ' entry.
            If x <= R_Pi Then
                wrank = i
                Exit For
            End If

        Next

    End Sub

End Class
