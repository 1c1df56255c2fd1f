''' <summary>
''' A dialog that edits correction values and deterioration-distribution percentages stored directly
''' on fr点検, which is the only state it shares with the rest of the program. On load it resets every
''' fr点検.補正劣化 entry to fixed defaults and shows them, along with six default correction values. The
''' first button copies the text boxes and four check boxes back into fr点検 and then runs エラー to
''' check the percentage sums. The form closes only when every sum is within 100. The second button
''' sets fr点検.blキャンセル and closes, so the caller can tell a cancel from an accepted edit.
''' </summary>
Public Class 補正値

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で、初期化を追加します。

    End Sub

    ''' <summary>
    ''' The form closes only if every box converts to a number and every distribution sums to 100 or
    ''' less. Each Text is converted implicitly when it is assigned. A non-numeric box raises
    ''' InvalidCastException at the point of assignment, so the values written to fr点検 before that
    ''' box keep their new contents even though the form stays open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim bl As Boolean
        Try
        With fr点検
            '====== Form133で入力されたもの========
            '
            .補正(0) = tx7_1.Text
            .補正(1) = tx7_2.Text
            .補正(2) = tx7_3.Text
            .補正(3) = tx7_4.Text
            .補正(4) = tx7_5.Text
            .補正(5) = tx7_6.Text
            ' These four flags are copied as they are, with no validation.
            .blコ床 = ck橋面積.Checked
            .blコ下 = ck径間数.Checked
            .bl支承 = ck支承.Checked
            .bl部分更新 = ck部分更新.Checked
            '====== 鉄筋コンクリート床版 ========
            .補正劣化(0, 0, 1) = t_1_1_1.Text
            .補正劣化(0, 0, 2) = t_1_1_2.Text
            .補正劣化(0, 0, 3) = t_1_1_3.Text
            .補正劣化(0, 0, 4) = t_1_1_4.Text
            '
            .補正劣化(0, 1, 1) = t_1_2_1.Text
            .補正劣化(0, 1, 2) = t_1_2_2.Text
            .補正劣化(0, 1, 3) = t_1_2_3.Text
            .補正劣化(0, 1, 4) = t_1_2_4.Text
            '
            .補正劣化(0, 2, 1) = t_1_3_1.Text
            .補正劣化(0, 2, 2) = t_1_3_2.Text
            .補正劣化(0, 2, 3) = t_1_3_3.Text
            .補正劣化(0, 2, 4) = t_1_3_4.Text
            '
            '====== 鉄筋コンクリート桁========
            .補正劣化(1, 0, 1) = t_2_1_1.Text
            .補正劣化(1, 0, 2) = t_2_1_2.Text
            .補正劣化(1, 0, 3) = t_2_1_3.Text
            .補正劣化(1, 0, 4) = t_2_1_4.Text
            '
            .補正劣化(1, 1, 1) = t_2_2_1.Text
            .補正劣化(1, 1, 2) = t_2_2_2.Text
            .補正劣化(1, 1, 3) = t_2_2_3.Text
            .補正劣化(1, 1, 4) = t_2_2_4.Text
            '
            '====== コンクリート下部工========
            .補正劣化(2, 0, 1) = t_3_1_1.Text
            .補正劣化(2, 0, 2) = t_3_1_2.Text
            .補正劣化(2, 0, 3) = t_3_1_3.Text
            .補正劣化(2, 0, 4) = t_3_1_4.Text
            '
            .補正劣化(2, 1, 1) = t_3_2_1.Text
            .補正劣化(2, 1, 2) = t_3_2_2.Text
            .補正劣化(2, 1, 3) = t_3_2_3.Text
            .補正劣化(2, 1, 4) = t_3_2_4.Text
            '
            '====== 鋼　桁========
            .補正劣化(3, 0, 1) = t_4_1_1.Text
            .補正劣化(3, 0, 2) = t_4_1_2.Text
            .補正劣化(3, 0, 3) = t_4_1_3.Text
            .補正劣化(3, 0, 4) = t_4_1_4.Text
            '
            .補正劣化(3, 1, 1) = t_4_2_1.Text
            .補正劣化(3, 1, 2) = t_4_2_2.Text
            .補正劣化(3, 1, 3) = t_4_2_3.Text
            .補正劣化(3, 1, 4) = t_4_2_4.Text
            '
            .補正劣化(3, 2, 1) = t_4_3_1.Text
            .補正劣化(3, 2, 2) = t_4_3_2.Text
            .補正劣化(3, 2, 3) = t_4_3_3.Text
            .補正劣化(3, 2, 4) = t_4_3_4.Text
            '====== 支承　========
            .補正劣化(4, 0, 1) = t_5_1_1.Text
            .補正劣化(4, 0, 2) = t_5_1_2.Text
            .補正劣化(4, 0, 3) = t_5_1_3.Text
            .補正劣化(4, 0, 4) = t_5_1_4.Text
        End With
        Catch ex As InvalidCastException
            Call MessageBox.Show("数値を入力してください", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' The check runs only after every box has been stored, because エラー reads the sums from
        ' fr点検 and not from the text boxes.
        Call エラー(bl)
        If bl = False Then
            Call MessageBox.Show("劣化分布の合計を１００％以内にしてください", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each load overwrites any earlier 補正劣化 values with the defaults, so edits made in a previous
    ''' session are not shown again. Index 0 of the last dimension is never set here. It also has no
    ''' text box on this form, but エラー still adds it to each sum.
    ''' </summary>
    Private Sub 補正値_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer, j As Integer
        With fr点検
            tx7_1.Text = 34
            tx7_2.Text = 4
            tx7_3.Text = 2
            tx7_4.Text = 4
            tx7_5.Text = 14
            tx7_6.Text = 20
            '
            For i = 0 To 4
                For j = 0 To 2
                    .補正劣化(i, j, 1) = 30
                    .補正劣化(i, j, 2) = 20
                    .補正劣化(i, j, 3) = 10
                    .補正劣化(i, j, 4) = 0
                Next j
            Next i
            '====== 鉄筋コンクリート床版 ========
            t_1_1_1.Text = .補正劣化(0, 0, 1)
            t_1_1_2.Text = .補正劣化(0, 0, 2)
            t_1_1_3.Text = .補正劣化(0, 0, 3)
            t_1_1_4.Text = .補正劣化(0, 0, 4)
            '
            t_1_2_1.Text = .補正劣化(0, 1, 1)
            t_1_2_2.Text = .補正劣化(0, 1, 2)
            t_1_2_3.Text = .補正劣化(0, 1, 3)
            t_1_2_4.Text = .補正劣化(0, 1, 4)
            '
            t_1_3_1.Text = .補正劣化(0, 2, 1)
            t_1_3_2.Text = .補正劣化(0, 2, 2)
            t_1_3_3.Text = .補正劣化(0, 2, 3)
            t_1_3_4.Text = .補正劣化(0, 2, 4)
            '
            '====== 鉄筋コンクリート桁========
            t_2_1_1.Text = .補正劣化(1, 0, 1)
            t_2_1_2.Text = .補正劣化(1, 0, 2)
            t_2_1_3.Text = .補正劣化(1, 0, 3)
            t_2_1_4.Text = .補正劣化(1, 0, 4)
            '
            t_2_2_1.Text = .補正劣化(1, 1, 1)
            t_2_2_2.Text = .補正劣化(1, 1, 2)
            t_2_2_3.Text = .補正劣化(1, 1, 3)
            t_2_2_4.Text = .補正劣化(1, 1, 4)
            '
            '====== コンクリート下部工========
            t_3_1_1.Text = .補正劣化(2, 0, 1)
            t_3_1_2.Text = .補正劣化(2, 0, 2)
            t_3_1_3.Text = .補正劣化(2, 0, 3)
            t_3_1_4.Text = .補正劣化(2, 0, 4)
            '
            t_3_2_1.Text = .補正劣化(2, 1, 1)
            t_3_2_2.Text = .補正劣化(2, 1, 2)
            t_3_2_3.Text = .補正劣化(2, 1, 3)
            t_3_2_4.Text = .補正劣化(2, 1, 4)
            '
            '====== 鋼　桁========
            t_4_1_1.Text = .補正劣化(3, 0, 1)
            t_4_1_2.Text = .補正劣化(3, 0, 2)
            t_4_1_3.Text = .補正劣化(3, 0, 3)
            t_4_1_4.Text = .補正劣化(3, 0, 4)
            '
            t_4_2_1.Text = .補正劣化(3, 1, 1)
            t_4_2_2.Text = .補正劣化(3, 1, 2)
            t_4_2_3.Text = .補正劣化(3, 1, 3)
            t_4_2_4.Text = .補正劣化(3, 1, 4)
            '======面的劣化は未入力======
            t_4_3_1.Text = 0
            .補正劣化(3, 2, 1) = 0
            t_4_3_2.Text = 0
            .補正劣化(3, 2, 2) = 0
            t_4_3_3.Text = .補正劣化(3, 2, 3)
            t_4_3_4.Text = .補正劣化(3, 2, 4)
            '
            '====== 支承========
            t_5_1_1.Text = 0
            .補正劣化(4, 0, 1) = 0
            t_5_1_2.Text = .補正劣化(4, 0, 2)
            t_5_1_3.Text = .補正劣化(4, 0, 3)
            t_5_1_4.Text = .補正劣化(4, 0, 4)
            '
            '
            '-------------ここが変
            t_4_3_1.Enabled = False
            t_5_1_1.Enabled = False
            t_4_3_2.Enabled = False
            '-----------------------------
        End With
    End Sub

    ''' <summary>
    ''' Both branches set the value to 1. Checking the box only locks it, so the first button still
    ''' reads "1" from tx7_3.
    ''' </summary>
    Private Sub ck径間数_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck径間数.CheckedChanged
        Select Case ck径間数.Checked
            Case False
                tx7_3.Text = 1
                tx7_3.Enabled = True
            Case True
                tx7_3.Text = 1
                tx7_3.Enabled = False
        End Select
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        fr点検.blキャンセル = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checking partial update disables the whole pl総数2 panel. Unchecking it enables the panel
    ''' again.
    ''' </summary>
    Private Sub ck部分更新_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck部分更新.CheckedChanged
        Select Case ck部分更新.Checked
            Case False
                pl総数2.Enabled = True
            Case True
                pl総数2.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' This sets bl to False if any of the 5×3 groups in fr点検.補正劣化 sums to more than 100 across
    ''' indices 0 to 4. It never sets bl back to True inside the loop, so a single failing group
    ''' fails the whole check. The loop does not exit early, so every group is still visited. For
    ''' example, 50+40+20+0 = 110 fails, while 30+20+10+0 = 60 passes.
    ''' </summary>
    Private Sub エラー(ByRef bl As Boolean)
        '========================入力エラーチェック========================
        '====補正分布は合計が100%を超えてはいけない
        Dim i As Integer, j As Integer, k As Integer
        ' Each element is converted implicitly to Integer when it is added.
        Dim sm As Integer
        bl = True
        With fr点検
            For i = 0 To 4
                For j = 0 To 2
                    ' The sum is reset for each group, so the limit applies per group and not to
                    ' the total across groups.
                    sm = 0
                    For k = 0 To 4
                        sm = sm + .補正劣化(i, j, k)
                    Next k
                    If sm > 100 Then
                        bl = False
                    End If
                Next j
            Next i
        End With
    End Sub

End Class
