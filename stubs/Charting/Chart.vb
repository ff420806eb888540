' Replacement for System.Windows.Forms.DataVisualization.Charting: a plain chart control with the members the program uses.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' This enum has fewer members than the library's SeriesChartType (no StackedBar,
    ''' StackedBar100, StackedColumn100 or Range) and a different order, so its numeric values
    ''' differ from the library's, where Point is 0.
    ''' </summary>
    Public Enum SeriesChartType
        Column
        Area
        Bar
        BoxPlot
        Bubble
        Candlestick
        Doughnut
        ErrorBar
        FastLine
        FastPoint
        Funnel
        Kagi
        Line
        Pie
        Point
        Polar
        Pyramid
        Radar
        RangeColumn
        RangeBar
        Renko
        Spline
        SplineArea
        SplineRange
        StackedArea
        StackedArea100
        StackedColumn
        StepLine
        Stock
        ThreeLineBreak
        PointAndFigure
    End Enum

    Public Enum MarkerStyle
        None
        Square
        Circle
        Diamond
        Triangle
        Cross
        Star4
        Star5
        Star6
        Star10
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        DashDot
        DashDotDot
        Dot
        Solid
    End Enum

    ' Names match System.Drawing.Drawing2D.HatchStyle, which is used to draw them.
    Public Enum ChartHatchStyle
        None
        BackwardDiagonal
        Cross
        DarkDownwardDiagonal
        DarkHorizontal
        DarkUpwardDiagonal
        DarkVertical
        DashedDownwardDiagonal
        DashedHorizontal
        DashedUpwardDiagonal
        DashedVertical
        DiagonalBrick
        DiagonalCross
        Divot
        DottedDiamond
        DottedGrid
        ForwardDiagonal
        Horizontal
        HorizontalBrick
        LargeCheckerBoard
        LargeConfetti
        LargeGrid
        LightDownwardDiagonal
        LightHorizontal
        LightUpwardDiagonal
        LightVertical
        NarrowHorizontal
        NarrowVertical
        OutlinedDiamond
        Percent05
        Percent10
        Percent20
        Percent25
        Percent30
        Percent40
        Percent50
        Percent60
        Percent70
        Percent75
        Percent80
        Percent90
        Plaid
        Shingle
        SmallCheckerBoard
        SmallConfetti
        SmallGrid
        SolidDiamond
        Sphere
        Trellis
        Vertical
        Wave
        Weave
        WideDownwardDiagonal
        WideUpwardDiagonal
        ZigZag
    End Enum

    Public Enum ChartColorPalette
        None
        Berry
        Bright
        BrightPastel
        Chocolate
        EarthTones
        Excel
        Fire
        Grayscale
        Light
        Pastel
        SeaGreen
        SemiTransparent
    End Enum

    ''' <summary>
    ''' This enum lacks the library's EmfDual and EmfPlus members.
    ''' </summary>
    Public Enum ChartImageFormat
        Jpeg
        Png
        Bmp
        Tiff
        Gif
        Emf
    End Enum

    Public Enum ChartElementType
        [Nothing]
        PlotArea
        DataPoint
    End Enum

    Public Enum Docking
        Top
        Right
        Bottom
        Left
    End Enum

    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
    End Class

    ' A list of chart elements that can also be looked up and added by name.
    Public Class ChartNamedElementCollection(Of T As {ChartNamedElement, New})
        Inherits ObjectModel.Collection(Of T)

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Dim i = IndexOf(name)
                If i < 0 Then Throw New ArgumentException("No " & GetType(T).Name & " named '" & name & "' in the collection.")
                Return Items(i)
            End Get
        End Property

        Public Overloads Function IndexOf(name As String) As Integer
            For i = 0 To Count - 1
                If Items(i).Name = name Then Return i
            Next
            Return -1
        End Function

        Public Overloads Function Add(name As String) As T
            Dim e As New T
            e.Name = name
            Add(e)
            Return e
        End Function

        Public Function IsUniqueName(name As String) As Boolean
            Return IndexOf(name) < 0
        End Function

        Public ReadOnly Property NextUniqueName As String
            Get
                Dim i = 1
                Do Until IsUniqueName(GetType(T).Name & i)
                    i += 1
                Loop
                Return GetType(T).Name & i
            End Get
        End Property
    End Class

    Public Class Cursor
        ''' <summary>
        ''' These are stored only: this stub draws no cursor and ignores user selection, unlike the
        ''' library, where they let the user place a cursor or select a range with the mouse.
        ''' </summary>
        Public Property IsUserEnabled As Boolean
        Public Property IsUserSelectionEnabled As Boolean
    End Class

    Public Class ChartArea3DStyle
        ''' <summary>
        ''' Stored only: every area is drawn flat here, unlike the library, which draws the area in
        ''' 3D when this is true.
        ''' </summary>
        Public Property Enable3D As Boolean
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public ReadOnly Property CursorX As New Cursor
        Public ReadOnly Property CursorY As New Cursor
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
    End Class

    ''' <summary>
    ''' Any legend in Legends turns on a single legend box drawn at the right; its name and each
    ''' series' Legend property are ignored, unlike the library, which puts each series in the
    ''' legend it names.
    ''' </summary>
    Public Class Legend
        Inherits ChartNamedElement
    End Class

    Public Class Title
        Inherits ChartNamedElement
        Public Property Text As String = ""
        Public Property Docking As Docking = Docking.Top
        Public Property ForeColor As Color = Color.Black
        Public Property Font As Font = New Font(FontFamily.GenericSansSerif, 9.0F)
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double() = {0.0}
        Public Property IsEmpty As Boolean
        Public Property AxisLabel As String = ""

        Public Sub New()
        End Sub

        Public Sub New(xValue As Double, yValue As Double)
            Me.XValue = xValue
            YValues = {yValue}
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits ObjectModel.Collection(Of DataPoint)

        Public Overloads Function Add(ParamArray y As Double()) As DataPoint
            Dim p As New DataPoint With {.YValues = If(y.Length = 0, {0.0}, y)}
            Add(p)
            Return p
        End Function

        ' A numeric x sets XValue; any other x becomes the point's axis label.
        ' A y that is not numeric gives an empty point.
        Public Function AddXY(xValue As Object, yValue As Object) As Integer
            Dim p As New DataPoint
            If IsNumeric(xValue) Then
                p.XValue = CDbl(xValue)
            ElseIf xValue IsNot Nothing AndAlso Not IsDBNull(xValue) Then
                p.AxisLabel = xValue.ToString()
            End If
            If IsNumeric(yValue) Then p.YValues = {CDbl(yValue)} Else p.IsEmpty = True
            Add(p)
            Return Count - 1
        End Function

        Public Function AddY(yValue As Object) As Integer
            Return AddXY(Nothing, yValue)
        End Function
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Public ReadOnly Property Points As New DataPointCollection
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property Enabled As Boolean = True
        Public Property IsVisibleInLegend As Boolean = True
        Public Property AxisLabel As String = ""
        Public Property Color As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderWidth As Integer = 1
        Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property BackHatchStyle As ChartHatchStyle = ChartHatchStyle.None
        Public Property Palette As ChartColorPalette = ChartColorPalette.None
        Public Property Font As Font = New Font(FontFamily.GenericSansSerif, 8.0F)
        Public Property MarkerStyle As MarkerStyle = MarkerStyle.None
        Public Property MarkerSize As Integer = 5
        Public Property MarkerStep As Integer = 1
        Public Property MarkerColor As Color = Color.Empty
        Public Property MarkerBorderColor As Color = Color.Empty
        Public Property MarkerBorderWidth As Integer = 1
    End Class

    Public Class HitTestResult
        Public Property ChartElementType As ChartElementType = ChartElementType.Nothing
        Public Property ChartArea As ChartArea
        Public Property Series As Series
        Public Property PointIndex As Integer = -1
    End Class

    Public Class ToolTipEventArgs
        Inherits EventArgs
        Public ReadOnly Property X As Integer
        Public ReadOnly Property Y As Integer
        Public ReadOnly Property HitTestResult As HitTestResult
        Public Property Text As String = ""

        Public Sub New(x As Integer, y As Integer, result As HitTestResult)
            Me.X = x
            Me.Y = y
            HitTestResult = result
        End Sub
    End Class

    ' Prints the chart through a PrintDocument, as a picture the size of the page margins (Mono's
    ' printer surface places text at other coordinates than lines). Each print or preview
    ' starts from the printer's own controller: Mono's print and preview dialogs leave theirs on the
    ' document.
    Public Class PrintingManager
        Public ReadOnly Property PrintDocument As New PrintDocument

        Friend Sub New(chart As Chart)
            AddHandler PrintDocument.PrintPage,
                Sub(s, e)
                    Using bm = chart.ToBitmap(e.MarginBounds.Size)
                        e.Graphics.DrawImage(bm, e.MarginBounds)
                    End Using
                End Sub
        End Sub

        Public Sub Print(showPrintDialog As Boolean)
            PrintDocument.PrintController = New StandardPrintController
            If showPrintDialog Then
                Using d As New PrintDialog With {.Document = PrintDocument}
                    If d.ShowDialog() <> DialogResult.OK Then Return
                End Using
            End If
            PrintDocument.Print()
        End Sub

        Public Sub PrintPreview()
            PrintDocument.PrintController = New StandardPrintController
            Using d As New PrintPreviewDialog With {.Document = PrintDocument}
                d.ShowDialog()
            End Using
        End Sub

        Public Sub PageSetup()
            Using d As New PageSetupDialog With {.Document = PrintDocument}
                d.ShowDialog()
            End Using
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New ChartNamedElementCollection(Of ChartArea)
        Public ReadOnly Property Series As New ChartNamedElementCollection(Of Series)
        Public ReadOnly Property Legends As New ChartNamedElementCollection(Of Legend)
        Public ReadOnly Property Titles As New ChartNamedElementCollection(Of Title)
        Public ReadOnly Property Printing As PrintingManager
        ''' <summary>
        ''' Stored only: OnPaint always catches rendering errors and draws their message in red,
        ''' unlike the library, where this property decides whether non-critical exceptions are
        ''' suppressed.
        ''' </summary>
        Public Property SuppressExceptions As Boolean

        Public Event GetToolTipText As EventHandler(Of ToolTipEventArgs)

        Private ReadOnly hits As New List(Of Tuple(Of Series, Integer, ChartArea, RectangleF))
        Private ReadOnly plots As New List(Of Tuple(Of ChartArea, RectangleF))
        Private tip As ToolTip
        Private tipText As String = ""
        Private lastState As String = ""

        Private Shared ReadOnly BaseColors As Color() = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen, Color.Crimson,
            Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.SaddleBrown, Color.HotPink, Color.SlateGray}

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
            Printing = New PrintingManager(Me)
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit do nothing here, unlike the library, where they bracket the
        ''' designer's initialization of the chart.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Callers change series, points and titles through plain properties, so the chart
        ' compares a summary of its contents whenever the application goes idle and redraws if it changed.
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            AddHandler Application.Idle, AddressOf CheckChanged
        End Sub

        Protected Overrides Sub OnHandleDestroyed(e As EventArgs)
            RemoveHandler Application.Idle, AddressOf CheckChanged
            MyBase.OnHandleDestroyed(e)
        End Sub

        Private Sub CheckChanged(sender As Object, e As EventArgs)
            Dim sb As New Text.StringBuilder
            Dim all As New List(Of Object)
            all.AddRange(ChartAreas) : all.AddRange(Series) : all.AddRange(Legends) : all.AddRange(Titles)
            For Each o In all
                sb.Append(o.GetType().Name).Append(";")
                For Each p In o.GetType().GetProperties()
                    If p.GetIndexParameters().Length = 0 Then sb.Append(p.GetValue(o, Nothing)).Append(";")
                Next
                Dim s = TryCast(o, Series)
                If s IsNot Nothing Then
                    Dim sum As Double = 0
                    For i = 0 To s.Points.Count - 1
                        Dim dp = s.Points(i)
                        sum += (i + 1) * (dp.XValue + 1.37 * Y0(dp)) + If(dp.IsEmpty, 0.5, 0)
                    Next
                    sb.Append(s.Points.Count).Append(";").Append(sum).Append(";")
                End If
            Next
            Dim state = sb.ToString()
            If state <> lastState Then
                lastState = state
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Try
                Render(e.Graphics, ClientRectangle, True)
            Catch ex As Exception
                e.Graphics.DrawString(ex.Message, Font, Brushes.Red, 5, 5)
            End Try
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim args As New ToolTipEventArgs(e.X, e.Y, HitTest(e.X, e.Y))
            RaiseEvent GetToolTipText(Me, args)
            Dim text = If(args.Text, "")
            If text = tipText Then Return
            tipText = text
            If tip Is Nothing Then tip = New ToolTip
            If text = "" Then tip.Hide(Me) Else tip.Show(text, Me, e.X + 12, e.Y + 12)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso tip IsNot Nothing Then tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>
        ''' This returns only data points, plot areas or Nothing, taken from rectangles recorded at
        ''' the last on-screen paint, unlike the library, which also reports axes, gridlines,
        ''' titles, legend items and other elements.
        ''' </summary>
        Public Function HitTest(x As Integer, y As Integer) As HitTestResult
            Dim r As New HitTestResult
            For i = hits.Count - 1 To 0 Step -1
                Dim h = hits(i)
                If h.Item4.Contains(x, y) AndAlso h.Item2 < h.Item1.Points.Count Then
                    r.ChartElementType = ChartElementType.DataPoint
                    r.Series = h.Item1
                    r.PointIndex = h.Item2
                    r.ChartArea = h.Item3
                    Return r
                End If
            Next
            For Each p In plots
                If p.Item2.Contains(x, y) Then
                    r.ChartElementType = ChartElementType.PlotArea
                    r.ChartArea = p.Item1
                    Return r
                End If
            Next
            Return r
        End Function

        Public Sub SaveImage(imageFileName As String, format As ChartImageFormat)
            Using bmp = ToBitmap()
                bmp.Save(imageFileName, ImageFormatOf(format))
            End Using
        End Sub

        Public Sub SaveImage(imageStream As IO.Stream, format As ChartImageFormat)
            Using bmp = ToBitmap()
                bmp.Save(imageStream, ImageFormatOf(format))
            End Using
        End Sub

        Private Function ToBitmap() As Bitmap
            Return ToBitmap(New Size(If(Width > 0, Width, 800), If(Height > 0, Height, 600)))
        End Function

        Friend Function ToBitmap(size As Size) As Bitmap
            Dim bmp As New Bitmap(size.Width, size.Height)
            Using g = Graphics.FromImage(bmp)
                Render(g, New Rectangle(Point.Empty, size), False)
            End Using
            Return bmp
        End Function

        ' Emf has no encoder in System.Drawing, so it is written as Png.
        Private Shared Function ImageFormatOf(format As ChartImageFormat) As ImageFormat
            Select Case format
                Case ChartImageFormat.Jpeg : Return ImageFormat.Jpeg
                Case ChartImageFormat.Bmp : Return ImageFormat.Bmp
                Case ChartImageFormat.Gif : Return ImageFormat.Gif
                Case ChartImageFormat.Tiff : Return ImageFormat.Tiff
                Case Else : Return ImageFormat.Png
            End Select
        End Function

        ''' <summary>
        ''' Only the first Y value is used for scaling and drawing. The extra Y values of stock,
        ''' candlestick, range, error bar and bubble points, which the library draws, are ignored.
        ''' </summary>
        Private Shared Function Y0(p As DataPoint) As Double
            Return If(p.YValues Is Nothing OrElse p.YValues.Length = 0, 0.0, p.YValues(0))
        End Function

        Private Shared Function Finite(v As Double) As Boolean
            Return Not Double.IsNaN(v) AndAlso Not Double.IsInfinity(v)
        End Function

        ' 0 line, 1 points, 2 columns, 3 filled area.
        Private Shared Function Kind(t As SeriesChartType) As Integer
            Select Case t
                Case SeriesChartType.Line, SeriesChartType.FastLine, SeriesChartType.Spline, SeriesChartType.StepLine,
                     SeriesChartType.Kagi, SeriesChartType.Polar, SeriesChartType.Radar
                    ' Polar and Radar are drawn as ordinary lines over x and y axes, unlike the
                    ' library, which draws them on circular axes.
                    Return 0
                ' Bubble points are drawn as plain markers with no size taken from a second Y
                ' value, unlike the library.
                Case SeriesChartType.Point, SeriesChartType.FastPoint, SeriesChartType.Bubble
                    Return 1
                ' Stacked area types are drawn as ordinary areas laid over each other, with no
                ' stacking or scaling to 100%, unlike the library.
                Case SeriesChartType.Area, SeriesChartType.SplineArea, SeriesChartType.SplineRange,
                     SeriesChartType.StackedArea, SeriesChartType.StackedArea100
                    Return 3
                ' Everything else, including Bar, StackedColumn, Pie, Doughnut, Funnel, Pyramid,
                ' Stock and Candlestick, is drawn as vertical columns side by side. The library
                ' instead draws horizontal bars, stacks, pie slices and each type's other forms.
                Case Else
                    Return 2
            End Select
        End Function

        Private Function SeriesColor(s As Series) As Color
            If Not s.Color.IsEmpty Then Return s.Color
            Dim i = Math.Max(0, Series.IndexOf(s)) + CInt(s.Palette)
            Select Case s.Palette
                Case ChartColorPalette.Grayscale
                    Dim v = 40 + (i * 37) Mod 160
                    Return Color.FromArgb(v, v, v)
                Case ChartColorPalette.SemiTransparent
                    Return Color.FromArgb(128, BaseColors(i Mod BaseColors.Length))
            End Select
            ' Palettes other than Grayscale and SemiTransparent only shift the starting point in
            ' one fixed list of ten colours, unlike the library, where each palette has its own
            ' colour set.
            Return BaseColors(i Mod BaseColors.Length)
        End Function

        ' X is the point's index (from 1) when every point of the series has XValue 0.
        Private Shared Function Indexed(s As Series) As Boolean
            Return s.Points.All(Function(p) p.XValue = 0)
        End Function

        Private Shared Function NiceStep(raw As Double) As Double
            Dim m = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            For Each f In {1.0, 2.0, 5.0}
                If f * m >= raw Then Return f * m
            Next
            Return 10 * m
        End Function

        Friend Sub Render(g As Graphics, bounds As Rectangle, record As Boolean)
            If record Then hits.Clear() : plots.Clear()
            g.SmoothingMode = SmoothingMode.AntiAlias
            Using bg As New SolidBrush(If(BackColor.A = 255, BackColor, Color.White))
                g.FillRectangle(bg, bounds)
            End Using
            Dim r As RectangleF = bounds
            r.Inflate(-5, -5)
            For Each t In Titles
                If String.IsNullOrEmpty(t.Text) Then Continue For
                Dim sz = g.MeasureString(t.Text, t.Font)
                Using br As New SolidBrush(t.ForeColor)
                    Select Case t.Docking
                        Case Docking.Top
                            g.DrawString(t.Text, t.Font, br, r.X + (r.Width - sz.Width) / 2, r.Y)
                            r.Y += sz.Height : r.Height -= sz.Height
                        Case Docking.Bottom
                            r.Height -= sz.Height
                            g.DrawString(t.Text, t.Font, br, r.X + (r.Width - sz.Width) / 2, r.Bottom)
                        Case Else
                            Dim st = g.Save()
                            If t.Docking = Docking.Left Then
                                g.TranslateTransform(r.X, r.Y + (r.Height + sz.Width) / 2)
                                g.RotateTransform(-90)
                                r.X += sz.Height
                            Else
                                g.TranslateTransform(r.Right, r.Y + (r.Height - sz.Width) / 2)
                                g.RotateTransform(90)
                            End If
                            r.Width -= sz.Height
                            g.DrawString(t.Text, t.Font, br, 0, 0)
                            g.Restore(st)
                    End Select
                End Using
            Next

            Dim shown = Series.Where(Function(s) s.Enabled AndAlso s.IsVisibleInLegend).ToList()
            If Legends.Count > 0 AndAlso shown.Count > 0 Then
                Dim lh = Font.GetHeight(g) + 4
                Dim lw = shown.Max(Function(s) g.MeasureString(s.Name, Font).Width) + 30
                Dim lr As New RectangleF(r.Right - lw, r.Y + 10, lw, lh * shown.Count + 4)
                g.DrawRectangle(Pens.Gray, lr.X, lr.Y, lr.Width, lr.Height)
                Using fg As New SolidBrush(ForeColor)
                    For i = 0 To shown.Count - 1
                        Dim y = lr.Y + 2 + i * lh
                        Using br As New SolidBrush(SeriesColor(shown(i)))
                            g.FillRectangle(br, lr.X + 4, y + 3, 16, lh - 8)
                        End Using
                        g.DrawString(shown(i).Name, Font, fg, lr.X + 24, y + 1)
                    Next
                End Using
                r.Width -= lw + 5
            End If

            Dim n = ChartAreas.Count
            For i = 0 To n - 1
                DrawArea(g, ChartAreas(i), New RectangleF(r.X, r.Y + i * r.Height / n, r.Width, r.Height / n), record)
            Next
        End Sub

        Private Sub DrawArea(g As Graphics, a As ChartArea, box As RectangleF, record As Boolean)
            Dim list = Series.Where(Function(s) s.Enabled AndAlso (s.ChartArea = a.Name OrElse
                (a Is ChartAreas(0) AndAlso ChartAreas.IndexOf(s.ChartArea) < 0))).ToList()
            Dim xmin = Double.MaxValue, xmax = Double.MinValue, ymin = Double.MaxValue, ymax = Double.MinValue
            Dim maxCount = 0
            For Each s In list
                Dim ix = Indexed(s)
                maxCount = Math.Max(maxCount, s.Points.Count)
                For i = 0 To s.Points.Count - 1
                    Dim x = If(ix, i + 1, s.Points(i).XValue), y = Y0(s.Points(i))
                    If s.Points(i).IsEmpty OrElse Not Finite(x) OrElse Not Finite(y) Then Continue For
                    xmin = Math.Min(xmin, x) : xmax = Math.Max(xmax, x)
                    ymin = Math.Min(ymin, y) : ymax = Math.Max(ymax, y)
                Next
            Next
            If xmin > xmax Then xmin = 0 : xmax = 1 : ymin = 0 : ymax = 1
            Dim columns = list.Where(Function(s) Kind(s.ChartType) = 2).ToList()
            If list.Any(Function(s) Kind(s.ChartType) >= 2) Then ymin = Math.Min(ymin, 0) : ymax = Math.Max(ymax, 0)
            Dim slot = If(maxCount > 1, (xmax - xmin) / (maxCount - 1), 1.0)
            If slot <= 0 Then slot = 1
            If columns.Count > 0 OrElse list.Any(AddressOf Indexed) Then xmin -= slot / 2 : xmax += slot / 2
            If xmax - xmin <= 0 Then xmin -= 1 : xmax += 1
            If ymax - ymin <= 0 Then ymin -= 1 : ymax += 1
            Dim ystep = NiceStep((ymax - ymin) / 5)
            ymin = Math.Floor(ymin / ystep) * ystep : ymax = Math.Ceiling(ymax / ystep) * ystep
            Dim xstep = NiceStep((xmax - xmin) / 6)

            Dim fh = Font.GetHeight(g)
            Dim ylabels As New List(Of Double)
            For k = 0 To CInt(Math.Round((ymax - ymin) / ystep))
                ylabels.Add(ymin + k * ystep)
            Next
            Dim lw = ylabels.Max(Function(v) g.MeasureString(v.ToString("G6"), Font).Width) + 6
            Dim caption = list.Select(Function(s) s.AxisLabel).FirstOrDefault(Function(t) Not String.IsNullOrEmpty(t))
            Dim p As New RectangleF(box.X + lw, box.Y + fh / 2, box.Width - lw - 10, box.Height - fh * If(caption Is Nothing, 2, 3) - 6)
            If p.Width < 10 OrElse p.Height < 10 Then Return
            If record Then plots.Add(Tuple.Create(a, p))
            Dim fx = Function(v As Double) CSng(p.X + (v - xmin) / (xmax - xmin) * p.Width)
            Dim fy = Function(v As Double) CSng(p.Bottom - (v - ymin) / (ymax - ymin) * p.Height)

            Using fg As New SolidBrush(ForeColor), grid As New Pen(Color.Gainsboro)
                For Each v In ylabels
                    Dim y = fy(v), t = v.ToString("G6")
                    g.DrawLine(grid, p.X, y, p.Right, y)
                    g.DrawString(t, Font, fg, p.X - g.MeasureString(t, Font).Width - 3, y - fh / 2)
                Next
                Dim labelled = list.FirstOrDefault(Function(s) Indexed(s) AndAlso s.Points.Any(Function(q) q.AxisLabel <> ""))
                Dim xticks As New List(Of Tuple(Of Double, String))
                If labelled IsNot Nothing Then
                    For i = 0 To labelled.Points.Count - 1
                        xticks.Add(Tuple.Create(i + 1.0, labelled.Points(i).AxisLabel))
                    Next
                Else
                    Dim x0 = Math.Ceiling(xmin / xstep) * xstep
                    For k = 0 To Math.Min(50, CInt(Math.Floor((xmax - x0) / xstep + 0.001)))
                        xticks.Add(Tuple.Create(x0 + k * xstep, (x0 + k * xstep).ToString("G6")))
                    Next
                End If
                For Each xt In xticks
                    Dim x = fx(xt.Item1)
                    g.DrawLine(grid, x, p.Y, x, p.Bottom)
                    g.DrawString(xt.Item2, Font, fg, x - g.MeasureString(xt.Item2, Font).Width / 2, p.Bottom + 3)
                Next
                If caption IsNot Nothing Then
                    g.DrawString(caption, Font, fg, p.X + (p.Width - g.MeasureString(caption, Font).Width) / 2, p.Bottom + fh + 5)
                End If
                g.DrawLine(Pens.Black, p.X, p.Y, p.X, p.Bottom)
                g.DrawLine(Pens.Black, p.X, p.Bottom, p.Right, p.Bottom)
            End Using

            Dim baseY = fy(Math.Max(ymin, Math.Min(0, ymax)))
            Dim slotPx = CSng(slot / (xmax - xmin) * p.Width)
            Dim st = g.Save()
            g.SetClip(RectangleF.Inflate(p, 6, 6))
            For Each s In list
                Dim c = SeriesColor(s), k = Kind(s.ChartType), ix = Indexed(s)
                Dim pts As New List(Of PointF), idx As New List(Of Integer)
                For i = 0 To s.Points.Count - 1
                    Dim x = If(ix, i + 1, s.Points(i).XValue), y = Y0(s.Points(i))
                    If s.Points(i).IsEmpty OrElse Not Finite(x) OrElse Not Finite(y) Then Continue For
                    pts.Add(New PointF(fx(x), fy(y)))
                    idx.Add(i)
                Next
                Using pen As New Pen(If(k >= 2 AndAlso Not s.BorderColor.IsEmpty, s.BorderColor, c), Math.Max(1, s.BorderWidth)),
                      br As Brush = If(s.BackHatchStyle = ChartHatchStyle.None, New SolidBrush(If(k = 3, Color.FromArgb(Math.Min(CInt(c.A), 170), c), c)),
                                       New HatchBrush(CType([Enum].Parse(GetType(HatchStyle), s.BackHatchStyle.ToString()), HatchStyle), c, Color.Transparent))
                    If s.BorderDashStyle <> ChartDashStyle.NotSet Then pen.DashStyle = CType([Enum].Parse(GetType(DashStyle), s.BorderDashStyle.ToString()), DashStyle)
                    If k = 0 AndAlso pts.Count > 1 Then
                        ' StepLine is drawn as straight segments between points rather than as
                        ' steps, unlike the library.
                        If s.ChartType = SeriesChartType.Spline Then g.DrawCurve(pen, pts.ToArray()) Else g.DrawLines(pen, pts.ToArray())
                    ElseIf k = 3 AndAlso pts.Count > 1 Then
                        Dim poly As New List(Of PointF) From {New PointF(pts(0).X, baseY)}
                        poly.AddRange(pts)
                        poly.Add(New PointF(pts(pts.Count - 1).X, baseY))
                        g.FillPolygon(br, poly.ToArray())
                        g.DrawLines(pen, pts.ToArray())
                    End If
                    For j = 0 To pts.Count - 1
                        Dim hr = New RectangleF(pts(j).X - 5, pts(j).Y - 5, 10, 10)
                        If k = 2 Then
                            Dim w = slotPx * 0.8F / columns.Count
                            hr = New RectangleF(pts(j).X - slotPx * 0.4F + columns.IndexOf(s) * w, Math.Min(pts(j).Y, baseY), w, Math.Max(1, Math.Abs(pts(j).Y - baseY)))
                            g.FillRectangle(br, hr)
                            If Not s.BorderColor.IsEmpty Then g.DrawRectangle(pen, hr.X, hr.Y, hr.Width, hr.Height)
                            pts(j) = New PointF(hr.X + w / 2, pts(j).Y)
                        End If
                        If record Then hits.Add(Tuple.Create(s, idx(j), a, hr))
                    Next
                End Using
                Dim ms = If(s.MarkerStyle = MarkerStyle.None AndAlso k = 1, MarkerStyle.Circle, s.MarkerStyle)
                If ms <> MarkerStyle.None Then
                    For j = 0 To pts.Count - 1 Step Math.Max(1, s.MarkerStep)
                        DrawMarker(g, ms, pts(j), Math.Max(2, s.MarkerSize), If(s.MarkerColor.IsEmpty, c, s.MarkerColor),
                                   s.MarkerBorderColor, s.MarkerBorderWidth)
                    Next
                End If
            Next
            g.Restore(st)
        End Sub

        Private Shared Sub DrawMarker(g As Graphics, style As MarkerStyle, pt As PointF, size As Integer, fill As Color, border As Color, bw As Integer)
            Dim h = size / 2.0F
            Dim shape As PointF() = Nothing
            Select Case style
                Case MarkerStyle.Square : shape = Star(pt, h * 1.41, 4, 0, Math.PI / 4)
                Case MarkerStyle.Diamond : shape = Star(pt, h * 1.2, 4, 0, 0)
                Case MarkerStyle.Triangle : shape = Star(pt, h * 1.2, 3, 0, 0)
                Case MarkerStyle.Cross : shape = Star(pt, h * 1.2, 4, 0.3, 0)
                Case MarkerStyle.Star4 : shape = Star(pt, h * 1.3, 4, 0.4, 0)
                Case MarkerStyle.Star5 : shape = Star(pt, h * 1.3, 5, 0.45, 0)
                Case MarkerStyle.Star6 : shape = Star(pt, h * 1.3, 6, 0.5, 0)
                Case MarkerStyle.Star10 : shape = Star(pt, h * 1.3, 10, 0.6, 0)
            End Select
            Using br As New SolidBrush(fill), pen As New Pen(If(border.IsEmpty, fill, border), Math.Max(1, bw))
                If shape Is Nothing Then
                    g.FillEllipse(br, pt.X - h, pt.Y - h, size, size)
                    If Not border.IsEmpty Then g.DrawEllipse(pen, pt.X - h, pt.Y - h, size, size)
                Else
                    g.FillPolygon(br, shape)
                    If Not border.IsEmpty Then g.DrawPolygon(pen, shape)
                End If
            End Using
        End Sub

        ' A regular polygon of n corners, or a star of n points when inner (the inner radius ratio) is above 0.
        Private Shared Function Star(c As PointF, r As Double, n As Integer, inner As Double, rot As Double) As PointF()
            Dim m = If(inner > 0, 2 * n, n)
            Dim a(m - 1) As PointF
            For i = 0 To m - 1
                Dim rr = If(inner > 0 AndAlso i Mod 2 = 1, r * inner, r)
                Dim ang = rot + i * 2 * Math.PI / m
                a(i) = New PointF(CSng(c.X + rr * Math.Sin(ang)), CSng(c.Y - rr * Math.Cos(ang)))
            Next
            Return a
        End Function
    End Class

End Namespace
