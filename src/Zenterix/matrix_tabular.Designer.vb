Namespace Zenterix
Partial Public Class matrix_tabular
    Inherits System.Windows.Forms.Panel

#Region " Windows フォーム デザイナで生成されたコード "

    Friend WithEvents backpanel As System.Windows.Forms.Panel

    Friend tbmatrix(4, 4) As System.Windows.Forms.TextBox
    Friend lb(1, 4) As System.Windows.Forms.Label

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更してください。  
    'コード エディタを使って変更しないでください。
    Private Sub InitializeComponent()

        Dim i, j As Integer

        '### ここではまず部品の小細工
        For i = 0 To 4
            For j = 0 To 1
                lb(j, i) = New Label
                With lb(j, i)
                    .Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                    .Size = New System.Drawing.Size(40, 23)
                    .TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                    .TabIndex = 300 + 10 * j + i
                End With
            Next 'j
        Next 'i
        For j = 0 To 1
            lb(j, 0).Text = "Ⅰ" : lb(j, 1).Text = "Ⅱ"
            lb(j, 2).Text = "Ⅲ" : lb(j, 3).Text = "Ⅳ" : lb(j, 4).Text = "ＯＫ"
        Next 'j
        lb(0, 0).Location = New System.Drawing.Point(32, 200)
        lb(0, 1).Location = New System.Drawing.Point(32, 160)
        lb(0, 2).Location = New System.Drawing.Point(32, 120)
        lb(0, 3).Location = New System.Drawing.Point(32, 80)
        lb(0, 4).Location = New System.Drawing.Point(32, 40)
        lb(1, 0).Location = New System.Drawing.Point(408, 8)
        lb(1, 1).Location = New System.Drawing.Point(336, 8)
        lb(1, 2).Location = New System.Drawing.Point(256, 8)
        lb(1, 3).Location = New System.Drawing.Point(168, 8)
        lb(1, 4).Location = New System.Drawing.Point(88, 8)

        'tbmatrixなどの付属部品作り、位置決定、サイズ決定
        For i = 0 To 4
            For j = 0 To 4
                Me.tbmatrix(i, j) = New TextBox
                With Me.tbmatrix(i, j)
                    .ReadOnly = True
                    .Size = New System.Drawing.Size(64, 19)
                    If i > j Then
                        .Text = "0.0"
                    End If
                    .TabIndex = 400 + 10 * i + j
                    .Location = New System.Drawing.Point(80 + j * 80, 40 + i * 40)
                End With 'Me.tbmatrix(i, j)
            Next j
        Next i
        Me.tbmatrix(4, 4).Text = 1.0
        ' 
        ' matrix_tabular
        ' 
        Me.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Size = New System.Drawing.Size(496, 232)

        'player Panel上に登録
        With Me.Controls
            For i = 0 To 4
                For j = 0 To 1
                    .Add(lb(j, i))
                Next 'j
            Next 'i
            For i = 0 To 4
                For j = 0 To 4
                    ' 一個ずつパネル上に表を貼り付け
                    .Add(tbmatrix(i, j))
                Next j
            Next i
        End With '.Controls
    End Sub

#End Region

End Class
End Namespace
