Partial Public Class 補修候補結果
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
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Mファイル As System.Windows.Forms.MenuItem
    Friend WithEvents M保存 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MP設定 As System.Windows.Forms.MenuItem
    Friend WithEvents Mプレビュー As System.Windows.Forms.MenuItem
    Friend WithEvents M印刷 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents M終了 As System.Windows.Forms.MenuItem
    Friend WithEvents PPreview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents SaveF As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PPrint As System.Windows.Forms.PrintDialog
    Friend WithEvents PSetup As System.Windows.Forms.PageSetupDialog
    Friend WithEvents Chart_repair As AxMSChart20Lib.AxMSChart
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(補修候補結果))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.Mファイル = New System.Windows.Forms.MenuItem
        Me.M保存 = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MP設定 = New System.Windows.Forms.MenuItem
        Me.Mプレビュー = New System.Windows.Forms.MenuItem
        Me.M印刷 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.M終了 = New System.Windows.Forms.MenuItem
        Me.PPreview = New System.Windows.Forms.PrintPreviewDialog
        Me.PDocument = New System.Drawing.Printing.PrintDocument
        Me.SaveF = New System.Windows.Forms.SaveFileDialog
        Me.PPrint = New System.Windows.Forms.PrintDialog
        Me.PSetup = New System.Windows.Forms.PageSetupDialog
        Me.Chart_repair = New AxMSChart20Lib.AxMSChart
        CType(Me.Chart_repair, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Mファイル})
        '
        'Mファイル
        '
        Me.Mファイル.Index = 0
        Me.Mファイル.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.M保存, Me.MenuItem1, Me.MP設定, Me.Mプレビュー, Me.M印刷, Me.MenuItem2, Me.M終了})
        Me.Mファイル.Text = "ファイル(&F)"
        '
        'M保存
        '
        Me.M保存.Index = 0
        Me.M保存.Text = "図として保存(&A)"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.Text = "-"
        '
        'MP設定
        '
        Me.MP設定.Index = 2
        Me.MP設定.Text = "ページ設定(&U)"
        '
        'Mプレビュー
        '
        Me.Mプレビュー.Index = 3
        Me.Mプレビュー.Text = "印刷プレビュー(&V)"
        '
        'M印刷
        '
        Me.M印刷.Index = 4
        Me.M印刷.Shortcut = System.Windows.Forms.Shortcut.CtrlP
        Me.M印刷.Text = "印刷(&P)"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 5
        Me.MenuItem2.Text = "-"
        '
        'M終了
        '
        Me.M終了.Index = 6
        Me.M終了.Text = "終了(X)"
        '
        'PPreview
        '
        Me.PPreview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PPreview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PPreview.ClientSize = New System.Drawing.Size(400, 300)
        Me.PPreview.Document = Me.PDocument
        Me.PPreview.Enabled = True
        Me.PPreview.Icon = CType(resources.GetObject("PPreview.Icon"), System.Drawing.Icon)
        Me.PPreview.Location = New System.Drawing.Point(17, 17)
        Me.PPreview.MinimumSize = New System.Drawing.Size(375, 250)
        Me.PPreview.Name = "PPreview"
        Me.PPreview.TransparencyKey = System.Drawing.Color.Empty
        Me.PPreview.Visible = False
        '
        'PPrint
        '
        Me.PPrint.Document = Me.PDocument
        '
        'PSetup
        '
        Me.PSetup.Document = Me.PDocument
        '
        'Chart_repair
        '
        Me.Chart_repair.DataSource = Nothing
        Me.Chart_repair.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart_repair.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chart_repair.Location = New System.Drawing.Point(0, 0)
        Me.Chart_repair.Name = "Chart_repair"
        Me.Chart_repair.OcxState = CType(resources.GetObject("Chart_repair.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Chart_repair.Size = New System.Drawing.Size(704, 465)
        Me.Chart_repair.TabIndex = 5
        '
        '補修候補結果
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(704, 465)
        Me.Controls.Add(Me.Chart_repair)
        Me.Menu = Me.MainMenu1
        Me.Name = "補修候補結果"
        Me.Text = "補修候補結果"
        CType(Me.Chart_repair, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
