''' <summary>
''' Maps between the five member types, their damage names and codes, and condition ratings, using
''' fixed Select Case tables keyed by the member name strings. Member names convert to indexes 0 to
''' 4 and back, damage names to codes 1 to 32 and back, and each member has its own damage list,
''' shared in the same order by 部材と損傷 and r. Ratings count OK as 0; for 鋼桁 亀裂 and 支承, whose scales
''' are shorter, 健全度を変換 and 健全度に変換 shift numbers between the two numberings, and 推移確率変換 applies that
''' shift to a whole transition table. Where no case matches, a function returns Nothing for strings
''' and 0 for integers.
''' </summary>
Module y_部材Module
    Public Const 部材種別数 = 4
    Public Const 損傷形態数 As Integer = 10
    Public Const 健全度 As Integer = 4
    Public Const 部材あたり損傷形態数 As Integer = 2
    ''' <summary>
    ''' Inverse of 部材種番号: an index from 0 to 4 gives the name string that the other functions here
    ''' match on.
    ''' </summary>
    Public Function 部材の名前(ByVal i As Integer) As String
        Select Case i
            Case 0 : 部材の名前 = "コンクリート床版"
            Case 1 : 部材の名前 = "コンクリート桁"
            Case 2 : 部材の名前 = "コンクリート下部工"
            Case 3 : 部材の名前 = "鋼桁"
            Case 4 : 部材の名前 = "支承"
        End Select
    End Function
    Public Function 部材種番号(ByVal buzai As String) As Integer
        Select Case buzai
            Case "コンクリート床版" : 部材種番号 = 0
            Case "コンクリート桁" : 部材種番号 = 1
            Case "コンクリート下部工" : 部材種番号 = 2
            Case "鋼桁" : 部材種番号 = 3
            Case "支承" : 部材種番号 = 4
        End Select
    End Function
    '2004.4.7臨時　損傷形態を扱う所で呼び出す関数
    Public Function 部材と損傷(ByVal buzai As String, ByVal i As Integer) As String
        Select Case buzai
            Case "コンクリート床版"
                Select Case i
                    Case Is = 0
                        部材と損傷 = "床版ひびわれ"
                    Case Is = 1
                        部材と損傷 = "遊離石灰"
                    Case Is = 2
                        部材と損傷 = "剥離・鉄筋露出"
                End Select
            Case "コンクリート下部工", "コンクリート桁"
                Select Case i
                    Case Is = 0
                        部材と損傷 = "ひびわれ"
                    Case Is = 1
                        部材と損傷 = "剥離・鉄筋露出"
                End Select
            Case "鋼桁"
                Select Case i
                    Case Is = 0
                        部材と損傷 = "塗装劣化"
                    Case Is = 1
                        部材と損傷 = "腐食"
                    Case Is = 2
                        部材と損傷 = "亀裂"
                End Select
            Case "支承"
                Select Case i
                    Case Is = 0
                        部材と損傷 = "全形態"
                End Select
        End Select
    End Function
    '各種数は2つ以上変化することはない、という仮定のもとでプログラムが作られている。
    Function 各損傷形態数(ByVal buzai As String) As Integer
        Select Case buzai
            Case "コンクリート床版" : 各損傷形態数 = 2
            Case "コンクリート下部工" : 各損傷形態数 = 1
            Case "コンクリート桁" : 各損傷形態数 = 1
            Case "鋼桁" : 各損傷形態数 = 2
            Case "支承" : 各損傷形態数 = 0
        End Select
    End Function
    '入力値を損傷の名前にする
    Public Function 損傷形態名(ByVal i As Integer) As String
        Select Case i
            Case 1 : 損傷形態名 = "腐食"
            Case 2 : 損傷形態名 = "亀裂"
            Case 3 : 損傷形態名 = "ゆるみ"
            Case 4 : 損傷形態名 = "脱落"
            Case 5 : 損傷形態名 = "破断"
            Case 6 : 損傷形態名 = "塗装劣化"
            Case 7 : 損傷形態名 = "ひびわれ"
            Case 8 : 損傷形態名 = "剥離・鉄筋露出"
            Case 9 : 損傷形態名 = "遊離石灰"
            Case 10 : 損傷形態名 = "豆板・空洞"
            Case 11 : 損傷形態名 = "すりへり・侵食"
            Case 12 : 損傷形態名 = "抜け落ち"
            Case 13 : 損傷形態名 = "鋼板接着の損傷"
            Case 14 : 損傷形態名 = "床版ひびわれ"
            Case 15 : 損傷形態名 = "遊間の異常"
            Case 16 : 損傷形態名 = "段差・コルゲーション"
            Case 17 : 損傷形態名 = "ポットホール"
            Case 18 : 損傷形態名 = "舗装ひびわれ"
            Case 19 : 損傷形態名 = "わだち掘れ"
            Case 20 : 損傷形態名 = "その他"
            Case 21 : 損傷形態名 = "変色・劣化"
            Case 22 : 損傷形態名 = "漏水・滞水"
            Case 23 : 損傷形態名 = "異常音"
            Case 24 : 損傷形態名 = "異常振動"
            Case 25 : 損傷形態名 = "異常たわみ"
            Case 26 : 損傷形態名 = "変形"
            Case 27 : 損傷形態名 = "土砂詰まり"
            Case 28 : 損傷形態名 = "沈下"
            Case 29 : 損傷形態名 = "移動"
            Case 30 : 損傷形態名 = "傾斜"
            Case 31 : 損傷形態名 = "洗掘"
            Case 32 : 損傷形態名 = "欠損"
        End Select
    End Function
    ''' <summary>
    ''' Linear search over codes 1 to 32 through 損傷形態名, e.g. "ひびわれ" matches at 7; a name not in that
    ''' table, such as "全形態", leaves the result at 0.
    ''' </summary>
    Public Function 損傷形態番号(ByVal sonsho As String) As Integer
        Dim i As Integer = 1

        Do
            If sonsho = 損傷形態名(i) Then
                損傷形態番号 = i
                Exit Do
            Else
                i += 1
            End If
        Loop While i <= 32
    End Function
    ''' <summary>
    ''' Returns 2 only for コンクリート床版 and 1 for every other string, unknown ones included.
    ''' </summary>
    Public Function 説明変数数(ByVal buzai As String) As Integer
        説明変数数 = 1
        If buzai = "コンクリート床版" Then 説明変数数 = 2
    End Function
    ''' <summary>
    ''' Builds a condition on 部材区分C listing the member's codes; 損傷コード抽出文 supplies the text appended
    ''' after it.
    ''' </summary>
    Public Function 損傷形態抽出文(ByVal buzai As String) As String
        Select Case buzai
            Case "コンクリート床版" : 損傷形態抽出文 = "部材区分C='Dc'"
            Case "コンクリート下部工" : 損傷形態抽出文 = "(部材区分C='Pc' or 部材区分C='Ac')"
            Case "コンクリート桁" : 損傷形態抽出文 = "(部材区分C='Mc' or 部材区分C='Cc' or 部材区分C='Sc')"
            Case "鋼桁" : 損傷形態抽出文 = "(部材区分C='Ms' or 部材区分C='Cs' or 部材区分C='Ss' or 部材区分C='Sw' or 部材区分C='Lb')"
            Case "支承" : 損傷形態抽出文 = "部材区分C='Bs' or 部材区分C='Br'"
        End Select
    End Function
    ''' <summary>
    ''' 支承 gets no damage-code condition, matching its single entry "全形態"; otherwise the code is
    ''' quoted, e.g. 8 gives " and 損傷種類C='8'".
    ''' </summary>
    Public Function 損傷コード抽出文(ByVal buzai As String, ByVal 損傷C As Integer) As String
        If buzai = "支承" Then
            損傷コード抽出文 = ""
        Else
            損傷コード抽出文 = " and 損傷種類C='" + 損傷C.ToString + "'"
        End If
    End Function


    ''' <summary>
    ''' 0 is OK and 1 to 4 run from Ⅳ down to Ⅰ.
    ''' </summary>
    Public Function 健全度文字変換(ByVal rank As Integer) As String
        Select Case rank
            Case 0
                健全度文字変換 = "OK"
            Case 1
                健全度文字変換 = "Ⅳ"
            Case 2
                健全度文字変換 = "Ⅲ"
            Case 3
                健全度文字変換 = "Ⅱ"
            Case 4
                健全度文字変換 = "Ⅰ"
        End Select
    End Function

    '健全度は何段階で示されているか
    'OKを基本的に含めて数えている。つまり0から始まって数えている：絶対に合わせる
    Public Function 健全度状態数(ByVal buzai As String, ByVal sonsho As String) As Integer
        Select Case buzai
            Case "コンクリート床版", "コンクリート下部工", "コンクリート桁"
                健全度状態数 = 5
            Case "鋼桁"
                Select Case sonsho
                    Case "塗装劣化", "腐食"
                        健全度状態数 = 5
                    Case "亀裂"
                        健全度状態数 = 3
                End Select
            Case "支承"
                健全度状態数 = 4
        End Select
    End Function

    'OKが通し番号0以外で指定されている場合ない場合に、標準形に変換するプログラム
    '－１を行っていることに注意
    Public Function 健全度を変換(ByVal buzai As String, ByVal sonsho As String, ByVal 状態 As Integer) As Integer
        健全度を変換 = 状態
        Select Case buzai
            Case "鋼桁"
                Select Case sonsho
                    Case "亀裂"
                        Select Case 状態
                            Case Is = 4 : 健全度を変換 = 2
                            Case Is = 5 : 健全度を変換 = 3
                        End Select
                End Select
            Case "支承"
                Select Case 状態
                    Case Is = 3 : 健全度を変換 = 2
                    Case Is = 4 : 健全度を変換 = 3
                    Case Is = 5 : 健全度を変換 = 4
                End Select
        End Select
    End Function
    'OKが通し番号0以外で指定されている場合ない場合に、元に戻すプログラム
    Public Function 健全度に変換(ByVal buzai As String, ByVal sonsho As String, ByVal 通し番号 As Integer) As Integer
        健全度に変換 = 通し番号
        Select Case buzai
            Case "鋼桁"
                Select Case sonsho
                    Case "亀裂"
                        Select Case 通し番号
                            Case Is = 2 : 健全度に変換 = 4
                            Case Is = 3 : 健全度に変換 = 5
                        End Select
                End Select
            Case "支承"
                Select Case 通し番号
                    Case Is = 2 : 健全度に変換 = 3
                    Case Is = 3 : 健全度に変換 = 4
                    Case Is = 4 : 健全度に変換 = 5
                End Select
        End Select
    End Function

    'OKが通し番号0以外で指定されている場合ない場合に、標準形に変換するバージョン(全面変換)
    '変換後のデータは新しい配列に入る
    Public Sub 推移確率変換(ByRef 変換推移確率(,) As Double, ByVal 元推移確率(,) As Double, _
                                ByVal buzai As String, ByVal sonsho As String, ByVal jmax As Integer)
        Dim i, j, x, y As Integer

        ' Cleared first because only cells reached through 健全度に変換 are written, so every other cell
        ' must read 0.
        Array.Clear(変換推移確率, 0, 変換推移確率.Length)
        ' The source is read from index 1 and the target written 0-based after the minus one; rows
        ' stop at jmax - 1 while columns reach jmax. For 支承, i = 2 and j = 3 land at (2, 3), so
        ' the target needs indexes up to 4 when jmax is 4.
        For i = 1 To jmax - 1
            x = 健全度に変換(buzai, sonsho, i)
            For j = 1 To jmax
                y = 健全度に変換(buzai, sonsho, j)
                変換推移確率(x - 1, y - 1) = 元推移確率(i, j)
            Next
        Next
    End Sub
    ''' <summary>
    ''' list1 must be one of the five member names: otherwise the box stays empty and setting
    ''' SelectedIndex to 0 throws ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub r(ByVal list1 As String, ByRef combo1 As ComboBox)
        With combo1
            .Items.Clear()
            Select Case list1
                Case "コンクリート床版"
                    .Items.Add("床版ひびわれ")
                    .Items.Add("遊離石灰")
                    .Items.Add("剥離・鉄筋露出")
                Case "コンクリート下部工"
                    .Items.Add("ひびわれ")
                    .Items.Add("剥離・鉄筋露出")
                Case "コンクリート桁"
                    .Items.Add("ひびわれ")
                    .Items.Add("剥離・鉄筋露出")
                Case "鋼桁"
                    .Items.Add("塗装劣化")
                    .Items.Add("腐食")
                    .Items.Add("亀裂")
                Case "支承"
                    .Items.Add("全形態")
            End Select
            .SelectedIndex = 0
        End With
    End Sub
    '12月5日変更
    Public Function 状態文字(ByVal rank As Integer) As String
        Select Case rank
            Case 1 : 状態文字 = "OK"
            Case 2 : 状態文字 = "Ⅳ"
            Case 3 : 状態文字 = "Ⅲ"
            Case 4 : 状態文字 = "Ⅱ"
            Case 5 : 状態文字 = "Ⅰ"
        End Select
    End Function
End Module
