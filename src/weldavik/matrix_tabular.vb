Imports System.Windows.Forms
Imports System.Math
Namespace weldavik
Public Class matrix_tabular
    Inherits Panel
    Friend WithEvents backpanel As Panel
    ''' <summary>
    ''' Index order runs opposite to the labels: row and column 0 show ＯＫ.
    ''' </summary>
    Friend tbmatrix(4, 4) As TextBox
    Friend lb(1, 4) As Label
    Public Sub New()
        MyBase.New()
        ' Builds the labels and the read-only 5-by-5 grid. Cells whose row index is above their
        ' column index start at "0.0", and tbmatrix(4, 4) starts at "1".
        Me.InitializeComponent()
    End Sub
    Private Sub InitializeComponent()
        Dim i, j As Integer
        For j = 0 To 4
            For i = 0 To 1
                lb(i, j) = New Label
                With lb(i, j)
                    .Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                    .Size = New System.Drawing.Size(40, 23)
                    .TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                    .TabIndex = 300 + 10 * i + j
                End With
            Next i
        Next j
        For i = 0 To 1
            lb(i, 0).Text = "Ⅰ"
            lb(i, 1).Text = "Ⅱ"
            lb(i, 2).Text = "Ⅲ"
            lb(i, 3).Text = "Ⅳ"
            lb(i, 4).Text = "ＯＫ"
        Next i
        lb(0, 0).Location = New System.Drawing.Point(32, 200)
        lb(0, 1).Location = New System.Drawing.Point(32, 160)
        lb(0, 2).Location = New System.Drawing.Point(32, 120)
        lb(0, 3).Location = New System.Drawing.Point(32, 80)
        lb(0, 4).Location = New System.Drawing.Point(32, 40)
        lb(1, 0).Location = New System.Drawing.Point(408, 8)
        lb(1, 1).Location = New System.Drawing.Point(336, 8)
        lb(1, 2).Location = New System.Drawing.Point(256, 8)
        lb(1, 3).Location = New System.Drawing.Point(168, 8)
        lb(1, 4).Location = New System.Drawing.Point(88, 8)
        For i = 0 To 4
            For j = 0 To 4
                tbmatrix(i, j) = New TextBox()
                With tbmatrix(i, j)
                    .ReadOnly = True
                    .Size = New Size(64, 19)
                    If (i > j) Then .Text = "0.0"
                    .TabIndex = 400 + 10 * i + j
                    .Location = New System.Drawing.Point(80 + 80 * j, 40 + 40 * i)
                End With
            Next j
        Next i
        tbmatrix(4, 4).Text = CStr(1.0)
        Me.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Size = New System.Drawing.Size(496, 232)
        With Me.Controls
            For i = 0 To 4
                For j = 0 To 1
                    .Add(lb(j, i))
                Next j
            Next i
            For i = 0 To 4
                For j = 0 To 4
                    .Add(tbmatrix(i, j))
                Next j
            Next i
        End With
    End Sub
End Class
End Namespace
