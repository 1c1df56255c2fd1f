''' <summary>
''' Form class テーブル選択 whose constructor only builds its designer-defined controls.
''' </summary>
Public Class テーブル選択
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
