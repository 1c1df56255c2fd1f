''' <summary>
''' Shared module-level state: five public Object arrays with indexes 0 to 10000 and eleven public
''' Integer fields, which start as Nothing and 0.
''' </summary>
Module ModuleBoolean
    Public sl_i1(10000) As Object
    Public sl_i2(10000) As Object
    Public sl_i3(10000) As Object
    Public sl_i4(10000) As Object
    Public sl_i5(10000) As Object
    Public ch_n1 As Integer
    Public ch_n2 As Integer
    Public ch_n3 As Integer
    Public ch_n4 As Integer
    Public ch_n5 As Integer
    Public ch_i1 As Integer
    Public ch_i2 As Integer
    Public ch_i3 As Integer
    Public ch_i4 As Integer
    Public ch_i5 As Integer
    Public comb As Integer
End Module
