' Shows a priority table one simulation year at a time and exports it to a file. Load starts at
' year 1, and the up/down buttons step the year within 1 to 試行年数, refilter through 年数変化 and enable
' or disable the buttons at each end.
Option Strict Off
Option Explicit On 
Imports System.IO
Public Class シミュレーション優先順位

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        '初期化処理を InitializeComponent() 呼び出しの後に追加してください。

    End Sub

    'シミュレーション年数
    Dim 年数 As Integer
    Dim 試行年数 As Integer
    Dim lb部材(4) As Label
    Dim lb対象数(4) As Label
    Private Sub シミュレーション優先順位_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        年数 = 1
        年数down.Enabled = False
        試行年数 = frシミュレーション.pre_term
        年数up.Enabled = (試行年数 > 1)

        ' 年度 is compared as text, so year 1 filters on '1'.
        Me.dv優先順位.RowFilter = "年度='" + 年数.ToString + "'"

    End Sub

    Private Sub 年数up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 年数up.Click
        年数 = 年数 + 1
        Call 年数変化()

        If 年数 = 試行年数 Then
            年数up.Enabled = False
        End If
        ' Stepping up from year 1 is the only way to reach 2 here, so down becomes usable again.
        If 年数 = 2 Then
            年数down.Enabled = True
        End If
    End Sub

    Private Sub 年数down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 年数down.Click
        年数 = 年数 - 1
        Call 年数変化()

        ' Leaving the last year makes up usable again.
        If 年数 = 試行年数 - 1 Then
            年数up.Enabled = True
        End If
        If 年数 = 1 Then
            年数down.Enabled = False
        End If
    End Sub

    Private Sub 年数変化()
        Me.dv優先順位.RowFilter = "年度='" + 年数.ToString + "'"
        Me.lb_number.Text = 年数.ToString + "年目"
    End Sub

    Private Sub bt_output_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_output.Click
        With sfdOrder
            .Filter = "CSV (カンマ区切り) (*.csv)|*.csv" + "|Microsoft Excel ブック (*.xls)|*.xls"
            Dim dr As DialogResult = .ShowDialog()
            If (dr = DialogResult.Cancel) Then Exit Sub

            ' The extension is matched case-insensitively, so ".CSV" also works; any other
            ' extension exits without a message.
            If Path.GetExtension(.FileName).ToLowerInvariant() = ".csv" Then
                ' The view's Table holds every year, not only the filtered rows.
                csv_from_table(.FileName, dv優先順位.Table)
            ElseIf Path.GetExtension(.FileName).ToLowerInvariant() = ".xls" Then
                xls_from_table(.FileName, dv優先順位.Table)
            Else
                Exit Sub
            End If
            MessageBox.Show("保存しました。")

        End With
    End Sub
End Class
