''' <summary>
''' The one long-lived instance of each screen, created as the module is first used. 親 makes each
''' an MDI child, and the menus hide one screen and show another.
''' </summary>
Module Module6
    Public fr点検 As New 点検
    Public fr諸元 As New 個別橋梁
    Public fr最適化 As New 最適修繕政策
    Public fr選定 As New 修繕政策選定
    Public frシミュレーション As New シミュレーション
    Public fr推計 As New 点検履歴ペア
    Public frメニュー As New メニュー
    ' The source holds no screen for these: plain forms, so that the menus run.
    Public fr修繕工法 As New Form
    Public frグルーピング As New Form
    Public fr優先順位 As New Form
    Public fr修繕記載 As New Form
    Public fr管理会計 As New Form
End Module
