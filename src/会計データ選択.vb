''' <summary>
''' Closes this form when bt表示 is clicked; that click does nothing else.
''' </summary>
Public Class 会計データ選択

    Private Sub bt表示_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt表示.Click


        Me.Close()
    End Sub
End Class
