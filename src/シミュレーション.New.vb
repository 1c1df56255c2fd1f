' Declares the state of a Windows Forms simulation window and its designer-managed controls.
' Shared fields keep their values across every instance of the form. Instance fields hold arrays
' and OleDb connections, adapters and DataTables, all of which stay Nothing until assigned. The
' Closing handler cancels every close request, so the form object and its field state persist. The
' constructor builds the controls through InitializeComponent, and Dispose releases them.
Imports System.Data.OleDb
Imports MSChart20Lib
Imports System.data
Partial Public Class シミュレーション
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Const, so the value is fixed at compile time; it equals 1 / 1.04 to double precision, so
    ''' multiplying by it n times divides by 1.04^n.
    ''' </summary>
    Const 割引因子 As Double = 0.9615384615384615
    ''' <summary>
    ''' In VB, (4) is the upper bound, so this holds five strings at indices 0 to 4. Being Shared,
    ''' one copy serves all instances of the form.
    ''' </summary>
    Friend Shared 選択損傷(4) As String
    ''' <summary>
    ''' Declared without bounds, so it stays Nothing until assigned; indexing it before then throws.
    ''' </summary>
    Friend Shared 年次予算 As Double(,)
    Friend Shared 状態制約 As Single()
    Friend Shared 年 As Integer
    Friend Shared 割合() As Integer
    ''' <summary>
    ''' Instance array of five Integers at indices 0 to 4, each starting at 0.
    ''' </summary>
    Dim 各部材数(4) As Integer
    Dim Ncycle As Integer
    Dim term As Integer
    Dim 単位数 As Integer
    Dim 総径間数 As Integer
    Dim ch_pri(,) As Integer
    ''' <summary>
    ''' These element arrays are unallocated until assigned; o_ele is two-dimensional.
    ''' </summary>
    Dim ele() As BMS_fin.weldavik.elements
    Dim c_ele() As BMS_fin.weldavik.elements
    Dim n_ele() As BMS_fin.weldavik.elements
    Dim y_ele() As BMS_fin.weldavik.elements
    Dim o_ele(,) As BMS_fin.weldavik.elements
    ''' <summary>
    ''' Four-dimensional Integer arrays, left unallocated here.
    ''' </summary>
    Dim past(,,,) As Integer
    Dim 現状計算用(,,,) As Integer
    Dim past普通引当金(,) As Double
    Dim past不足引当金(,) As Double
    Dim 決定則 As String
    Friend Shared グループ名() As String
    Friend Shared グループ数 As Integer
    Friend Shared グループ番号() As Integer
    Friend Shared グループ要素数() As Integer
    Friend Shared 選択戦略(,) As String
    Dim 新決定則 As String
    Dim 新平均全健全度分布(,) As Integer
    Dim 新平均個健全度分布(,,) As Integer
    Dim 全数() As Integer
    Dim 平均実施数() As Integer
    Dim 平均対象数() As Integer
    Dim 総部材数 As Integer
    Dim 資産価額() As Long
    Dim 普通繰入額() As Long
    Dim 不足繰入額() As Long
    Dim 普通引当金() As Long
    Dim 不足引当金() As Long
    Dim 最高額 As Long
    Dim 平均補修費用(,) As Double
    ''' <summary>
    ''' Friend but not Shared, so each form instance has its own copies, reachable from anywhere in
    ''' the assembly.
    ''' </summary>
    Friend pre資産価額() As Long
    Friend pre普通繰入額() As Long
    Friend pre不足繰入額() As Long
    Friend pre普通引当金() As Long
    Friend pre不足引当金() As Long
    Friend pre_term As Long
    Dim pi(,,) As Double
    Dim fix_cost As Double
    ''' <summary>
    ''' The only scalar field given a starting value other than the type default.
    ''' </summary>
    Dim y_ic As Integer = 1
    Dim 抽出単位数 As Integer
    Dim 抽出行列() As Integer
    Dim 新選択損傷(4) As String
    Dim シミュレーション制約 As String
    Dim コンポーネント単位 As String
    Dim 新コンポーネント単位 As String
    Dim 制約判定 As Integer
    ''' <summary>
    ''' These connections, adapters, tables and views are declared but not created here; each is
    ''' Nothing until assigned.
    ''' </summary>
    Dim ocnsimul As OleDbConnection
    Dim ocn推移政策 As OleDbConnection
    Dim ocnChart As OleDbConnection
    Dim oda初期分布 As OleDbDataAdapter
    Dim oda推移 As OleDbDataAdapter
    Dim oda政策 As OleDbDataAdapter
    Dim odachart As OleDbDataAdapter
    Dim dssimulation As DataSet
    Dim tb初期分布 As DataTable
    Dim tb優先順位 As DataTable
    Dim tb推移 As DataTable
    Dim tb政策 As DataTable
    Dim tbchart As DataTable
    Dim tbグループ As DataTable
    Dim dv推移 As DataView
    Dim dv政策 As DataView
    Dim dvグループ As DataView
    Dim rank(4) As String
    Dim oldtable As String
    Dim done As Boolean
    ''' <summary>
    ''' Shared flags start False and are visible to the whole assembly.
    ''' </summary>
    Friend Shared bl同期化 As Boolean
    Friend Shared bl予算制約 As Boolean
    Friend Shared bl状態制約 As Boolean
    Dim 初期データ As Boolean
    Dim 計算実施判定 As Boolean
    Dim bl優先順位テーブル As Boolean
    ''' <summary>
    ''' All three Booleans in this single Dim start False.
    ''' </summary>
    Dim blreserve, bldatareserve, bldata As Boolean
    Dim 推移対応() As Integer

    Private Sub シミュレーション_closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Cancelling here stops every close, whether the user or code requests it, so the form is
        ' never torn down this way and its fields keep their values.
        e.Cancel = True
    End Sub

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        ' The base Form constructor runs first, then InitializeComponent creates the controls,
        ' which must exist before any of them is used.
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    'Form は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose (disposing True) releases the designer container; the base
        ' Dispose runs in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tb_term As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents bt結果の保存 As System.Windows.Forms.Button
    ''' <summary>
    ''' Designer-created data components, separate from the OleDb fields declared above.
    ''' </summary>
    Friend WithEvents ocnシミュレーション As System.Data.OleDb.OleDbConnection
    Friend WithEvents oda優先 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents bt_s_cul As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents stb状態 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnew As System.Windows.Forms.RadioButton
    Friend WithEvents rbold As System.Windows.Forms.RadioButton
    Friend WithEvents bt実施状況 As System.Windows.Forms.Button
    Friend WithEvents bt費用分布 As System.Windows.Forms.Button
    Friend WithEvents bt優先順位 As System.Windows.Forms.Button
    Friend WithEvents bt損傷度分布 As System.Windows.Forms.Button
    Friend WithEvents btテーブルの削除 As System.Windows.Forms.Button
    Friend WithEvents tb_cycle As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Designer-created command objects for the adapter's select, insert, update and delete
    ''' operations.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents tbsimname As System.Windows.Forms.TextBox
    Friend WithEvents lbsimname As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbox詳細 As System.Windows.Forms.ListBox
    Friend WithEvents lbox既存テーブル As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents cb_pri As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tx固定費用 As System.Windows.Forms.TextBox
#End Region

End Class
