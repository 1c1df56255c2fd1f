Option Strict Off
Option Explicit On 
Public Class シミュレーション結果

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します
        AddHandler M保存.Click, AddressOf M保存_Click
        ' PSetup, PPreview and PPrint all point at PDocument, so this one PrintPage handler draws
        ' both the preview and the printout.
        AddHandler PDocument.PrintPage, AddressOf PDocument_PrintPage
    End Sub

    ''' <summary>
    ''' Settings chosen here are kept on PDocument and carry over to later previews and prints.
    ''' </summary>
    Private Sub MP設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MP設定.Click
        Dim R As DialogResult
        R = PSetup.ShowDialog
        If R = DialogResult.OK Then
        Else
            Exit Sub
        End If
    End Sub
    Private Sub Mプレビュー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mプレビュー.Click
        Dim R As DialogResult
        PPreview.WindowState = FormWindowState.Maximized
        R = PPreview.ShowDialog
        If R = DialogResult.OK Then
        Else
            Exit Sub
        End If
    End Sub
    Private Sub M印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M印刷.Click
        Dim R As DialogResult
        R = PPrint.ShowDialog
        If R = DialogResult.OK Then
            ' Printing starts only after OK, using the printer chosen in PPrint.
            ' Mono keeps 印刷プレビュー's controller on the document, which would print into a preview again.
            PDocument.PrintController = New System.Drawing.Printing.StandardPrintController
            PDocument.Print()
        Else
            Exit Sub
        End If
    End Sub
    Private Sub M終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M終了.Click
        Close()
    End Sub

    ' Each page shows the chart as it stands on the screen.
    Private Sub PDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        e.Graphics.DrawImage(チャートの図(Chart_all), e.MarginBounds.Location)
    End Sub

    Private Sub M保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        チャートを図として保存(SaveF, Chart_all)
        MessageBox.Show("保存しました。")
    End Sub
End Class
