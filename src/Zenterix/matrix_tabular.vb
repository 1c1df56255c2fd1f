Namespace Zenterix
Partial Public Class matrix_tabular

    ''' <summary>
    ''' All labels and matrix boxes exist once New returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

End Class
End Namespace
