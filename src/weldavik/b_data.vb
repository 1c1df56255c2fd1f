Namespace weldavik
''' <summary>
''' Each property reads or writes one slot of a fixed-size backing array, with no validation; unset
''' strings and Objects return Nothing, unset numbers 0 and flags False.
''' </summary>
Public Class b_data

#Region "データテーブル:管理テーブル"
    ''' <summary>
    ''' VB array bounds are inclusive, so str(8) gives nine slots, 0 to 8, one per string property
    ''' in declaration order.
    ''' </summary>
    Dim str(8) As String
    ''' <summary>
    ''' Three slots: 0 is the DB number, 1 the replacement cost, 2 the span count.
    ''' </summary>
    Dim x(2) As Integer
    ''' <summary>
    ''' One slot, index 0, read and written only by 橋面積.
    ''' </summary>
    Dim y(0) As Double

    ''' <summary>
    ''' Comes from x(0) and shares that array with 再調達価額 and 径間数; each property owns its own slot,
    ''' so writing one never changes another.
    ''' </summary>
    Public Property DB管理番号() As Integer
        Get
            Return x(0)
        End Get
        Set(ByVal Value As Integer)
            x(0) = Value
        End Set
    End Property
    ''' <summary>
    ''' Like every string property, this one returns Nothing until it is set, so callers that
    ''' measure or compare the text should expect Nothing on a fresh instance.
    ''' </summary>
    Public Property 橋梁C() As String
        Get
            Return str(0)
        End Get
        Set(ByVal Value As String)
            str(0) = Value
        End Set
    End Property
    Public Property 橋梁名() As String
        Get
            Return str(1)
        End Get
        Set(ByVal Value As String)
            str(1) = Value
        End Set
    End Property
    Public Property グループ() As String
        Get
            Return str(2)
        End Get
        Set(ByVal Value As String)
            str(2) = Value
        End Set
    End Property
    Public Property 最適化手法() As String
        Get
            Return str(3)
        End Get
        Set(ByVal Value As String)
            str(3) = Value
        End Set
    End Property
    Public Property 特記事項() As String
        Get
            Return str(4)
        End Get
        Set(ByVal Value As String)
            str(4) = Value
        End Set
    End Property
    ''' <summary>
    ''' Stored as text in str(5) and kept apart from the integer 径間数 in x(2); nothing here keeps the
    ''' two consistent.
    ''' </summary>
    Public Property 径間番号() As String
        Get
            Return str(5)
        End Get
        Set(ByVal Value As String)
            str(5) = Value
        End Set
    End Property
    Public Property 整理番号１() As String
        Get
            Return str(6)
        End Get
        Set(ByVal Value As String)
            str(6) = Value
        End Set
    End Property
    Public Property 整理番号２() As String
        Get
            Return str(7)
        End Get
        Set(ByVal Value As String)
            str(7) = Value
        End Set
    End Property
    Public Property 整理番号３() As String
        Get
            Return str(8)
        End Get
        Set(ByVal Value As String)
            str(8) = Value
        End Set
    End Property
    ''' <summary>
    ''' Integer, so the stored value is limited to -2,147,483,648 to 2,147,483,647; a larger Long or
    ''' Double passed in is converted at the call and throws OverflowException rather than being
    ''' clipped.
    ''' </summary>
    Public Property 再調達価額() As Integer
        Get
            Return x(1)
        End Get
        Set(ByVal Value As Integer)
            x(1) = Value
        End Set
    End Property
    Public Property 径間数() As Integer
        Get
            Return x(2)
        End Get
        Set(ByVal Value As Integer)
            x(2) = Value
        End Set
    End Property
    ''' <summary>
    ''' One value in y(0), separate from the per-component areas in 面積(0) to 面積(4); it is never
    ''' summed from them, so the caller must set it.
    ''' </summary>
    Public Property 橋面積() As Double
        Get
            Return y(0)
        End Get
        Set(ByVal Value As Double)
            y(0) = Value
        End Set
    End Property
#End Region

#Region "データテーブル:構造諸元テーブル"
    ''' <summary>
    ''' Row 0 holds areas and row 1 lengths; the component index runs 0 to 4, and anything else
    ''' throws IndexOutOfRangeException.
    ''' </summary>
    Dim dob1(1, 4) As Double
    ''' <summary>
    ''' As the default property, b(2) on an instance reads the same value as b.面積(2).
    ''' </summary>
    Default Public Property 面積(ByVal index As Integer) As Double
        Get
            ' Row 0 of dob1; with index 5 or -1 the array access throws and nothing is returned.
            Return dob1(0, index)
        End Get
        Set(ByVal Value As Double)
            dob1(0, index) = Value
        End Set
    End Property
    ''' <summary>
    ''' Row 1 of dob1, so 長さ(i) and 面積(i) describe the same component i without overlapping.
    ''' </summary>
    Public Property 長さ(ByVal index As Integer) As Double
        Get
            Return dob1(1, index)
        End Get
        Set(ByVal Value As Double)
            dob1(1, index) = Value
        End Set
    End Property
    ''' <summary>
    ''' Same 0 to 4 component index as the area and length rows.
    ''' </summary>
    Dim int1(0, 4) As Integer
    ''' <summary>
    ''' int1 has a single row, so the first subscript is always 0 and only index picks the
    ''' component.
    ''' </summary>
    Public Property 総数(ByVal index As Integer) As Integer
        Get
            Return int1(0, index)
        End Get
        Set(ByVal Value As Integer)
            int1(0, index) = Value
        End Set
    End Property
    ''' <summary>
    ''' All five flags start False, so 分布判定 reads False for any component not explicitly set.
    ''' </summary>
    Dim bl(0, 4) As Boolean
    ''' <summary>
    ''' Has no named alias in the region below, so callers reach these flags by index only.
    ''' </summary>
    Public Property 分布判定(ByVal index As Integer) As Boolean
        Get
            Return bl(0, index)
        End Get
        Set(ByVal Value As Boolean)
            bl(0, index) = Value
        End Set
    End Property
#End Region

#Region "データテーブル:作業テーブル"
    ''' <summary>
    ''' The first dimension picks the table (0 コ床, 1 コ桁, 2 コ下, 3 鋼桁, 4 支承), i runs 0 to 4 and j 0 to
    ''' 2; for example, コ桁(3, 1) is c_data(1, 3, 1).
    ''' </summary>
    Dim c_data(4, 4, 2) As Integer
    ''' <summary>
    ''' Each dimension of c_data is bounds-checked on its own, so コ床(5, 0) throws
    ''' IndexOutOfRangeException instead of reading コ桁(0, 0), and j = 3 throws instead of moving to
    ''' the next i.
    ''' </summary>
    Public Property コ床(ByVal i As Integer, ByVal j As Integer) As Integer
        Get
            Return c_data(0, i, j)
        End Get
        Set(ByVal Value As Integer)
            c_data(0, i, j) = Value
        End Set
    End Property
    ''' <summary>
    ''' Table 1 of c_data; the 15 cells are independent of コ床's, although both live in one array.
    ''' </summary>
    Public Property コ桁(ByVal i As Integer, ByVal j As Integer) As Integer
        Get
            Return c_data(1, i, j)
        End Get
        Set(ByVal Value As Integer)
            c_data(1, i, j) = Value
        End Set
    End Property
    Public Property コ下(ByVal i As Integer, ByVal j As Integer) As Integer
        Get
            Return c_data(2, i, j)
        End Get
        Set(ByVal Value As Integer)
            c_data(2, i, j) = Value
        End Set
    End Property
    Public Property 鋼桁(ByVal i As Integer, ByVal j As Integer) As Integer
        Get
            Return c_data(3, i, j)
        End Get
        Set(ByVal Value As Integer)
            c_data(3, i, j) = Value
        End Set
    End Property
    ''' <summary>
    ''' Table 4, the last plane; with i in 0 to 4 and j in 0 to 2 it covers c_data(4, 0, 0) to
    ''' c_data(4, 4, 2).
    ''' </summary>
    Public Property 支承(ByVal i As Integer, ByVal j As Integer) As Integer
        Get
            Return c_data(4, i, j)
        End Get
        Set(ByVal Value As Integer)
            c_data(4, i, j) = Value
        End Set
    End Property
#End Region

#Region "データテーブル:作業テーブル"
    ''' <summary>
    ''' Typed as Object, so any value can be stored; value types are boxed.
    ''' </summary>
    Dim str_pre(4) As Object
    ''' <summary>
    ''' Returns whatever was stored, typed as Object; a caller that stored an Integer must convert
    ''' the result back, and an unset slot yields Nothing.
    ''' </summary>
    Public Property 予備値１() As Object
        Get
            Return str_pre(0)
        End Get
        Set(ByVal Value As Object)
            str_pre(0) = Value
        End Set
    End Property
    Public Property 予備値２() As Object
        Get
            Return str_pre(1)
        End Get
        Set(ByVal Value As Object)
            str_pre(1) = Value
        End Set
    End Property
    Public Property 予備値３() As Object
        Get
            Return str_pre(2)
        End Get
        Set(ByVal Value As Object)
            str_pre(2) = Value
        End Set
    End Property
    ''' <summary>
    ''' Comes from str_pre(3), next to 予備値３'s slot 2, so its suffix does not match its slot.
    ''' </summary>
    Public Property 予備値５() As Object
        Get
            Return str_pre(3)
        End Get
        Set(ByVal Value As Object)
            str_pre(3) = Value
        End Set
    End Property
#End Region

#Region "部材別の別名"
    ''' <summary>
    ''' The same slots as 面積(i), 長さ(i) and 総数(i) under each member's name (i = 0 床版, 1 桁,
    ''' 2 下部, 3 鋼桁, 4 支承).
    ''' </summary>
    Public Property 床版面積() As Double
        Get
            ' No storage of its own: it goes through 面積, so b.床版面積, b.面積(0) and b(0) all name one
            ' cell, dob1(0, 0).
            Return 面積(0)
        End Get
        Set(ByVal Value As Double)
            面積(0) = Value
        End Set
    End Property
    ''' <summary>
    ''' Example: after b.桁面積 = 12.5, both b(1) and b.面積(1) return 12.5, because the setter writes
    ''' dob1(0, 1).
    ''' </summary>
    Public Property 桁面積() As Double
        Get
            Return 面積(1)
        End Get
        Set(ByVal Value As Double)
            面積(1) = Value
        End Set
    End Property
    Public Property 下部面積() As Double
        Get
            Return 面積(2)
        End Get
        Set(ByVal Value As Double)
            面積(2) = Value
        End Set
    End Property
    Public Property 鋼桁面積() As Double
        Get
            Return 面積(3)
        End Get
        Set(ByVal Value As Double)
            面積(3) = Value
        End Set
    End Property
    ''' <summary>
    ''' Index 4 is the highest valid component index, so this alias and 支承長さ reach the last column
    ''' of dob1.
    ''' </summary>
    Public Property 支承面積() As Double
        Get
            Return 面積(4)
        End Get
        Set(ByVal Value As Double)
            面積(4) = Value
        End Set
    End Property
    ''' <summary>
    ''' Through 長さ to row 1 of dob1; b.床版長さ and b.長さ(0) are the same value.
    ''' </summary>
    Public Property 床版長さ() As Double
        Get
            Return 長さ(0)
        End Get
        Set(ByVal Value As Double)
            長さ(0) = Value
        End Set
    End Property
    Public Property 桁長さ() As Double
        Get
            Return 長さ(1)
        End Get
        Set(ByVal Value As Double)
            長さ(1) = Value
        End Set
    End Property
    Public Property 下部長さ() As Double
        Get
            Return 長さ(2)
        End Get
        Set(ByVal Value As Double)
            長さ(2) = Value
        End Set
    End Property
    Public Property 鋼桁長さ() As Double
        Get
            Return 長さ(3)
        End Get
        Set(ByVal Value As Double)
            長さ(3) = Value
        End Set
    End Property
    Public Property 支承長さ() As Double
        Get
            Return 長さ(4)
        End Get
        Set(ByVal Value As Double)
            長さ(4) = Value
        End Set
    End Property
    ''' <summary>
    ''' Through 総数 to int1(0, 0); setting either name changes what the other reads.
    ''' </summary>
    Public Property 床版計数_総数() As Integer
        Get
            Return 総数(0)
        End Get
        Set(ByVal Value As Integer)
            総数(0) = Value
        End Set
    End Property
    Public Property 桁計数_総数() As Integer
        Get
            Return 総数(1)
        End Get
        Set(ByVal Value As Integer)
            総数(1) = Value
        End Set
    End Property
    Public Property 下部計数_総数() As Integer
        Get
            Return 総数(2)
        End Get
        Set(ByVal Value As Integer)
            総数(2) = Value
        End Set
    End Property
    ''' <summary>
    ''' Index 3, the same component that 鋼桁面積 and 鋼桁長さ use, so one steel girder's area, length and
    ''' count sit in column 3 of their arrays.
    ''' </summary>
    Public Property 鋼桁計数_総数() As Integer
        Get
            Return 総数(3)
        End Get
        Set(ByVal Value As Integer)
            総数(3) = Value
        End Set
    End Property
    Public Property 支承計数_総数() As Integer
        Get
            ' 総数(4), the last of the five counts; like the other aliases it adds no range check
            ' beyond the array's own.
            Return 総数(4)
        End Get
        Set(ByVal Value As Integer)
            総数(4) = Value
        End Set
    End Property
#End Region

End Class
End Namespace
