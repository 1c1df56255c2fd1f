' Lets the user pick a bridge, shows its inspection counts in a grid of text boxes, and writes
' edited values back into the in-memory records in 点検.b_data. Load fills the bridge combo box, 選択
' finds the chosen record and stores its index in 管理番号, and 更新 validates the boxes through 更新エラー,
' copies them back into that same record and raises fr点検.bl更新. Box t_a_b_c maps to element (c,
' b-1) of the a-th array (コ床, コ桁, コ下, 鋼桁, 支承). tx7_1 to tx7_5 map to 総数(0) to 総数(4), and tx7_6
' maps to 橋面積. Nothing is saved to the database here; the message shown after an update sends the
' user back to the parent screen to do that.
Imports Microsoft.VisualBasic.CompilerServices

Public Class 点検手動入力

#Region "点検_Load"
    ''' <summary>
    ''' Puts a placeholder entry first, then adds each bridge name from the first 橋梁数 records.
    ''' </summary>
    Private Sub 点検手動入力_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With cb_br.Items
            .Clear()
            .Add("橋梁を選択してください")

            For i As Integer = 0 To Module6.fr点検.橋梁数 - 1
                ' The Contains check keeps each name once, so records that share a name appear as
                ' one entry, and 選択 then resolves the name to the first record that carries it.
                If Not (.Contains(点検.b_data(i).橋梁名)) Then .Add(点検.b_data(i).橋梁名)
            Next

        End With
        ' Starts on the placeholder, which 選択 rejects by comparing the text.
        cb_br.SelectedIndex = 0
    End Sub
#End Region

#Region "メインメニュー"

#Region "終了"
    Private Sub bt終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt終了.Click
        Me.Close()
    End Sub
#End Region

#Region "選択"
    Dim bl As Boolean
    Dim bl2 As Boolean
    ''' <summary>
    ''' Index into 点検.b_data that is set by 選択 and read by 更新 and 更新エラー. It is 0 until a selection
    ''' has matched, so an update before any selection targets b_data(0).
    ''' </summary>
    Dim 管理番号 As Integer
    Private Sub bt選択_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt選択.Click

        If cb_br.Text = "橋梁を選択してください" Then
            MessageBox.Show("橋梁が選択されていません", "Error!!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        ' Takes the first record whose name equals the selected item. If nothing matches, 管理番号
        ' keeps its previous value.
        For i As Integer = 0 To Module6.fr点検.橋梁数 - 1
            If 点検.b_data(i).橋梁名 = cb_br.SelectedItem Then
                管理番号 = 点検.b_data(i).DB管理番号
                Exit For
            End If
        Next

        ' DB管理番号 is used directly as the b_data index, so the lookup depends on that field
        ' matching the record's position in the array.
        With 点検.b_data(管理番号)

            ' The second index is the condition column (0 to 2) and the first is the item 1 to 4.
            ' For example, t_1_3_2 shows コ床(2, 2).
            t_1_1_1.Text = .コ床(1, 0).ToString
            t_1_1_2.Text = .コ床(2, 0).ToString
            t_1_1_3.Text = .コ床(3, 0).ToString
            t_1_1_4.Text = .コ床(4, 0).ToString
            t_1_2_1.Text = .コ床(1, 1).ToString
            t_1_2_2.Text = .コ床(2, 1).ToString
            t_1_2_3.Text = .コ床(3, 1).ToString
            t_1_2_4.Text = .コ床(4, 1).ToString
            t_1_3_1.Text = .コ床(1, 2).ToString
            t_1_3_2.Text = .コ床(2, 2).ToString
            t_1_3_3.Text = .コ床(3, 2).ToString
            t_1_3_4.Text = .コ床(4, 2).ToString
            t_2_1_1.Text = .コ桁(1, 0).ToString
            t_2_1_2.Text = .コ桁(2, 0).ToString
            t_2_1_3.Text = .コ桁(3, 0).ToString
            t_2_1_4.Text = .コ桁(4, 0).ToString
            t_2_2_1.Text = .コ桁(1, 1).ToString
            t_2_2_2.Text = .コ桁(2, 1).ToString
            t_2_2_3.Text = .コ桁(3, 1).ToString
            t_2_2_4.Text = .コ桁(4, 1).ToString
            t_3_1_1.Text = .コ下(1, 0).ToString
            t_3_1_2.Text = .コ下(2, 0).ToString
            t_3_1_3.Text = .コ下(3, 0).ToString
            t_3_1_4.Text = .コ下(4, 0).ToString
            t_3_2_1.Text = .コ下(1, 1).ToString
            t_3_2_2.Text = .コ下(2, 1).ToString
            t_3_2_3.Text = .コ下(3, 1).ToString
            t_3_2_4.Text = .コ下(4, 1).ToString
            t_4_1_1.Text = .鋼桁(1, 0).ToString
            t_4_1_2.Text = .鋼桁(2, 0).ToString
            t_4_1_3.Text = .鋼桁(3, 0).ToString
            t_4_1_4.Text = .鋼桁(4, 0).ToString
            t_4_2_1.Text = .鋼桁(1, 1).ToString
            t_4_2_2.Text = .鋼桁(2, 1).ToString
            t_4_2_3.Text = .鋼桁(3, 1).ToString
            t_4_2_4.Text = .鋼桁(4, 1).ToString
            t_4_3_1.Text = .鋼桁(1, 2).ToString
            t_4_3_2.Text = .鋼桁(2, 2).ToString
            t_4_3_3.Text = .鋼桁(3, 2).ToString
            t_4_3_4.Text = .鋼桁(4, 2).ToString
            ' 支承 has boxes for condition column 0 only.
            t_5_1_1.Text = .支承(1, 0).ToString
            t_5_1_2.Text = .支承(2, 0).ToString
            t_5_1_3.Text = .支承(3, 0).ToString
            t_5_1_4.Text = .支承(4, 0).ToString
            ' The five 総数 values are the per-group totals that 更新エラー compares the summed counts
            ' against.
            tx7_1.Text = .総数(0).ToString
            tx7_2.Text = .総数(1).ToString
            tx7_3.Text = .総数(2).ToString
            tx7_4.Text = .総数(3).ToString
            tx7_5.Text = .総数(4).ToString
            tx7_6.Text = CStr(.橋面積)

        End With

    End Sub
#End Region


#Region "更新"
    ''' <summary>
    ''' Both flags start True and are cleared by reference inside 更新エラー. The missing or invalid
    ''' value check is reported first, so the total check is reported only when every value is
    ''' present and valid.
    ''' </summary>
    Private Sub bt更新_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt更新.Click
        Dim blo As Boolean = True
        Dim blo2 As Boolean = True
        更新エラー(blo, blo2)

        If Not blo Then
            MessageBox.Show("値を入力してください", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If Not blo2 Then
            MessageBox.Show("劣化部材数が総数をオーバーしています", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The validation above guarantees that every box converts without an exception.
        With 点検.b_data(管理番号)
            .コ床(1, 0) = CInt(t_1_1_1.Text)
            .コ床(2, 0) = CInt(t_1_1_2.Text)
            .コ床(3, 0) = CInt(t_1_1_3.Text)
            .コ床(4, 0) = CInt(t_1_1_4.Text)
            .コ床(1, 1) = CInt(t_1_2_1.Text)
            .コ床(2, 1) = CInt(t_1_2_2.Text)
            .コ床(3, 1) = CInt(t_1_2_3.Text)
            .コ床(4, 1) = CInt(t_1_2_4.Text)
            .コ床(1, 2) = CInt(t_1_3_1.Text)
            .コ床(2, 2) = CInt(t_1_3_2.Text)
            .コ床(3, 2) = CInt(t_1_3_3.Text)
            .コ床(4, 2) = CInt(t_1_3_4.Text)
            .コ桁(1, 0) = CInt(t_2_1_1.Text)
            .コ桁(2, 0) = CInt(t_2_1_2.Text)
            .コ桁(3, 0) = CInt(t_2_1_3.Text)
            .コ桁(4, 0) = CInt(t_2_1_4.Text)
            .コ桁(1, 1) = CInt(t_2_2_1.Text)
            .コ桁(2, 1) = CInt(t_2_2_2.Text)
            .コ桁(3, 1) = CInt(t_2_2_3.Text)
            .コ桁(4, 1) = CInt(t_2_2_4.Text)
            .コ下(1, 0) = CInt(t_3_1_1.Text)
            .コ下(2, 0) = CInt(t_3_1_2.Text)
            .コ下(3, 0) = CInt(t_3_1_3.Text)
            .コ下(4, 0) = CInt(t_3_1_4.Text)
            .コ下(1, 1) = CInt(t_3_2_1.Text)
            .コ下(2, 1) = CInt(t_3_2_2.Text)
            .コ下(3, 1) = CInt(t_3_2_3.Text)
            .コ下(4, 1) = CInt(t_3_2_4.Text)
            .鋼桁(1, 0) = CInt(t_4_1_1.Text)
            .鋼桁(2, 0) = CInt(t_4_1_2.Text)
            .鋼桁(3, 0) = CInt(t_4_1_3.Text)
            .鋼桁(4, 0) = CInt(t_4_1_4.Text)
            .鋼桁(1, 1) = CInt(t_4_2_1.Text)
            .鋼桁(2, 1) = CInt(t_4_2_2.Text)
            .鋼桁(3, 1) = CInt(t_4_2_3.Text)
            .鋼桁(4, 1) = CInt(t_4_2_4.Text)
            .鋼桁(1, 2) = CInt(t_4_3_1.Text)
            .鋼桁(2, 2) = CInt(t_4_3_2.Text)
            .鋼桁(3, 2) = CInt(t_4_3_3.Text)
            .鋼桁(4, 2) = CInt(t_4_3_4.Text)
            .支承(1, 0) = CInt(t_5_1_1.Text)
            .支承(2, 0) = CInt(t_5_1_2.Text)
            .支承(3, 0) = CInt(t_5_1_3.Text)
            .支承(4, 0) = CInt(t_5_1_4.Text)
            .総数(0) = CInt(tx7_1.Text)
            .総数(1) = CInt(tx7_2.Text)
            .総数(2) = CInt(tx7_3.Text)
            .総数(3) = CInt(tx7_4.Text)
            .総数(4) = CInt(tx7_5.Text)
            ' 橋面積 is the only value read as Double, so only tx7_6 may hold a fraction.
            .橋面積 = CDbl(tx7_6.Text)

        End With

        ' Only the in-memory record has changed at this point.
        MessageBox.Show("手動更新しました。データベースを更新するためには、親画面に戻り更新を完了させてください。", _
            "更新", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' Tells the parent form that records were changed by hand.
        fr点検.bl更新 = True

    End Sub
#End Region

#Region "更新エラー"
    ''' <summary>
    ''' Sets blo to False for any missing, non-numeric or out-of-range value, and sets blo2 to False
    ''' when a group's condition column adds up to more than that group's total. It returns before
    ''' the sum check when blo fails.
    ''' </summary>
    Private Sub 更新エラー(ByRef blo As Boolean, ByRef blo2 As Boolean)
        Dim i, j, m As Integer

        ' obj is indexed by (group 0 to 4, item 1 to 4, condition 0 to 2). Item slot 0 and the
        ' condition slots a group does not use stay Nothing.
        Dim obj(4, 4, 2) As Object
        Dim obj2(5) As Object
        Dim blcomp(4, 4, 2) As Integer
        Dim blcomp2(5) As Integer

        obj(0, 1, 0) = t_1_1_1
        obj(0, 2, 0) = t_1_1_2
        obj(0, 3, 0) = t_1_1_3
        obj(0, 4, 0) = t_1_1_4
        obj(0, 1, 1) = t_1_2_1
        obj(0, 2, 1) = t_1_2_2
        obj(0, 3, 1) = t_1_2_3
        obj(0, 4, 1) = t_1_2_4
        obj(0, 1, 2) = t_1_3_1
        obj(0, 2, 2) = t_1_3_2
        obj(0, 3, 2) = t_1_3_3
        obj(0, 4, 2) = t_1_3_4
        obj(1, 1, 0) = t_2_1_1
        obj(1, 2, 0) = t_2_1_2
        obj(1, 3, 0) = t_2_1_3
        obj(1, 4, 0) = t_2_1_4
        obj(1, 1, 1) = t_2_2_1
        obj(1, 2, 1) = t_2_2_2
        obj(1, 3, 1) = t_2_2_3
        obj(1, 4, 1) = t_2_2_4
        obj(2, 1, 0) = t_3_1_1
        obj(2, 2, 0) = t_3_1_2
        obj(2, 3, 0) = t_3_1_3
        obj(2, 4, 0) = t_3_1_4
        obj(2, 1, 1) = t_3_2_1
        obj(2, 2, 1) = t_3_2_2
        obj(2, 3, 1) = t_3_2_3
        obj(2, 4, 1) = t_3_2_4
        obj(3, 1, 0) = t_4_1_1
        obj(3, 2, 0) = t_4_1_2
        obj(3, 3, 0) = t_4_1_3
        obj(3, 4, 0) = t_4_1_4
        obj(3, 1, 1) = t_4_2_1
        obj(3, 2, 1) = t_4_2_2
        obj(3, 3, 1) = t_4_2_3
        obj(3, 4, 1) = t_4_2_4
        obj(3, 1, 2) = t_4_3_1
        obj(3, 2, 2) = t_4_3_2
        obj(3, 3, 2) = t_4_3_3
        obj(3, 4, 2) = t_4_3_4
        obj(4, 1, 0) = t_5_1_1
        obj(4, 2, 0) = t_5_1_2
        obj(4, 3, 0) = t_5_1_3
        obj(4, 4, 0) = t_5_1_4

        obj2(0) = tx7_1
        obj2(1) = tx7_2
        obj2(2) = tx7_3
        obj2(3) = tx7_4
        obj2(4) = tx7_5
        obj2(5) = tx7_6

        ' For Each visits all 75 slots of the three-dimensional array, including the empty ones,
        ' which is why Nothing is tested first.
        For Each tb As Object In obj
            ' IsNumeric also accepts decimals. For example, "2.5" passes here and later becomes 2
            ' in CInt, because CInt and Math.Round both round halves to even.
            If tb IsNot Nothing AndAlso (Not IsNumeric(tb.Text) OrElse 整数範囲外(tb.Text)) Then blo = False
        Next
        For Each tb As Object In obj2
            ' tx7_6 holds a Double area, so it skips the Integer range test. Every obj2 slot is
            ' filled, so it needs no Nothing check.
            If Not IsNumeric(tb.Text) OrElse (tb IsNot tx7_6 AndAlso 整数範囲外(tb.Text)) Then blo = False
        Next
        ' Stop before the CInt conversions below, which throw on text that is not numeric or out of
        ' the Integer range.
        If Not blo Then Exit Sub

        ' These conversions cannot throw, because every box already passed the numeric and range
        ' checks above.
        blcomp(0, 1, 0) = CInt(t_1_1_1.Text)
        blcomp(0, 2, 0) = CInt(t_1_1_2.Text)
        blcomp(0, 3, 0) = CInt(t_1_1_3.Text)
        blcomp(0, 4, 0) = CInt(t_1_1_4.Text)
        blcomp(0, 1, 1) = CInt(t_1_2_1.Text)
        blcomp(0, 2, 1) = CInt(t_1_2_2.Text)
        blcomp(0, 3, 1) = CInt(t_1_2_3.Text)
        blcomp(0, 4, 1) = CInt(t_1_2_4.Text)
        blcomp(0, 1, 2) = CInt(t_1_3_1.Text)
        blcomp(0, 2, 2) = CInt(t_1_3_2.Text)
        blcomp(0, 3, 2) = CInt(t_1_3_3.Text)
        blcomp(0, 4, 2) = CInt(t_1_3_4.Text)
        blcomp(1, 1, 0) = CInt(t_2_1_1.Text)
        blcomp(1, 2, 0) = CInt(t_2_1_2.Text)
        blcomp(1, 3, 0) = CInt(t_2_1_3.Text)
        blcomp(1, 4, 0) = CInt(t_2_1_4.Text)
        blcomp(1, 1, 1) = CInt(t_2_2_1.Text)
        blcomp(1, 2, 1) = CInt(t_2_2_2.Text)
        blcomp(1, 3, 1) = CInt(t_2_2_3.Text)
        blcomp(1, 4, 1) = CInt(t_2_2_4.Text)
        blcomp(2, 1, 0) = CInt(t_3_1_1.Text)
        blcomp(2, 2, 0) = CInt(t_3_1_2.Text)
        blcomp(2, 3, 0) = CInt(t_3_1_3.Text)
        blcomp(2, 4, 0) = CInt(t_3_1_4.Text)
        blcomp(2, 1, 1) = CInt(t_3_2_1.Text)
        blcomp(2, 2, 1) = CInt(t_3_2_2.Text)
        blcomp(2, 3, 1) = CInt(t_3_2_3.Text)
        blcomp(2, 4, 1) = CInt(t_3_2_4.Text)
        blcomp(3, 1, 0) = CInt(t_4_1_1.Text)
        blcomp(3, 2, 0) = CInt(t_4_1_2.Text)
        blcomp(3, 3, 0) = CInt(t_4_1_3.Text)
        blcomp(3, 4, 0) = CInt(t_4_1_4.Text)
        blcomp(3, 1, 1) = CInt(t_4_2_1.Text)
        blcomp(3, 2, 1) = CInt(t_4_2_2.Text)
        blcomp(3, 3, 1) = CInt(t_4_2_3.Text)
        blcomp(3, 4, 1) = CInt(t_4_2_4.Text)
        blcomp(3, 1, 2) = CInt(t_4_3_1.Text)
        blcomp(3, 2, 2) = CInt(t_4_3_2.Text)
        blcomp(3, 3, 2) = CInt(t_4_3_3.Text)
        blcomp(3, 4, 2) = CInt(t_4_3_4.Text)
        blcomp(4, 1, 0) = CInt(t_5_1_1.Text)
        blcomp(4, 2, 0) = CInt(t_5_1_2.Text)
        blcomp(4, 3, 0) = CInt(t_5_1_3.Text)
        blcomp(4, 4, 0) = CInt(t_5_1_4.Text)

        blcomp2(0) = CInt(tx7_1.Text)
        blcomp2(1) = CInt(tx7_2.Text)
        blcomp2(2) = CInt(tx7_3.Text)
        blcomp2(3) = CInt(tx7_4.Text)
        blcomp2(4) = CInt(tx7_5.Text)

        blo = True

        For i = 0 To 4
            For j = 1 To 4
                ' 状態数(i) sets how many condition columns are checked for group i, so condition
                ' slots beyond it are never read.
                For m = 0 To fr点検.状態数(i) - 1
                    ' In Visual Basic, comparing a String to Nothing with = is also True for an
                    ' empty string.
                    If obj(i, j, m).Text = Nothing Then blo = False
                Next
            Next
        Next

        For i = 0 To 5
            If obj2(i).Text = Nothing Then blo = False
        Next

        ' The total check below can only clear this flag.
        blo2 = True

        With 点検.b_data(管理番号)

            Dim blo3(4, 2) As Integer
            Array.Clear(blo3, 0, blo3.Length)

            ' Sums the four item counts of each condition column. For example, group 0, column 0
            ' with counts 2, 1, 0 and 3 gives blo3(0, 0) = 6.
            For j = 0 To 4
                For m = 0 To fr点検.状態数(j) - 1
                    For i = 1 To 4
                        blo3(j, m) += blcomp(j, i, m)
                    Next
                Next
            Next

            Dim int2 As Integer = 0
            Dim int As Integer = 0
            For i = 0 To 4
                int2 = (blcomp2(i))
                For m = 0 To fr点検.状態数(i) - 1
                    int = (blo3(i, m))
                    ' Continuing that example, if 総数(0) is 5, then 6 > 5 and the check fails. Exit
                    ' For leaves only the column loop, and the remaining groups are still checked.
                    If int > int2 Then
                        blo2 = False
                        Exit For
                    End If
                Next
            Next

        End With

    End Sub
#End Region

    ''' <summary>
    ''' Rounds and reports whether the value falls outside the Integer range. For example,
    ''' "3000000000" returns True. It is only reached after IsNumeric has succeeded, because OrElse
    ''' short-circuits, so CDbl does not throw here.
    ''' </summary>
    Private Function 整数範囲外(ByVal s As String) As Boolean
        Dim d As Double = Math.Round(CDbl(s))
        Return d > Integer.MaxValue OrElse d < Integer.MinValue
    End Function

#Region "総数エラー"
    Private Sub 総数エラー(ByRef blo2 As Boolean)


    End Sub
#End Region

#End Region

End Class
