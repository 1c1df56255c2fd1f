''' <summary>
''' Guides the user through three steps that set a per-year, per-group repair budget stored on
''' frシミュレーション, showing each step's table in the grid dg. A step counter drives bt, which relabels
''' the buttons, sets the input default and which lists are enabled, and rebuilds that step's table;
''' bt_up applies the input through step1, step2 or step3 and then redisplays. Step1 sets yearly
''' totals and splits them by group ratio, Step2 changes ratios and re-splits every year, and Step3
''' overrides single year-group cells and re-sums the totals. The totals in 全予算 are shared by every
''' step and are first allocated when Step1 is shown on load.
''' </summary>
Public Class グループ予算制約

#Region "全体 変数定義"
    ''' <summary>
    ''' Current wizard step: 1 to 3 are the visible steps, 0 closes the form and 4 finishes it.
    ''' </summary>
    Dim stp As Integer
    Dim dt As New DataTable
    Dim dt2 As New DataTable
    Dim dt3 As New DataTable
    Dim dv As DataView
    Dim ds As New DataSet("ds制約")
    ''' <summary>
    ''' Yearly totals indexed by year number; allocated by 更新個, so the step1 and step2 handlers
    ''' depend on Step1 having been shown first, which Load guarantees.
    ''' </summary>
    Dim 全予算() As Integer
    Dim bl_new As Boolean
#End Region

#Region "初期処理"

    Private Sub グループ予算制約_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        With frシミュレーション
            dt = New DataTable("全補修")
            dt.Columns.Add("年次", GetType(System.Int32))
            dt.Columns.Add("補修予算", GetType(System.Int32))

            dt2 = New DataTable("グループ割合")
            dt2.Columns.Add("比率", GetType(System.String))
            ' Groups are indexed 0 through グループ数 inclusive, giving グループ数+1 group columns; group
            ' names must be distinct or adding the column fails.
            For i = 0 To .グループ数
                dt2.Columns.Add(.グループ名(i), GetType(System.Int32))
            Next

            dt3 = New DataTable("年次予算")
            dt3.Columns.Add("年次", GetType(System.Int32))
            For i = 0 To .グループ数
                dt3.Columns.Add(.グループ名(i), GetType(System.Int32))
            Next

            ' Tables are attached to this set lazily, by the display routine of each step.
            ds = New DataSet()
        End With

        リスト()
        stp = 1
        bt()
    End Sub

    '＊＊＊＊予算制約を決めるための準備＊＊＊＊
    Private Sub リスト()
        Dim i As Integer
        With frシミュレーション
            lt年.Items.Clear()
            ' Items are the integers 1 to 年, so a selected item is used directly as the year index
            ' into 全予算 and 年次予算.
            For i = 1 To .年
                lt年.Items.Add(i)
            Next

            ltグループ.Items.Clear()
            For i = 0 To .グループ数
                ' Added in index order, so a list index equals the group index used by step2 and
                ' step3.
                ltグループ.Items.Add(.グループ名(i))
            Next
        End With
    End Sub

#End Region

#Region "ユーザー関数"

    '　＊＊＊＊全補修の表示＊＊＊＊
    Private Sub 更新個()
        dt.Clear()
        With frシミュレーション
            Dim i, j As Integer
            Dim 列 As DataRow
            ' Sized 年+1 so the array is indexed by year number; element 0 stays zero.
            ReDim 全予算(.年)

            Array.Clear(全予算, 0, 全予算.Length)

            ' The total shown is the sum of the stored group parts. With ratios 1, 1, 1 and an
            ' entry of 10000, each part is stored as 3333, so the row shows 9999.
            For i = 1 To .年
                列 = dt.NewRow
                列("年次") = i
                For j = 0 To .グループ数
                    全予算(i) += .年次予算(i, j)
                Next
                列("補修予算") = 全予算(i)
                dt.Rows.Add(列)
            Next

            ' A table can belong to the set only once, so it is added only the first time its step
            ' is shown; later calls just refill the rows.
            If ds.Tables.Contains(dt.TableName) = False Then
                ds.Tables.Add(dt)
            End If

            dg.DataSource = ds
            dg.DataMember = "全補修"
        End With
    End Sub

    '　＊＊＊＊割合の表示＊＊＊＊
    Private Sub 割合()
        dt2.Clear()
        With frシミュレーション
            Dim i As Integer
            Dim 列 As DataRow
            列 = dt2.NewRow
            列("比率") = "比率を指定してください"
            For i = 0 To .グループ数
                列(.グループ名(i)) = .割合(i)
            Next
            dt2.Rows.Add(列)

            If ds.Tables.Contains(dt2.TableName) = False Then
                ds.Tables.Add(dt2)
            End If

            dg.DataSource = ds
            dg.DataMember = "グループ割合"
        End With
    End Sub

    'Step3 全体 '＊＊＊補修予算制約を決定＊＊＊
    Private Sub 更新全()
        dt3.Clear()
        With frシミュレーション
            Dim i, j As Integer
            Dim 列 As DataRow

            For i = 1 To .年
                列 = dt3.NewRow
                列("年次") = i
                For j = 0 To .グループ数
                    列(.グループ名(j)) = .年次予算(i, j)
                Next
                dt3.Rows.Add(列)
            Next

            If ds.Tables.Contains(dt3.TableName) = False Then
                ds.Tables.Add(dt3)
            End If

            dg.DataSource = ds
            dg.DataMember = "年次予算"
        End With
    End Sub


#End Region

#Region "ボタンの操作"

    ''' <summary>
    ''' Sets up the screen for the step in stp; called after every change of stp.
    ''' </summary>
    Private Sub bt()
        Select Case stp
            Case 0
                Me.Close()
            Case 1
                bt_pre.Text = "キャンセル"
                bt_next.Text = "Step2へ"
                ' Default input suits the step: an amount for Steps 1 and 3, a ratio for Step 2.
                tx_in.Text = 10000
                更新個()
                lt年.Enabled = True
                ltグループ.Enabled = False
                lt年.SelectedIndex = 0
                ltグループ.SelectedIndex = -1
                lb_inf.Text = "Step1 毎年の補修予算を確認してください"
                lb_unit.Visible = True
            Case 2
                bt_pre.Text = "Step1へ"
                bt_next.Text = "Step3へ"
                tx_in.Text = 10
                割合()
                lt年.Enabled = False
                ltグループ.Enabled = True
                lt年.SelectedIndex = -1
                ltグループ.SelectedIndex = 0
                lb_inf.Text = "Step2 グループの予算割合を決定してください"
                lb_unit.Visible = False
            Case 3
                bt_pre.Text = "Step2へ"
                bt_next.Text = "完了"
                tx_in.Text = 10000
                更新全()
                lt年.Enabled = True
                ltグループ.Enabled = True
                lt年.SelectedIndex = 0
                ltグループ.SelectedIndex = 0
                lb_inf.Text = "Step1 補修予算を確認してください"
                lb_unit.Visible = True
            Case 4
                ' Tells the calling form that the budget constraint was completed, as opposed to
                ' cancelled through step 0.
                frシミュレーション.bl予算制約 = True
                Me.Close()
        End Select
    End Sub

    '＊＊＊＊次へのボタン＊＊＊＊
    Private Sub bt_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_next.Click
        stp = stp + 1
        bt()
    End Sub

    '＊＊＊＊戻るボタン＊＊＊＊
    Private Sub bt_pre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_pre.Click
        ' Going back from Step1 gives step 0, which closes the form.
        stp = stp - 1
        bt()

    End Sub
    ''' <summary>
    ''' Applies the input for the current step, then rebuilds that step's table so the grid shows
    ''' the result.
    ''' </summary>
    Private Sub bt_up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_up.Click
        Select Case stp
            Case 1
                Step1()
                更新個()
            Case 2
                Step2()
                割合()
            Case 3
                Step3()
                更新全()
        End Select
    End Sub

#End Region

#Region "step-bt_up"

    ''' <summary>
    ''' Sets the total for each selected year and splits it across groups in proportion to their
    ''' ratios.
    ''' </summary>
    Private Sub step1()
        Dim i, j As Integer
        Dim ijI As Integer
        Dim sum As Integer

        If lt年.SelectedItems.Count = 0 Then
            MessageBox.Show("年次を選択してください", "選択エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf tx_in.Text = "" Then
            MessageBox.Show("金額を入力してください", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not IsNumeric(tx_in.Text) Then
            MessageBox.Show("数値を入力してください", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' The text is numeric here and is converted implicitly.
            Dim 予算 As Integer = tx_in.Text
            Dim 割り当て As Integer

            With frシミュレーション

                For i = 0 To .グループ数
                    sum = sum + .割合(i)
                Next

                For i = 0 To lt年.SelectedItems.Count - 1
                    For j = 0 To .グループ数
                        ijI = lt年.SelectedItems(i)
                        全予算(ijI) = 予算
                        ' Example: ratios 10, 10, 20 (sum 40) and an entry of 10000 give 2500,
                        ' 2500 and 5000. The Double result is rounded when stored in the integer
                        ' array.
                        .年次予算(ijI, j) = .割合(j) / CDbl(sum) * 全予算(ijI)
                    Next
                Next
            End With
        End If

    End Sub

    ''' <summary>
    ''' Gives every selected group the entered ratio, then re-splits every year's stored total by
    ''' the new ratios.
    ''' </summary>
    Private Sub step2()
        Dim i, j As Integer
        Dim sum, k As Integer
        Dim ijI As Integer
        If ltグループ.SelectedIndex = -1 Then
            MessageBox.Show("グループを選択してください", "選択エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf tx_in.Text = "" Then
            MessageBox.Show("割合を入力してください", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not IsNumeric(tx_in.Text) Then
            MessageBox.Show("数値を入力してください", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim 予算 As Integer = tx_in.Text
            Dim 割り当て As Integer

            With frシミュレーション
                For i = 0 To ltグループ.SelectedItems.Count - 1
                    ijI = ltグループ.SelectedIndices(i)
                    .割合(ijI) = 予算
                Next

                For i = 0 To .グループ数
                    sum = sum + .割合(i)
                Next

                ' Every year is rebuilt from 全予算, so cell values set in Step3 are replaced the
                ' next time ratios are updated here.
                For i = 0 To .年
                    For j = 0 To .グループ数
                        .年次予算(i, j) = .割合(j) / CDbl(sum) * 全予算(i)
                    Next
                Next

            End With
        End If

    End Sub

    ''' <summary>
    ''' Writes the entered amount straight into each selected year-group cell, leaving the ratios
    ''' unchanged.
    ''' </summary>
    Private Sub step3()
        Dim i, j As Integer
        Dim ijI, ikk As Integer
        If lt年.SelectedIndex = -1 Then
            MessageBox.Show("年次を選択してください", "選択エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf ltグループ.SelectedItems.Count = 0 Then
            MessageBox.Show("グループを選択してください", "選択エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf tx_in.Text = "" Then
            MessageBox.Show("割合を入力してください", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not IsNumeric(tx_in.Text) Then
            MessageBox.Show("数値を入力してください", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim 予算 As Integer = tx_in.Text

            With frシミュレーション
                For i = 0 To lt年.SelectedItems.Count - 1
                    For j = 0 To ltグループ.SelectedItems.Count - 1
                        ijI = lt年.SelectedItems(i)
                        ikk = ltグループ.SelectedIndices(j)
                        .年次予算(ijI, ikk) = 予算
                    Next
                Next
                ' The totals are re-summed from the cells so that a later Step1 display or Step2
                ' re-split uses the edited amounts.
                Array.Clear(全予算, 0, 全予算.Length)
                For i = 1 To .年
                    For j = 0 To .グループ数
                        全予算(i) += .年次予算(i, j)
                    Next
                Next
            End With
        End If
    End Sub

#End Region

End Class
