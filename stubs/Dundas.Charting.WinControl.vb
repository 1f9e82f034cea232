' Stand-in for the commercial charting component Dundas.Charting.WinControl, which no package
' registry serves. It is a renderer, so it is not rebuilt: it keeps what FormGraph sets and the
' points that DataBindXY binds, so they can be read back, and paints the series as plain lines or
' columns with the title and legend. Printing hands on to System.Drawing.Printing and its dialogs.
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Global.Dundas.Charting.WinControl

    Public Enum DateTimeIntervalType
        Number
        Minutes
        Hours
        Days
    End Enum

    Public Enum ChartDashStyle
        Solid
        Dot
    End Enum

    Public Enum ScrollBarButtonStyle
        SmallScroll
    End Enum

    Public Class ElementPosition
        Public Auto As Boolean = True
        Public X, Y, Width, Height As Single
    End Class

    Public Class Grid
        Public Interval, IntervalOffset As Double
        Public IntervalType, IntervalOffsetType As DateTimeIntervalType
        Public LineStyle As ChartDashStyle = ChartDashStyle.Solid
        Public LineColor As Color = Color.Black
    End Class

    Public Class LabelStyle
        Inherits Grid
        Public Format As String = ""
        Public Font As Font
        Public OffsetLabels As Boolean
    End Class

    Public Class AxisView
        Public Position, Size, SmallScrollSize As Double
        Public SizeType, SmallScrollSizeType As DateTimeIntervalType
        Public Zoomable As Boolean

        ''' <summary>
        ''' Only stores the span. Draw never reads View, so nothing is zoomed here, whereas the
        ''' Dundas chart shows just that span of the axis.
        ''' </summary>
        Public Sub Zoom(ByVal viewStart As Double, ByVal viewSize As Double, ByVal viewSizeType As DateTimeIntervalType)
            Position = viewStart
            Size = viewSize
            SizeType = viewSizeType
        End Sub
    End Class

    Public Class AxisScrollBar
        Public Buttons As ScrollBarButtonStyle
    End Class

    Public Class Axis
        Public LabelStyle As New LabelStyle
        Public MajorGrid As New Grid
        Public MinorGrid As New Grid
        Public MajorTickMark As New Grid
        Public View As New AxisView
        Public ScrollBar As New AxisScrollBar
        Public Title As String = ""
        Public TitleAlignment As StringAlignment = StringAlignment.Center
        Public Minimum As Double = Double.NaN
        Public Maximum As Double = Double.NaN
        Public LabelsAutoFit As Boolean = True
        Public Margin As Boolean = True
    End Class

    Public Class Cursor
        Public UserEnabled, UserSelection As Boolean
        Public Interval As Double = 1
        Public IntervalType As DateTimeIntervalType
    End Class

    Public Class ChartArea
        Public Name As String = ""
        Public AxisX As New Axis
        Public AxisX2 As New Axis
        Public AxisY As New Axis
        Public AxisY2 As New Axis
        Public Position As New ElementPosition
        Public InnerPlotPosition As New ElementPosition
        Public CursorX As New Cursor
    End Class

    Public Class Legend
        Public Name As String = ""
        Public DockToChartArea As String = ""
        Public DockInsideChartArea As Boolean
    End Class

    Public Class DataPoint
        Public XValue As Double
        Public YValues() As Double
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)

        ''' <summary>
        ''' One point for each x value, taking the value at the same place of every y list. Dates are
        ''' kept as OLE Automation dates, as the axes count them.
        ''' </summary>
        Public Sub DataBindXY(ByVal xValue As IEnumerable, ByVal ParamArray yValues() As IEnumerable)
            Clear()
            Dim yLists As New List(Of List(Of Object))
            For Each y As IEnumerable In yValues
                yLists.Add(New List(Of Object)(y.Cast(Of Object)()))
            Next
            Dim i As Integer = 0
            For Each x As Object In xValue
                Dim point As New DataPoint
                point.XValue = If(TypeOf x Is Date, CDate(x).ToOADate(), CDbl(x))
                point.YValues = yLists.Select(Function(list) CDbl(list(i))).ToArray()
                Add(point)
                i += 1
            Next
        End Sub
    End Class

    Public Class Series
        Public Name As String = ""
        Public BorderWidth As Integer = 1
        Public ChartType As String = "Column"
        Public Points As New DataPointCollection
    End Class

    Public Class PrintingManager
        Private objChart As Chart
        Public PrintDocument As New PrintDocument

        Public Sub New(ByVal chart As Chart)
            objChart = chart
            AddHandler PrintDocument.PrintPage, AddressOf PrintPage
        End Sub

        Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            ' Mono's printer places text in points, not in the page's hundredths of an inch: the chart is drawn on a picture first.
            Using picture As New Bitmap(e.MarginBounds.Width, e.MarginBounds.Height)
                Using g As Graphics = Graphics.FromImage(picture)
                    g.Clear(Color.White)
                    objChart.Draw(g, New Rectangle(Point.Empty, picture.Size))
                End Using
                e.Graphics.DrawImage(picture, e.MarginBounds)
            End Using
        End Sub

        Public Sub PrintPreview()
            ' Mono previews every page in its paper's portrait size and leaves its preview controller on the document:
            ' a landscape page is previewed on the paper turned, and the page and the controller are put back after.
            Dim settings As PageSettings = PrintDocument.DefaultPageSettings
            Dim paper As PaperSize = Nothing
            Dim controller As PrintController = PrintDocument.PrintController
            If PrintDocument.PrinterSettings.IsValid AndAlso settings.Landscape Then
                paper = settings.PaperSize
                settings.PaperSize = New PaperSize(paper.PaperName, paper.Height, paper.Width)
                settings.Landscape = False
            End If
            Using dialog As New PrintPreviewDialog
                dialog.Document = PrintDocument
                dialog.ShowDialog()
            End Using
            If paper IsNot Nothing Then
                settings.PaperSize = paper
                settings.Landscape = True
            End If
            PrintDocument.PrintController = controller
        End Sub

        Public Sub Print(ByVal showPrintDialog As Boolean)
            If showPrintDialog Then
                Using dialog As New PrintDialog
                    dialog.Document = PrintDocument
                    If dialog.ShowDialog() <> DialogResult.OK Then Return
                End Using
            End If
            PrintDocument.Print()
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ChartAreas As New List(Of ChartArea)
        Public Legends As New List(Of Legend)
        Public Series As New List(Of Series)
        Public TitleFont As Font
        Public ReadOnly Printing As PrintingManager
        Private strTitle As String = ""

        ''' <summary>
        ''' FormGraph sets the title each time it rebinds the series, so the chart repaints then.
        ''' </summary>
        Public Property Title() As String
            Get
                Return strTitle
            End Get
            Set(ByVal Value As String)
                strTitle = Value
                Invalidate()
            End Set
        End Property

        Public Sub New()
            Printing = New PrintingManager(Me)
            BackColor = Color.White
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics, ClientRectangle)
        End Sub

        ''' <summary>
        ''' Title on top, the legend on the right, and every series over the whole x range of its
        ''' points and the y range of the first area's Y axis.
        ''' </summary>
        Friend Sub Draw(ByVal g As Graphics, ByVal bounds As Rectangle)
            ' Grids, tick marks, legend docking, area positions and the cursor are kept but never
            ' painted here, unlike the Dundas chart, which draws them.
            Dim font As Font = If(TitleFont, Me.Font)
            g.DrawString(Title, font, Brushes.Black, bounds.Left + 4, bounds.Top + 4)
            Dim plot As New Rectangle(bounds.Left + 40, bounds.Top + 30, CInt(bounds.Width * 0.7) - 40, bounds.Height - 60)
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Return
            g.DrawRectangle(Pens.Black, plot)
            ' The x range comes from every series' points alone. The areas' AxisX Minimum, Maximum
            ' and View are not read, unlike the real chart, which keeps to them.
            Dim points As List(Of DataPoint) = Series.SelectMany(Function(s) s.Points).ToList()
            If ChartAreas.Count = 0 OrElse points.Count = 0 Then Return
            Dim axisY As Axis = ChartAreas(0).AxisY
            Dim minX As Double = points.Min(Function(p) p.XValue)
            Dim maxX As Double = Math.Max(points.Max(Function(p) p.XValue), minX + 0.0001)
            Dim minY As Double = If(Double.IsNaN(axisY.Minimum), 0, axisY.Minimum)
            ' With Minimum or Maximum unset (NaN), or Maximum not above Minimum, the y range falls
            ' back to a span of 100 here, while the Dundas chart scales an unset axis to the data.
            Dim maxY As Double = If(Double.IsNaN(axisY.Maximum) OrElse axisY.Maximum <= minY, minY + 100, axisY.Maximum)
            g.DrawString(axisY.Title & " " & maxY, Me.Font, Brushes.Black, bounds.Left, plot.Top)
            g.DrawString(CStr(minY), Me.Font, Brushes.Black, bounds.Left, plot.Bottom - 12)
            g.DrawString(Date.FromOADate(minX).ToString("g"), Me.Font, Brushes.Black, plot.Left, plot.Bottom + 2)
            g.DrawString(Date.FromOADate(maxX).ToString("g"), Me.Font, Brushes.Black, plot.Right - 90, plot.Bottom + 2)
            Dim colors() As Color = {Color.Blue, Color.Red, Color.Green, Color.Orange, Color.Purple, Color.Brown}
            For i As Integer = 0 To Series.Count - 1
                Dim color As Color = colors(i Mod colors.Length)
                Dim screen As New List(Of PointF)
                For Each p As DataPoint In Series(i).Points
                    Dim y As Double = Math.Min(Math.Max(p.YValues(0), minY), maxY)
                    screen.Add(New PointF(CSng(plot.Left + (p.XValue - minX) / (maxX - minX) * plot.Width), CSng(plot.Bottom - (y - minY) / (maxY - minY) * plot.Height)))
                Next
                Using pen As New Pen(color, Series(i).BorderWidth), brush As New SolidBrush(color)
                    ' Only "Line" is drawn as a line, and only with two points or more. Every
                    ' other ChartType is painted as columns, where the Dundas chart has its own
                    ' drawing for each type. Only the first y value of each point is used.
                    If Series(i).ChartType = "Line" AndAlso screen.Count > 1 Then
                        g.DrawLines(pen, screen.ToArray())
                    Else
                        For Each p As PointF In screen
                            g.FillRectangle(brush, p.X - 2, p.Y, 4, plot.Bottom - p.Y)
                        Next
                    End If
                    g.DrawString(Series(i).Name, Me.Font, brush, plot.Right + 8, plot.Top + i * 16)
                End Using
            Next
        End Sub
    End Class

End Namespace
