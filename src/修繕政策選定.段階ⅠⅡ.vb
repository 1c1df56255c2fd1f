' Handles the add and delete buttons for stages Ⅰ and Ⅱ of repair-policy selection. Each handler
' first stores the current row count of dt工法 in c1. It then sets 橋梁名 from the checked radio button
' and hands everything to the shared routine 追加 or 削除. Along with its own stage view, combo boxes
' and label, each call passes every stage's combo boxes and buttons plus dt最適 and dv最適. The
' form-level fields below are state that these handlers share.
Imports System.Data
Imports System.Data.OleDb
Imports System
Imports System.Collections
Imports Stack = System.Collections.Stack
Imports MSChart20Lib


Partial Public Class 修繕政策選定
    Inherits System.Windows.Forms.Form

    Friend WithEvents cb損傷形態 As System.Windows.Forms.ComboBox
    Friend WithEvents lt部材 As System.Windows.Forms.ListBox

    Dim dt工法, dt最適 As DataTable
    ''' <summary>
    ''' Stage Ⅰ handlers pass dv1 and stage Ⅱ handlers pass dv2 as the working view; delete calls
    ''' also receive all four stage views.
    ''' </summary>
    Dim dv4 As New DataView, dv3 As New DataView, dv2 As New DataView, dv1 As New DataView, dv最適 As New DataView
    Dim strn, c1 As Integer
    Dim 橋梁名 As String
    Dim nc As Integer = 4
    Dim dcode() As Integer
    Dim ds選定 As DataSet
    Dim dtグループ As DataTable
    Dim dvグループ As New DataView
    Dim i, j, k, m, n, jmax, IDN As Integer
    Dim c2, c3, c4, c5 As Integer
    Dim gr, grp As String
    Dim array() As String
    Dim 修繕リスト As Object(,,)
    Dim r5 As DataRow

    Private Sub bt2追加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2追加.Click
        ' The row count is taken again on every click, so c1 reflects rows added or removed by
        ' earlier calls.
        c1 = dt工法.Rows.Count
        ' Select Case True runs the first case whose condition is true; if neither radio button is
        ' checked, 橋梁名 keeps its previous value.
        Select Case True
            Case rb一般.Checked
                橋梁名 = "一般"
            Case rb個別.Checked
                ' Choosing a specific bridge makes the generalise button available.
                bt一般化.Enabled = True
                橋梁名 = CStr(cb_br.SelectedItem)
        End Select
        ' The stage Ⅱ add passes 3 in the slot where stage Ⅰ passes 4.
        Call 追加(dv2, lt部材.SelectedItem, cb損傷形態.SelectedItem, "Ⅱ", cb2追加, dt工法, cb2削除, c1, dcode, nc, 3, dv最適, 橋梁名, cb1削除, cb2削除, cb3削除, cb4削除, cb1追加, cb2追加, cb3追加, cb4追加, dt最適, bt4削除, bt3削除, bt2削除, bt1削除, bt4追加, bt3追加, bt2追加, bt1追加)
    End Sub

    Private Sub bt2削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2削除.Click
        c1 = dt工法.Rows.Count
        Select Case True
            Case rb一般.Checked
                橋梁名 = "一般"
            Case rb個別.Checked
                bt一般化.Enabled = True
                橋梁名 = 橋梁名
        End Select
        Call 削除(dcode, strn, nc, dt工法, dv2, lt部材.SelectedItem, cb損傷形態.SelectedItem, "Ⅱ", cb2削除, cb2追加, cb1削除, cb2削除, cb3削除, cb4削除, cb1追加, cb2追加, cb3追加, cb4追加, c1, 橋梁名, dv最適, dt最適, bt4削除, bt3削除, bt2削除, bt1削除, bt4追加, bt3追加, bt2追加, bt1追加, dv4, dv3, dv2, dv1)
    End Sub

    Private Sub bt1追加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1追加.Click
        c1 = dt工法.Rows.Count
        Select Case True
            Case rb一般.Checked
                橋梁名 = "一般"
            Case rb個別.Checked
                bt一般化.Enabled = True
                橋梁名 = 橋梁名
        End Select
        Call 追加(dv1, lt部材.SelectedItem, cb損傷形態.SelectedItem, "Ⅰ", cb1追加, dt工法, cb1削除, c1, dcode, nc, 4, dv最適, 橋梁名, cb1削除, cb2削除, cb3削除, cb4削除, cb1追加, cb2追加, cb3追加, cb4追加, dt最適, bt4削除, bt3削除, bt2削除, bt1削除, bt4追加, bt3追加, bt2追加, bt1追加)
    End Sub

    Private Sub bt1削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1削除.Click
        ' Refuses deletion when cb1削除 holds exactly one item, showing an error and returning
        ' before c1 or 橋梁名 are touched.
        If cb1削除.Items.Count = 1 Then MessageBox.Show("これ以上は削除できません", "エラー") : Exit Sub
        c1 = dt工法.Rows.Count
        Select Case True
            Case rb一般.Checked
                橋梁名 = "一般"
            Case rb個別.Checked
                bt一般化.Enabled = True
                橋梁名 = 橋梁名
        End Select
        Call 削除(dcode, strn, nc, dt工法, dv1, lt部材.SelectedItem, cb損傷形態.SelectedItem, "Ⅰ", cb1削除, cb1追加, cb1削除, cb2削除, cb3削除, cb4削除, cb1追加, cb2追加, cb3追加, cb4追加, c1, 橋梁名, dv最適, dt最適, bt4削除, bt3削除, bt2削除, bt1削除, bt4追加, bt3追加, bt2追加, bt1追加, dv4, dv3, dv2, dv1)
    End Sub


End Class
