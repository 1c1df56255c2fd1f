''' <summary>
''' Copies the text of the checked radio button in each of five groups into slots 0 to 4 of
''' シミュレーション.選択損傷 when bt終了 is clicked, then closes the form; the load handler is empty.
''' </summary>
Public Class 損傷

    Private Sub bt終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt終了.Click
        ' These flags stay True, so each test below just asks whether that button is checked.
        Dim コひびOK As Boolean = True
        Dim コ剥離OK As Boolean = True
        Dim コ下OK As Boolean = True
        Dim 鋼桁OK As Boolean = True
        Dim 支承OK As Boolean = True

        ' The first checked button in order wins; if none is checked, the slot keeps its earlier
        ' value.
        If コひびOK = rbコ床ひび.Checked Then
            シミュレーション.選択損傷(0) = rbコ床ひび.Text
        ElseIf コひびOK = rbコ床遊離.Checked Then
            シミュレーション.選択損傷(0) = rbコ床遊離.Text
        ElseIf コひびOK = rbコ床剥離.Checked Then
            シミュレーション.選択損傷(0) = rbコ床剥離.Text
        End If

        If コ剥離OK = rbコ桁ひび.Checked Then
            シミュレーション.選択損傷(1) = rbコ桁ひび.Text
        ElseIf コ剥離OK = rbコ桁剥離.Checked Then
            シミュレーション.選択損傷(1) = rbコ桁剥離.Text
        End If

        If コ下OK = rbコ下ひび.Checked Then
            シミュレーション.選択損傷(2) = rbコ下ひび.Text
        ElseIf コ下OK = rbコ下剥離.Checked Then
            シミュレーション.選択損傷(2) = rbコ下剥離.Text
        End If

        If 鋼桁OK = rb鋼桁塗装.Checked Then
            シミュレーション.選択損傷(3) = rb鋼桁塗装.Text
        ElseIf 鋼桁OK = rb鋼桁腐食.Checked Then
            シミュレーション.選択損傷(3) = rb鋼桁腐食.Text
        ElseIf 鋼桁OK = rb鋼桁亀裂.Checked Then
            シミュレーション.選択損傷(3) = rb鋼桁亀裂.Text
        End If

        ' Slot 4 has one option only, so it is set only when rb全形態 is checked.
        If 支承OK = rb全形態.Checked Then
            シミュレーション.選択損傷(4) = rb全形態.Text
        End If

        Me.Close()
    End Sub

    Private Sub 損傷_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
