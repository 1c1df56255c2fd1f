<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 会計データ選択
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '必要な設計用コンポーネントです。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用すると変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents rbグラフ As System.Windows.Forms.RadioButton
    Friend WithEvents rb試算表 As System.Windows.Forms.RadioButton
    Friend WithEvents bt表示 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rbグラフ = New System.Windows.Forms.RadioButton
        Me.rb試算表 = New System.Windows.Forms.RadioButton
        Me.bt表示 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'rbグラフ
        '
        Me.rbグラフ.Checked = True
        Me.rbグラフ.Location = New System.Drawing.Point(40, 16)
        Me.rbグラフ.Name = "rbグラフ"
        Me.rbグラフ.Size = New System.Drawing.Size(120, 16)
        Me.rbグラフ.TabIndex = 0
        Me.rbグラフ.TabStop = True
        Me.rbグラフ.Text = "経年的グラフ"
        '
        'rb試算表
        '
        Me.rb試算表.Location = New System.Drawing.Point(40, 48)
        Me.rb試算表.Name = "rb試算表"
        Me.rb試算表.Size = New System.Drawing.Size(120, 16)
        Me.rb試算表.TabIndex = 1
        Me.rb試算表.Text = "残高試算表"
        '
        'bt表示
        '
        Me.bt表示.Location = New System.Drawing.Point(56, 80)
        Me.bt表示.Name = "bt表示"
        Me.bt表示.Size = New System.Drawing.Size(80, 32)
        Me.bt表示.TabIndex = 2
        Me.bt表示.Text = "表示"
        '
        '会計データ選択
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(200, 126)
        Me.Controls.Add(Me.bt表示)
        Me.Controls.Add(Me.rb試算表)
        Me.Controls.Add(Me.rbグラフ)
        Me.Name = "会計データ選択"
        Me.Text = "会計データ選択"
        Me.ResumeLayout(False)

    End Sub

End Class
