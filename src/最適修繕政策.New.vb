' Declares a Windows Forms form's controls and its working fields, and handles the form's
' construction and disposal. The constructor builds the form through InitializeComponent. Dispose
' releases the component container before the base form. The DataViews, integer counters and array
' are shared fields of the form instance.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports C = BMS_fin.Module1
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.ComponentModel


Partial Public Class 最適修繕政策
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Being WithEvents, these fields hold Nothing until assigned, and each assignment rewires any
    ''' Handles-clause handlers to the new control.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txave As System.Windows.Forms.TextBox
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents txd_1 As System.Windows.Forms.TextBox
    Friend WithEvents txd_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents bt表示 As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txc_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txd_3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txc_3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Any code that touches a control field must run after InitializeComponent, because until then
    ''' the fields are Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Child components are released only on explicit disposal (disposing True), not when
        ' called from finalization; the Nothing check covers a form whose container was never
        ' created.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs on both paths so the base form always releases its own window resources.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

#End Region




    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cb損傷形態 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lb対象部材 As System.Windows.Forms.Label
    Friend WithEvents txd_4 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents rb一般 As System.Windows.Forms.RadioButton
    Friend WithEvents rb個別橋梁 As System.Windows.Forms.RadioButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents rb確認 As System.Windows.Forms.RadioButton
    Friend WithEvents rb最適化 As System.Windows.Forms.RadioButton
    Friend WithEvents bt最適化 As System.Windows.Forms.Button
    Friend WithEvents txc_4 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txd_ok As System.Windows.Forms.TextBox
    Friend WithEvents txc_ok As System.Windows.Forms.TextBox
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents rb平均 As System.Windows.Forms.RadioButton
    Friend WithEvents gp1 As System.Windows.Forms.GroupBox
    Friend WithEvents gp2 As System.Windows.Forms.GroupBox
    Friend WithEvents gp3 As System.Windows.Forms.GroupBox
    Friend WithEvents rb割引 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Each view starts with no table attached, so it exposes no rows until a table is assigned.
    ''' </summary>
    Dim dv7工法 As DataView = New DataView
    Dim dv7劣化 As DataView = New DataView
    Dim dv7グループ As DataView = New DataView
    Dim dv7情報 As DataView = New DataView

    ''' <summary>
    ''' These counters default to 0 and keep their values between calls for the life of the form
    ''' instance.
    ''' </summary>
    Dim l As Integer
    Dim n As Integer
    Dim i4 As Integer
    Dim i5 As Integer
    Dim i6 As Integer
    Dim i7 As Integer

    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until ReDim or assignment; indexing it
    ''' earlier throws NullReferenceException.
    ''' </summary>
    Dim bdim() As Double


End Class
