Partial Class 親
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents meグループ As System.Windows.Forms.MenuItem
    Friend WithEvents meシミュ As System.Windows.Forms.MenuItem
    Friend WithEvents menuA As System.Windows.Forms.MenuItem
    Friend WithEvents meメニュー As System.Windows.Forms.MenuItem
    Friend WithEvents menuB As System.Windows.Forms.MenuItem
    Friend WithEvents me管理会計 As System.Windows.Forms.MenuItem
    Friend WithEvents menuC As System.Windows.Forms.MenuItem
    Friend WithEvents me諸元 As System.Windows.Forms.MenuItem
    Friend WithEvents me点検 As System.Windows.Forms.MenuItem
    Friend WithEvents me工法 As System.Windows.Forms.MenuItem
    Friend WithEvents me確率 As System.Windows.Forms.MenuItem
    Friend WithEvents me補修戦略 As System.Windows.Forms.MenuItem
    Friend WithEvents me終了 As System.Windows.Forms.MenuItem
    Friend WithEvents menuD As System.Windows.Forms.MenuItem
    Friend WithEvents me戦術 As System.Windows.Forms.MenuItem
    Friend WithEvents me補修 As System.Windows.Forms.MenuItem
    Friend WithEvents me会計 As System.Windows.Forms.MenuItem
    Friend WithEvents me補修記載 As System.Windows.Forms.MenuItem

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.menuA = New System.Windows.Forms.MenuItem()
        Me.meメニュー = New System.Windows.Forms.MenuItem()
        Me.me終了 = New System.Windows.Forms.MenuItem()
        Me.menuB = New System.Windows.Forms.MenuItem()
        Me.me諸元 = New System.Windows.Forms.MenuItem()
        Me.me点検 = New System.Windows.Forms.MenuItem()
        Me.me工法 = New System.Windows.Forms.MenuItem()
        Me.me確率 = New System.Windows.Forms.MenuItem()
        Me.me補修戦略 = New System.Windows.Forms.MenuItem()
        Me.menuC = New System.Windows.Forms.MenuItem()
        Me.meグループ = New System.Windows.Forms.MenuItem()
        Me.meシミュ = New System.Windows.Forms.MenuItem()
        Me.menuD = New System.Windows.Forms.MenuItem()
        Me.me戦術 = New System.Windows.Forms.MenuItem()
        Me.me補修 = New System.Windows.Forms.MenuItem()
        Me.me補修記載 = New System.Windows.Forms.MenuItem()
        Me.me会計 = New System.Windows.Forms.MenuItem()
        Me.me管理会計 = New System.Windows.Forms.MenuItem()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.menuA, Me.menuB, Me.menuC, Me.menuD, Me.me補修, Me.me会計})
        '
        'menuA
        '
        Me.menuA.Index = 0
        Me.menuA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.meメニュー, Me.me終了})
        Me.menuA.Text = "メニュー"
        '
        'meメニュー
        '
        Me.meメニュー.Index = 0
        Me.meメニュー.Text = "メニューを表示"
        '
        'me終了
        '
        Me.me終了.Index = 1
        Me.me終了.Text = "BMSの終了"
        '
        'menuB
        '
        Me.menuB.Index = 1
        Me.menuB.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.me諸元, Me.me点検, Me.me工法, Me.me確率, Me.me補修戦略})
        Me.menuB.Text = "データベース"
        '
        'me諸元
        '
        Me.me諸元.Index = 0
        Me.me諸元.Text = "諸元データ"
        '
        'me点検
        '
        Me.me点検.Index = 1
        Me.me点検.Text = "点検データ"
        '
        'me工法
        '
        Me.me工法.Index = 2
        Me.me工法.Text = "補修工法データ"
        '
        'me確率
        '
        Me.me確率.Index = 3
        Me.me確率.Text = "推移確率データ"
        '
        'me補修戦略
        '
        Me.me補修戦略.Index = 4
        Me.me補修戦略.Text = "補修戦略データ"
        '
        'menuC
        '
        Me.menuC.Index = 2
        Me.menuC.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.meグループ, Me.meシミュ})
        Me.menuC.Text = "戦略レベル"
        '
        'meグループ
        '
        Me.meグループ.Index = 0
        Me.meグループ.Text = "グルーピング"
        '
        'meシミュ
        '
        Me.meシミュ.Index = 1
        Me.meシミュ.Text = "シミュレーション"
        '
        'menuD
        '
        Me.menuD.Index = 3
        Me.menuD.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.me戦術})
        Me.menuD.Text = "戦術レベル"
        '
        'me戦術
        '
        Me.me戦術.Index = 0
        Me.me戦術.Text = "戦術レベルモジュール"
        '
        'me補修
        '
        Me.me補修.Index = 4
        Me.me補修.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.me補修記載})
        Me.me補修.Text = "維持補修レベル"
        '
        'me補修記載
        '
        Me.me補修記載.Index = 0
        Me.me補修記載.Text = "モジュールの開始"
        '
        'me会計
        '
        Me.me会計.Index = 5
        Me.me会計.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.me管理会計})
        Me.me会計.Text = "管理会計"
        '
        'me管理会計
        '
        Me.me管理会計.Index = 0
        Me.me管理会計.Text = "モジュールの開始"
        '
        '親
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(568, 342)
        Me.IsMdiContainer = True
        Me.Menu = Me.MainMenu1
        Me.Name = "親"
        Me.Text = "BMS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

    End Sub

End Class
