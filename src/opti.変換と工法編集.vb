' Edits, per grade Ⅰ–Ⅳ, which dt rows (named by 修繕工法名) are chosen for one member and 損傷形態. 追加 and
' 削除 find the chosen row's ID through a filtered DataView and update dcode, where each entry packs
' IDs as four-digit decimal groups and -1 means empty. They write the codes to the matching row in
' dv最適 and dt最適, rebuild the removal combo boxes from dmake's output, call フィルター to refill add
' lists and mark chosen rows with 101 in 予備列, and call ユーザー to reset controls. The other functions
' convert between index scales and check combo selections.
Imports System.Data.OleDb
Imports MSDATASRC
Module opti

    ''' <summary>
    ''' Averages コ床面積 over every row of dv and stores that one value in each of DM(0) through
    ''' DM(s-1), so DM must hold at least s entries and an s of 0 writes nothing; with two rows of
    ''' 10 and 20, every slot gets 15.
    ''' </summary>
    Sub 平均面積(ByRef DM() As Double, ByVal dv As DataView, ByVal s As Integer)


        '-----------------変数----------------

        Dim sum As Double
        Dim i As Integer, j As Integer, jo As Integer
        jo = dv.Count
        Dim K As Integer
        K = jo

        '----------------計算----------------
        For j = 0 To s - 1

            sum = 0
            For i = 0 To jo - 1
                sum = sum + dv(i).Item("コ床面積")
            Next i

            ' sum is Double, so dividing by the Integer row count is floating-point division, and
            ' an empty view gives 0/0, which is NaN.
            DM(j) = sum / K  '面積の平均値を求め、DM()に格納

        Next j

    End Sub
    ''' <summary>
    ''' Returns a fixed constant for each of five member-type strings; any other string leaves the
    ''' Double result at 0.
    ''' </summary>
    Function bdim(ByVal i As String) As Double
        Select Case i
            Case "コンクリート床版"
                bdim = 4.845
            Case "コンクリート桁"
                bdim = 3.168
            Case "コンクリート下部工"
                bdim = 82.364
            Case "鋼桁"
                bdim = 7.143
            Case "支承"
                bdim = 6.863
        End Select
    End Function

    ''' <summary>
    ''' Maps position jk on an i2-state scale onto 0 to 4: 0 stays 0 and other values shift up by 5
    ''' - i2, so with i2 = 3, jk 2 becomes 4. Any pair not listed, including i2 outside 2 to 5,
    ''' returns 0.
    ''' </summary>
    Function 変換A(ByVal jk As Integer, ByVal i2 As Integer) As Integer
        Select Case i2
            Case 2
                Select Case jk
                    Case 0
                        変換A = 0
                    Case 1
                        変換A = 4
                End Select
            Case 3
                Select Case jk
                    Case 0
                        変換A = 0
                    Case 1
                        変換A = 3
                    Case 2
                        変換A = 4
                End Select
            Case 4
                Select Case jk
                    Case 0
                        変換A = 0
                    Case 1
                        変換A = 2
                    Case 2
                        変換A = 3
                    Case 3
                        変換A = 4
                End Select
            Case 5
                Select Case jk
                    Case 0
                        変換A = 0
                    Case 1
                        変換A = 1
                    Case 2
                        変換A = 2
                    Case 3
                        変換A = 3
                    Case 4
                        変換A = 4
                End Select
        End Select

    End Function
    ''' <summary>
    ''' Undoes 変換A for x on 0 to 4: returns x - (5 - i2) when that is positive and 0 otherwise, e.g.
    ''' i2 = 4 and x = 3 give 2. There is no As clause, so the result is Object and an unlisted pair
    ''' returns Nothing.
    ''' </summary>
    Function 変換B(ByVal x As Integer, ByVal i2 As Integer)
        Select Case i2
            Case 2
                Select Case x
                    Case 0
                        変換B = 0
                    Case 1
                        変換B = 0
                    Case 2
                        変換B = 0
                    Case 3
                        変換B = 0
                    Case 4
                        変換B = 1
                End Select
            Case 3
                Select Case x
                    Case 0
                        変換B = 0
                    Case 1
                        変換B = 0
                    Case 2
                        変換B = 0
                    Case 3
                        変換B = 1
                    Case 4
                        変換B = 2
                End Select
            Case 4
                Select Case x
                    Case 0
                        変換B = 0
                    Case 1
                        変換B = 0
                    Case 2
                        変換B = 1
                    Case 3
                        変換B = 2
                    Case 4
                        変換B = 3
                End Select
            Case 5
                Select Case x
                    Case 0
                        変換B = 0
                    Case 1
                        変換B = 1
                    Case 2
                        変換B = 2
                    Case 3
                        変換B = 3
                    Case 4
                        変換B = 4
                End Select
        End Select
    End Function
    ''' <summary>
    ''' Maps x from 1 to nc up to x + (4 - nc), so the top value always lands on 4, and gives 0 for
    ''' x = 0 or x above nc; with nc = i2 - 1 it reverses nonzero results of 変換B, e.g. 変換B(4, 3) = 2
    ''' and 変換B逆(2, 2) = 4. Unlisted pairs return Nothing.
    ''' </summary>
    Function 変換B逆(ByVal x As Integer, ByVal nc As Integer)
        Select Case nc
            Case 1
                Select Case x
                    Case 0
                        変換B逆 = 0
                    Case 1
                        変換B逆 = 4
                    Case 2
                        変換B逆 = 0
                    Case 3
                        変換B逆 = 0
                    Case 4
                        変換B逆 = 0
                End Select
            Case 2
                Select Case x
                    Case 0
                        変換B逆 = 0
                    Case 1
                        変換B逆 = 3
                    Case 2
                        変換B逆 = 4
                    Case 3
                        変換B逆 = 0
                    Case 4
                        変換B逆 = 0
                End Select
            Case 3
                Select Case x
                    Case 0
                        変換B逆 = 0
                    Case 1
                        変換B逆 = 2
                    Case 2
                        変換B逆 = 3
                    Case 3
                        変換B逆 = 4
                    Case 4
                        変換B逆 = 0
                End Select
            Case 4
                Select Case x
                    Case 0
                        変換B逆 = 0
                    Case 1
                        変換B逆 = 1
                    Case 2
                        変換B逆 = 2
                    Case 3
                        変換B逆 = 3
                    Case 4
                        変換B逆 = 4
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Returns 10 when the chosen grade lies past the n-state scale that 健全度状態数 reports for the
    ''' selected 部材 and 損傷形態, else 0: n = 4 rejects Ⅳ, n = 3 rejects Ⅲ and Ⅳ, n = 2 rejects Ⅱ
    ''' through Ⅳ, and any other n accepts every grade.
    ''' </summary>
    Function 健全度エラー(ByVal cb部材 As ComboBox, ByVal cb損傷形態 As ComboBox, ByVal cb損傷度 As ComboBox) As Integer
        Dim n As Integer
        Dim s1 As String = cb部材.SelectedItem
        Dim s2 As String = cb損傷形態.SelectedItem
        n = y_部材Module.健全度状態数(s1, s2)
        健全度エラー = 0
        Select Case n
            Case 4
                Select Case cb損傷度.SelectedItem
                    Case "Ⅳ"
                        健全度エラー = 10
                        Exit Select
                    Case Else
                        Exit Select
                End Select
            Case 3
                Select Case cb損傷度.SelectedItem
                    Case "Ⅳ"
                        健全度エラー = 10
                        Exit Select
                    Case "Ⅲ"
                        健全度エラー = 10
                        Exit Select
                    Case Else
                        Exit Select
                End Select
            Case 2
                Select Case cb損傷度.SelectedItem
                    Case "Ⅳ"
                        健全度エラー = 10
                        Exit Select
                    Case "Ⅲ"
                        健全度エラー = 10
                        Exit Select
                    Case "Ⅱ"
                        健全度エラー = 10
                        Exit Select
                    Case Else
                        Exit Select
                End Select

        End Select
    End Function
    ''' <summary>
    ''' Returns 10 when ランク of the cb水準 selection is at least ランク of the selected grade, and 0
    ''' otherwise.
    ''' </summary>
    Function 回復エラー(ByVal cb部材 As ComboBox, ByVal cb損傷形態 As ComboBox, ByVal cb損傷度 As ComboBox, ByVal cb水準 As ComboBox) As Integer
        Dim n As Integer
        Dim nn As Integer
        Dim s1 As String = cb部材.SelectedItem
        Dim s2 As String = cb損傷形態.SelectedItem
        n = y_部材Module.健全度状態数(s1, s2)
        nn = ランク(cb損傷度.SelectedItem)
        Dim n1 As Integer = ランク(cb水準.SelectedItem)
        '「n1」はユーザの入力値、「nn」は対象となっている健全度
        If n1 >= nn Then
            回復エラー = 10
        End If
    End Function

    ''' <summary>
    ''' Fills cb追加 from the dvn rows for this grade, member and form, then marks dt rows by ID in
    ''' 予備列: 101 when the row's name is already in cbn削除, otherwise -1. Only the first c1 rows of dt
    ''' are scanned, so c1 must not exceed dt.Rows.Count.
    ''' </summary>
    Sub フィルター(ByRef dvn As DataView, ByVal buzai As String, ByVal sonsyou As String, ByVal 損傷度 As String, ByVal cb追加 As ComboBox, ByVal dt As DataTable, ByVal cbn削除 As ComboBox, ByVal c1 As Integer)

        Dim rec As Integer
        Dim i As Integer, j As Integer
        dvn.RowFilter = " 損傷度='" & 損傷度 & "'and 部材='" & buzai & "'and 損傷形態='" & sonsyou & "'"
        Dim s As String
        Dim id As Integer
        rec = dvn.Count

        ' The list is filled before any marking, so it holds every matching name, including ones
        ' already in cbn削除.
        cb追加.Items.Clear()
        For i = 0 To rec - 1
            cb追加.Items.Add(dvn(i).Item("修繕工法名"))
        Next i

        Dim rec1 As Integer
        rec1 = dvn.Count

        '追加廃止にデータがのっていたら追加で選択できない

        For i = 0 To rec1 - 1
            s = dvn(i).Item("修繕工法名")
            If cbn削除.Items.Contains(s) Then
                id = dvn(i).Item("ID")

                For j = 0 To c1 - 1
                    If dt.Rows(j).Item("ID") = id Then dt.Rows(j).Item("予備列") = 101

                Next j
            ElseIf Not cbn削除.Items.Contains(s) Then
                id = dvn(i).Item("ID")

                For j = 0 To c1 - 1

                    ' The 101 check keeps any mark already set for this ID, so this routine never
                    ' turns a 101 back into -1, within one call or across calls.
                    If dt.Rows(j).Item("ID") = id AndAlso Not dt.Rows(j).Item("予備列") = 101 Then
                        dt.Rows(j).Item("予備列") = -1
                    End If
                Next j
            End If

        Next i

        dvn.RowFilter = ""
        ' The final filter drops 損傷形態 and adds 予備列 = 101, so dvn ends up showing the marked rows
        ' of this grade and member across all forms.
        dvn.RowFilter = "損傷度='" & 損傷度 & "' and 予備列='" & 101 & "'and 部材='" & buzai & "'"
    End Sub
    ''' <summary>
    ''' For each of the four combo/button pairs, an empty combo is disabled with its text cleared
    ''' and its button disabled; otherwise its first item is selected and both controls are enabled.
    ''' </summary>
    Sub ユーザー(ByVal cb4 As ComboBox, ByVal cb3 As ComboBox, ByVal cb2 As ComboBox, ByVal cb1 As ComboBox, ByVal bt4 As Button, ByVal bt3 As Button, ByVal bt2 As Button, ByVal bt1 As Button)

        If cb4.Items.Count = 0 Then
            cb4.Enabled = False
            cb4.Text = ""
            bt4.Enabled = False
        Else
            cb4.SelectedIndex = 0
            cb4.Enabled = True
            bt4.Enabled = True
        End If
        If cb3.Items.Count = 0 Then
            cb3.Enabled = False
            cb3.Text = ""
            bt3.Enabled = False
        Else
            cb3.SelectedIndex = 0
            cb3.Enabled = True
            bt3.Enabled = True
        End If
        If cb2.Items.Count = 0 Then
            cb2.Enabled = False
            cb2.Text = ""
            bt2.Enabled = False
        Else
            cb2.SelectedIndex = 0
            cb2.Enabled = True
            bt2.Enabled = True
        End If
        If cb1.Items.Count = 0 Then
            cb1.Enabled = False
            cb1.Text = ""
            bt1.Enabled = False
        Else
            cb1.SelectedIndex = 0
            cb1.Enabled = True
            bt1.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Only disables bt when cb is empty; a nonempty cb leaves bt's state untouched, so this never
    ''' re-enables it.
    ''' </summary>
    Sub 追加拒否(ByVal cb As ComboBox, ByVal bt As Button)
        If cb.Items.Count = 0 Then
            bt.Enabled = False
            Exit Sub
        End If
    End Sub



    ''' <summary>
    ''' Appends the cbn追加 selection to the dcode entry for 健全度 and saves it. 健全度 1 to 4 maps to
    ''' dcode(0) to dcode(3) and to columns 修繕４ID down to 修繕１ID, in reverse order. Only the current
    ''' grade's add list is refreshed, then the removal lists are rebuilt.
    ''' </summary>
    Sub 追加(ByVal dvn As DataView, ByVal buzai As String, ByVal sonsyou As String, ByVal 損傷度 As String, ByVal cbn追加 As ComboBox, ByVal dt As DataTable, ByVal cbn削除 As ComboBox, ByVal c1 As Integer, ByRef dcode() As Integer, ByVal nc As Integer, ByVal 健全度 As Integer, ByVal dv最適 As DataView, ByVal 橋梁名 As String, ByVal cb1削除 As ComboBox, ByVal cb2削除 As ComboBox, ByVal cb3削除 As ComboBox, ByVal cb4削除 As ComboBox, ByVal cb1追加 As ComboBox, ByVal cb2追加 As ComboBox, ByVal cb3追加 As ComboBox, ByVal cb4追加 As ComboBox, ByVal dt最適 As DataTable, ByVal bt4削除 As Button, ByVal bt3削除 As Button, ByVal bt2削除 As Button, ByVal bt1削除 As Button, ByVal bt4追加 As Button, ByVal bt3追加 As Button, ByVal bt2追加 As Button, ByVal bt1追加 As Button)
        Dim k2 As Integer
        Dim i As Integer, j As Integer, k As Integer, k0 As Integer
        Dim s As String = cbn追加.SelectedItem
        Dim m As Integer, id As Integer


        ' A name already listed in cbn削除 is refused with a message, leaving data and controls
        ' unchanged.
        If cbn削除.Items.Contains(s) Then
            MessageBox.Show("すでに含まれています", "エラー")
            Exit Sub
        End If

        dvn.RowFilter = ""
        dvn.RowFilter = "損傷度='" & 損傷度 & "' and 部材='" & buzai & "'and 損傷形態='" & sonsyou & "'and 修繕工法名='" & cbn追加.SelectedItem & "'"
        ' The first row matching grade, member, form and name supplies the ID; if no row matches,
        ' the DataView indexer throws.
        id = dvn(0).Item("ID")
        Select Case 健全度
            Case 1
                k2 = dcode(0)
            Case 2
                k2 = dcode(1)
            Case 3
                k2 = dcode(2)
            Case 4
                k2 = dcode(3)
        End Select
        ' The existing code shifts up one four-digit group and the ID fills the low group: -1 with
        ' ID 7 gives 7, then ID 23 gives 70023. IDs must stay below 10000 for 削除 to split them
        ' back, and the packed value must fit in an Integer.
        If k2 <> -1 Then
            k2 = k2 * 10000 + id
        Else
            k2 = id
        End If
        dv最適.RowFilter = " 橋梁名='" + 橋梁名 + "' and 部材='" + buzai + "'and 損傷形態='" + sonsyou + "'"
        Select Case 健全度
            Case 1
                dv最適(0).Item("修繕４ID") = k2
                dcode(0) = k2
            Case 2
                dv最適(0).Item("修繕３ID") = k2
                dcode(1) = k2
            Case 3
                dv最適(0).Item("修繕２ID") = k2
                dcode(2) = k2
            Case 4
                dv最適(0).Item("修繕１ID") = k2
                dcode(3) = k2
        End Select
        ' Only the first matching dv最適 row is edited; its ID picks the dt最適 rows, and all four
        ' columns there are rewritten from dcode, not just the changed one.
        k0 = dv最適(0).Item("ID")
        m = dt最適.Rows.Count
        For i = 0 To m - 1
            If dt最適.Rows(i).Item("ID") = k0 Then
                dt最適.Rows(i).Item("修繕４ID") = dcode(0)
                dt最適.Rows(i).Item("修繕３ID") = dcode(1)
                dt最適.Rows(i).Item("修繕２ID") = dcode(2)
                dt最適.Rows(i).Item("修繕１ID") = dcode(3)
            End If
        Next i

        Dim sl(,,) As Object

        Call dmake(dcode, k, nc, dt, sl)

        '工法IDからコンボボックスのアイテムを作成する。同じ名前を複数格納するためにこのコードを使用
        cb1削除.Items.Clear()
        cb2削除.Items.Clear()
        cb3削除.Items.Clear()
        cb4削除.Items.Clear()
        ' Row i of sl feeds the removal combo for level 4 - i, and only slots whose element 0 is
        ' positive are listed, using element 1 as the item.
        For i = 0 To nc - 1
            For j = 0 To k - 2
                If sl(i, j, 0) > 0 Then
                    Select Case i
                        Case 0
                            cb4削除.Items.Add(sl(i, j, 1))
                        Case 1
                            cb3削除.Items.Add(sl(i, j, 1))
                        Case 2
                            cb2削除.Items.Add(sl(i, j, 1))
                        Case 3
                            cb1削除.Items.Add(sl(i, j, 1))
                    End Select
                End If
            Next j
        Next i

        フィルター(dvn, buzai, sonsyou, 損傷度, cbn追加, dt, cbn削除, c1)
        ユーザー(cb4削除, cb3削除, cb2削除, cb1削除, bt4削除, bt3削除, bt2削除, bt1削除)
        ユーザー(cb4追加, cb3追加, cb2追加, cb1追加, bt4追加, bt3追加, bt2追加, bt1追加)
    End Sub

    ''' <summary>
    ''' Clears the ID of the cbn削除 selection from every level's code, saves all four codes, rebuilds
    ''' the removal lists and reruns フィルター for all four grades, since any level may have lost the
    ''' ID. strn returns the largest group count plus one.
    ''' </summary>
    Sub 削除(ByRef dcode() As Integer, ByRef strn As Integer, ByVal nc As Integer, ByVal dt As DataTable, ByVal dvn As DataView, ByVal buzai As String, ByVal sonsyou As String, ByVal 損傷度 As String, ByVal cbn削除 As ComboBox, ByVal cbn追加 As ComboBox, ByVal cb1削除 As ComboBox, ByVal cb2削除 As ComboBox, ByVal cb3削除 As ComboBox, ByVal cb4削除 As ComboBox, ByVal cb1追加 As ComboBox, ByVal cb2追加 As ComboBox, ByVal cb3追加 As ComboBox, ByVal cb4追加 As ComboBox, ByVal c1 As Integer, ByVal 橋梁名 As String, ByVal dv最適 As DataView, ByVal dt最適 As DataTable, ByVal bt4削除 As Button, ByVal bt3削除 As Button, ByVal bt2削除 As Button, ByVal bt1削除 As Button, ByVal bt4追加 As Button, ByVal bt3追加 As Button, ByVal bt2追加 As Button, ByVal bt1追加 As Button, ByVal dv4 As DataView, ByVal dv3 As DataView, ByVal dv2 As DataView, ByVal dv1 As DataView)
        Dim i As Integer, j As Integer, k As Integer
        Dim k2 As Double
        Dim m As Integer, id As Integer
        Dim keta(nc - 1) As Integer, m2(nc - 1) As Integer
        Dim j2 As Integer
        dvn.RowFilter = ""
        dvn.RowFilter = "損傷度='" & 損傷度 & "' and 部材='" & buzai & "'and 損傷形態='" & sonsyou & "'and 修繕工法名='" & cbn削除.SelectedItem & "'"
        ' As in 追加, the indexer throws when no row matches.
        id = dvn(0).Item("ID")
        '予備列を初期化
        For i = 0 To c1 - 1
            ' Every mark is reset because フィルター never turns 101 back to -1; without this a removed
            ' row would stay marked.
            dt.Rows(i).Item("予備列") = -1
        Next i
        j2 = 0
        For j = 0 To nc - 1
            If dcode(j) < 0 Then
                m2(j) = -1
            Else
                keta(j) = 0
                ' keta is the digit count minus one and m2 the group count minus one: 70023 gives
                ' keta 4 and m2 1, while a lone 7 gives keta 0 and m2 0.
                keta(j) = Int(Math.Log10(dcode(j)))
                m2(j) = Int(keta(j) / 4)
                j2 = Math.Max(Int(keta(j) / 4), j2)
            End If
        Next j
        '（２）は入力工法数の最大値として求める
        strn = j2 + 2
        ' sl has one row per level and strn - 1 columns, enough for the longest code.
        Dim sl(nc - 1, strn - 2) As Integer
        For j = 0 To nc - 1
            k2 = dcode(j)
            If m2(j) < 0 Then
                For i = 0 To strn - 2
                    sl(j, i) = -1
                Next i
            Else
                k = m2(j)
                For i = 0 To m2(j)
                    ' The leading group is the whole part of k2 / 10^(4k). For example, 120345 gives
                    ' 12, and the remainder 120345 - 12 * 10^4 gives 345.
                    sl(j, i) = Int(k2 / (10 ^ (4 * k)))
                    k2 = k2 - sl(j, i) * (10 ^ (4 * k))
                    k = k - 1
                Next i
                ' Slots past this level's last group are padded with -1 so every row has the same
                ' width.
                If m2(j) <> strn - 2 Then
                    For i = m2(j) + 1 To strn - 2
                        sl(j, i) = -1
                    Next i
                End If
            End If
        Next j
        '選択工法ID順序入れ替え
        For j = 0 To nc - 1
            For i = 0 To strn - 2
                ' Every slot in every level holding the removed ID is cleared, so repeats of it go
                ' too.
                If sl(j, i) = id Then sl(j, i) = -1
            Next i
        Next j
        ' Repacks the surviving groups in order and skips -1: 70023 with 7 removed becomes 23, and
        ' a level left with nothing becomes -1 again.
        For j = 0 To nc - 1
            dcode(j) = 0
            For i = 0 To strn - 2
                If sl(j, i) <> -1 Then
                    If dcode(j) = 0 Then
                        dcode(j) = sl(j, i)
                    Else
                        dcode(j) = dcode(j) * 10000 + sl(j, i)
                    End If
                End If
            Next i
            If dcode(j) = 0 Then dcode(j) = -1
        Next j
        dv最適.RowFilter = " 橋梁名='" + 橋梁名 + "' and 部材='" + buzai + "'and 損傷形態='" + sonsyou + "'"
        'DBに反映させる
        dv最適(0).Item("修繕４ID") = dcode(0)
        dv最適(0).Item("修繕３ID") = dcode(1)
        dv最適(0).Item("修繕２ID") = dcode(2)
        dv最適(0).Item("修繕１ID") = dcode(3)
        ' k is reused to hold the dv最適 row ID, which selects the dt最適 rows to update.
        k = dv最適(0).Item("ID")
        m = dt最適.Rows.Count
        For i = 0 To m - 1
            If dt最適.Rows(i).Item("ID") = k Then
                dt最適.Rows(i).Item("修繕４ID") = dcode(0)
                dt最適.Rows(i).Item("修繕３ID") = dcode(1)
                dt最適.Rows(i).Item("修繕２ID") = dcode(2)
                dt最適.Rows(i).Item("修繕１ID") = dcode(3)
            End If
        Next i
        Dim sl2(,,) As Object
        ' Here dmake gets strn from the unpacking above, and the listing loop covers columns 0 to
        ' strn - 2.
        Call dmake(dcode, strn, nc, dt, sl2)
        '工法IDからコンボボックスのアイテムを作成する
        cb1削除.Items.Clear()
        cb2削除.Items.Clear()
        cb3削除.Items.Clear()
        cb4削除.Items.Clear()
        For i = 0 To nc - 1
            For j = 0 To strn - 2
                If sl2(i, j, 0) > 0 Then
                    Select Case i
                        Case 0
                            cb4削除.Items.Add(sl2(i, j, 1))
                        Case 1
                            cb3削除.Items.Add(sl2(i, j, 1))
                        Case 2
                            cb2削除.Items.Add(sl2(i, j, 1))
                        Case 3
                            cb1削除.Items.Add(sl2(i, j, 1))
                    End Select
                End If
            Next j
        Next i
        フィルター(dv4, buzai, sonsyou, "Ⅳ", cb4追加, dt, cb4削除, c1)
        フィルター(dv3, buzai, sonsyou, "Ⅲ", cb3追加, dt, cb3削除, c1)
        フィルター(dv2, buzai, sonsyou, "Ⅱ", cb2追加, dt, cb2削除, c1)
        フィルター(dv1, buzai, sonsyou, "Ⅰ", cb1追加, dt, cb1削除, c1)

        ユーザー(cb4削除, cb3削除, cb2削除, cb1削除, bt4削除, bt3削除, bt2削除, bt1削除)
        ユーザー(cb4追加, cb3追加, cb2追加, cb1追加, bt4追加, bt3追加, bt2追加, bt1追加)
    End Sub

End Module
