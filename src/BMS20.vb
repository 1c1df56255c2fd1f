' Filters a bridge asset view, or totals inspection counts for one selected bridge and draws their
' distribution as a pie chart. bt抽出_Click either sets a row filter on dvE031 or sums the count
' arrays of every b_data record with the chosen bridge name into a grid of text boxes. bt表示_Click
' reads those boxes back, derives the remainder for grade 0 and charts one member/factor slice
' through 費用分布. bt抽出 must run before bt表示, which checks that tx7_1 is filled; changing either
' combo hides the chart so a stale one is never shown.
Partial Public Class 点検
    Inherits System.Windows.Forms.Form

    '添え字を0~にするため

#Region "抽出"

    Private Sub bt抽出_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt抽出.Click
        lb橋梁名.Text = cb_br.SelectedItem
        lb橋梁名.Visible = True

        ' True is compared with each radio button, so the first branch runs when rbMICHI is
        ' checked and the second when rb集計 is. With neither checked, only the label changes.
        Dim flag As Boolean
        flag = True
        If flag = rbMICHI.Checked Then
            '資産一覧のリンク
            If cb_br.SelectedIndex = 0 Then
                If cb部材.SelectedIndex = 0 Then
                    dvE031.RowFilter = ""
                    Exit Sub
                End If
                dvE031.RowFilter = "大分類='" & 名称(cb部材.SelectedItem) & "'"
            Else
                If cb部材.SelectedIndex = 0 Then
                    dvE031.RowFilter = "橋梁名称='" & cb_br.SelectedItem & "'"
                    Exit Sub
                End If
                dvE031.RowFilter = "橋梁名称='" & cb_br.SelectedItem & "' and 大分類='" & 名称(cb部材.SelectedItem) & "'"
            End If
        ElseIf flag = rb集計.Checked Then
            Dim t_1 As Integer(,,)
            Dim t_2 As Integer()
            Dim Dis_kanen As Single

            ' n becomes the number of matching records and 抽出番号 their b_data indexes. The array is
            ' sized to 橋梁数 so that every record could match.
            n = 0
            ReDim 抽出番号(橋梁数 - 1)

            For i = 0 To 橋梁数 - 1
                If b_data(i).橋梁名 = cb_br.SelectedItem Then
                    抽出番号(n) = i
                    n += 1
                End If
            Next

            ' t_1 is indexed (member, grade, factor): member 0 to 4 follows コ床, コ桁, コ下, 鋼桁 and 支承,
            ' and grade 0 to 4 and factor 0 to 2 follow each record's own arrays. t_2 holds one
            ' total per member.
            ReDim t_1(4, 4, 2), t_2(4)
            Array.Clear(t_1, 0, t_1.Length)
            Array.Clear(t_2, 0, t_2.Length)

            ' Counts from all matching records are added together, so two records with コ床(1,0) of
            ' 3 and 2 give t_1(0,1,0) = 5. 橋面積 is summed the same way.
            For i = 0 To n - 1
                With b_data(抽出番号(i))
                    For k = 0 To 4
                        For l = 0 To 2
                            t_1(0, k, l) += .コ床(k, l)
                            t_1(1, k, l) += .コ桁(k, l)
                            t_1(2, k, l) += .コ下(k, l)
                            t_1(3, k, l) += .鋼桁(k, l)
                            t_1(4, k, l) += .支承(k, l)
                        Next
                    Next

                    For l = 0 To 4
                        t_2(l) += .総数(l)
                    Next
                    Dis_kanen += .橋面積
                End With
            Next

            ' Only 径間数 is read from this record, and it is the first match's value rather than a
            ' sum.
            With b_data(抽出番号(0))
                'データの格納
                t_1_1_1.Text = t_1(0, 1, 0)
                t_1_1_2.Text = t_1(0, 2, 0)
                t_1_1_3.Text = t_1(0, 3, 0)
                t_1_1_4.Text = t_1(0, 4, 0)
                t_1_2_1.Text = t_1(0, 1, 1)
                t_1_2_2.Text = t_1(0, 2, 1)
                t_1_2_3.Text = t_1(0, 3, 1)
                t_1_2_4.Text = t_1(0, 4, 1)
                t_1_3_1.Text = t_1(0, 1, 2)
                t_1_3_2.Text = t_1(0, 2, 2)
                t_1_3_3.Text = t_1(0, 3, 2)
                t_1_3_4.Text = t_1(0, 4, 2)
                t_2_1_1.Text = t_1(1, 1, 0)
                t_2_1_2.Text = t_1(1, 2, 0)
                t_2_1_3.Text = t_1(1, 3, 0)
                t_2_1_4.Text = t_1(1, 4, 0)
                t_2_2_1.Text = t_1(1, 1, 1)
                t_2_2_2.Text = t_1(1, 2, 1)
                t_2_2_3.Text = t_1(1, 3, 1)
                t_2_2_4.Text = t_1(1, 4, 1)
                t_3_1_1.Text = t_1(2, 1, 0)
                t_3_1_2.Text = t_1(2, 2, 0)
                t_3_1_3.Text = t_1(2, 3, 0)
                t_3_1_4.Text = t_1(2, 4, 0)
                t_3_2_1.Text = t_1(2, 1, 1)
                t_3_2_2.Text = t_1(2, 2, 1)
                t_3_2_3.Text = t_1(2, 3, 1)
                t_3_2_4.Text = t_1(2, 4, 1)
                t_4_1_1.Text = t_1(3, 1, 0)
                t_4_1_2.Text = t_1(3, 2, 0)
                t_4_1_3.Text = t_1(3, 3, 0)
                t_4_1_4.Text = t_1(3, 4, 0)
                t_4_2_1.Text = t_1(3, 1, 1)
                t_4_2_2.Text = t_1(3, 2, 1)
                t_4_2_3.Text = t_1(3, 3, 1)
                t_4_2_4.Text = t_1(3, 4, 1)
                t_4_3_1.Text = t_1(3, 1, 2)
                t_4_3_2.Text = t_1(3, 2, 2)
                t_4_3_3.Text = t_1(3, 3, 2)
                t_4_3_4.Text = t_1(3, 4, 2)
                t_5_1_1.Text = t_1(4, 1, 0)
                t_5_1_2.Text = t_1(4, 2, 0)
                t_5_1_3.Text = t_1(4, 3, 0)
                t_5_1_4.Text = t_1(4, 4, 0)


                ' The member totals go both to labels, which bt表示 reads back, and to the tx7
                ' boxes. tx7_1 being non-empty is what bt表示 takes as proof that extraction has
                ' run.
                lbコ床t.Text = t_2(0)
                lbコ桁t.Text = t_2(1)
                lbコ下t.Text = t_2(2)
                lb鋼桁t.Text = t_2(3)
                lb支承t.Text = t_2(4)

                tx7_1.Text = t_2(0)
                tx7_2.Text = t_2(1)
                tx7_3.Text = t_2(2)
                tx7_4.Text = t_2(3)
                tx7_5.Text = t_2(4)

                tx7_6.Text = Dis_kanen

                tx7_7.Text = .径間数
            End With

            ' The totals have just changed, so any chart drawn from the old ones is hidden.
            ch分布.Visible = False
            lb橋梁名.Text = cb_br.Text
        End If
    End Sub

#End Region

#Region "分布表示"
    Private Sub bt表示_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt表示.Click
        ' Every box must hold a whole number before CInt can read it, and this guard only catches
        ' the case where nothing has been extracted yet.
        If tx7_1.Text = "" Then
            MessageBox.Show("橋梁を指定してください。", "Error!!", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub
        End If

        ch分布.Visible = True

        Dim k, kind As Integer
        ' arr2 is indexed (member, factor, grade), which is the reverse of the grade/factor order
        ' in t_1. Cells with no text box stay 0.
        Dim arr2(4, 2, 4) As Integer

        arr2(0, 0, 1) = CInt(t_1_1_1.Text)
        arr2(0, 0, 2) = CInt(t_1_1_2.Text)
        arr2(0, 0, 3) = CInt(t_1_1_3.Text)
        arr2(0, 0, 4) = CInt(t_1_1_4.Text)
        arr2(0, 1, 1) = CInt(t_1_2_1.Text)
        arr2(0, 1, 2) = CInt(t_1_2_2.Text)
        arr2(0, 1, 3) = CInt(t_1_2_3.Text)
        arr2(0, 1, 4) = CInt(t_1_2_4.Text)
        arr2(0, 2, 1) = CInt(t_1_3_1.Text)
        arr2(0, 2, 2) = CInt(t_1_3_2.Text)
        arr2(0, 2, 3) = CInt(t_1_3_3.Text)
        arr2(0, 2, 4) = CInt(t_1_3_4.Text)

        arr2(1, 0, 1) = CInt(t_2_1_1.Text)
        arr2(1, 0, 2) = CInt(t_2_1_2.Text)
        arr2(1, 0, 3) = CInt(t_2_1_3.Text)
        arr2(1, 0, 4) = CInt(t_2_1_4.Text)
        arr2(1, 1, 1) = CInt(t_2_2_1.Text)
        arr2(1, 1, 2) = CInt(t_2_2_2.Text)
        arr2(1, 1, 3) = CInt(t_2_2_3.Text)
        arr2(1, 1, 4) = CInt(t_2_2_4.Text)

        arr2(2, 0, 1) = CInt(t_3_1_1.Text)
        arr2(2, 0, 2) = CInt(t_3_1_2.Text)
        arr2(2, 0, 3) = CInt(t_3_1_3.Text)
        arr2(2, 0, 4) = CInt(t_3_1_4.Text)
        arr2(2, 1, 1) = CInt(t_3_2_1.Text)
        arr2(2, 1, 2) = CInt(t_3_2_2.Text)
        arr2(2, 1, 3) = CInt(t_3_2_3.Text)
        arr2(2, 1, 4) = CInt(t_3_2_4.Text)

        arr2(3, 0, 1) = CInt(t_4_1_1.Text)
        arr2(3, 0, 2) = CInt(t_4_1_2.Text)
        arr2(3, 0, 3) = CInt(t_4_1_3.Text)
        arr2(3, 0, 4) = CInt(t_4_1_4.Text)
        arr2(3, 1, 1) = CInt(t_4_2_1.Text)
        arr2(3, 1, 2) = CInt(t_4_2_2.Text)
        arr2(3, 1, 3) = CInt(t_4_2_3.Text)
        arr2(3, 1, 4) = CInt(t_4_2_4.Text)
        arr2(3, 2, 1) = CInt(t_4_3_1.Text)
        arr2(3, 2, 2) = CInt(t_4_3_2.Text)
        arr2(3, 2, 3) = CInt(t_4_3_3.Text)
        arr2(3, 2, 4) = CInt(t_4_3_4.Text)

        arr2(4, 0, 1) = CInt(t_5_1_1.Text)
        arr2(4, 0, 2) = CInt(t_5_1_2.Text)
        arr2(4, 0, 3) = CInt(t_5_1_3.Text)
        arr2(4, 0, 4) = CInt(t_5_1_4.Text)

        ' Grade 0 is first set to the member total for every factor row. The loop below then
        ' reduces it to the count left over after grades 1 to 4.
        For i = 0 To 2
            arr2(0, i, 0) = CInt(lbコ床t.Text)
            arr2(1, i, 0) = CInt(lbコ桁t.Text)
            arr2(2, i, 0) = CInt(lbコ下t.Text)
            arr2(3, i, 0) = CInt(lb鋼桁t.Text)
            arr2(4, i, 0) = CInt(lb支承t.Text)
        Next

        ' Example: a total of 10 with grades 1 to 4 of 2, 1, 0 and 3 leaves 4 in grade 0. Factor
        ' rows that have no boxes keep the full total in grade 0.
        For i = 0 To 4
            For j = 0 To 2
                arr2(i, j, 0) = arr2(i, j, 0) - (arr2(i, j, 1) + arr2(i, j, 2) + arr2(i, j, 3) + arr2(i, j, 4))
            Next
        Next

        ' k takes the member tab index and kind the factor index, unchanged. If either combo has
        ' no selection, the value stays 0.
        Select Case cb部材タブ.SelectedIndex
            Case 0
                k = 0

                Select Case cb要因.SelectedIndex
                    Case 0
                        kind = 0
                    Case 1
                        kind = 1
                    Case 2
                        kind = 2
                End Select
            Case 1
                k = 1

                Select Case cb要因.SelectedIndex
                    Case 0
                        kind = 0
                    Case 1
                        kind = 1
                End Select
            Case 2
                k = 2

                Select Case cb要因.SelectedIndex
                    Case 0
                        kind = 0
                    Case 1
                        kind = 1
                End Select
            Case 3
                k = 3

                Select Case cb要因.SelectedIndex
                    Case 0
                        kind = 0
                    Case 1
                        kind = 1
                    Case 2
                        kind = 2
                End Select
            Case 4
                k = 4

                Select Case cb要因.SelectedIndex
                    Case 0
                        kind = 0
                End Select
        End Select

        ' k is always 0 to 4 here, so the Else branch copies the five grade counts of the chosen
        ' member and factor into chart.
        Select Case k
            Case 100
            Case Else
                For i = 0 To 4
                    chart(i) = arr2(k, kind, i)
                Next
        End Select

        Call 費用分布(ch分布, chart)
    End Sub

#End Region

#Region "コンボ"

    ''' <summary>
    ''' Changing the member rebuilds the factor list, and the old chart no longer matches the new
    ''' choice.
    ''' </summary>
    Private Sub cb部材タブ_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb部材タブ.SelectedIndexChanged
        ch分布.Visible = False

        Call combo(cb部材タブ, cb要因)
    End Sub

    Private Sub cb要因_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb要因.SelectedIndexChanged
        ch分布.Visible = False
    End Sub

    ''' <summary>
    ''' combo2's index picks which factor names fill combo1. The order of these names must match the
    ''' factor index used for t_1 and arr2.
    ''' </summary>
    Public Sub combo(ByVal combo2 As System.Windows.Forms.ComboBox, ByRef combo1 As System.Windows.Forms.ComboBox)
        With combo1
            With .Items
                .Clear()

                Select Case combo2.SelectedIndex
                    Case 0
                        .Add("床版ひびわれ")
                        .Add("遊離石灰")
                        .Add("剥離・鉄筋露出")
                    Case 1
                        .Add("ひびわれ")
                        .Add("剥離・鉄筋露出")
                    Case 2
                        .Add("ひびわれ")
                        .Add("剥離・鉄筋露出")
                    Case 3
                        .Add("塗装劣化")
                        .Add("腐食")
                        .Add("亀裂")
                    Case 4
                        .Add("全形態")
                End Select
            End With
            ' Selecting the first factor raises cb要因's SelectedIndexChanged event, which also
            ' hides the chart.
            .SelectedIndex = 0
        End With
    End Sub

#End Region

#Region "費用分布"

    ''' <summary>
    ''' Draws the five values as a single-row, five-column 2D pie, one column per grade. Each slice
    ''' is labelled from opti.rk at positions 0 to 4.
    ''' </summary>
    Private Sub 費用分布(ByRef chart As AxMSChart20Lib.AxMSChart, ByVal 各部材数() As Double)

        Const g_chartDefault As String = "費用分布"
        Dim G_ChartTitle As String = ""
        Dim G_ChartTitle2 As String = ""

        With chart
            .chartType = MSChart20Lib.VtChChartType.VtChChartType2dPie
            .SeriesType = MSChart20Lib.VtChSeriesType.VtChSeriesType2dPie


            '凡例表示(右側に表示)
            With .Legend.Location
                .Visible = True
                .LocationType = MSChart20Lib.VtChLocationType.VtChLocationTypeRight
            End With

            '列数(項目数)
            .ColumnCount = 5
            '行数(データ系列数)
            .RowCount = 1

            ' DataGrid columns are 1-based while opti.rk and the value array are 0-based, hence j
            ' - 1.
            For j As Integer = 1 To .ColumnCount
                .DataGrid.ColumnLabel(CShort(j), 1) = opti.rk(j - 1)
            Next

            '行(データ系列)指定
            .Row = 1

            ' Each value is written by first selecting the target cell through Row and Column,
            ' then assigning Data.
            For j As Integer = 1 To .ColumnCount
                .Column = j
                .Data = 各部材数(j - 1)
            Next

            Dim d As MSChart20Lib.DataPointLabel
            ' In a pie each column is its own series. Only the first three series get an explicit
            ' colour, while automatic colouring is switched off for all five, and every label is
            ' placed inside its slice.
            For j As Integer = 1 To .ColumnCount
                With .Plot.SeriesCollection(j).DataPoints(-1).Brush.FillColor
                    .Automatic = False '色の自動設定解除
                    Select Case j
                        Case 1
                            .Set(0, 0, 255)  '系列に色を設定
                        Case 2
                            .Set(0, 255, 0)
                        Case 3
                            .Set(255, 0, 0)
                    End Select
                End With

                d = .Plot.SeriesCollection(j).DataPoints(-1).DataPointLabel
                d.LocationType = MSChart20Lib.VtChLabelLocationType.VtChLabelLocationTypeInside

            Next
        End With
    End Sub
#End Region

#Region "マニュアル"

    ''' <summary>
    ''' The manual input form is shown modally. It is disposed once closed, because a form shown
    ''' with ShowDialog is not disposed when it closes.
    ''' </summary>
    Private Sub btマニュアル_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btマニュアル.Click

        Dim frmsub3 As 点検手動入力
        frmsub3 = New 点検手動入力
        frmsub3.ShowDialog()
        frmsub3.Dispose()

    End Sub


#End Region
End Class
