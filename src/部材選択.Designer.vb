Partial Public Class 部材選択
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    Friend WithEvents btclose As System.Windows.Forms.Button
    Friend WithEvents btcancel As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btclose = New System.Windows.Forms.Button()
        Me.btcancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btclose
        '
        Me.btclose.Location = New System.Drawing.Point(68, 192)
        Me.btclose.Name = "btclose"
        Me.btclose.Size = New System.Drawing.Size(72, 32)
        Me.btclose.TabIndex = 6
        Me.btclose.Text = "表示"
        '
        'btcancel
        '
        Me.btcancel.Location = New System.Drawing.Point(172, 192)
        Me.btcancel.Name = "btcancel"
        Me.btcancel.Size = New System.Drawing.Size(72, 32)
        Me.btcancel.TabIndex = 7
        Me.btcancel.Text = "閉じる"
        '
        '部材選択
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(312, 238)
        Me.Controls.Add(Me.btcancel)
        Me.Controls.Add(Me.btclose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "部材選択"
        Me.Text = "部材選択"
        Me.ResumeLayout(False)

    End Sub

End Class
