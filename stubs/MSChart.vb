' Stand-in for the MSChart 2.0 ActiveX control (AxMSChart20Lib.AxMSChart and the MSChart20Lib types
' the program names). There is no COM nor ActiveX here. This is not a chart renderer: the control
' holds what the program sets (chart type, rows, columns, labels, data, titles, axes, colours) and
' paints the title and the data as a plain table of text, so that the computed values can be seen,
' saved as a picture and printed.
Namespace Global.MSChart20Lib
    Public Enum VtChChartType
        VtChChartType3dBar = 0
        VtChChartType2dBar = 1
        VtChChartType2dLine = 3
        VtChChartType2dArea = 5
        VtChChartType2dPie = 14
        VtChChartType2dCombination = 17
    End Enum
    Public Enum VtChSeriesType
        VtChSeriesType2dBar = 3
        VtChSeriesType2dLine = 6
        VtChSeriesType2dArea = 8
        VtChSeriesType2dPie = 24
    End Enum
    Public Enum VtChLocationType
        VtChLocationTypeTop = 1
        VtChLocationTypeBottom = 5
        VtChLocationTypeBottomLeft = 4
        VtChLocationTypeRight = 7
    End Enum
    Public Enum VtChLabelLocationType
        VtChLabelLocationTypeNone = 0
        VtChLabelLocationTypeInside = 2
    End Enum
    Public Enum VtChAxisId
        VtChAxisIdX = 0
        VtChAxisIdY = 1
        VtChAxisIdY2 = 2
        VtChAxisIdZ = 3
    End Enum
    Public Enum VtHorizontalAlignment
        VtHorizontalAlignmentLeft = 0
        VtHorizontalAlignmentRight = 1
        VtHorizontalAlignmentCenter = 2
    End Enum
    Public Enum VtOrientation
        VtOrientationHorizontal = 0
        VtOrientationVertical = 1
    End Enum

    Public Class VtColor
        Public Automatic As Boolean = True
        Public Red, Green, Blue As Integer
        Public Sub [Set](ByVal r As Integer, ByVal g As Integer, ByVal b As Integer)
            Red = r : Green = g : Blue = b
        End Sub
    End Class
    Public Class Brush
        Public ReadOnly FillColor As New VtColor
    End Class
    Public Class DataPointLabel
        Public LocationType As VtChLabelLocationType
    End Class
    Public Class DataPoint
        Public ReadOnly Brush As New Brush
        Public ReadOnly DataPointLabel As New DataPointLabel
    End Class
    Public Class DataPoints
        Private ReadOnly all As New DataPoint
        ' Only DataPoints(-1), all points of the series, is used.
        Default Public ReadOnly Property Item(ByVal index As Integer) As DataPoint
            Get
                ' Every index returns this one shared point, so a brush colour or label type set
                ' through any index applies to the whole series; in the MSChart control only index
                ' -1 means all points, and other indices address single points.
                Return all
            End Get
        End Property
    End Class
    Public Class Series
        Public ReadOnly DataPoints As New DataPoints
        Public SecondaryAxis As Boolean
    End Class
    Public Class SeriesCollection
        Private ReadOnly items As New Generic.Dictionary(Of Integer, Series)
        Default Public ReadOnly Property Item(ByVal index As Integer) As Series
            Get
                If Not items.ContainsKey(index) Then items(index) = New Series
                Return items(index)
            End Get
        End Property
    End Class
    Public Class VtFont
        Public Size As Single = 9
    End Class
    Public Class TextLayout
        Public HorzAlignment As VtHorizontalAlignment
        Public Orientation As VtOrientation
    End Class
    Public Class Title
        Public Text As String = ""
        Public ReadOnly VtFont As New VtFont
        Public ReadOnly TextLayout As New TextLayout
    End Class
    Public Class ValueScale
        Public Auto As Boolean = True
        Public Maximum, Minimum As Double
        Public MajorDivision As Integer
    End Class
    Public Class Axis
        Public ReadOnly ValueScale As New ValueScale
        Public ReadOnly AxisTitle As New Title
    End Class
    Public Class Plot
        Public ReadOnly SeriesCollection As New SeriesCollection
        Private ReadOnly axes As New Generic.Dictionary(Of VtChAxisId, Axis)
        Public ReadOnly Property Axis(ByVal id As VtChAxisId) As Axis
            Get
                If Not axes.ContainsKey(id) Then axes(id) = New Axis
                Return axes(id)
            End Get
        End Property
    End Class
    Public Class Location
        Public Visible As Boolean
        Public LocationType As VtChLocationType
    End Class
    Public Class Legend
        Public ReadOnly Location As New Location
    End Class
    Public Class DataGrid
        Public ReadOnly ColumnLabels As New Generic.Dictionary(Of Integer, String)
        Public ReadOnly RowLabels As New Generic.Dictionary(Of Integer, String)
        ''' <summary>
        ''' The labelIndex argument is ignored, so all label levels of a column share one text,
        ''' unlike the control, which keeps a separate label for each level.
        ''' </summary>
        Public Property ColumnLabel(ByVal column As Integer, ByVal labelIndex As Integer) As String
            Get
                Return If(ColumnLabels.ContainsKey(column), ColumnLabels(column), "C" & column)
            End Get
            Set(ByVal value As String)
                ColumnLabels(column) = value
            End Set
        End Property
        Public Property RowLabel(ByVal row As Integer, ByVal labelIndex As Integer) As String
            Get
                Return If(RowLabels.ContainsKey(row), RowLabels(row), "R" & row)
            End Get
            Set(ByVal value As String)
                RowLabels(row) = value
            End Set
        End Property
    End Class
End Namespace

Namespace Global.AxMSChart20Lib
    Public Class _DMSChartEvents_ChartSelectedEvent
        Inherits EventArgs
    End Class

    Public Class AxMSChart
        Inherits Control
        Implements ComponentModel.ISupportInitialize

        ''' <summary>
        ''' This stub never raises this event, while the control raises it when the user selects the
        ''' chart.
        ''' </summary>
        Public Event ChartSelected(ByVal sender As Object, ByVal e As _DMSChartEvents_ChartSelectedEvent)
        Public chartType As MSChart20Lib.VtChChartType
        Public SeriesType As MSChart20Lib.VtChSeriesType
        Public Stacking As Boolean
        Public ReadOnly Legend As New MSChart20Lib.Legend
        Public ReadOnly Plot As New MSChart20Lib.Plot
        Public ReadOnly Title As New MSChart20Lib.Title
        Public ReadOnly DataGrid As New MSChart20Lib.DataGrid
        Public Row As Integer = 1
        Public Column As Integer = 1
        Public DataSource As Object
        Public OcxState As AxHost.State
        Public ContainingControl As ContainerControl
        Private values(,) As Double = New Double(0, 0) {}

        Public Property RowCount() As Integer
            Get
                Return values.GetLength(0)
            End Get
            Set(ByVal value As Integer)
                values = Resized(value, ColumnCount)
            End Set
        End Property

        Public Property ColumnCount() As Integer
            Get
                Return values.GetLength(1)
            End Get
            Set(ByVal value As Integer)
                values = Resized(RowCount, value)
            End Set
        End Property

        ' The value at the current Row and Column (both from 1).
        Public Property Data() As Double
            Get
                Return values(Row - 1, Column - 1)
            End Get
            Set(ByVal value As Double)
                values(Row - 1, Column - 1) = value
                Invalidate()
            End Set
        End Property

        Private Function Resized(ByVal rows As Integer, ByVal columns As Integer) As Double(,)
            Dim v(rows - 1, columns - 1) As Double
            For r As Integer = 0 To Math.Min(rows, RowCount) - 1
                For c As Integer = 0 To Math.Min(columns, ColumnCount) - 1
                    v(r, c) = values(r, c)
                Next
            Next
            Return v
        End Function

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub

        ' Draws the title, then one line per row: its label and each column's label and value.
        Public Sub DrawTable(ByVal g As Graphics, ByVal bounds As Rectangle)
            Dim f As New Font(FontFamily.GenericSansSerif, 9)
            g.FillRectangle(Brushes.White, bounds)
            g.DrawString(Title.Text, New Font(f.FontFamily, 12, FontStyle.Bold), Brushes.Black, bounds.X + 4, bounds.Y + 4)
            Dim y As Single = bounds.Y + 30
            For r As Integer = 1 To RowCount
                Dim line As String = DataGrid.RowLabel(r, 1) & " [" & r & "]"
                For c As Integer = 1 To ColumnCount
                    line &= "  " & DataGrid.ColumnLabel(c, 1) & ": " & values(r - 1, c - 1).ToString("0.###")
                Next
                g.DrawString(line, f, Brushes.Black, bounds.X + 4, y)
                y += f.GetHeight(g) + 2
            Next
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            DrawTable(e.Graphics, ClientRectangle)
        End Sub
    End Class
End Namespace
