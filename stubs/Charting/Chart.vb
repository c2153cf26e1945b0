' Stand-in for the chart library System.Windows.Forms.DataVisualization, whose Mono copy is an
' empty shell: a plain line chart with only the members that Form1 uses.

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Line is the only member, while the library lists many chart types; Draw plots every series
    ''' as a line whatever ChartType holds.
    ''' </summary>
    Public Enum SeriesChartType
        Line
    End Enum

    Public Enum ChartElementType
        [Nothing]
        DataPoint
    End Enum

    ''' <summary>
    ''' False is the only member, so it is also the default for a new Axis; the library defaults to
    ''' Auto.
    ''' </summary>
    Public Enum AxisEnabled
        [False]
    End Enum

    ''' <summary>
    ''' VariableCount is the only member and so the default, while the library defaults to
    ''' FixedCount.
    ''' </summary>
    Public Enum IntervalAutoMode
        VariableCount
    End Enum

    Public Enum DateTimeIntervalType
        Auto
    End Enum

    Public Enum ChartValueType
        Int32
    End Enum

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property Interval As Double
        Public Property IntervalOffset As Double
        Public Property LineColor As Color
    End Class

    Public Class TickMark
        Inherits Grid
        Public Property IntervalType As DateTimeIntervalType
        Public Property Size As Single
    End Class

    Public Class AxisScaleBreakStyle
        Public Property Enabled As Boolean
        Public Property LineColor As Color
    End Class

    Public Class AxisScrollBar
        Public Property ButtonColor As Color
        Public Property IsPositionedInside As Boolean
    End Class

    Public Class Axis
        Public Property Title As String = ""
        ''' <summary>
        ''' Minimum and Maximum start at 0 and nothing fits them to the data, while the library
        ''' starts them at NaN and scales automatically; with both at 0, Draw uses a span of 1.
        ''' </summary>
        Public Property Minimum As Double
        Public Property Maximum As Double
        Public Property Interval As Double
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property IsStartedFromZero As Boolean
        Public Property Enabled As AxisEnabled
        Public ReadOnly Property MajorGrid As New Grid
        ''' <summary>
        ''' Grid's True default also enables the minor grid and tick mark, which start disabled in
        ''' the library; nothing here draws grids or ticks.
        ''' </summary>
        Public ReadOnly Property MinorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New TickMark
        Public ReadOnly Property MinorTickMark As New TickMark
        Public ReadOnly Property ScaleBreakStyle As New AxisScaleBreakStyle
        Public ReadOnly Property ScrollBar As New AxisScrollBar
    End Class

    Public Class Cursor
        Public Property IsUserEnabled As Boolean
        Public Property IsUserSelectionEnabled As Boolean
        Public Property LineColor As Color
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisY2 As New Axis
        Public ReadOnly Property CursorX As New Cursor
        Public ReadOnly Property CursorY As New Cursor
    End Class

    Public Class DataPoint
        Public ReadOnly Property YValues As Double()

        Public Sub New(ByVal y As Double)
            YValues = {y}
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Private ReadOnly owner As Series

        Friend Sub New(ByVal owner As Series)
            Me.owner = owner
        End Sub

        Public Function AddY(ByVal y As Double) As Integer
            Items.Add(New DataPoint(y))
            owner.Changed()
            Return Count - 1
        End Function

        Public Sub DataBindY(ByVal values As IEnumerable)
            Items.Clear()
            For Each v In values
                Items.Add(New DataPoint(Convert.ToDouble(v)))
            Next
            owner.Changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            owner.Changed()
        End Sub
    End Class

    Public Class Series
        Friend Chart As Chart
        Private _color As Color
        Private _borderWidth As Integer = 1

        Public Property Name As String
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property IsXValueIndexed As Boolean
        Public Property XValueType As ChartValueType
        Public Property ToolTip As String = ""

        Public ReadOnly Property Points As DataPointCollection

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(ByVal value As Color)
                _color = value
                Changed()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return _borderWidth
            End Get
            Set(ByVal value As Integer)
                _borderWidth = value
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            If Chart IsNot Nothing Then Chart.Invalidate()
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)
        Private ReadOnly owner As Chart

        Friend Sub New(ByVal owner As Chart)
            Me.owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Series
            Get
                Return Me.First(Function(s) s.Name = name)
            End Get
        End Property

        Public Overloads Function Add(ByVal name As String) As Series
            Dim s As New Series With {.Name = name}
            Add(s)
            Return s
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            item.Chart = owner
            MyBase.InsertItem(index, item)
            owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            owner.Invalidate()
        End Sub
    End Class

    Public Class HitTestResult
        Public Property ChartElementType As ChartElementType
        Public Property PointIndex As Integer = -1
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Series As SeriesCollection

        Private ReadOnly tip As New ToolTip
        Private tipText As String = ""
        Private zoomed, dragging As Boolean
        Private zoomFirst, zoomLast, dragFrom, dragTo As Integer

        Public Sub New()
            Series = New SeriesCollection(Me)
            BackColor = Color.White
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' The plot area: room for AxisX.Title under it.
        Private Function PlotArea() As Rectangle
            Return New Rectangle(10, 5, Math.Max(1, Width - 20), Math.Max(1, Height - 25))
        End Function

        ' The indexes of the first and last points shown out of n: all of them, or the zoomed range.
        Private Sub View(ByVal n As Integer, ByRef first As Integer, ByRef last As Integer)
            first = If(zoomed, Math.Min(zoomFirst, n - 1), 0)
            last = If(zoomed, Math.Min(zoomLast, n - 1), n - 1)
        End Sub

        Private Function XOf(ByVal i As Integer, ByVal first As Integer, ByVal last As Integer, ByVal r As Rectangle) As Single
            Return r.Left + CSng((i - first) * r.Width / Math.Max(1, last - first))
        End Function

        Private Function IndexAt(ByVal x As Integer, ByVal first As Integer, ByVal last As Integer, ByVal r As Rectangle) As Integer
            Return Math.Min(last, first + CInt(Math.Round((x - r.Left) * Math.Max(1, last - first) / r.Width)))
        End Function

        ''' <summary>
        ''' Any point inside the plot area hits the nearest index of the first series, whatever y
        ''' is; the library reports a data point only near a drawn one.
        ''' </summary>
        Public Function HitTest(ByVal x As Integer, ByVal y As Integer) As HitTestResult
            Dim result As New HitTestResult
            Dim r = PlotArea()
            Dim first, last As Integer
            If Series.Count = 0 OrElse Series(0).Points.Count = 0 OrElse Not r.Contains(x, y) Then Return result
            View(Series(0).Points.Count, first, last)
            result.ChartElementType = ChartElementType.DataPoint
            result.PointIndex = IndexAt(x, first, last, r)
            Return result
        End Function

        Private Sub Draw(ByVal g As Graphics)
            Dim r = PlotArea()
            Dim first, last As Integer
            g.Clear(BackColor)
            g.DrawRectangle(Pens.Gray, r)
            ' Only the first area is drawn, and every series goes into it whatever its ChartArea,
            ' while the library draws each area with its own series.
            If ChartAreas.Count = 0 Then Return
            Dim axisY = ChartAreas(0).AxisY
            Dim span = If(axisY.Maximum > axisY.Minimum, axisY.Maximum - axisY.Minimum, 1)
            Using format As New StringFormat With {.Alignment = StringAlignment.Center}
                g.DrawString(ChartAreas(0).AxisX.Title, Font, Brushes.Black, r.Left + r.Width / 2.0F, r.Bottom + 3, format)
            End Using
            For Each s In Series
                If s.Points.Count < 2 Then Continue For
                View(s.Points.Count, first, last)
                Dim line(last - first) As PointF
                For i = first To last
                    line(i - first) = New PointF(XOf(i, first, last, r), r.Bottom - CSng((s.Points(i).YValues(0) - axisY.Minimum) / span * r.Height))
                Next
                ' An unset Color draws blue, while the library takes series colors from its
                ' palette.
                Using pen As New Pen(If(s.Color.IsEmpty, Color.Blue, s.Color), s.BorderWidth)
                    If line.Length > 1 Then g.DrawLines(pen, line)
                End Using
            Next
            If dragging Then
                Using brush As New SolidBrush(Color.FromArgb(60, Color.Gray))
                    g.FillRectangle(brush, Math.Min(dragFrom, dragTo), r.Top, Math.Abs(dragTo - dragFrom), r.Height)
                End Using
            End If
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Draw(e.Graphics)
            MyBase.OnPaint(e)
        End Sub

        Public Sub SaveImage(ByVal imageStream As Stream, ByVal format As ImageFormat)
            Using image As New Bitmap(Width, Height)
                Using g = Graphics.FromImage(image)
                    Draw(g)
                End Using
                image.Save(imageStream, format)
            End Using
        End Sub

        ' CursorX.IsUserSelectionEnabled: a left drag shows only the points under it, a left click all of them.
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            If e.Button = MouseButtons.Left AndAlso ChartAreas.Count > 0 AndAlso ChartAreas(0).CursorX.IsUserSelectionEnabled Then
                dragging = True
                dragFrom = e.X
                dragTo = e.X
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            If dragging Then
                dragTo = e.X
                Invalidate()
            Else
                Dim hit = HitTest(e.X, e.Y)
                Dim text = ""
                ' Only #INDEX is replaced; the library also expands keywords such as #VALY.
                If hit.ChartElementType = ChartElementType.DataPoint Then text = Series(0).ToolTip.Replace("#INDEX", hit.PointIndex.ToString())
                If text <> tipText Then
                    tipText = text
                    If text = "" Then tip.Hide(Me) Else tip.Show(text, Me, e.X + 10, e.Y + 15)
                End If
            End If
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            tipText = ""
            tip.Hide(Me)
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            If dragging Then
                dragging = False
                Dim r = PlotArea()
                Dim first, last As Integer
                If Math.Abs(e.X - dragFrom) > 2 AndAlso Series.Count > 0 AndAlso Series(0).Points.Count > 1 Then
                    View(Series(0).Points.Count, first, last)
                    zoomFirst = Math.Max(first, IndexAt(Math.Min(e.X, dragFrom), first, last, r))
                    zoomLast = Math.Max(zoomFirst, IndexAt(Math.Max(e.X, dragFrom), first, last, r))
                    zoomed = True
                Else
                    zoomed = False
                End If
                Invalidate()
            End If
            MyBase.OnMouseUp(e)
        End Sub

    End Class

End Namespace
