''' <summary>
''' On load, builds a hidden grid of four rows inside gb_output, each row holding one label, two
''' read-only text boxes and two more labels, and keeps them in Friend arrays so other code can fill
''' in their text and show them; the close button only closes the form.
''' </summary>
Public Class 推計結果
    ''' <summary>
    ''' tbpara and lbT are indexed by row 0–3 and column 0–1, and lb状態 by row only; all stay Nothing
    ''' until Load has run.
    ''' </summary>
    Friend tbpara(3, 1) As TextBox
    Friend lb状態(3) As Label
    Friend lbT(3, 1) As Label

    Private Sub 推計結果_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'ローカル変数宣言
        Dim i, j As Integer

        'パラメータ認識ラベル原型作成
        For i = 0 To 3
            '状態文字,大きさ,ポイント,表示非表示設定
            lb状態(i) = New Label
            With lb状態(i)
                ' Row i shows entry i+1 of 状態文字, so that array is read at indexes 1 to 4.
                .Text = 状態文字(i + 1)
                .Size = New Size(32, 19)
                .TextAlign = ContentAlignment.MiddleCenter
                ' Rows are 32 pixels apart, so row 3 sits at y = 72 + 96 = 168.
                .Location = New Point(24, 72 + 32 * i)
                .Visible = False
            End With
            gb_output.Controls.Add(lb状態(i))
        Next i

        'ラベルt値原型作成
        For i = 0 To 3
            For j = 0 To 1
                '状態文字,大きさ,ポイント,表示非表示設定
                lbT(i, j) = New Label
                With lbT(i, j)
                    .Text = ""
                    .Size = New Size(48, 19)
                    .TextAlign = ContentAlignment.MiddleCenter
                    ' Columns are 136 pixels apart, so column 1 lands at x = 288, just right of
                    ' its text box at x = 224.
                    .Location = New Point(152 + 136 * j, 72 + 32 * i)
                    .Visible = False
                End With
                gb_output.Controls.Add(lbT(i, j))
            Next j
        Next i

        'パラメータ入力テキストボックス原型作成
        For i = 0 To 3
            For j = 0 To 1
                '状態文字,大きさ,ポイント,表示非表示設定
                tbpara(i, j) = New TextBox
                With tbpara(i, j)
                    .Text = ""
                    .Size = New Size(48, 19)
                    .TextAlign = HorizontalAlignment.Center
                    .Location = New Point(88 + 136 * j, 72 + 32 * i)
                    .ReadOnly = True
                    .Visible = False
                End With
                gb_output.Controls.Add(tbpara(i, j))
            Next j
        Next i

    End Sub

    Private Sub btclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btclose.Click
        Me.Close()
    End Sub

End Class
