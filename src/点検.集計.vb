' Computes, per bridge in b_data, a member total (総数) for each of five categories, indexed 0 コ床, 1
' コ桁, 2 コ下, 3 鋼桁, 4 支承, together with per-grade and per-state counts for each category. A full
' update refills the ds点検 tables and counts records per bridge. Where records are missing it falls
' back to span- or area-based estimates from 補正 and marks those categories in 分布判定. A partial
' update instead counts damage rows in dvE031 through the lookup functions 集計部材, 状態数, 部材C数, H2 and
' 状態C, and then raises the totals with 部材補正. After either path, each flagged category's
' grade-state counts are spread from its total by the 補正劣化 percentages; for each category n,
' 部材C数(n) and 状態数(n) give how many codes 集計部材(n, m) and 状態C(n, m) define.
Partial Public Class 点検
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only after the user confirms and the 補正値 dialog closes without cancel; either exit
    ''' leaves b_data and bl更新 as they were.
    ''' </summary>
    Private Sub bt集計_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt集計.Click
        '橋梁クラスへの代入処理
        '------------------------
        Dim bl_menu As Boolean = True
        Dim f As New System.Windows.Forms.Form
        ' Button2 (No) is the default, so pressing Enter declines the update.
        Select Case MessageBox.Show("集計結果を更新しますがよろしいですか？", "確認", MessageBoxButtons.YesNo, _
                                        MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
            Case DialogResult.No
                Exit Sub
            Case DialogResult.Yes
                Dim 起点側個数 As Object
                Dim 終点側個数 As Object
                ' Both flags are cleared before the modal dialog, so only values set while it is
                ' open decide between cancel, full update and partial update.
                blキャンセル = False
                bl部分更新 = False
                f = New 補正値
                ' ShowDialog blocks until 補正値 closes, so the flags and 補正 values read next are the
                ' ones it left.
                f.ShowDialog()
                If blキャンセル = True Then Exit Sub
                ' Full update rebuilds 総数 from the database tables. The partial path below keeps
                ' the existing 総数, apart from raising it in 部材補正, and recounts only the
                ' grade-state arrays.
                If bl部分更新 = False Then
                    ' Fill adds rows to the tables already in ds点検, so the tables of an earlier
                    ' full update are emptied first.
                    For Each dt As DataTable In New DataTable() {dtE011, dtD010, dtD015, dtD016, dt数量}
                        dt.Clear()
                    Next
                    ' Each Fill loads into a named table of ds点検 and the field is reassigned
                    ' afterwards, so the views bound next point at the table Fill actually filled.
                    Db2E011.Fill(ds点検, "E011橋梁部材番号図")
                    dtE011 = ds点検.Tables("E011橋梁部材番号図")
                    Db2D010.Fill(ds点検, "D010橋梁基本")
                    dtD010 = ds点検.Tables("D010橋梁基本")
                    Db2D015.Fill(ds点検, "D015橋梁上部工")
                    dtD015 = ds点検.Tables("D015橋梁上部工")
                    Db2D016.Fill(ds点検, "D016橋梁下部工")
                    dtD016 = ds点検.Tables("D016橋梁下部工")
                    Db2数量.Fill(ds点検, "T_数量")
                    dt数量 = ds点検.Tables("T_数量")
                    dvE011.Table = dtE011
                    dvD010.Table = dtD010
                    dvD015.Table = dtD015
                    dvD016.Table = dtD016
                    dv数量.Table = dt数量
                    ' Bridge i is matched to D010 by 橋梁名, and D010's 整理番号１ then keys D015, D016,
                    ' T_数量 and E011 for that bridge.
                    For i = 0 To 橋梁数 - 1
                        dvD010.RowFilter = ""
                        dvD015.RowFilter = ""
                        dvD016.RowFilter = ""
                        dv数量.RowFilter = ""
                        With b_data(i)
                            ' Totals and estimate flags restart at zero for each bridge. The
                            ' counts below add onto these, so without the reset a second run would
                            ' accumulate on top of the first.
                            For k = 0 To 4
                                .総数(k) = 0
                                .分布判定(k) = False
                            Next
                            ' The name must match at least one D010 row; the first match supplies
                            ' area, span count and the three reference numbers.
                            dvD010.RowFilter = "名称='" & .橋梁名 & "'"
                            .橋面積 = dvD010(0)("橋面積")
                            .径間数 = dvD010(0)("総径間数")
                            .橋梁C = dvD010(0)("橋梁コード")
                            .整理番号１ = dvD010(0)("整理番号１")
                            .整理番号２ = dvD010(0)("整理番号２")
                            .整理番号３ = dvD010(0)("整理番号３")
                            dvD015.RowFilter = "整理番号１='" & .整理番号１ & "'"
                            Dim 主構本数 As Object
                            n = dvD015.Count
                            '鋼桁の総数のカウント
                            '上部工個数レコードが存在しない場合
                            Select Case n
                                ' With no superstructure record, the concrete girder total is
                                ' estimated as 補正(1) per span (e.g. 補正(1)=4 and 3 spans give 12),
                                ' and both girder categories 1 and 3 are flagged for distribution.
                                Case 0
                                    .総数(1) = 補正(1) * .径間数
                                    .分布判定(1) = True
                                    .分布判定(3) = True
                                Case Else
                                    For j = 0 To n - 1
                                        ' Material codes 1 and 2 add the row's main-girder count
                                        ' to the steel total 総数(3); every other code adds it to
                                        ' the concrete total 総数(1).
                                        Select Case (dvD015(j)("材料区分C"))
                                            Case 1.ToString
                                                主構本数 = dvD015(j)("主桁主構本数")
                                                m = 3
                                                k = 1
                                            Case 2.ToString
                                                主構本数 = dvD015(j)("主桁主構本数")
                                                m = 3
                                                k = 1
                                            Case 3.ToString
                                                主構本数 = dvD015(j)("主桁主構本数")
                                                m = 1
                                                k = 3
                                            Case 4.ToString
                                                主構本数 = dvD015(j)("主桁主構本数")
                                                m = 1
                                                k = 3
                                            Case Else
                                                主構本数 = dvD015(j)("主桁主構本数")
                                                m = 1
                                                k = 3
                                        End Select
                                        'レコードが存在していても主構本数に「？」の文字がある場合
                                        Select Case CStr(主構本数)
                                            Case "?"
                                                .総数(1) = 補正(1) * .径間数
                                                .分布判定(1) = True
                                                .分布判定(3) = True
                                            Case Else
                                                .総数(m) += CInt(主構本数)
                                                .総数(k) += 0
                                        End Select
                                    Next
                            End Select

                            ' The substructure total is the number of D016 rows for the bridge;
                            ' with none, it is estimated.
                            dvD016.RowFilter = "整理番号１='" & .整理番号１ & "'"
                            n = dvD016.Count
                            ' 下部工の総数のカウント
                            Select Case n
                                Case 0
                                    ' blコ下 chooses the estimate: either 補正(2) per span, or one
                                    ' more than the span count (e.g. 3 spans give 4).
                                    If blコ下 = False Then
                                        .総数(2) = .径間数 * 補正(2)
                                        .分布判定(2) = True
                                    ElseIf blコ下 = True Then
                                        .総数(2) = .径間数 + 1
                                        .分布判定(2) = True
                                    End If
                                Case Else
                                    .総数(2) = n
                            End Select

                            ' 支承の総数のカウント
                            dv数量.RowFilter = "整理番号１='" & .整理番号１ & "'"
                            n = dv数量.Count
                            Select Case n
                                Case 0
                                    ' With no quantity rows, bl支承 chooses 補正(4) per span or 補正(4)
                                    ' per substructure unit (e.g. 4 units and 補正(4)=2 give 8). The
                                    ' latter reads 総数(2), so the substructure block must run
                                    ' before this one.
                                    If bl支承 = False Then
                                        .総数(4) = 補正(4) * .径間数
                                        .分布判定(4) = True
                                    ElseIf bl支承 = True Then
                                        .総数(4) = .総数(2) * 補正(4)
                                        .分布判定(4) = True
                                    End If
                                Case Else
                                    For j = 0 To n - 1
                                        起点側個数 = dv数量(j)("起点側支承個数")
                                        終点側個数 = dv数量(j)("終点側支承(個数)")
                                        If dv数量(j)("起点側支承個数") IsNot System.DBNull.Value Then
                                            If CStr(起点側個数) <> "－" Then
                                                .総数(4) += CInt(起点側個数)
                                            End If
                                        End If
                                        If dv数量(j)("終点側支承(個数)") IsNot System.DBNull.Value Then
                                            If CStr(終点側個数) <> "－" Then
                                                .総数(4) += CInt(終点側個数)
                                            End If
                                        End If
                                    Next
                                    ' Rows that exist but sum to zero fall back to the same two
                                    ' estimates: True takes the per-unit value and leaves through
                                    ' Exit Select, while False falls through to the per-span
                                    ' value.
                                    If .総数(4) = 0 Then
                                        If bl支承 = False Then
                                        ElseIf bl支承 = True Then
                                            .総数(4) = .総数(2) * 補正(4)
                                            .分布判定(4) = True
                                            Exit Select
                                        Else
                                            Exit Select
                                        End If
                                        .総数(4) = 補正(4) * .径間数
                                        .分布判定(4) = True
                                    End If
                            End Select

                            'コンクリート床版の総数
                            dvE011.RowFilter = "整理番号１='" & .整理番号１ & "'" & "and 部材区分='DC'"
                            n = dvE011.Count
                            'レコードが存在しない場合
                            Select Case n
                                Case 0
                                    ' blコ床 chooses the estimate: either 補正(0) per span, or the
                                    ' bridge area divided by 補正(0) (e.g. area 600 and 補正(0)=50
                                    ' give 12).
                                    If blコ床 = False Then
                                        .総数(0) = .径間数 * 補正(0)
                                        .分布判定(0) = True
                                    ElseIf blコ床 = True Then
                                        .総数(0) = .橋面積 / 補正(0)
                                        .分布判定(0) = True
                                    End If
                                Case Else
                                    .総数(0) = n
                            End Select

                        End With
                    Next
                Else '部分更新
                    ' Partial update: for each bridge, the grade-state counts are rebuilt from
                    ' damage rows in dvE031, and 部材補正 then raises the totals to cover them.
                    Dim bd As weldavik.b_data
                    For i = 0 To 橋梁数 - 1
                        bd = b_data(i)
                        '床版の補正
                        For j = 1 To 4
                            For k = 0 To 状態数(0) - 1
                                bd.コ床(j, k) = 0
                                For l = 0 To 部材C数(0) - 1
                                    dvE031.RowFilter = "整理番号１='" & bd.整理番号１ & _
                                    "' and 部材区分Ｃ='" & _
                                    集計部材(0, l) & _
                                    "'  and 損傷度='" & _
                                    H2(j).ToString & _
                                    "' and 損傷種類Ｃ='" & _
                                    状態C(0, k) & "'"
                                    bd.コ床(j, k) += dvE031.Count
                                    If dvE031.Count > 0 Then ll = 0
                                Next
                            Next
                        Next

                        '桁の補正
                        For j = 1 To 4
                            For k = 0 To 状態数(1) - 1
                                bd.コ桁(j, k) = 0
                                For l = 0 To 部材C数(1) - 1
                                    dvE031.RowFilter = "整理番号１='" & bd.整理番号１ & _
                                    "' and 部材区分Ｃ='" & _
                                    集計部材(1, l) & _
                                    "'  and 損傷度='" & _
                                    H2(j).ToString & _
                                    "' and 損傷種類Ｃ='" & _
                                    状態C(1, k) & "'"
                                    bd.コ桁(j, k) += dvE031.Count
                                Next
                            Next
                        Next


                        '下部工の補正
                        For j = 1 To 4
                            For k = 0 To 状態数(2) - 1
                                bd.コ下(j, k) = 0
                                For l = 0 To 部材C数(2) - 1
                                    dvE031.RowFilter = "整理番号１='" & bd.整理番号１ & _
                                    "' and 部材区分Ｃ='" & _
                                    集計部材(2, l) & _
                                    "'  and 損傷度='" & _
                                    H2(j).ToString & _
                                    "' and 損傷種類Ｃ='" & _
                                    状態C(2, k) & "'"
                                    bd.コ下(j, k) += dvE031.Count
                                Next
                            Next
                        Next


                        '鋼桁の補正
                        For j = 1 To 4
                            For k = 0 To 状態数(3) - 1
                                bd.鋼桁(j, k) = 0
                                For l = 0 To 部材C数(3) - 1
                                    dvE031.RowFilter = "整理番号１='" & bd.整理番号１ & _
                                    "' and 部材区分Ｃ='" & _
                                    集計部材(3, l) & _
                                    "'  and 損傷度='" & _
                                    H2(j).ToString & _
                                    "' and 損傷種類Ｃ='" & _
                                    状態C(3, k) & "'"
                                    bd.鋼桁(j, k) += dvE031.Count
                                Next
                            Next
                        Next


                        '支承の補正
                        For j = 1 To 4
                            For k = 0 To 状態数(4) - 1
                                bd.支承(j, k) = 0
                                For l = 0 To 部材C数(4) - 1
                                    dvE031.RowFilter = "整理番号１='" & bd.整理番号１ & _
                                                       "' and 部材区分Ｃ='" & _
                                                       集計部材(4, l) & _
                                                       "'  and 損傷度='" & _
                                                       H2(j).ToString & _
                                                       "'"
                                    bd.支承(j, k) += dvE031.Count
                                Next
                            Next
                        Next

                        部材補正(i)
                    Next
                    bl更新 = True
                End If
        End Select


        ' 総数桁 holds the current category's total as an Integer for the percentage spread.
        Dim 総数桁(4) As Integer
        For i = 0 To 橋梁数 - 1
            With b_data(i)
                For j = 0 To 4
                    '総数(j)の分布を調整する。
                    総数桁(j) = .総数(j)
                    ' Only flagged categories are spread: each grade l and state k gets 総数 ×
                    ' 補正劣化(j, k, l) percent (e.g. total 20 and 15 give 3). After a partial update
                    ' the flags are those left by the last full update, and the spread overwrites
                    ' the dvE031 counts for those categories.
                    If .分布判定(j) = True Then
                        ' k always runs from 0 to 2, including state slots beyond 状態数 for
                        ' categories with fewer states.
                        For k = 0 To 2
                            For l = 1 To 4
                                Select Case j
                                    Case 0
                                        .コ床(l, k) = (総数桁(j) * 0.01 * 補正劣化(j, k, l))
                                    Case 1
                                        .コ桁(l, k) = (総数桁(j) * 0.01 * 補正劣化(j, k, l))
                                    Case 2
                                        .コ下(l, k) = (総数桁(j) * 0.01 * 補正劣化(j, k, l))
                                    Case 3
                                        .鋼桁(l, k) = (総数桁(j) * 0.01 * 補正劣化(j, k, l))
                                    Case 4
                                        .支承(l, k) = (総数桁(j) * 0.01 * 補正劣化(j, k, l))
                                End Select
                            Next
                        Next
                    End If
                Next
            End With
        Next
        bl更新 = True
    End Sub

    ''' <summary>
    ''' Raises each category total of bridge i to its largest per-state damage count and never
    ''' lowers it. Each state's count is summed over grade indices 0 to 4; for example, コ床 state
    ''' sums of 4, 7 and 2 with 総数(0)=5 set it to 7.
    ''' </summary>
    Public Sub 部材補正(ByVal i As Integer)
        ' Slots: 0–2 are the コ床 states, 3–4 コ桁, 5–6 コ下, 7–9 鋼桁, and 10 支承.
        Dim 件数(10) As Integer
        Dim 最大 As Integer
        With b_data(i)
            For j = 0 To 4
                件数(0) += .コ床(j, 0)
                件数(1) += .コ床(j, 1)
                件数(2) += .コ床(j, 2)
                件数(3) += .コ桁(j, 0)
                件数(4) += .コ桁(j, 1)
                件数(5) += .コ下(j, 0)
                件数(6) += .コ下(j, 1)
                件数(7) += .鋼桁(j, 0)
                件数(8) += .鋼桁(j, 1)
                件数(9) += .鋼桁(j, 2)
                件数(10) += .支承(j, 0)
            Next
            '床版
            最大 = 件数(0)
            If 最大 < 件数(1) Then 最大 = 件数(1)
            If 最大 < 件数(2) Then 最大 = 件数(2)
            If 最大 > .総数(0) Then .総数(0) = 最大
            '桁
            最大 = 件数(3)
            If 最大 < 件数(4) Then 最大 = 件数(4)
            If 最大 > .総数(1) Then .総数(1) = 最大
            '下部工
            最大 = 件数(5)
            If 最大 < 件数(6) Then 最大 = 件数(6)
            If 最大 > .総数(2) Then .総数(2) = 最大
            '鋼桁
            最大 = 件数(7)
            If 最大 < 件数(8) Then 最大 = 件数(8)
            If 最大 < 件数(9) Then 最大 = 件数(9)
            If 最大 > .総数(3) Then .総数(3) = 最大
            '支承
            最大 = 件数(10)
            If 最大 > .総数(4) Then .総数(4) = 最大
        End With
    End Sub

    ''' <summary>
    ''' Returns the member code for category n and index m. m must be below 部材C数(n); otherwise
    ''' nothing is assigned and the result is Nothing.
    ''' </summary>
    Public Function 集計部材(ByVal n As Integer, ByVal m As Integer) As String
        Select Case n
            Case 0
                Select Case m
                    Case 0
                        集計部材 = "DC"
                End Select
            Case 1
                Select Case m
                    Case 0
                        集計部材 = "MC"
                    Case 1
                        集計部材 = "CC"
                    Case 2
                        集計部材 = "SC"
                End Select
            Case 2
                Select Case m
                    Case 0
                        集計部材 = "PC"
                    Case 1
                        集計部材 = "AC"
                End Select
            Case 3
                Select Case m
                    Case 0
                        集計部材 = "MS"
                    Case 1
                        集計部材 = "CS"
                    Case 2
                        集計部材 = "SS"
                End Select
            Case 4
                Select Case m
                    Case 0
                        集計部材 = "BR"
                    Case 1
                        集計部材 = "BS"
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Gives the number of state codes per category, matching the entries defined in 状態C; it bounds
    ''' the k loops of the partial update, and n outside 0–4 gives 0.
    ''' </summary>
    Friend Function 状態数(ByVal n As Integer) As Integer
        Select Case n
            Case 0
                状態数 = 3
            Case 1
                状態数 = 2
            Case 2
                状態数 = 2
            Case 3
                状態数 = 3
            Case 4
                状態数 = 1
        End Select
    End Function

    ''' <summary>
    ''' Gives the number of member codes per category, matching the entries defined in 集計部材; it
    ''' bounds the l loops, and n outside 0–4 gives 0.
    ''' </summary>
    Public Function 部材C数(ByVal n As Integer) As Integer
        Select Case n
            Case 0
                部材C数 = 1
            Case 1
                部材C数 = 3
            Case 2
                部材C数 = 2
            Case 3
                部材C数 = 3
            Case 4
                部材C数 = 2
        End Select
    End Function

    ''' <summary>
    ''' Reverses the grade index (1→4, 2→3, 3→2, 4→1), so array index j and the 損傷度 value in E031
    ''' run in opposite directions; any other n gives 0.
    ''' </summary>
    Public Function H2(ByVal n As Integer) As Integer
        Select Case n
            Case 1
                H2 = 4
            Case 2
                H2 = 3
            Case 3
                H2 = 2
            Case 4
                H2 = 1
        End Select
    End Function

    ''' <summary>
    ''' Returns the state code for category n and index m as two-character text, exactly as compared
    ''' in the filter; indices beyond 状態数(n) return Nothing.
    ''' </summary>
    Public Function 状態C(ByVal n As Integer, ByVal m As Integer) As String
        Select Case n
            Case 0
                Select Case m
                    Case 0
                        状態C = "14"
                    Case 1
                        状態C = "09"
                    Case 2
                        状態C = "08"
                End Select
            Case 1
                Select Case m
                    Case 0
                        状態C = "07"
                    Case 1
                        状態C = "08"
                End Select
            Case 2
                Select Case m
                    Case 0
                        状態C = "07"
                    Case 1
                        状態C = "08"
                End Select
            Case 3
                Select Case m
                    Case 0
                        状態C = "06"
                    Case 1
                        状態C = "01"
                    Case 2
                        状態C = "02"
                End Select
            Case 4
                Select Case m
                    Case 0
                        状態C = "-1"
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Maps a member label to another label for the same category, with concrete substructure
    ''' mapping to itself; unlisted text returns Nothing.
    ''' </summary>
    Public Function 名称(ByVal cb部材 As String) As Object
        Select Case cb部材
            Case "コンクリート床版"
                名称 = "ＲＣ床版"
            Case "コンクリート桁"
                名称 = "コンクリート上部工"
            Case "コンクリート下部工"
                名称 = "コンクリート下部工"
            Case "鋼桁"
                名称 = "鋼上部工"
            Case "支承"
                名称 = "付属"
        End Select
    End Function
End Class
