' Fills the optimal-repair result panel from the dt7最適 table when bt表示 is clicked. The handler
' first makes every policy box, cost box and state label visible again. It asks 健全度状態数 how many
' health states the selected member and damage type have, and relabels the rows with Roman
' numerals from the top down. It then picks rows of dt7最適 in one of two ways: by a fixed 戦略ID
' (100, 101 or 102 for the three category radio buttons), or by the 橋梁ID looked up from the chosen
' bridge name. It shows either discounted life-cycle costs or average and relative costs, chosen
' by rb平均 for categories and by the row's 判定方法 for a bridge. Every display branch shifts the
' policy columns so that the highest state always lands in txd_4.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class 最適修繕政策
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Rebuilds the display from the current selections on each click, reading only dt7最適. When
	''' that table has no matching row, the loops write nothing, and the text boxes keep whatever
	''' the previous click put in them.
	''' </summary>
	Private Sub bt表示_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt表示.Click
		'----------------------------------------------------------------------------------------------------------------------------
		'最適修繕政策の組合せと、そのLCCの表示
		'----------------------------------------------------------------------------------------------------------------------------
		Dim i, LCC As Integer
		Dim 判定 As String
		' Number of health states. Only 2 to 5 are handled, and the count decides how many policy
		' rows are shown and which columns fill them.
		Dim kensyu_no As Integer
		' h戦略 is the strategy ID used to filter rows in the category branches. h橋梁 starts at 0 and
		' stays 0 unless the bridge lookup finds a matching row.
		Dim h函数, h戦略, h橋梁 As Integer
		Dim dr As DataRow
		Dim drsisan As DataRow

		' The row count is read once, and every loop indexes rows 0 to h函数 - 1. With 0 rows no
		' loop body runs.
		h函数 = dt7最適.Rows.Count

		' Every box that a later Select Case may hide is made visible again first. Without this,
		' boxes hidden on an earlier click for a member with fewer states would stay hidden after
		' switching to one with more states.
		txd_4.Visible = True
		txc_4.Visible = True
		txd_3.Visible = True
        txc_3.Visible = True
		txd_2.Visible = True
        txc_2.Visible = True
		' txd_1 is the only lowest-row box reset here. In every branch the lowest state gets a
		' policy text but no cost box.
		txd_1.Visible = True

		' The four state labels are reset for the same reason, before the state count hides the
		' unused ones.
		Label11.Visible = True
		Label43.Visible = True
		Label44.Visible = True
		Label45.Visible = True

        '健全度の数による、表示変化
        kensyu_no = 健全度状態数(lt部材.SelectedItem, cb損傷形態.SelectedItem)
        ' Label45 always carries the highest numeral, just as txd_4 always receives the
        ' highest-numbered policy column. For example, with 3 states Label45 shows Ⅱ, Label44
        ' shows Ⅰ, and Label43 and Label11 are hidden. A count outside 2 to 5 matches no case, so
        ' all four labels stay visible with their previous text.
        Select Case kensyu_no

            ' With 5 states all four labels stay visible and read Ⅳ down to Ⅰ.
            Case 5
                Label45.Text = "Ⅳ"
                Label44.Text = "Ⅲ"
                Label43.Text = "Ⅱ"
                Label11.Text = "Ⅰ"

            Case 4
                Label11.Visible = False
                Label45.Text = "Ⅲ"
                Label44.Text = "Ⅱ"
                Label43.Text = "Ⅰ"

            Case 3
                Label11.Visible = False
                Label43.Visible = False
                Label45.Text = "Ⅱ"
                Label44.Text = "Ⅰ"

            Case 2
                Label11.Visible = False
                Label43.Visible = False
                Label44.Visible = False
                Label45.Text = "Ⅰ"

        End Select
        'カテゴリー判定　一般は１００　個別橋梁は、選択した橋梁から
        If rb一般.Checked Then
            ' 100 selects the rows stored for the 一般 category. The branches below use 101 for 予防
            ' and 102 for 事後.
            h戦略 = 100
            ' The discounted view has no average figure, so the average caption and its box are
            ' hidden.
            If rb平均.Checked = False Then '一般　割引現在価値の表示処理
                lb1.Visible = False
                txave.Visible = False
                ' The loop never exits early. Every row matching member, damage type and strategy
                ' is written to the boxes in turn, so with duplicate rows the last one is what
                ' stays on screen.
                For i = 0 To h函数 - 1
                    ' And, not AndAlso, is used here, so all three late-bound comparisons run for
                    ' every row. A row matches only when both selected items equal its 部材 and 損傷形態
                    ' cells and its 戦略ID equals h戦略.
                    If lt部材.SelectedItem = dt7最適.Rows(i).Item("部材") And cb損傷形態.SelectedItem = dt7最適.Rows(i).Item("損傷形態") And dt7最適.Rows(i).Item("戦略ID") = h戦略 Then
                        dr = dt7最適.Rows(i)
                        txd_ok.Text = "放置"
                        ' LCCOK is the cost for the 放置 row, which is written before the per-state
                        ' rows in every display branch.
                        LCC = dr.Item("LCCOK")
                        ' ToString("C") uses the current culture's currency format. An LCC of
                        ' 1234567 shows as ¥1,234,567 under ja-JP and as $1,234,567.00 under
                        ' en-US.
                        txc_ok.Text = LCC.ToString("C")

                        Select Case kensyu_no

                            Case 5
                                ' With 5 states all four rows are filled: policy columns ４ to １ go
                                ' to txd_4 down to txd_1, and LCC4 to LCC2 go to txc_4 down to
                                ' txc_2. No LCC1 column is read.
                                txd_4.Text = dr.Item("割引政策４")
                                LCC = dr.Item("LCC4")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("割引政策３")
                                LCC = dr.Item("LCC3")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("割引政策２")
                                LCC = dr.Item("LCC2")
                                txc_2.Text = LCC.ToString("C")
                                txd_1.Text = dr.Item("割引政策１")
                            ' With 4 states the columns move up one row: 割引政策３ and LCC3 fill the
                            ' top row, 割引政策１ lands in txd_2, and the two boxes below it are hidden
                            ' until the reset on the next click.
                            Case 4
                                txd_4.Text = dr.Item("割引政策３")
                                LCC = dr.Item("LCC3")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("割引政策２")
                                LCC = dr.Item("LCC2")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("割引政策１")
                                txc_2.Visible = False
                                txd_1.Visible = False
                            ' With 3 states only two rows remain: policy ２ with LCC2 on top, and
                            ' policy １ in txd_3 without a cost.
                            Case 3
                                txd_4.Text = dr.Item("割引政策２")
                                LCC = dr.Item("LCC2")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("割引政策１")
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                            ' With 2 states only policy １ is shown, in txd_4, and every other
                            ' policy and cost box is hidden. The 放置 row still shows LCCOK.
                            Case 2
                                txd_4.Text = dr.Item("割引政策１")
                                txc_4.Visible = False
                                txd_3.Visible = False
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                        End Select
                    End If
                Next
            Else    '一般　平均費用法の表示処理
                ' The average view shows its own box and writes both captions, so it looks the
                ' same whichever branch ran on the previous click.
                lb1.Visible = True
                txave.Visible = True
                lb1.Text = "平均費用"
                lb2.Text = "相対費用"
                For i = 0 To h函数 - 1
                    If lt部材.SelectedItem = dt7最適.Rows(i).Item("部材") And cb損傷形態.SelectedItem = dt7最適.Rows(i).Item("損傷形態") And dt7最適.Rows(i).Item("戦略ID") = h戦略 Then

                        dr = dt7最適.Rows(i)
                        ' 平均費用 goes to txave. In this view the 放置 row always shows a formatted 0,
                        ' and the per-state boxes show 相対費用 columns instead of LCC columns.
                        LCC = dr.Item("平均費用")
                        txave.Text = LCC.ToString("C")
                        txd_ok.Text = "放置"
                        LCC = 0
                        txc_ok.Text = LCC.ToString("C")

                        Select Case kensyu_no

                            Case 5
                                ' State rows are shifted the same way as in the discounted view,
                                ' with 平均政策 columns for text and 相対費用 columns for cost. For
                                ' example, with 4 states txd_4 gets 平均政策３ and txc_4 gets 相対費用３.
                                txd_4.Text = dr.Item("平均政策４")
                                LCC = dr.Item("相対費用４")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("平均政策３")
                                LCC = dr.Item("相対費用３")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("平均政策２")
                                LCC = dr.Item("相対費用２")
                                txc_2.Text = LCC.ToString("C")
                                txd_1.Text = dr.Item("平均政策１")
                            Case 4
                                txd_4.Text = dr.Item("平均政策３")
                                LCC = dr.Item("相対費用３")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("平均政策２")
                                LCC = dr.Item("相対費用２")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("平均政策１")
                                txc_2.Visible = False
                                txd_1.Visible = False
                            Case 3
                                txd_4.Text = dr.Item("平均政策２")
                                LCC = dr.Item("相対費用２")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("平均政策１")
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                            ' With 2 states only 平均政策１ stays visible; the txave box and the 放置 row
                            ' are still shown.
                            Case 2
                                txd_4.Text = dr.Item("平均政策１")
                                txc_4.Visible = False
                                txd_3.Visible = False
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                        End Select
                    End If
                Next
            End If
        ElseIf rb予防.Checked Then
            ' 101 filters the 予防 category rows. The display code that follows repeats the 一般
            ' branch with only this ID changed, and each of the two views exists in four copies,
            ' so a change to one copy has to be made in all four.
            h戦略 = 101
            If rb平均.Checked = False Then '予防　割引現在価値の表示処理
                lb1.Visible = False
                txave.Visible = False
                For i = 0 To h函数 - 1
                    ' Only rows whose 戦略ID equals 101 are displayed; the last matching row wins,
                    ' as above.
                    If lt部材.SelectedItem = dt7最適.Rows(i).Item("部材") And cb損傷形態.SelectedItem = dt7最適.Rows(i).Item("損傷形態") And dt7最適.Rows(i).Item("戦略ID") = h戦略 Then
                        dr = dt7最適.Rows(i)
                        txd_ok.Text = "放置"
                        LCC = dr.Item("LCCOK")
                        txc_ok.Text = LCC.ToString("C")

                        Select Case kensyu_no

                            Case 5
                                txd_4.Text = dr.Item("割引政策４")
                                LCC = dr.Item("LCC4")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("割引政策３")
                                LCC = dr.Item("LCC3")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("割引政策２")
                                LCC = dr.Item("LCC2")
                                txc_2.Text = LCC.ToString("C")
                                txd_1.Text = dr.Item("割引政策１")
                            Case 4
                                txd_4.Text = dr.Item("割引政策３")
                                LCC = dr.Item("LCC3")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("割引政策２")
                                LCC = dr.Item("LCC2")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("割引政策１")
                                txc_2.Visible = False
                                txd_1.Visible = False
                            Case 3
                                txd_4.Text = dr.Item("割引政策２")
                                LCC = dr.Item("LCC2")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("割引政策１")
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                            Case 2
                                txd_4.Text = dr.Item("割引政策１")
                                txc_4.Visible = False
                                txd_3.Visible = False
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                        End Select
                    End If
                Next
            Else    '予防　平均費用法の表示処理
                ' Same average display as the 一般 branch, restricted to 戦略ID 101.
                lb1.Visible = True
                txave.Visible = True
                lb1.Text = "平均費用"
                lb2.Text = "相対費用"
                For i = 0 To h函数 - 1
                    If lt部材.SelectedItem = dt7最適.Rows(i).Item("部材") And cb損傷形態.SelectedItem = dt7最適.Rows(i).Item("損傷形態") And dt7最適.Rows(i).Item("戦略ID") = h戦略 Then

                        dr = dt7最適.Rows(i)
                        LCC = dr.Item("平均費用")
                        txave.Text = LCC.ToString("C")
                        txd_ok.Text = "放置"
                        LCC = 0
                        txc_ok.Text = LCC.ToString("C")

                        Select Case kensyu_no

                            Case 5
                                txd_4.Text = dr.Item("平均政策４")
                                LCC = dr.Item("相対費用４")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("平均政策３")
                                LCC = dr.Item("相対費用３")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("平均政策２")
                                LCC = dr.Item("相対費用２")
                                txc_2.Text = LCC.ToString("C")
                                txd_1.Text = dr.Item("平均政策１")
                            Case 4
                                txd_4.Text = dr.Item("平均政策３")
                                LCC = dr.Item("相対費用３")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("平均政策２")
                                LCC = dr.Item("相対費用２")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("平均政策１")
                                txc_2.Visible = False
                                txd_1.Visible = False
                            Case 3
                                txd_4.Text = dr.Item("平均政策２")
                                LCC = dr.Item("相対費用２")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("平均政策１")
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                            Case 2
                                txd_4.Text = dr.Item("平均政策１")
                                txc_4.Visible = False
                                txd_3.Visible = False
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                        End Select
                    End If
                Next

            End If

        ElseIf rb事後.Checked Then
            ' 102 filters the 事後 category rows. The body is otherwise identical to the two
            ' category branches above.
            h戦略 = 102
            If rb平均.Checked = False Then '事後　割引現在価値の表示処理
                lb1.Visible = False
                txave.Visible = False
                For i = 0 To h函数 - 1
                    ' Only rows whose 戦略ID equals 102 are displayed.
                    If lt部材.SelectedItem = dt7最適.Rows(i).Item("部材") And cb損傷形態.SelectedItem = dt7最適.Rows(i).Item("損傷形態") And dt7最適.Rows(i).Item("戦略ID") = h戦略 Then
                        dr = dt7最適.Rows(i)
                        txd_ok.Text = "放置"
                        LCC = dr.Item("LCCOK")
                        txc_ok.Text = LCC.ToString("C")

                        Select Case kensyu_no

                            Case 5
                                txd_4.Text = dr.Item("割引政策４")
                                LCC = dr.Item("LCC4")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("割引政策３")
                                LCC = dr.Item("LCC3")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("割引政策２")
                                LCC = dr.Item("LCC2")
                                txc_2.Text = LCC.ToString("C")
                                txd_1.Text = dr.Item("割引政策１")
                            Case 4
                                txd_4.Text = dr.Item("割引政策３")
                                LCC = dr.Item("LCC3")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("割引政策２")
                                LCC = dr.Item("LCC2")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("割引政策１")
                                txc_2.Visible = False
                                txd_1.Visible = False
                            Case 3
                                txd_4.Text = dr.Item("割引政策２")
                                LCC = dr.Item("LCC2")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("割引政策１")
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                            Case 2
                                txd_4.Text = dr.Item("割引政策１")
                                txc_4.Visible = False
                                txd_3.Visible = False
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                        End Select
                    End If
                Next
            Else    '事後　平均費用法の表示処理
                ' Same average display as the other categories, restricted to 戦略ID 102.
                lb1.Visible = True
                txave.Visible = True
                lb1.Text = "平均費用"
                lb2.Text = "相対費用"
                For i = 0 To h函数 - 1
                    If lt部材.SelectedItem = dt7最適.Rows(i).Item("部材") And cb損傷形態.SelectedItem = dt7最適.Rows(i).Item("損傷形態") And dt7最適.Rows(i).Item("戦略ID") = h戦略 Then

                        dr = dt7最適.Rows(i)
                        LCC = dr.Item("平均費用")
                        txave.Text = LCC.ToString("C")
                        txd_ok.Text = "放置"
                        ' As in the other average branches, 0 is put in LCC only so that the 放置
                        ' row shows a formatted zero cost.
                        LCC = 0
                        txc_ok.Text = LCC.ToString("C")

                        Select Case kensyu_no

                            Case 5
                                txd_4.Text = dr.Item("平均政策４")
                                LCC = dr.Item("相対費用４")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("平均政策３")
                                LCC = dr.Item("相対費用３")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("平均政策２")
                                LCC = dr.Item("相対費用２")
                                txc_2.Text = LCC.ToString("C")
                                txd_1.Text = dr.Item("平均政策１")
                            Case 4
                                txd_4.Text = dr.Item("平均政策３")
                                LCC = dr.Item("相対費用３")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("平均政策２")
                                LCC = dr.Item("相対費用２")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("平均政策１")
                                txc_2.Visible = False
                                txd_1.Visible = False
                            Case 3
                                txd_4.Text = dr.Item("平均政策２")
                                LCC = dr.Item("相対費用２")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("平均政策１")
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                            Case 2
                                txd_4.Text = dr.Item("平均政策１")
                                txc_4.Visible = False
                                txd_3.Visible = False
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                        End Select
                    End If
                Next

            End If

        ElseIf rb個別橋梁.Checked Then
            ' In this branch rows are selected by bridge rather than by 戦略ID, in two passes.
            h戦略 = 0
            ' First pass: find the bridge ID and judgment method from a row matching bridge name,
            ' member and damage type. Like the display loops, it does not stop at the first hit.
            For i = 0 To h函数 - 1
                ' The name comes from cb_br and is matched together with the member and damage
                ' type. A bridge with no row for this combination leaves h橋梁 at 0.
                If cb_br.SelectedItem = dt7最適.Rows(i).Item("橋梁名") And lt部材.SelectedItem = dt7最適.Rows(i).Item("部材") And _
                    cb損傷形態.SelectedItem = dt7最適.Rows(i).Item("損傷形態") Then
                    drsisan = dt7最適.Rows(i)
                    ' h橋梁 and 判定 are always taken from the same row; with duplicates, that is the
                    ' last matching row.
                    h橋梁 = drsisan.Item("橋梁ID")
                    判定 = drsisan.Item("判定方法")
                End If
            Next
            ' h橋梁 is still 0 when no row matched, and also when the matching row's 橋梁ID is 0. Both
            ' cases show the message that the member belongs to the 一般 category and return before
            ' any policy or cost text is written, though the visibility and label changes above
            ' remain.
            If h橋梁 = 0 Then
                MessageBox.Show("該当する部材のカテゴリーは一般です")
                Exit Sub
            End If
            ' The stored 判定方法 picks the view here instead of rb平均. Any value other than the two
            ' strings tested matches neither branch and leaves the policy and cost boxes as they
            ' were.
            If 判定 = "割引現在価値法" Then

                lb1.Visible = False
                txave.Visible = False
                ' lb1 is cleared and hidden while lb2 is retitled for life-cycle cost. The average
                ' branches above set these two texts back; the discounted ones keep what the last
                ' display wrote.
                lb1.Text = ""
                lb2.Text = "ライフサイクルコスト"

                ' Second pass: rows are now matched by 橋梁ID rather than by bridge name. Any row
                ' with the same ID, member and damage type is shown, and the last match wins.
                For i = 0 To h函数 - 1
                    If lt部材.SelectedItem = dt7最適.Rows(i).Item("部材") And cb損傷形態.SelectedItem = dt7最適.Rows(i).Item("損傷形態") And dt7最適.Rows(i).Item("橋梁ID") = h橋梁 Then
                        dr = dt7最適.Rows(i)
                        txd_ok.Text = "放置"
                        LCC = dr.Item("LCCOK")
                        txc_ok.Text = LCC.ToString("C")

                        ' The same state-to-row shifting as the category branches. For example, 3
                        ' states put 割引政策２ and LCC2 in the top row and 割引政策１ in txd_3.
                        Select Case kensyu_no

                            Case 5
                                txd_4.Text = dr.Item("割引政策４")
                                LCC = dr.Item("LCC4")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("割引政策３")
                                LCC = dr.Item("LCC3")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("割引政策２")
                                LCC = dr.Item("LCC2")
                                txc_2.Text = LCC.ToString("C")
                                txd_1.Text = dr.Item("割引政策１")
                            Case 4
                                txd_4.Text = dr.Item("割引政策３")
                                LCC = dr.Item("LCC3")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("割引政策２")
                                LCC = dr.Item("LCC2")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("割引政策１")
                                txc_2.Visible = False
                                txd_1.Visible = False
                            Case 3
                                txd_4.Text = dr.Item("割引政策２")
                                LCC = dr.Item("LCC2")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("割引政策１")
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                            Case 2
                                txd_4.Text = dr.Item("割引政策１")
                                txc_4.Visible = False
                                txd_3.Visible = False
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                        End Select
                    End If
                Next
            ElseIf 判定 = "平均費用法" Then

                ' Used when the bridge's 判定方法 is 平均費用法; the captions and the txave box are set the
                ' same way as in the category average branches.
                lb1.Visible = True
                txave.Visible = True

                lb1.Text = "平均費用"
                lb2.Text = "相対費用"

                For i = 0 To h函数 - 1
                    If lt部材.SelectedItem = dt7最適.Rows(i).Item("部材") And cb損傷形態.SelectedItem = dt7最適.Rows(i).Item("損傷形態") And dt7最適.Rows(i).Item("橋梁ID") = h橋梁 Then

                        dr = dt7最適.Rows(i)
                        ' 平均費用 fills txave, and the 放置 row again shows a formatted 0.
                        LCC = dr.Item("平均費用")
                        txave.Text = LCC.ToString("C")
                        txd_ok.Text = "放置"
                        LCC = 0
                        txc_ok.Text = LCC.ToString("C")

                        ' With 5 states, 相対費用４ down to 相対費用２ feed txc_4 down to txc_2, and each
                        ' state fewer moves the columns up one row. With 2 states only 平均政策１
                        ' remains visible.
                        Select Case kensyu_no

                            Case 5
                                txd_4.Text = dr.Item("平均政策４")
                                LCC = dr.Item("相対費用４")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("平均政策３")
                                LCC = dr.Item("相対費用３")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("平均政策２")
                                LCC = dr.Item("相対費用２")
                                txc_2.Text = LCC.ToString("C")
                                txd_1.Text = dr.Item("平均政策１")
                            Case 4
                                txd_4.Text = dr.Item("平均政策３")
                                LCC = dr.Item("相対費用３")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("平均政策２")
                                LCC = dr.Item("相対費用２")
                                txc_3.Text = LCC.ToString("C")
                                txd_2.Text = dr.Item("平均政策１")
                                txc_2.Visible = False
                                txd_1.Visible = False
                            Case 3
                                txd_4.Text = dr.Item("平均政策２")
                                LCC = dr.Item("相対費用２")
                                txc_4.Text = LCC.ToString("C")
                                txd_3.Text = dr.Item("平均政策１")
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                            Case 2
                                txd_4.Text = dr.Item("平均政策１")
                                txc_4.Visible = False
                                txd_3.Visible = False
                                txc_3.Visible = False
                                txd_2.Visible = False
                                txc_2.Visible = False
                                txd_1.Visible = False
                        End Select
                    End If
                Next

            End If

        End If

	End Sub

End Class
