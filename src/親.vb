''' <summary>
''' Main MDI window that hosts every other form as a child and switches between them from its menu.
''' On load it makes the child forms its MDI children and opens the menu form first. Each menu item
''' hides the active child and shows its target, so in this path only one child is visible at a
''' time. The exit item asks for confirmation, and closing the window ends the application once,
''' guarded by a static flag.
''' </summary>
Public Class 親

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub 親_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each child needs this window as MdiParent before it is first shown, or it would open as
        ' a separate top-level window; the menu form is shown last, so it starts as the active
        ' child.
        fr諸元.MdiParent = Me
        fr最適化.MdiParent = Me
        frシミュレーション.MdiParent = Me
        fr管理会計.MdiParent = Me
        fr修繕工法.MdiParent = Me
        fr点検.MdiParent = Me
        fr修繕記載.MdiParent = Me
        fr優先順位.MdiParent = Me
        frグルーピング.MdiParent = Me
        fr推計.MdiParent = Me
        fr選定.MdiParent = Me
        frメニュー.MdiParent = Me
        frメニュー.Show()
    End Sub

    Private Sub meメニュー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles meメニュー.Click
        ' A menu handler hides the active MDI child, if any. Hide keeps the form instance, so
        ' its state remains when it is shown again.
        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Hide()
        frメニュー.Show()
    End Sub

    Private Sub me終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles me終了.Click
        Dim msg As DialogResult
        ' Button2 makes No the default, so pressing Enter on the prompt keeps the program running.
        msg = MessageBox.Show("ＢＭＳを終了してよろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        ' With YesNo buttons only Yes or No comes back, so No returns here and Yes ends the
        ' application.
        If msg = DialogResult.No Then Exit Sub
        If msg = DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub

    Private Sub me諸元_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles me諸元.Click
        ' If the target form is already the active child, it is hidden and then shown again at
        ' once.
        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Hide()
        fr諸元.Show()
    End Sub

    Private Sub me点検_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles me点検.Click
        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Hide()
        fr点検.Show()
    End Sub

    Private Sub me工法_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles me工法.Click
        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Hide()
        fr修繕工法.Show()
    End Sub

    Private Sub me確率_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles me確率.Click
        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Hide()
        fr推計.Show()
    End Sub

    Private Sub me補修戦略_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles me補修戦略.Click
        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Hide()
        fr最適化.Show()
    End Sub

    Private Sub meグループ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles meグループ.Click
        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Hide()
        frグルーピング.Show()
    End Sub

    Private Sub meシミュ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles meシミュ.Click
        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Hide()
        frシミュレーション.Show()
    End Sub

    Private Sub me戦術_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles me戦術.Click
        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Hide()
        fr優先順位.Show()
    End Sub

    Private Sub me補修記載_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles me補修記載.Click
        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Hide()
        fr修繕記載.Show()
    End Sub

    Private Sub me管理会計_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles me管理会計.Click
        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Hide()
        fr管理会計.Show()
    End Sub

    ''' <summary>
    ''' e.Cancel is never set, so this handler never refuses the close.
    ''' </summary>
    Private Sub 親_closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Application.Exit closes this window again; Mono, unlike .NET, does not stop that repeat.
        Static 終了中 As Boolean
        If 終了中 Then Exit Sub
        終了中 = True
        Application.Exit()

    End Sub
End Class
