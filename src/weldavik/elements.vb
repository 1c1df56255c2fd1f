Imports System.Math
Imports System.Data.OleDb
Imports ou = BMS_fin.weldavik
Namespace weldavik
''' <summary>
''' Per-bridge record for the repair plan. Indexed values take index 0 to 4, and setters throw
''' IndexOutOfRangeException outside that range. Getters filtered by 上下 behave differently (see 総数).
''' </summary>
Public Class elements
    ''' <summary>
    ''' str, x, l, y and b back the scalar properties below. The slot number in each getter and
    ''' setter must match.
    ''' </summary>
    Private str(6) As String
    ''' <summary>
    ''' Each array declared with upper bound n holds n + 1 elements, so x has slots 0 to 6 and y
    ''' slots 0 to 8. In a new record every slot reads 0, 0.0, False or Nothing until its setter
    ''' runs.
    ''' </summary>
    Private x(6) As Integer
    ''' <summary>
    ''' l and b hold a single element each and back only 再調達価額 and 実施判定. A second Long or Boolean
    ''' property needs the bound raised first.
    ''' </summary>
    Private l(0) As Long
    Private y(8) As Double
    Private b(0) As Boolean
    '===========扱い方⇒文字列型
    Private str1(0, 4) As String
    '===========扱い方⇒整数型
    Private int1(2, 4) As Integer
    '===========扱い機⇒倍精度型
    Private dob(1, 4) As Double
    ''' <summary>
    ''' dob_1 backs 部材別費消費用 (row 0) and factor_cost (row 1), and dob above backs 面積 (row 0) and 長さ
    ''' (row 1). None of these four is filtered by 上下, so every index from 0 to 4 reads what was
    ''' stored.
    ''' </summary>
    Private dob_1(1, 4) As Double
    ''' <summary>
    ''' Layers of lon2: 0 before, 1 still, 2 candi, 3 no_repair, 4 repair, 5 repair_go, 6 after.
    ''' Each property must keep its own layer, or two properties overwrite each other.
    ''' </summary>
    Private lon2(6, 4, 4) As Long
    ''' <summary>
    ''' int2 and str2 have only layer 0, behind level and 補修name. Their getters index directly, so
    ''' an i or j outside 0 to 4 throws on reads as well as on writes.
    ''' </summary>
    Private int2(0, 4, 4) As Integer
    ''' <summary>
    ''' Layers of dob2: 0 cost, 1 LCC, 2 ave.
    ''' </summary>
    Private dob2(2, 4, 4) As Double
    Private str2(0, 4, 4) As String
    Public Property ID() As String
        Get
            ' Assigning to the property name sets the Get's return value. Every plain getter here
            ' uses this form, reading one fixed slot and returning Nothing for a string that was
            ' never set.
            ID = str(0)
        End Get
        Set(ByVal Value As String)
            str(0) = Value
        End Set
    End Property
    Public Property 橋梁名() As String
        Get
            橋梁名 = str(1)
        End Get
        Set(ByVal Value As String)
            str(1) = Value
        End Set
    End Property
    ''' <summary>
    ''' 上下 is read on every get of 総数, before, still, candi, no_repair, repair, repair_go, after,
    ''' cost, LCC and ave. The mask therefore follows its current value, not the value it had when
    ''' the data was stored.
    ''' </summary>
    Public Property 上下() As String
        Get
            上下 = str(2)
        End Get
        Set(ByVal Value As String)
            ' Any string is accepted here. Changing it later re-filters already stored data
            ' without altering it: switching from "上" to "下" hides index 0 and exposes index 2.
            str(2) = Value
        End Set
    End Property
    Public Property グループ() As String
        Get
            グループ = str(3)
        End Get
        Set(ByVal Value As String)
            str(3) = Value
        End Set
    End Property
    Public Property 最適化手法() As String
        Get
            最適化手法 = str(4)
        End Get
        Set(ByVal Value As String)
            str(4) = Value
        End Set
    End Property
    Public Property コンポーネント単位() As String
        Get
            コンポーネント単位 = str(5)
        End Get
        Set(ByVal Value As String)
            str(5) = Value
        End Set
    End Property
    ''' <summary>
    ''' 径間番号 and 径間 are stored separately, so setting one does not change the other.
    ''' </summary>
    Public Property 径間番号() As String
        Get
            径間番号 = str(6)
        End Get
        Set(ByVal Value As String)
            str(6) = Value
        End Set
    End Property
    Public Property 径間() As Integer
        Get
            径間 = x(0)
        End Get
        Set(ByVal Value As Integer)
            x(0) = Value
        End Set
    End Property
    Public Property 優先順位() As Integer
        Get
            優先順位 = x(1)
        End Get
        Set(ByVal Value As Integer)
            x(1) = Value
        End Set
    End Property
    Public Property 年度() As Integer
        Get
            年度 = x(2)
        End Get
        Set(ByVal Value As Integer)
            x(2) = Value
        End Set
    End Property
    Public Property 再調達価額() As Long
        Get
            再調達価額 = l(0)
        End Get
        Set(ByVal Value As Long)
            l(0) = Value
        End Set
    End Property
    Public Property 対象数() As Integer
        Get
            対象数 = x(4)
        End Get
        Set(ByVal Value As Integer)
            x(4) = Value
        End Set
    End Property
    Public Property 実施数() As Integer
        Get
            実施数 = x(5)
        End Get
        Set(ByVal Value As Integer)
            ' No check ties 実施数 to 対象数. Each is a separate slot of x and takes any Integer.
            x(5) = Value
        End Set
    End Property
    Public Property 記録ID() As Integer
        Get
            記録ID = x(6)
        End Get
        Set(ByVal Value As Integer)
            x(6) = Value
        End Set
    End Property
    Public Property 橋梁面積() As Double
        Get
            橋梁面積 = y(0)
        End Get
        Set(ByVal Value As Double)
            y(0) = Value
        End Set
    End Property
    Public Property 判定値() As Double
        Get
            判定値 = y(1)
        End Get
        Set(ByVal Value As Double)
            y(1) = Value
        End Set
    End Property
    Public Property T_cost() As Double
        Get
            T_cost = y(2)
        End Get
        Set(ByVal Value As Double)
            y(2) = Value
        End Set
    End Property
    Public Property 費消費用() As Double
        Get
            費消費用 = y(3)
        End Get
        Set(ByVal Value As Double)
            y(3) = Value
        End Set
    End Property
    Public Property 維持補修引当金繰入額() As Double
        Get
            維持補修引当金繰入額 = y(4)
        End Get
        Set(ByVal Value As Double)
            y(4) = Value
        End Set
    End Property
    Public Property 繰延維持補修引当金() As Double
        Get
            繰延維持補修引当金 = y(5)
        End Get
        Set(ByVal Value As Double)
            y(5) = Value
        End Set
    End Property
    Public Property 不足維持補修引当金繰入額() As Double
        Get
            不足維持補修引当金繰入額 = y(6)
        End Get
        Set(ByVal Value As Double)
            y(6) = Value
        End Set
    End Property
    Public Property 不足繰延維持補修引当金() As Double
        Get
            不足繰延維持補修引当金 = y(7)
        End Get
        Set(ByVal Value As Double)
            y(7) = Value
        End Set
    End Property
    Public Property 固定費用() As Double
        Get
            固定費用 = y(8)
        End Get
        Set(ByVal Value As Double)
            y(8) = Value
        End Set
    End Property
    Public Property 実施判定() As Boolean
        Get
            実施判定 = b(0)
        End Get
        Set(ByVal Value As Boolean)
            ' 実施判定 starts False in a new record because b is a Boolean array.
            b(0) = Value
        End Set
    End Property
    ''' <summary>
    ''' Default property: for a record e, e(2) reads 戦略 at index 2. The index ranges from 0 to 4.
    ''' </summary>
    Default Public Property 戦略(ByVal index As Integer) As String
        ' Getting function
        Get
            戦略 = str1(0, index)
        End Get
        ' Setting procedure
        Set(ByVal Value As String)
            ' str1 has a single row, so only index varies. Unlike the masked properties, both get
            ' and set throw for an index outside 0 to 4.
            str1(0, index) = Value
        End Set
    End Property
    ''' <summary>
    ''' int1 rows: 0 prob, 1 総数, 2 over_still. prob is not filtered by 上下.
    ''' </summary>
    Public Property prob(ByVal index As Integer) As Integer
        Get
            ' prob indexes int1 row 0 directly. A prob value stored at index 2 therefore reads
            ' back under "上", even though 総数(2) reads 0 there.
            prob = int1(0, index)
        End Get
        Set(ByVal Value As Integer)
            int1(0, index) = Value
        End Set
    End Property
    ''' <summary>
    ''' Reads depend on 上下. With "上" only indices 0, 1 and 3 (床版, 桁, 鋼桁) return stored values, and
    ''' with "下" only 2 and 4 (下部工, 支承), in the member order of ModuleSimulation.部材; the other
    ''' indices read 0. Any other 上下, including unset, returns stored values. The comparison is exact,
    ''' so "上 " with a trailing space is not filtered. The two masks are
    ''' complementary: with the same stored counts, a "上" record and a "下" record read e.g. 3 and 0
    ''' at index 0, adding up to the unfiltered 3.
    ''' </summary>
    Public Property 総数(ByVal index As Integer) As Integer
        Get
            ' The two Select blocks hand-code the member split: Cases 0, 1 and 3 read storage
            ' under "上", and Cases 2 and 4 under "下". The same table is repeated in every masked
            ' property, so changing which index belongs to which side means editing every copy.
            If (上下 = "上") Then
                ' Under "上" or "下" an index outside 0 to 4 matches no Case and reads 0 instead of
                ' throwing.
                Select Case index
                    Case 0 : Return int1(1, index)
                    Case 1 : Return int1(1, index)
                    Case 2 : Return 0
                    Case 3 : Return int1(1, index)
                    Case 4 : Return 0
                End Select
            ElseIf (上下 = "下") Then
                Select Case index
                    Case 0 : Return 0
                    Case 1 : Return 0
                    Case 2 : Return int1(1, index)
                    Case 3 : Return 0
                    Case 4 : Return int1(1, index)
                End Select
            Else
                ' This branch indexes int1 directly, so here an index outside 0 to 4 throws
                ' IndexOutOfRangeException instead of reading 0.
                Return int1(1, index)
            End If
        End Get
        Set(ByVal Value As Integer)
            ' The setter ignores 上下. Under "上", 総数(2) = 4 stores 4 but reads 0, and the 4 reads
            ' back once 上下 is set to "下" or any other string.
            int1(1, index) = Value
        End Set
    End Property
    ''' <summary>
    ''' over_still is not filtered by 上下, unlike 総数 and still.
    ''' </summary>
    Public Property over_still(ByVal index As Integer) As Integer
        Get
            ' Like prob, over_still indexes directly, so an index outside 0 to 4 throws on get as
            ' well as on set.
            over_still = int1(2, index)
        End Get
        Set(ByVal Value As Integer)
            int1(2, index) = Value
        End Set
    End Property
    Public Property 面積(ByVal index As Integer) As Double
        Get
            面積 = dob(0, index)
        End Get
        Set(ByVal Value As Double)
            dob(0, index) = Value
        End Set
    End Property
    Public Property 長さ(ByVal index As Integer) As Double
        Get
            長さ = dob(1, index)
        End Get
        Set(ByVal Value As Double)
            dob(1, index) = Value
        End Set
    End Property
    Public Property 部材別費消費用(ByVal index As Integer) As Double
        Get
            部材別費消費用 = dob_1(0, index)
        End Get
        Set(ByVal Value As Double)
            dob_1(0, index) = Value
        End Set
    End Property
    Public Property factor_cost(ByVal index As Integer) As Double
        Get
            factor_cost = dob_1(1, index)
        End Get
        Set(ByVal Value As Double)
            dob_1(1, index) = Value
        End Set
    End Property
    ''' <summary>
    ''' Same 上下 mask as 総数, applied to i only. j is checked only when the stored value is actually
    ''' read, so a masked i with j out of range reads 0.
    ''' </summary>
    Public Property before(ByVal i As Integer, ByVal j As Integer) As Long
        Get
            ' Under "上" or "下", an i outside 0 to 4 matches no Case and the Get ends without
            ' Return, which yields the Long default 0.
            If (上下 = "上") Then
                Select Case i
                    Case 0 : Return lon2(0, i, j)
                    Case 1 : Return lon2(0, i, j)
                    Case 2 : Return 0
                    Case 3 : Return lon2(0, i, j)
                    Case 4 : Return 0
                End Select
            ElseIf (上下 = "下") Then
                Select Case i
                    Case 0 : Return 0
                    Case 1 : Return 0
                    Case 2 : Return lon2(0, i, j)
                    Case 3 : Return 0
                    Case 4 : Return lon2(0, i, j)
                End Select
            Else
                ' With no mask in effect, i and j go straight to lon2, so either one outside 0 to
                ' 4 throws.
                Return lon2(0, i, j)
            End If
        End Get
        Set(ByVal Value As Long)
            ' Layer 0 is fixed here and in all three reading sites of the getter. lon2's first
            ' dimension is already full at 6, so another property of this kind needs that bound
            ' raised.
            lon2(0, i, j) = Value
        End Set
    End Property
    ''' <summary>
    ''' still, candi, no_repair, repair, repair_go and after share this mask, each on its own lon2
    ''' layer.
    ''' </summary>
    Public Property still(ByVal i As Integer, ByVal j As Integer) As Long
        Get
            ' Worked case: after still(3, 1) = 5 and still(2, 1) = 8 on a record with 上下 = "上",
            ' still(3, 1) reads 5 and still(2, 1) reads 0. With 上下 = "下" the same reads give 0 and
            ' 8.
            If (上下 = "上") Then
                Select Case i
                    Case 0 : Return lon2(1, i, j)
                    Case 1 : Return lon2(1, i, j)
                    Case 2 : Return 0
                    Case 3 : Return lon2(1, i, j)
                    Case 4 : Return 0
                End Select
            ElseIf (上下 = "下") Then
                Select Case i
                    Case 0 : Return 0
                    Case 1 : Return 0
                    Case 2 : Return lon2(1, i, j)
                    Case 3 : Return 0
                    Case 4 : Return lon2(1, i, j)
                End Select
            Else
                Return lon2(1, i, j)
            End If
        End Get
        Set(ByVal Value As Long)
            ' Writes go to layer 1 regardless of 上下. A wrong layer number here, or in any getter
            ' branch, makes still read or overwrite another property's counts.
            lon2(1, i, j) = Value
        End Set
    End Property
    Public Property candi(ByVal i As Integer, ByVal j As Integer) As Long
        Get
            If (上下 = "上") Then
                Select Case i
                    Case 0 : Return lon2(2, i, j)
                    Case 1 : Return lon2(2, i, j)
                    Case 2 : Return 0
                    Case 3 : Return lon2(2, i, j)
                    Case 4 : Return 0
                End Select
            ElseIf (上下 = "下") Then
                Select Case i
                    Case 0 : Return 0
                    Case 1 : Return 0
                    Case 2 : Return lon2(2, i, j)
                    Case 3 : Return 0
                    Case 4 : Return lon2(2, i, j)
                End Select
            Else
                Return lon2(2, i, j)
            End If
        End Get
        Set(ByVal Value As Long)
            ' Layer 2 here must match all three reads above. candi has the same shape as still, so
            ' a mismatched number silently mixes the two.
            lon2(2, i, j) = Value
        End Set
    End Property
    Public Property no_repair(ByVal i As Integer, ByVal j As Integer) As Long
        Get
            If (上下 = "上") Then
                Select Case i
                    Case 0 : Return lon2(3, i, j)
                    Case 1 : Return lon2(3, i, j)
                    Case 2 : Return 0
                    Case 3 : Return lon2(3, i, j)
                    Case 4 : Return 0
                End Select
            ElseIf (上下 = "下") Then
                Select Case i
                    Case 0 : Return 0
                    Case 1 : Return 0
                    Case 2 : Return lon2(3, i, j)
                    Case 3 : Return 0
                    Case 4 : Return lon2(3, i, j)
                End Select
            Else
                Return lon2(3, i, j)
            End If
        End Get
        Set(ByVal Value As Long)
            ' no_repair is on layer 3 and repair on layer 4. Under the mask, a masked cell and a
            ' stored zero both read 0, and the getter cannot tell them apart.
            lon2(3, i, j) = Value
        End Set
    End Property
    Public Property repair(ByVal i As Integer, ByVal j As Integer) As Long
        Get
            If (上下 = "上") Then
                Select Case i
                    Case 0 : Return lon2(4, i, j)
                    Case 1 : Return lon2(4, i, j)
                    Case 2 : Return 0
                    Case 3 : Return lon2(4, i, j)
                    Case 4 : Return 0
                End Select
            ElseIf (上下 = "下") Then
                Select Case i
                    Case 0 : Return 0
                    Case 1 : Return 0
                    Case 2 : Return lon2(4, i, j)
                    Case 3 : Return 0
                    Case 4 : Return lon2(4, i, j)
                End Select
            Else
                Return lon2(4, i, j)
            End If
        End Get
        Set(ByVal Value As Long)
            lon2(4, i, j) = Value
        End Set
    End Property
    Public Property repair_go(ByVal i As Integer, ByVal j As Integer) As Long
        Get
            If (上下 = "上") Then
                Select Case i
                    Case 0 : Return lon2(5, i, j)
                    Case 1 : Return lon2(5, i, j)
                    Case 2 : Return 0
                    Case 3 : Return lon2(5, i, j)
                    Case 4 : Return 0
                End Select
            ElseIf (上下 = "下") Then
                Select Case i
                    Case 0 : Return 0
                    Case 1 : Return 0
                    Case 2 : Return lon2(5, i, j)
                    Case 3 : Return 0
                    Case 4 : Return lon2(5, i, j)
                End Select
            Else
                Return lon2(5, i, j)
            End If
        End Get
        Set(ByVal Value As Long)
            ' repair_go uses layer 5. Nothing in this class relates it to repair on layer 4, so
            ' any consistency between them is left to callers.
            lon2(5, i, j) = Value
        End Set
    End Property
    Public Property after(ByVal i As Integer, ByVal j As Integer) As Long
        Get
            If (上下 = "上") Then
                Select Case i
                    Case 0 : Return lon2(6, i, j)
                    Case 1 : Return lon2(6, i, j)
                    Case 2 : Return 0
                    Case 3 : Return lon2(6, i, j)
                    Case 4 : Return 0
                End Select
            ElseIf (上下 = "下") Then
                Select Case i
                    Case 0 : Return 0
                    Case 1 : Return 0
                    Case 2 : Return lon2(6, i, j)
                    Case 3 : Return 0
                    Case 4 : Return lon2(6, i, j)
                End Select
            Else
                Return lon2(6, i, j)
            End If
        End Get
        Set(ByVal Value As Long)
            ' after is layer 6, the last layer lon2 holds. Its getter and this setter are the only
            ' places that touch that layer.
            lon2(6, i, j) = Value
        End Set
    End Property
    ''' <summary>
    ''' level and 補修name are not filtered by 上下 and always return the stored value.
    ''' </summary>
    Public Property level(ByVal i As Integer, ByVal j As Integer) As Integer
        Get
            ' level reads int2 directly with no mask. level(2, 0) returns its stored value
            ' whatever 上下 is, while cost(2, 0) under "上" reads 0.0.
            level = int2(0, i, j)
        End Get
        Set(ByVal Value As Integer)
            int2(0, i, j) = Value
        End Set
    End Property
    ''' <summary>
    ''' cost, LCC and ave apply the same 上下 mask on i as before, so masked cells read 0.0.
    ''' </summary>
    Public Property cost(ByVal i As Integer, ByVal j As Integer) As Double
        Get
            ' Return 0 in the masked cases widens to the Double 0.0, and an unmatched i again
            ' falls off the Get and returns 0.0.
            If (上下 = "上") Then
                Select Case i
                    Case 0 : Return dob2(0, i, j)
                    Case 1 : Return dob2(0, i, j)
                    Case 2 : Return 0
                    Case 3 : Return dob2(0, i, j)
                    Case 4 : Return 0
                End Select
            ElseIf (上下 = "下") Then
                Select Case i
                    Case 0 : Return 0
                    Case 1 : Return 0
                    Case 2 : Return dob2(0, i, j)
                    Case 3 : Return 0
                    Case 4 : Return dob2(0, i, j)
                End Select
            Else
                ' With no mask in effect, an i or j outside 0 to 4 throws here.
                Return dob2(0, i, j)
            End If
        End Get
        Set(ByVal Value As Double)
            ' cost uses dob2 layer 0, LCC layer 1 and ave layer 2. Nothing here derives LCC or ave
            ' from cost; each holds whatever was set.
            dob2(0, i, j) = Value
        End Set
    End Property
    Public Property LCC(ByVal i As Integer, ByVal j As Integer) As Double
        Get
            ' Example: with 上下 = "下", LCC(4, 0) returns its stored value, while LCC(1, 0) reads
            ' 0.0 even if 2.5 was stored there.
            If (上下 = "上") Then
                Select Case i
                    Case 0 : Return dob2(1, i, j)
                    Case 1 : Return dob2(1, i, j)
                    Case 2 : Return 0
                    Case 3 : Return dob2(1, i, j)
                    Case 4 : Return 0
                End Select
            ElseIf (上下 = "下") Then
                Select Case i
                    Case 0 : Return 0
                    Case 1 : Return 0
                    Case 2 : Return dob2(1, i, j)
                    Case 3 : Return 0
                    Case 4 : Return dob2(1, i, j)
                End Select
            Else
                Return dob2(1, i, j)
            End If
        End Get
        Set(ByVal Value As Double)
            dob2(1, i, j) = Value
        End Set
    End Property
    Public Property ave(ByVal i As Integer, ByVal j As Integer) As Double
        Get
            If (上下 = "上") Then
                Select Case i
                    Case 0 : Return dob2(2, i, j)
                    Case 1 : Return dob2(2, i, j)
                    Case 2 : Return 0
                    Case 3 : Return dob2(2, i, j)
                    Case 4 : Return 0
                End Select
            ElseIf (上下 = "下") Then
                Select Case i
                    Case 0 : Return 0
                    Case 1 : Return 0
                    Case 2 : Return dob2(2, i, j)
                    Case 3 : Return 0
                    Case 4 : Return dob2(2, i, j)
                End Select
            Else
                Return dob2(2, i, j)
            End If
        End Get
        Set(ByVal Value As Double)
            ' Layer 2 is the last one in dob2, so another filtered Double property needs the first
            ' bound raised beyond 2.
            dob2(2, i, j) = Value
        End Set
    End Property
    ''' <summary>
    ''' 補修name has no mask and reads Nothing for any cell not yet set.
    ''' </summary>
    Public Property 補修name(ByVal i As Integer, ByVal j As Integer) As String
        Get
            補修name = str2(0, i, j)
        End Get
        Set(ByVal Value As String)
            str2(0, i, j) = Value
        End Set
    End Property
End Class
End Namespace
