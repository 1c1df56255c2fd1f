Partial Public Class シミュレーション優先順位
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents 年数down As System.Windows.Forms.Button
    Friend WithEvents 年数up As System.Windows.Forms.Button
    Friend WithEvents bt_output As System.Windows.Forms.Button
    Friend WithEvents dv優先順位 As System.Data.DataView
    Friend WithEvents sfdOrder As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lb_number As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.年数down = New System.Windows.Forms.Button
        Me.年数up = New System.Windows.Forms.Button
        Me.bt_output = New System.Windows.Forms.Button
        Me.dv優先順位 = New System.Data.DataView
        Me.sfdOrder = New System.Windows.Forms.SaveFileDialog
        Me.lb_number = New System.Windows.Forms.Label
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dv優先順位, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGrid1
        '
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(52, 32)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(576, 312)
        Me.DataGrid1.TabIndex = 1
        '
        '年数down
        '
        Me.年数down.Location = New System.Drawing.Point(344, 360)
        Me.年数down.Name = "年数down"
        Me.年数down.TabIndex = 4
        Me.年数down.Text = "前年度"
        '
        '年数up
        '
        Me.年数up.Location = New System.Drawing.Point(208, 360)
        Me.年数up.Name = "年数up"
        Me.年数up.TabIndex = 3
        Me.年数up.Text = "次年度"
        '
        'bt_output
        '
        Me.bt_output.Location = New System.Drawing.Point(488, 360)
        Me.bt_output.Name = "bt_output"
        Me.bt_output.Size = New System.Drawing.Size(104, 23)
        Me.bt_output.TabIndex = 5
        Me.bt_output.Text = "ファイルに出力"
        '
        'lb_number
        '
        Me.lb_number.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lb_number.Location = New System.Drawing.Point(72, 360)
        Me.lb_number.Name = "lb_number"
        Me.lb_number.Size = New System.Drawing.Size(80, 23)
        Me.lb_number.TabIndex = 6
        Me.lb_number.Text = "１年目"
        Me.lb_number.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'シミュレーション優先順位
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(704, 430)
        Me.Controls.Add(Me.lb_number)
        Me.Controls.Add(Me.bt_output)
        Me.Controls.Add(Me.年数down)
        Me.Controls.Add(Me.年数up)
        Me.Controls.Add(Me.DataGrid1)
        Me.Name = "シミュレーション優先順位"
        Me.Text = "優先順位結果"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dv優先順位, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
