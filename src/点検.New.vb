' Declares the form's constructor, its disposal, and the fields it works with: Windows Forms
' controls, OLE DB adapters, commands and a connection, plus data tables, views, a data set and
' working arrays. Construction calls the base Form constructor and then InitializeComponent, in
' that order. Shared fields hold one copy of state for every instance of the class, while the
' tables, views, counters and arrays belong to each instance. Dispose frees the component
' container only on an explicit dispose, then always passes control to the base Form.
Imports System.Data.OleDb

Partial Public Class 点検
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' MyBase.New runs first so the Form base is set up before InitializeComponent works on it;
    ''' until InitializeComponent runs, the control and adapter fields below are still Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the call comes from the finalizer, where other managed objects
        ' may already be finalized, so components is disposed only on an explicit Dispose; the
        ' Nothing check covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so the Form still releases its window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers attach through Handles clauses, and assigning a different
    ''' object to one of these fields moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents bt抽出 As System.Windows.Forms.Button

    Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents cb_br As System.Windows.Forms.ComboBox
    Friend WithEvents bt開始 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Db2数量 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Db2D010 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Db2D016 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Dc2D015 is the only OleDbConnection declared here, next to three OleDbDataAdapter fields and
    ''' the numbered OleDbCommand fields.
    ''' </summary>
    Friend WithEvents Dc2D015 As System.Data.OleDb.OleDbConnection
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents bt集計 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbMICHI As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents rb集計 As System.Windows.Forms.RadioButton
    Friend WithEvents cb部材 As System.Windows.Forms.ComboBox
    Friend WithEvents gb備考 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents t_1_1_4 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents t_1_1_3 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents t_1_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_1_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents tb集計 As System.Windows.Forms.TabControl
    Friend WithEvents gb抽出 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents t_1_2_4 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents t_1_2_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_2_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_2_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_3_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_3_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_3_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_3_1 As System.Windows.Forms.TextBox
    Friend WithEvents lbコ床t As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents lbコ桁t As System.Windows.Forms.Label
    Friend WithEvents t_2_2_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_2_2_3 As System.Windows.Forms.TextBox
    Friend WithEvents lb鋼桁t As System.Windows.Forms.Label
    Friend WithEvents t_3_1_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_3_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_3_1_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_3_1_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_3_2_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_3_2_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_3_2_3 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents t_3_2_4 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbコ下t As System.Windows.Forms.Label
    Friend WithEvents t_2_1_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_2_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_2_1_3 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents t_2_1_4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents t_2_2_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_2_2_2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Upper bound 5 gives six Singles, indexed 0 to 5, all starting at 0; being Shared, every
    ''' instance of the form reads and writes the same six values.
    ''' </summary>
    Friend Shared 補正(5) As Single
    ''' <summary>
    ''' Bounds 4, 2 and 4 give 5 x 3 x 5 = 75 Integers, from (0,0,0) to (4,2,4), shared by all
    ''' instances.
    ''' </summary>
    Friend Shared 補正劣化(4, 2, 4) As Integer
    ''' <summary>
    ''' These Shared flags start False once per application run and are not reset when a new form is
    ''' created, so they keep whatever an earlier instance left in them.
    ''' </summary>
    Friend Shared bl部分更新 As Boolean
    Friend Shared blコ床 As Boolean
    Friend Shared blコ下 As Boolean
    Friend Shared bl支承 As Boolean
    Friend Shared blキャンセル As Boolean

    ''' <summary>
    ''' Friend makes this per-instance count readable and settable from other code in the assembly;
    ''' it starts at 0.
    ''' </summary>
    Friend 橋梁数 As Integer

    ''' <summary>
    ''' Each instance gets its own empty DataTable objects when its field initializers run during
    ''' construction.
    ''' </summary>
    Dim dtE011 As New DataTable
    Dim dtE031 As New DataTable
    Dim dtグルーピング As New DataTable
    Dim dtD010 As New DataTable
    Dim dtD015 As New DataTable
    Dim dtD016 As New DataTable
    Dim dt数量 As New DataTable

    ''' <summary>
    ''' These views are created with no Table set, so they show no rows until a table is assigned to
    ''' them.
    ''' </summary>
    Dim dvE011 As New DataView
    Dim dvE031 As New DataView
    Dim dvグルーピング As New DataView
    Dim dvD010 As New DataView
    Dim dvD015 As New DataView
    Dim dvD016 As New DataView
    Dim dv数量 As New DataView

    Dim ds点検 As New DataSet

    ''' <summary>
    ''' Class-level Dim makes these Private Integer fields starting at 0; they keep their values
    ''' between calls, and every method of the instance works on the same variables.
    ''' </summary>
    Dim i, j, k, l, ll, m, n, jmax, strn As Integer
    Dim c1, c2, c3, c4, c5 As Integer

    Dim IDN As Integer

    ''' <summary>
    ''' 結果 holds four Integers (0 to 3) and 総計 holds five (0 to 4), all starting at 0.
    ''' </summary>
    Dim 結果(3), 総計(4) As Integer
    Dim gr, grp As String
    ''' <summary>
    ''' Declared without bounds, array stays Nothing until it is assigned or ReDim'd, so indexing it
    ''' first raises a NullReferenceException.
    ''' </summary>
    Dim array() As String
    ''' <summary>
    ''' Shared and unallocated, so b_data is Nothing until assigned, and after that every instance
    ''' sees the same array.
    ''' </summary>
    Friend Shared b_data() As BMS_fin.weldavik.b_data

    Dim 橋梁名, H1, H3, a1, a2 As String
    ''' <summary>
    ''' A three-dimensional Object array that can hold any element type; it is Nothing until an
    ''' array is created for it.
    ''' </summary>
    Dim 修繕リスト As Object(,,)
    Dim dcode, 径間 As Integer()
    ''' <summary>
    ''' B_dim stays Nothing until allocated, while chart already holds five Doubles, indexed 0 to 4,
    ''' each 0.
    ''' </summary>
    Dim B_dim(), chart(4) As Double


    ''' <summary>
    ''' Both are Friend so other code in the assembly can set them; 抽出番号 starts as Nothing and bl更新
    ''' starts False.
    ''' </summary>
    Friend 抽出番号 As Integer()
    Friend bl更新 As Boolean

End Class
