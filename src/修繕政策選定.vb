' Lets the user set which repair methods make up the optimal repair policy for a member and damage
' type, either for the general case or for one bridge, by editing three tables held in one
' DataSet. Start fills the grouping, repair-method and optimal-policy tables through their
' adapters and builds the group and bridge lists. Extraction then finds or creates the policy row
' and loads its four level IDs into dcode, which the per-level add and delete handlers work from.
' Release returns the form to selection, generalising removes or aligns an individual row against
' the general one, and finish either writes all three tables back or discards the policy table's
' edits. Form-level fields such as dcode, nc, strn and 橋梁名 carry state between handlers, so
' extraction must come before any add or delete.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Partial Public Class 修繕政策選定
	Inherits System.Windows.Forms.Form
#Region "モジュール"
	''' <summary>
	''' Until Start is pressed, only Start is usable. The DataSet is created once here and refilled
	''' on each Start.
	''' </summary>
	Private Sub 修繕政策選定_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		'選定 マトリックス非表示
		pl指令.Visible = False : Me.gb選択.Enabled = False : tb表示.Enabled = False : bt終了.Enabled = False
		ds選定 = New DataSet
	End Sub
	Private Sub bt開始_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt開始.Click
		pl指令.Visible = True '可視
		pl指令.Enabled = True
		gb選択.Enabled = True '使用可能
		bt開始.Enabled = False '使用不可
		bt終了.Enabled = True
		lb指令.Text = "操作する部材を抽出"

		'----------------------------------------------------
		'データセット（ds）にテーブルを抽出
		'----------------------------------------------------
		ds選定.Clear() '再度の開始で行が重ならないように
		' All three tables go into the same DataSet, so finish can update each one by name through
		' its own adapter.
		Dbグループ.Fill(ds選定, "グルーピング")
		Db工法.Fill(ds選定, "修繕工法")
		Db最適.Fill(ds選定, "最適修繕政策")
		dt最適 = ds選定.Tables("最適修繕政策")
		dtグループ = ds選定.Tables("グルーピング")
		dt工法 = ds選定.Tables("修繕工法")
		'----------------------------------------------------
		'dt１をビューに読み込み
		'----------------------------------------------------
		dv最適.Table = dt最適
		dvグループ.Table = dtグループ
		' The four level views share the repair-method table but carry separate RowFilters, so
		' each grid can show a different level of the same data.
		dv4.Table = dt工法
		dv3.Table = dt工法
		dv2.Table = dt工法
		dv1.Table = dt工法

		'----------------------------------------------------
		jmax = dtグループ.Rows.Count
		' With no grouping rows this gives an empty array and both loops below are skipped,
		' leaving only "全橋梁" in the list.
		ReDim array(jmax - 1)
		cb_gr.Items.Clear() : cb_gr.Items.Add("全橋梁")
		For i = 0 To jmax - 1 : array(i) = dtグループ.Rows(i).Item("グループ") : Next

		' Adds each distinct group once, in order of first appearance, by overwriting later
		' duplicates with "Nothing" so the outer loop skips them. Example: A, B, A gives A (index
		' 2 marked), then B, then index 2 skipped, so the list is 全橋梁, A, B.
		For i = 0 To jmax - 1 '橋梁の数だけグルーピング
			gr = array(i)
			grp = ""
			If array(i) = "Nothing" Then 'グループなし
			Else
				For j = 0 To jmax - 1
					If grp = "" Then
						cb_gr.Items.Add(array(i)) : grp = gr
					Else
						If array(j) = grp Then
							array(j) = "Nothing"
						End If
					End If
				Next
			End If

		Next

		' Order matters: setting cb_gr fires its handler, which refills cb_br, so cb_br has items
		' before its own index is set. Items.Clear above reset cb_gr to -1, so the handler fires
		' again on a second Start.
		lt部材.SelectedIndex = 0 : cb_gr.SelectedIndex = 0 : cb_br.SelectedIndex = 0
		Dg4.DataSource = dv4
		Dg3.DataSource = dv3
		Dg2.DataSource = dv2
		Dg1.DataSource = dv1

	End Sub

	Private Sub bt終了_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt終了.Click

		Select Case MessageBox.Show("データを更新してよろしいですか？", "更新", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
			Case Windows.Forms.DialogResult.Yes
				pl指令.Visible = False '非表示
				gb選択.Enabled = False '使用不可
				tb表示.Enabled = False
				bt開始.Enabled = True
				bt終了.Enabled = False
				' Dc工法 is closed before the three adapter updates run in this order.
				Dc工法.Close()
				Db最適.Update(ds選定, "最適修繕政策")
				Db工法.Update(ds選定, "修繕工法")
				Dbグループ.Update(ds選定, "グルーピング")
				MessageBox.Show("更新しました", "更新", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Case Windows.Forms.DialogResult.No
				Select Case MessageBox.Show("これまでの更新は反映されませんがよろしいですか？", "モジュールの終了", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
					Case Windows.Forms.DialogResult.Yes
						' Only the optimal-policy table's pending edits are rolled back here; the
						' form returns to its idle state.
						dt最適.RejectChanges()
						MessageBox.Show("データは更新されませんでした", "モジュールの終了", MessageBoxButtons.OK, MessageBoxIcon.Information)
						pl指令.Visible = False '非表示
						gb選択.Enabled = False '使用不可
						tb表示.Enabled = False
						bt開始.Enabled = True : bt終了.Enabled = False
					Case Windows.Forms.DialogResult.No
						' Leaves the controls as they are, so the user can press finish again.
						MessageBox.Show("更新する場合はもう一度「終了」をクリックしてください", "やり直し", MessageBoxButtons.OK, MessageBoxIcon.Information)
						Exit Sub
				End Select
		End Select

	End Sub
	
#End Region

	Private Sub rb一般_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rb一般.CheckedChanged
		' General mode works on the rows named "一般", so the group and bridge selectors are hidden.
		cb_gr.Visible = False : cb_br.Visible = False : lbグループ.Visible = False : lb橋梁.Visible = False : bt一般化.Enabled = False
		bt解除.Enabled = False
	End Sub

	Private Sub rb個別_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rb個別.CheckedChanged

		'一般化の可能チェック
		cb_gr.Visible = True : cb_br.Visible = True : lbグループ.Visible = True : lb橋梁.Visible = True : bt一般化.Enabled = False
	End Sub

	Private Sub lt部材_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lt部材.SelectedIndexChanged
		Call r(lt部材.SelectedItem, cb損傷形態)
		With lb対象部材
			' Maps the member list position to the member codes shown as the target; positions
			' beyond 4 leave the label unchanged.
			Select Case lt部材.SelectedIndex
				Case 0
					.Text = "Dc"
				Case 1
					.Text = "Mc,Cc,Sc"
				Case 2
					.Text = "Pc,Ac"
				Case 3
					.Text = "Ms,Cs,Ss"
				Case 4
					.Text = "Bs"
			End Select
		End With
		' Expects the damage-type combo to hold at least one item at this point.
		cb損傷形態.SelectedIndex = 0
	End Sub
	'抽出
	Private Sub cb_gr_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cb_gr.SelectedIndexChanged
		' "全橋梁" removes the filter, so every bridge in the grouping table is listed.
		If cb_gr.SelectedItem = "全橋梁" Then
			dvグループ.RowFilter = ""
		Else
			dvグループ.RowFilter = "グループ='" & cb_gr.SelectedItem & "'"
		End If
		n = dvグループ.Count
		With cb_br.Items
			.Clear()
			For i = 0 To n - 1
				' cb_br is rebuilt from the filtered view, and index 0 is selected below, so the
				' chosen group must contain at least one bridge.
				.Add(dvグループ(i).Item("橋梁名"))
			Next
		End With
		cb_br.SelectedIndex = 0
	End Sub


	Private Sub bt抽出_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt抽出.Click
		Dim dr As DataRow '一般化の為の行

		tb表示.Enabled = True '表示マトリックス可視、使用可能
		bt終了.Enabled = False '使用不可

		cb1削除.Enabled = True : cb2削除.Enabled = True : cb3削除.Enabled = True : cb4削除.Enabled = True
		cb1追加.Enabled = True : cb2追加.Enabled = True : cb3追加.Enabled = True : cb4追加.Enabled = True

		' Slots 0 to 3 are written below as levels IV to I, so nc must be at least 4.
		ReDim dcode(nc - 1)

		'予備列（0や-1）作成
		c1 = dt工法.Rows.Count()
		For i = 0 To c1 - 1
			' Every repair-method row has its spare column reset to -1 before the level filters
			' are built.
			dt工法.Rows(i).Item("予備列") = -1
		Next
		Select Case True
			Case rb一般.Checked
				橋梁名 = "一般"
			Case rb個別.Checked
				bt一般化.Enabled = True
				橋梁名 = cb_br.SelectedItem
		End Select
		' The filter is cleared so the largest ID is taken over all policy rows. Example: IDs 3,
		' 7, 5 give IDN 7, and a new row gets ID 8; with no rows IDN stays -1 and the new ID is 0.
		dv最適.RowFilter = ""
		c3 = dv最適.Count
		IDN = -1
		For c4 = 0 To c3 - 1
			c5 = dv最適.Item(c4).Item("ID")
			If IDN < c5 Then IDN = c5
		Next
		dv最適.RowFilter = " 橋梁名='" & 橋梁名 & "' and 部材='" & lt部材.SelectedItem & "'" & "and 損傷形態='" & cb損傷形態.SelectedItem & "'"
		i = dv最適.Count : c2 = dt最適.Rows.Count
		dr = dt最適.NewRow
		' When no individual row exists, the bridge is covered by the general row; answering No
		' sets the form back to general mode, which also fires that radio button's handler.
		If i = 0 Then '発見なし
			Select Case MessageBox.Show("一般です。個別に修繕政策を設定しますか？", "該当なし", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
				Case Windows.Forms.DialogResult.Yes
					' With no individual row, the general row's repair and deterioration IDs and its
					' strategy are copied into a new row for this bridge. A general row must exist, or
					' Item(0) throws.
					dv最適.RowFilter = " 橋梁名='一般" & "' and 部材='" & lt部材.SelectedItem & "'" & "and 損傷形態='" & cb損傷形態.SelectedItem & "'"

					' This narrows the grouping view to the bridge so that 橋梁C and 最適化手法 can be
					' read from Item(0).
					dvグループ.RowFilter = " 橋梁名= '" & 橋梁名 & "'"

					dr.Item("ID") = IDN + 1
					dr.Item("部材") = lt部材.SelectedItem
					dr.Item("損傷形態") = cb損傷形態.SelectedItem
					dr.Item("修繕４ID") = dv最適.Item(0).Item("修繕４ID")
					dr.Item("修繕３ID") = dv最適.Item(0).Item("修繕３ID")
					dr.Item("修繕２ID") = dv最適.Item(0).Item("修繕２ID")
					dr.Item("修繕１ID") = dv最適.Item(0).Item("修繕１ID")
					dr.Item("劣化過程参照ID") = dv最適.Item(0).Item("劣化過程参照ID")
					dr.Item("戦略ID") = dv最適.Item(0).Item("戦略ID")
					dr.Item("戦略名") = dv最適.Item(0).Item("戦略名")
					dr.Item("橋梁名") = cb_br.SelectedItem
					dr.Item("橋梁ID") = dvグループ.Item(0).Item("橋梁C")
					dr.Item("判定方法") = dvグループ.Item(0).Item("最適化手法")

					dt最適.Rows.Add(dr)
					' dcode takes the general row's IDs, and these now match the new individual
					' row.
					dcode(0) = dv最適.Item(0).Item("修繕４ID")
					dcode(1) = dv最適.Item(0).Item("修繕３ID")
					dcode(2) = dv最適.Item(0).Item("修繕２ID")
					dcode(3) = dv最適.Item(0).Item("修繕１ID")
					dv最適.RowFilter = ""
					dvグループ.RowFilter = ""
				Case Windows.Forms.DialogResult.No
					rb一般.Checked = True
					Exit Sub
			End Select
		Else
			' Index 0 is level IV and index 3 is level I, the reverse of the level numbering.
			dcode(0) = dv最適.Item(0).Item("修繕４ID")
			dcode(1) = dv最適.Item(0).Item("修繕３ID")
			dcode(2) = dv最適.Item(0).Item("修繕２ID")
			dcode(3) = dv最適.Item(0).Item("修繕１ID")

		End If

		Call dmake(dcode, strn, nc, dt工法, 修繕リスト)

		cb1削除.Items.Clear() : cb2削除.Items.Clear() : cb3削除.Items.Clear() : cb4削除.Items.Clear()

		For i = 0 To nc - 1 '対象工法が何種類か
			For j = 0 To strn - 2 '選択された部材の工法の数
				If 修繕リスト(i, j, 0) > 0 Then
					Select Case i
						Case 0
							cb4削除.Items.Add(修繕リスト(i, j, 1))
						Case 1
							cb3削除.Items.Add(修繕リスト(i, j, 1))
						Case 2
							cb2削除.Items.Add(修繕リスト(i, j, 1))
						Case 3
							cb1削除.Items.Add(修繕リスト(i, j, 1))
					End Select
				End If
			Next
		Next
		' c1 is the repair-method row count taken above.
		Call フィルター(dv4, lt部材.SelectedItem, cb損傷形態.SelectedItem, "Ⅳ", cb4追加, dt工法, cb4削除, c1)

		Call フィルター(dv3, lt部材.SelectedItem, cb損傷形態.SelectedItem, "Ⅲ", cb3追加, dt工法, cb3削除, c1)
		Call フィルター(dv2, lt部材.SelectedItem, cb損傷形態.SelectedItem, "Ⅱ", cb2追加, dt工法, cb2削除, c1)
		Call フィルター(dv1, lt部材.SelectedItem, cb損傷形態.SelectedItem, "Ⅰ", cb1追加, dt工法, cb1削除, c1)

		' While a target is extracted, the selectors are locked so the level edits always refer to
		' the same bridge, member and damage type.
		cb_gr.Enabled = False : cb_br.Enabled = False : lt部材.Enabled = False : cb損傷形態.Enabled = False
		bt解除.Enabled = True : bt抽出.Enabled = False
		lb指令.Text = "対象を変更する場合・終了するためには解除をクリック"

		gb選択.Enabled = False '対象部材選択再度可能（この場合、解除される）
		Call ユーザー(cb4削除, cb3削除, cb2削除, cb1削除, bt4削除, bt3削除, bt2削除, bt1削除)
		Call ユーザー(cb4追加, cb3追加, cb2追加, cb1追加, bt4追加, bt3追加, bt2追加, bt1追加)
		''''''''''''''''''''''''''''''''
		'空白なら非表示・挿入処理拒否	'
		''''''''''''''''''''''''''''''''
		Call 追加拒否(cb4追加, bt4追加)
		Call 追加拒否(cb3追加, bt3追加)
		Call 追加拒否(cb2追加, bt2追加)
		Call 追加拒否(cb1追加, bt1追加)

	End Sub
	'解除
	Private Sub bt解除_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt解除.Click

		' Clearing the four filters lets the grids show every repair method again before the next
		' extraction.
		dv4.RowFilter = "" : dv3.RowFilter = "" : dv2.RowFilter = "" : dv1.RowFilter = ""
		cb1削除.Text = "" : cb2削除.Text = "" : cb3削除.Text = "" : cb4削除.Text = "" : cb1追加.Text = "" : cb2追加.Text = "" : cb3追加.Text = "" : cb4追加.Text = ""

		cb_gr.Enabled = True : cb_br.Enabled = True : lt部材.Enabled = True : cb損傷形態.Enabled = True
		bt解除.Enabled = False : bt抽出.Enabled = True
		lb指令.Text = "操作する部材を抽出"
		tb表示.Enabled = False
		bt一般化.Enabled = False

		gb選択.Enabled = True '対象部材選択再度可能（この場合、解除される）
		' Finish was disabled during extraction, so saving is possible only from the selection
		' state.
		bt終了.Enabled = True
	End Sub
	'一般化
	Private Sub bt一般化_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt一般化.Click
		dv最適.RowFilter = " 橋梁名='" & cb_br.SelectedItem & "'" & " and 部材='" & lt部材.SelectedItem & "'" & "and 損傷形態='" & cb損傷形態.SelectedItem & "'"
		' i holds the individual row's deterioration ID and j the general row's; both rows must
		' exist, because Item(0) throws on an empty view.
		i = dv最適.Item(0).Item("劣化過程参照ID")
		dv最適.RowFilter = " 橋梁名='一般" & "' and 部材='" & lt部材.SelectedItem & "'" & "and 損傷形態='" & cb損傷形態.SelectedItem & "'"
		j = dv最適.Item(0).Item("劣化過程参照ID")
		c4 = dv最適.Item(0).Item("修繕４ID")
		c3 = dv最適.Item(0).Item("修繕３ID")
		c2 = dv最適.Item(0).Item("修繕２ID")
		c1 = dv最適.Item(0).Item("修繕１ID")
		' When the deterioration processes match, deleting the individual row is enough: a later
		' extraction then finds no row for this bridge and falls back to the general one.
		If (i = j) Then
			Select Case MessageBox.Show("一般化してもよろしいですか？", "確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
				Case Windows.Forms.DialogResult.OK
					Select Case MessageBox.Show("データベースが更新されますがよろしいですぁ？", "確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
						Case Windows.Forms.DialogResult.OK
							k = dt最適.Rows.Count
							For l = 0 To k - 1
								' Deleted rows are skipped because reading their fields throws. m
								' ends as the index of the last live row that matches.
								If dt最適.Rows(l).RowState <> DataRowState.Deleted AndAlso (dt最適.Rows(l).Item("橋梁名") = cb_br.SelectedItem And dt最適.Rows(l).Item("部材") = lt部材.SelectedItem And dt最適.Rows(l).Item("損傷形態") = cb損傷形態.SelectedItem) Then m = l
							Next

							r5 = dt最適.Rows(m)
							r5.Delete()
							' The deletion is written to the database at once, as the message above says.
							Db最適.Update(ds選定, "最適修繕政策")
						Case Windows.Forms.DialogResult.Cancel : Exit Sub
					End Select
				Case Windows.Forms.DialogResult.Cancel : Exit Sub
			End Select
		Else
			Select Case MessageBox.Show("劣化過程も一般化してよろしいですか？", "確認", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
				Case Windows.Forms.DialogResult.Cancel
					Exit Sub
				' Here the row is only marked deleted; it reaches the database when finish is
				' confirmed.
				Case Windows.Forms.DialogResult.Yes
					k = dt最適.Rows.Count
					For l = 0 To k - 1
						If dt最適.Rows(l).RowState <> DataRowState.Deleted AndAlso (dt最適.Rows(l).Item("橋梁名") = cb_br.SelectedItem And dt最適.Rows(l).Item("部材") = lt部材.SelectedItem And dt最適.Rows(l).Item("損傷形態") = cb損傷形態.SelectedItem) Then m = l
					Next
					r5 = dt最適.Rows(m)
					r5.Delete()
				Case Windows.Forms.DialogResult.No
					k = dt最適.Rows.Count

					For l = 0 To k - 1
						If dt最適.Rows(l).RowState <> DataRowState.Deleted AndAlso (dt最適.Rows(l).Item("橋梁名") = cb_br.SelectedItem And dt最適.Rows(l).Item("部材") = lt部材.SelectedItem And dt最適.Rows(l).Item("損傷形態") = cb損傷形態.SelectedItem) Then m = l
					Next
					' Keeps the bridge's own deterioration ID but takes the general row's four
					' repair IDs.
					dt最適.Rows(m).Item("修繕４ID") = c4
					dt最適.Rows(m).Item("修繕３ID") = c3
					dt最適.Rows(m).Item("修繕２ID") = c2
					dt最適.Rows(m).Item("修繕１ID") = c1
			End Select
		End If
	End Sub
	'追加
	Private Sub bt4追加_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt4追加.Click
		c1 = dt工法.Rows.Count()
		Select Case True
			Case rb一般.Checked
				橋梁名 = "一般"
			Case rb個別.Checked
				' In individual mode the bridge name set at extraction is kept, and generalising
				' is offered again after a change.
				bt一般化.Enabled = True
				橋梁名 = 橋梁名
		End Select
		'追加レベル１～の追加と抽出
		Call 追加(dv4, lt部材.SelectedItem, cb損傷形態.SelectedItem, "Ⅳ", cb4追加, dt工法, cb4削除, c1, dcode, nc, 1, dv最適, 橋梁名, cb1削除, cb2削除, cb3削除, cb4削除, cb1追加, cb2追加, cb3追加, cb4追加, dt最適, bt4削除, bt3削除, bt2削除, bt1削除, bt4追加, bt3追加, bt2追加, bt1追加)
	End Sub
	'削除
	Private Sub bt4削除_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt4削除.Click
		c1 = dt工法.Rows.Count()
		Select Case True
			Case rb一般.Checked
				橋梁名 = "一般"
			Case rb個別.Checked
				bt一般化.Enabled = True
				橋梁名 = 橋梁名

		End Select
		'削除は元の修繕４を保持している配列をKeyにして操作の種類とセット数を決定
		Call 削除(dcode, strn, nc, dt工法, dv4, lt部材.SelectedItem, cb損傷形態.SelectedItem, "Ⅳ", cb4削除, cb4追加, cb1削除, cb2削除, cb3削除, cb4削除, cb1追加, cb2追加, cb3追加, cb4追加, c1, 橋梁名, dv最適, dt最適, bt4削除, bt3削除, bt2削除, bt1削除, bt4追加, bt3追加, bt2追加, bt1追加, dv4, dv3, dv2, dv1)
	End Sub

	Private Sub bt3追加_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt3追加.Click
		c1 = dt工法.Rows.Count()
		Select Case True
			Case rb一般.Checked
				橋梁名 = "一般"
			Case rb個別.Checked
				bt一般化.Enabled = True
				橋梁名 = 橋梁名
		End Select
		' Same flow as level IV, with level III's view, combos and the number 2.
		Call 追加(dv3, lt部材.SelectedItem, cb損傷形態.SelectedItem, "Ⅲ", cb3追加, dt工法, cb3削除, c1, dcode, nc, 2, dv最適, 橋梁名, cb1削除, cb2削除, cb3削除, cb4削除, cb1追加, cb2追加, cb3追加, cb4追加, dt最適, bt4削除, bt3削除, bt2削除, bt1削除, bt4追加, bt3追加, bt2追加, bt1追加)

	End Sub

	Private Sub bt3削除_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bt3削除.Click
		c1 = dt工法.Rows.Count()
		Select Case True
			Case rb一般.Checked
				橋梁名 = "一般"
			Case rb個別.Checked
				bt一般化.Enabled = True
				橋梁名 = 橋梁名
		End Select
		' Same as the level IV delete, but with level III's view and combos as the target.
		Call 削除(dcode, strn, nc, dt工法, dv3, lt部材.SelectedItem, cb損傷形態.SelectedItem, "Ⅲ", cb3削除, cb3追加, cb1削除, cb2削除, cb3削除, cb4削除, cb1追加, cb2追加, cb3追加, cb4追加, c1, 橋梁名, dv最適, dt最適, bt4削除, bt3削除, bt2削除, bt1削除, bt4追加, bt3追加, bt2追加, bt1追加, dv4, dv3, dv2, dv1)
	End Sub

	
End Class
