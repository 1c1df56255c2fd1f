' Form for the chart Chart_repair, with menu commands to save it through the shared helper, set up
' the page, show a maximised print preview, print and close. Preview and printing both use
' PDocument, whose PrintPage handler, attached in the constructor, draws the chart's current
' image.
Option Strict Off
Option Explicit On 
Partial Public Class 補修候補結果
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' PrintPage is attached after InitializeComponent, so each Print call on PDocument renders
    ''' through PDocument_PrintPage.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

        AddHandler PDocument.PrintPage, AddressOf PDocument_PrintPage
    End Sub

    Private Sub M保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M保存.Click
        'チャートを図として保存
        チャートを図として保存(Me.SaveF, Me.Chart_repair)
        System.Windows.Forms.MessageBox.Show("保存しました。")
    End Sub

    Private Sub MP設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MP設定.Click
        Dim rtn As System.Windows.Forms.DialogResult

        '[ページ設定]文字が選択された時、[ページ設定]ダイアログボックスを表示
        rtn = PSetup.ShowDialog()

        If rtn = 1 Then
            '印刷を中止したかどうかを判定
        End If

    End Sub

    Private Sub Mプレビュー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mプレビュー.Click
        Dim rtn As System.Windows.Forms.DialogResult

        '[印刷プレビュー]の[ウィンドウ状態プロパティー]属性を選択
        PPreview.WindowState = System.Windows.Forms.FormWindowState.Maximized
        '[印刷プレビュー]の[表示]メソッド"ShowDialog"を選択
        rtn = PPreview.ShowDialog()

        If rtn = 1 Then '印刷を中止したかどうかを判定
        End If

    End Sub

    Private Sub M印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M印刷.Click
        Dim rtn As System.Windows.Forms.DialogResult

        '[印刷]ダイアログボックスを表示
        rtn = PPrint.ShowDialog()

        ' A DialogResult of 1 is OK, so printing only starts when the user confirms the print
        ' dialog; any other result prints nothing.
        If rtn = 1 Then '印刷を中止したかどうかを判定
            ' Mono keeps 印刷プレビュー's controller on the document, which would print into a preview again.
            PDocument.PrintController = New System.Drawing.Printing.StandardPrintController
            PDocument.Print()
        End If

    End Sub

    Private Sub M終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M終了.Click
        'フォームを閉じる
        Me.Close()
    End Sub

    ' Each page shows the chart as it stands on the screen.
    Private Sub PDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' HasMorePages stays at its default of False, so a single page is printed; the image is
        ' drawn at its own size from the top-left margin corner, not scaled to fit MarginBounds.
        e.Graphics.DrawImage(チャートの図(Chart_repair), e.MarginBounds.Location)
    End Sub
End Class
