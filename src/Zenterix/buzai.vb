' Holds one record in fixed backing arrays: the text properties share str, the integer properties
' share x, and the indexed level, cost, LCC and 補修name values sit in two-dimensional arrays whose
' first index is fixed at 0 or 1. The level and cost getters compare rank with wrank, so set those
' two before reading them. The setters always store the value, whatever rank and wrank are.
Namespace Zenterix
'一応クラスとしてある
Public Class buzai
    ''' <summary>
    ''' Only slots 0, 1 and 3 are reached by properties (rank, wrank, prob).
    ''' </summary>
    Dim x(6) As Integer
    ''' <summary>
    ''' Row 0 holds level values for indexes 0 to 4; any other index throws IndexOutOfRangeException
    ''' in both getter and setter.
    ''' </summary>
    Dim [int](0, 4) As Integer
    ''' <summary>
    ''' Row 0 holds cost and row 1 holds LCC, each for indexes 0 to 4.
    ''' </summary>
    Dim dob(1, 4) As Double
    ''' <summary>
    ''' Slot order: 0 ID, 1 kind, 2 橋梁名, 3 径間, 4 部番, 5 kind1.
    ''' </summary>
    Dim str(5) As String
    Dim str1(0, 4) As String
    Property ID() As String
        Get
            Return str(0)
        End Get
        Set(ByVal Value As String)
            str(0) = Value
        End Set
    End Property
    '追加
    Property 橋梁名() As String
        Get
            Return str(2)
        End Get
        Set(ByVal Value As String)
            str(2) = Value
        End Set
    End Property
    '追加
    Property 径間() As String
        Get
            Return str(3)
        End Get
        Set(ByVal Value As String)
            str(3) = Value
        End Set
    End Property
    '追加
    Property 部番() As String
        Get
            Return str(4)
        End Get
        Set(ByVal Value As String)
            str(4) = Value
        End Set
    End Property
    Property kind() As String
        Get
            Return str(1)
        End Get
        Set(ByVal Value As String)
            str(1) = Value
        End Set
    End Property
    '追加
    Property kind1() As String
        Get
            Return str(5)
        End Get
        Set(ByVal Value As String)
            str(5) = Value
        End Set
    End Property
    Property rank() As Integer
        Get
            Return x(0)
        End Get
        Set(ByVal Value As Integer)
            x(0) = Value
        End Set
    End Property
    Property wrank() As Integer
        Get
            Return x(1)
        End Get
        Set(ByVal Value As Integer)
            x(1) = Value
        End Set
    End Property
    Property prob() As Integer
        Get
            Return x(3)
        End Get
        Set(ByVal Value As Integer)
            x(3) = Value
        End Set
    End Property
    ''' <summary>
    ''' While rank is below wrank the getter ignores stored data and returns the index itself, e.g.
    ''' rank 1, wrank 2, level(3) gives 3; otherwise it returns the stored value, 0 if never set.
    ''' </summary>
    Default Property level(ByVal index As Integer) As Integer
        Get
            If rank < wrank Then
                level = index
            Else
                level = [int](0, index)
            End If
        End Get
        Set(ByVal Value As Integer)
            [int](0, index) = Value
        End Set
    End Property
    Property cost(ByVal index As Integer) As Double
        Get
            ' Below wrank cost reads as 0 even when a value was stored, whereas LCC is always read
            ' back exactly as stored.
            If rank < wrank Then
                cost = 0
            Else
                cost = dob(0, index)
            End If
        End Get
        Set(ByVal Value As Double)
            dob(0, index) = Value
        End Set
    End Property
    Property LCC(ByVal index As Integer) As Double
        Get
            LCC = dob(1, index)
        End Get
        Set(ByVal Value As Double)
            dob(1, index) = Value
        End Set
    End Property
    Property 補修name(ByVal index As Integer) As String
        Get
            補修name = str1(0, index)
        End Get
        Set(ByVal Value As String)
            str1(0, index) = Value
        End Set
    End Property
End Class
End Namespace
