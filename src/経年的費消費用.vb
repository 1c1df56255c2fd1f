' Shows a cost chart on a form, with menu commands to save it as an image, set up the page,
' preview, print and close. Printed pages are drawn by PDocument_PrintPage, which renders a
' picture of the chart.
Imports System
Imports System.Windows.Forms
Imports BMS_fin.y_utilitymodule


Public Class 経年的費消費用

    ''' <summary>
    ''' PDocument_PrintPage has no Handles clause, so the AddHandler call here is the only thing
    ''' that connects it to PDocument; without it nothing would draw the chart onto printed pages.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '         この呼び出しは Windows フォーム デザイナで必要です。

        InitializeComponent()


        'InitializeComponent() 呼び出しの後で初期化を追加

        AddHandler PDocument.PrintPage, AddressOf PDocument_PrintPage
    End Sub

    Private Sub M保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M保存.Click
        ' The dialog in SaveF is passed to the helper, and the same variable is stored back
        ' afterwards.
        Dim f As SaveFileDialog = SaveF
        y_utilitymodule.チャートを図として保存(f, Chart_cost)
        SaveF = f
        MessageBox.Show("保存しました。")
    End Sub

    Private Sub MP設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MP設定.Click
        'ページ設定
        If PSetup.ShowDialog() = DialogResult.OK Then
        End If
    End Sub

    Private Sub Mプレビュー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mプレビュー.Click
        '印刷プレビュー
        PPreview.WindowState = FormWindowState.Maximized
        If PPreview.ShowDialog() = DialogResult.OK Then

        End If
    End Sub

    Private Sub M印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M印刷.Click
        If PPrint.ShowDialog() = DialogResult.OK Then
            ' Mono keeps 印刷プレビュー's controller on the document, which would print into a preview again.
            PDocument.PrintController = New System.Drawing.Printing.StandardPrintController
            PDocument.Print()
        End If
    End Sub

    Private Sub M終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M終了.Click
        Me.Close()
    End Sub

    Private Sub Chart_repair_ChartSelected(ByVal sender As Object, ByVal e As AxMSChart20Lib._DMSChartEvents_ChartSelectedEvent) _
    Handles Chart_cost.ChartSelected
    End Sub

    ' Each page shows the chart as it stands on the screen.
    Private Sub PDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' The chart image is drawn at the top-left corner of the margins at its own size, not
        ' scaled to fit. HasMorePages is never set, so one page is printed.
        e.Graphics.DrawImage(チャートの図(Chart_cost), e.MarginBounds.Location)
    End Sub
End Class
