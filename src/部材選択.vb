' Selection dialog that builds six radio buttons at load time and reports through the shared flag
' ul条件判定1, which is True only after btclose.
Option Strict Off
Option Explicit On 
Partial Public Class 部材選択
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' Index 0 is the 全体 option, and indices 1 to 5 carry 部材の名前(0) to 部材の名前(4); the array is
    ''' Friend, so callers can read which button is checked.
    ''' </summary>
    Friend rb選択部材(5) As System.Windows.Forms.RadioButton
    Private Sub 部材選択_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        For i = 0 To 5
            rb選択部材(i) = New System.Windows.Forms.RadioButton
            rb選択部材(i).Size = New System.Drawing.Size(120, 24)
            Me.Controls.Add(rb選択部材(i))
        Next i

        With rb選択部材(0)
            .Text = "全体"
            .Location = New System.Drawing.Point(96, 32)
            .Checked = True
        End With


        ' In the left column, button i + 1 gets 部材の名前(i), stacked 36 pixels apart; for example i =
        ' 2 places 部材の名前(2) on button 3 at (40, 144).
        For i = 0 To 2
            With rb選択部材(i + 1)
                .Text = 部材の名前(i)
                .Location = New System.Drawing.Point(40, 72 + 36 * i)
            End With
        Next

        ' The right column continues the mapping, so i = 1 gives button 5 the name 部材の名前(4) at
        ' (176, 108).
        For i = 0 To 1
            With rb選択部材(i + 3 + 1)
                .Text = 部材の名前(i + 3)
                .Location = New System.Drawing.Point(176, 72 + 36 * i)
            End With
        Next


        ' Reset on load, so closing the window any way other than btclose leaves the flag False.
        ul条件判定1 = False
    End Sub


    Private Sub btclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btclose.Click
        ul条件判定1 = True
        Close()

    End Sub

    Private Sub btcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btcancel.Click
        ul条件判定1 = False
        Close()
    End Sub
End Class
