<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 推計結果
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btclose As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents gb_output As System.Windows.Forms.GroupBox
    Friend WithEvents lb尤度 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lb説明2 As System.Windows.Forms.Label

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.lb尤度 = New System.Windows.Forms.Label
        Me.btclose = New System.Windows.Forms.Button
        Me.gb_output = New System.Windows.Forms.GroupBox
        Me.lb説明2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.gb_output.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(200, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "尤度"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb尤度
        '
        Me.lb尤度.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lb尤度.Location = New System.Drawing.Point(182, 56)
        Me.lb尤度.Name = "lb尤度"
        Me.lb尤度.TabIndex = 19
        Me.lb尤度.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btclose
        '
        Me.btclose.Location = New System.Drawing.Point(179, 392)
        Me.btclose.Name = "btclose"
        Me.btclose.TabIndex = 20
        Me.btclose.Text = "閉じる"
        '
        'gb_output
        '
        Me.gb_output.Controls.Add(Me.Label2)
        Me.gb_output.Controls.Add(Me.lb説明2)
        Me.gb_output.Controls.Add(Me.Label7)
        Me.gb_output.Location = New System.Drawing.Point(36, 112)
        Me.gb_output.Name = "gb_output"
        Me.gb_output.Size = New System.Drawing.Size(360, 264)
        Me.gb_output.TabIndex = 21
        Me.gb_output.TabStop = False
        Me.gb_output.Text = "説明変数パラメータ"
        '
        'lb説明2
        '
        Me.lb説明2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lb説明2.Location = New System.Drawing.Point(224, 40)
        Me.lb説明2.Name = "lb説明2"
        Me.lb説明2.Size = New System.Drawing.Size(112, 19)
        Me.lb説明2.TabIndex = 41
        Me.lb説明2.Text = "説明変数"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(88, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 19)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "定数項"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(100, 232)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 16)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "ただし、（　）内の値はt値を示す"
        '
        '推計結果
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(432, 438)
        Me.Controls.Add(Me.gb_output)
        Me.Controls.Add(Me.btclose)
        Me.Controls.Add(Me.lb尤度)
        Me.Controls.Add(Me.Label1)
        Me.Name = "推計結果"
        Me.Text = "推計結果"
        Me.gb_output.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
