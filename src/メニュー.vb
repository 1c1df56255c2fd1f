''' <summary>
''' A main menu window in which each button hides the menu and opens one other form, referenced by
''' its name alone; only one of the two is visible at a time. Closing is always cancelled, so the
''' menu instance stays alive to be shown again.
''' </summary>
Public Class メニュー

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub メニュー_closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Cancelling every close request keeps this form from being disposed.
        e.Cancel = True
    End Sub

    Private Sub btグループ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btグループ.Click
        ' Show is modeless, so the handler returns at once and the menu stays hidden.
        Me.Hide()
        frグルーピング.Show()
    End Sub

    Private Sub bt記載_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt記載.Click
        Me.Hide()
        fr修繕記載.Show()
    End Sub

    Private Sub bt諸元_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt諸元.Click
        Me.Hide()
        fr諸元.Show()
    End Sub

    Private Sub bt工法_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt工法.Click
        Me.Hide()
        fr修繕工法.Show()
    End Sub

    Private Sub bt会計_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt会計.Click
        Me.Hide()
        fr管理会計.Show()
    End Sub

    Private Sub bt点検_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt点検.Click
        Me.Hide()
        fr点検.Show()
    End Sub

    Private Sub bt戦術_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt戦術.Click
        Me.Hide()
        fr優先順位.Show()
    End Sub

    Private Sub bt推計_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt推計.Click
        Me.Hide()
        fr推計.Show()
    End Sub

    Private Sub bt補修戦略_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt補修戦略.Click
        Me.Hide()
        fr最適化.Show()
    End Sub

    Private Sub btシミュ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btシミュ.Click
        ' Nothing in this class shows the menu again; that must happen elsewhere.
        Me.Hide()
        frシミュレーション.Show()
    End Sub
End Class
