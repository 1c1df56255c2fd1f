' Stand-in for Excel (ProgId "Excel.Application"), which does not exist here. CreateObject makes it
' through its ProgId. It has only the members xls_from_table calls: Workbooks.Add, Worksheets(1),
' Cells(i)(j).Value, Range(a).Resize(r, c).Value, SaveAs and Quit. SaveAs writes the cells as
' tab-separated text.
Imports System.Runtime.InteropServices

Namespace Excel
    <ProgId("Excel.Application")> _
    Public Class Application
        Public ReadOnly Workbooks As New Workbooks
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Add() As Workbook
            Return New Workbook
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly sheet As New Worksheet
        Public Function Worksheets(ByVal index As Integer) As Worksheet
            Return sheet
        End Function
        Public Sub SaveAs(ByVal filename As String)
            Dim lines As New Generic.List(Of String)
            For r As Integer = 1 To sheet.MaxRow
                Dim cells As New Generic.List(Of String)
                For c As Integer = 1 To sheet.MaxColumn
                    Dim v As Object = Nothing
                    sheet.Values.TryGetValue(r & "," & c, v)
                    cells.Add(If(v Is Nothing, "", v.ToString()))
                Next
                lines.Add(String.Join(vbTab, cells.ToArray()))
            Next
            IO.File.WriteAllLines(filename, lines.ToArray(), Text.Encoding.UTF8)
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly Values As New Generic.Dictionary(Of String, Object)
        Friend MaxRow, MaxColumn As Integer
        ' Cells(n) counts along row 1.
        Public Function Cells(ByVal index As Integer) As Range
            Return New Range(Me, 1, index, 1, 1)
        End Function
        ' Only single-cell addresses such as "A2".
        Public Function Range(ByVal address As String) As Range
            Dim column As Integer = 0, i As Integer = 0
            While Char.IsLetter(address(i))
                column = column * 26 + Asc(Char.ToUpper(address(i))) - Asc("A") + 1
                i += 1
            End While
            Return New Range(Me, CInt(address.Substring(i)), column, 1, 1)
        End Function
        Friend Sub Put(ByVal r As Integer, ByVal c As Integer, ByVal v As Object)
            Values(r & "," & c) = v
            MaxRow = Math.Max(MaxRow, r)
            MaxColumn = Math.Max(MaxColumn, c)
        End Sub
    End Class

    Public Class Range
        Private ReadOnly sheet As Worksheet
        Private ReadOnly row, column, rows, columns As Integer
        Friend Sub New(ByVal sheet As Worksheet, ByVal row As Integer, ByVal column As Integer, ByVal rows As Integer, ByVal columns As Integer)
            Me.sheet = sheet : Me.row = row : Me.column = column : Me.rows = rows : Me.columns = columns
        End Sub
        ' Range(r) is the r-th cell below the first one, counted from 1.
        Default Public ReadOnly Property Item(ByVal r As Integer) As Range
            Get
                Return New Range(sheet, row + r - 1, column, 1, 1)
            End Get
        End Property
        Public Function Resize(ByVal rows As Integer, ByVal columns As Integer) As Range
            Return New Range(sheet, row, column, rows, columns)
        End Function
        ' One value for one cell, or a 2-D array for the whole range.
        Public WriteOnly Property Value() As Object
            Set(ByVal v As Object)
                If TypeOf v Is Array Then
                    For r As Integer = 0 To rows - 1
                        For c As Integer = 0 To columns - 1
                            sheet.Put(row + r, column + c, v(r, c))
                        Next
                    Next
                Else
                    sheet.Put(row, column, v)
                End If
            End Set
        End Property
    End Class
End Namespace
