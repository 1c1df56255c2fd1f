''' <summary>
''' Lets the user choose one of three repair strategies for each of five components per group,
''' stored in frシミュレーション's two-dimensional 選択戦略 array by group row and column 0 to 4. Loading fills
''' the lists and shows the first group's row, changing group reloads a row, and the button saves
''' only the current row plus the sync flag.
''' </summary>
Public Class 選択戦略
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        ' The group change handler already replaced any edits to earlier groups with their stored
        ' values, so only this group's row is written.
        i = Array.IndexOf(frシミュレーション.グループ名, cb_gr.SelectedItem)

        frシミュレーション.選択戦略(i, 0) = cb戦コ床.SelectedItem
        frシミュレーション.選択戦略(i, 1) = cb戦コ桁.SelectedItem
        frシミュレーション.選択戦略(i, 2) = cb戦コ下.SelectedItem
        frシミュレーション.選択戦略(i, 3) = cb戦鋼桁.SelectedItem
        frシミュレーション.選択戦略(i, 4) = cb戦支承.SelectedItem
        frシミュレーション.bl同期化 = ck同期化.Checked
        Me.Close()
    End Sub

    Private Sub 選択戦略_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        cb_gr.Items.Clear()
        ' The upper bound is inclusive, so グループ数 is used as the last index.
        For i = 0 To frシミュレーション.グループ数
            cb_gr.Items.Add(frシミュレーション.グループ名(i))
        Next
        cb_gr.SelectedIndex = 0

        戦略コンボ(cb戦コ床)
        戦略コンボ(cb戦コ桁)
        戦略コンボ(cb戦コ下)
        戦略コンボ(cb戦鋼桁)
        戦略コンボ(cb戦支承)

        ' Setting SelectedIndex above fires the change handler before the strategy lists are
        ' filled, so the stored row is applied again here.
        i = Array.IndexOf(frシミュレーション.グループ名, cb_gr.SelectedItem)
        cb戦コ床.SelectedItem = frシミュレーション.選択戦略(i, 0)
        cb戦コ桁.SelectedItem = frシミュレーション.選択戦略(i, 1)
        cb戦コ下.SelectedItem = frシミュレーション.選択戦略(i, 2)
        cb戦鋼桁.SelectedItem = frシミュレーション.選択戦略(i, 3)
        cb戦支承.SelectedItem = frシミュレーション.選択戦略(i, 4)
    End Sub

    Sub 戦略コンボ(ByRef cb As ComboBox)
        cb.Items.Clear()
        cb.Items.Add("最適補修")
        cb.Items.Add("予防補修")
        cb.Items.Add("事後補修")
        cb.SelectedIndex = 0
    End Sub

    Private Sub cb_gr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_gr.SelectedIndexChanged
        Dim i As Integer
        i = Array.IndexOf(frシミュレーション.グループ名, cb_gr.SelectedItem)

        cb戦コ床.SelectedItem = frシミュレーション.選択戦略(i, 0)
        cb戦コ桁.SelectedItem = frシミュレーション.選択戦略(i, 1)
        cb戦コ下.SelectedItem = frシミュレーション.選択戦略(i, 2)
        cb戦鋼桁.SelectedItem = frシミュレーション.選択戦略(i, 3)
        cb戦支承.SelectedItem = frシミュレーション.選択戦略(i, 4)

    End Sub
End Class
