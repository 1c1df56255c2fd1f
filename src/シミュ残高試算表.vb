''' <summary>
''' Shows simulation results one year at a time, with values copied from frシミュレーション. On load, the
''' five yearly Long series for years 1 to pre_term are copied into this form's own arrays, and year
''' 1 is shown. The back and next buttons move 表示年 by one and redraw the fields through 表示. Each
''' button is enabled only while a step in its direction stays within 1 to シミュ年.
''' </summary>
Public Class シミュ残高試算表

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ' シミュｰショナーの値
    Dim 資産価額() As Long
    Dim 普通引当金() As Long
    Dim 不足引当金() As Long
    Dim 普通繰入額() As Long
    Dim 不足繰入額() As Long
    Dim シミュ年 As Integer

    Private 表示年 As Integer

    ' ロードイベント
    Private Sub シミュ残高試算表_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' シミュｰショナーの値をRead
        シミュ年 = frシミュレーション.pre_term
        ' ReDim with upper bound シミュ年 gives indices 0 to シミュ年, so a year number is used directly
        ' as the index; a 10-year run gets 11 slots, and slot 0 is never filled.
        ReDim 資産価額(シミュ年)
        ReDim 普通引当金(シミュ年)
        ReDim 不足引当金(シミュ年)
        ReDim 普通繰入額(シミュ年)
        ReDim 不足繰入額(シミュ年)

        Dim i As Integer

        With frシミュレーション
            For i = 1 To シミュ年
                資産価額(i) = .pre資産価額(i)
                普通引当金(i) = .pre普通引当金(i)
                不足引当金(i) = .pre不足引当金(i)
                普通繰入額(i) = .pre普通繰入額(i)
                不足繰入額(i) = .pre不足繰入額(i)
            Next
        End With

        ' 画面更新
        表示年 = 1
        表示(表示年)
        btDown.Enabled = False
        ' With a one-year simulation, both buttons start disabled.
        If 表示年 = シミュ年 Then
            btUp.Enabled = False
        End If

    End Sub

    ' 閉じるボタン
    Private Sub btClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClose.Click
        Me.Close()
    End Sub

    ' 戻るボタン
    Private Sub btDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDown.Click
        表示年 = 表示年 - 1
        表示(表示年)
        ' Both buttons are re-evaluated after every step; going from year 2 to year 1 disables
        ' back and re-enables next.
        If 表示年 = 1 Then
            btDown.Enabled = False
        Else
            btDown.Enabled = True
        End If
        If 表示年 = シミュ年 Then
            btUp.Enabled = False
        Else
            btUp.Enabled = True
        End If
    End Sub

    ' 次へボタン
    Private Sub btUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUp.Click
        表示年 = 表示年 + 1
        表示(表示年)
        If 表示年 = シミュ年 Then
            btUp.Enabled = False
        Else
            btUp.Enabled = True
        End If
        If 表示年 = 1 Then
            btDown.Enabled = False
        Else
            btDown.Enabled = True
        End If
    End Sub

    Private Sub 表示(ByVal iterm As Integer)
        tx固定.Text = 資産価額(iterm).ToString("C")
        ' A negative provision is shown as ▼ followed by the absolute value in currency format, so
        ' -5000 becomes ▼ plus 5000 formatted, instead of the culture's own negative form.
        If 普通引当金(iterm) < 0 Then
            tx普通引当.Text = ("▼" & Math.Abs(普通引当金(iterm)).ToString("C"))
        Else
            tx普通引当.Text = 普通引当金(iterm).ToString("C")
        End If
        tx不足引当.Text = 不足引当金(iterm).ToString("C")
        tx普通繰入.Text = 普通繰入額(iterm).ToString("C")
        tx不足繰入.Text = 不足繰入額(iterm).ToString("C")
        ' The year label appends 年目 to the number, e.g. 3年目.
        lb年.Text = iterm & "年目"
    End Sub

End Class
