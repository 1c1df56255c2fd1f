Public Class 会計シミュレーション

    Public Sub New()
        InitializeComponent()
        ' Preview and printing both render PDocument, so this single PrintPage handler draws the
        ' chart for each.
        AddHandler PDocument.PrintPage, AddressOf PDocument_PrintPage
    End Sub

#Region "メニュー項目の実装"


    Private Sub M保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M保存.Click
        チャートを図として保存(SaveF, Chart_repair)
        MessageBox.Show("保存しました。")

    End Sub

    Private Sub MP設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MP設定.Click
        ' Page settings chosen here are stored on PDocument and reused by preview and printing.
        If PSetup.ShowDialog = Windows.Forms.DialogResult.OK Then
        End If
    End Sub

    Private Sub Mプレビュー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mプレビュー.Click
        PPreview.WindowState = FormWindowState.Maximized
        If PPreview.ShowDialog = Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    Private Sub M印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M印刷.Click

        If PPrint.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Printing happens only after OK; cancelling prints nothing.
            ' Mono keeps 印刷プレビュー's controller on the document, which would print into a preview again.
            PDocument.PrintController = New System.Drawing.Printing.StandardPrintController
            PDocument.Print()
        End If
    End Sub

    Private Sub M終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M終了.Click
        Me.Close()
    End Sub

#End Region

    ' Each page shows the chart as it stands on the screen.
    Private Sub PDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        e.Graphics.DrawImage(チャートの図(Chart_repair), e.MarginBounds.Location)
    End Sub
End Class
