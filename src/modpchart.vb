' Builds a hover-driven menu under the main form's series data menu item that lets the user
' restyle one series of PChart1 at a time. seriespresent lists each series by name. Hovering a
' name stores it in scurrentselectedseries and, on the first hover, attaches a six-entry submenu.
' Hovering a submenu entry rebuilds its list of chart types, hatch styles, border dash styles or
' palettes and wires each item to a matching click handler, which maps the clicked item's text to
' an enum member and writes it to the series named in scurrentselectedseries. That shared field is
' the only link between hover and click, so seriespresent must run before any of the other
' handlers can be reached.
Imports System.Windows.Forms.DataVisualization.Charting

Module modpchart

    ''' <summary>
    ''' Name of the series that every handler in this module edits. seriespresenthover_hover
    ''' overwrites it with the hovered menu item's text, so it holds the last series name hovered,
    ''' not the series whose submenu item is clicked. Until the first hover it is "series_0", and
    ''' the handlers look up exactly that name in PChart1.Series.
    ''' </summary>
    Public scurrentselectedseries As String = "series_0"
    Public xgraphxvaluept As Double = 0
    Public ygraphxvaluept As Double = 0
    Public strgraphseriesname As String = ""
    Public igraphptindexselected As String = 0
    Public strgraphchartname As String = ""

    ''' <summary>
    ''' Empties the series data drop-down and then attaches charttype_Click to each item the
    ''' drop-down holds at that point. seriespresent later refills the same drop-down with series
    ''' names and hooks MouseHover instead.
    ''' </summary>
    Sub seriestype()
        '-----Assigning over series to the charts
        Dim intseriesindex As Integer = 0
        MainForm.DefInstance.SeriesdataToolStripMenuItem.DropDownItems.Clear()
        For intseriesindex = 0 To MainForm.DefInstance.SeriesdataToolStripMenuItem.DropDownItems.Count - 1
            ' charttype_Click reads the item's Text, so a hooked item changes the chart type only
            ' if its text is one of the chart type names that handler tests.
            AddHandler MainForm.DefInstance.SeriesdataToolStripMenuItem.DropDownItems(intseriesindex).Click, AddressOf charttype_Click
        Next
    End Sub
    ''chart-chart type
    Sub charttype_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Sets ChartType on the selected series from the clicked item's text. The text is compared
        ' whole with 31 names, each spelled like the SeriesChartType member it selects. For
        ' example, clicking "SplineArea" sets SeriesChartType.SplineArea on the series named in
        ' scurrentselectedseries. Text that matches none of the names falls through every branch
        ' and leaves the chart untouched.
        Try
            ' sender is typed Object, so .text is resolved by late binding at run time from the
            ' ToolStrip item the handler is attached to. A sender without a Text member raises an
            ' error here, and the outer Catch reports it.
            Dim menuclicked As String = sender.text.ToString

            If (menuclicked = "Area") Then
                Try
                    ' Each branch has its own Try, so a failure such as PChart1.Series holding no
                    ' series with the stored name goes to genfunctions.programissue, with the
                    ' handler name as context, instead of leaving the click event. The handler
                    ' then returns normally and the series keeps its previous type.
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Area
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "Bar") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Bar
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "BoxPlot") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.BoxPlot
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try

            ElseIf (menuclicked = "Bubble") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Bubble
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "Candlestick") Then

                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Candlestick
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "Column") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Column
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try

            ElseIf (menuclicked = "Doughnut") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Doughnut
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "ErrorBar") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.ErrorBar
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "FastLine") Then
                Try
                    ' FastLine and FastPoint are separate SeriesChartType members from Line and
                    ' Point; each name here selects only its own member.
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "FastPoint") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.FastPoint
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "Funnel") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Funnel
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "Kagi") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Kagi
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "Line") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Line
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "Pie") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Pie
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "Point") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Point
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "PointAndFigure") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.PointAndFigure
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "Polar") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Polar
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "Pyramid") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Pyramid
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "Radar") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Radar
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "RangeColumn") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.RangeColumn
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "RangeBar") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.RangeBar
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "Renko") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Renko
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "Spline") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Spline
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "SplineArea") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.SplineArea
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "SplineRange") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.SplineRange
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try

            ElseIf (menuclicked = "StackedArea") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.StackedArea
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try

            ElseIf (menuclicked = "StackedArea100") Then
                ' Names are compared whole, so the order of branches does not matter:
                ' "StackedArea" takes the earlier branch and "StackedArea100" reaches this one,
                ' even though one name starts with the other.
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.StackedArea100
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try

            ElseIf (menuclicked = "StackedColumn") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try

            ElseIf (menuclicked = "StepLine") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.StepLine
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try


            ElseIf (menuclicked = "Stock") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.Stock
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try
            ElseIf (menuclicked = "ThreeLineBreak") Then
                Try
                    MainForm.DefInstance.PChart1.Series(scurrentselectedseries).ChartType = DataVisualization.Charting.SeriesChartType.ThreeLineBreak
                Catch ex As Exception
                    genfunctions.programissue(ex.Message.ToString, "charttype_Click")
                End Try


            End If
        Catch ex As Exception
            ' Catches failures outside the per-type Try blocks, chiefly reading Text from the
            ' sender, and reports them under the same handler name.
            genfunctions.programissue(ex.Message.ToString, "charttype_Click")
        End Try
    End Sub
    '----------------
    ' Hatch type.

    Sub hatchtype_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Sets BackHatchStyle on the selected series from the clicked item's text. The text is
        ' compared with 55 names that are spelled like the ChartHatchStyle members; for example,
        ' "Percent25" gives ChartHatchStyle.Percent25. Text that matches nothing leaves the series
        ' unchanged.
        Dim strhatchtype As String = sender.text.ToString
        ' Unlike charttype_Click, nothing in this handler catches exceptions. A sender without
        ' Text, or a series name that PChart1 does not hold, raises an exception out of the click
        ' event, and no style is changed.
        If strhatchtype = "BackwardDiagonal" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.BackwardDiagonal
        ElseIf strhatchtype = "Cross" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Cross
        ElseIf strhatchtype = "DarkDownwardDiagonal" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.DarkDownwardDiagonal
        ElseIf strhatchtype = "DarkHorizontal" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.DarkHorizontal
        ElseIf strhatchtype = "DarkUpwardDiagonal" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.DarkUpwardDiagonal
        ElseIf strhatchtype = "DarkVertical" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.DarkVertical
        ElseIf strhatchtype = "DashedDownwardDiagonal" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.DashedDownwardDiagonal
        ElseIf strhatchtype = "DashedHorizontal" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.DashedHorizontal
        ElseIf strhatchtype = "DashedUpwardDiagonal" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.DashedUpwardDiagonal
        ElseIf strhatchtype = "DashedVertical" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.DashedVertical
        ElseIf strhatchtype = "DiagonalBrick" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.DiagonalBrick
        ElseIf strhatchtype = "DiagonalCross" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.DiagonalCross
        ElseIf strhatchtype = "Divot" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Divot
        ElseIf strhatchtype = "DottedDiamond" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.DottedDiamond
        ElseIf strhatchtype = "DottedGrid" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.DottedGrid
        ElseIf strhatchtype = "ForwardDiagonal" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.ForwardDiagonal
        ElseIf strhatchtype = "Horizontal" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Horizontal
        ElseIf strhatchtype = "HorizontalBrick" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.HorizontalBrick
        ElseIf strhatchtype = "LargeCheckerBoard" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.LargeCheckerBoard
        ElseIf strhatchtype = "LargeConfetti" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.LargeConfetti
        ElseIf strhatchtype = "LargeGrid" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.LargeGrid
        ElseIf strhatchtype = "LightDownwardDiagonal" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.LightDownwardDiagonal
        ElseIf strhatchtype = "LightHorizontal" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.LightHorizontal
        ElseIf strhatchtype = "LightUpwardDiagonal" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.LightUpwardDiagonal
        ElseIf strhatchtype = "LightVertical" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.LightVertical
        ElseIf strhatchtype = "NarrowHorizontal" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.NarrowHorizontal
        ElseIf strhatchtype = "NarrowVertical" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.NarrowVertical
        ElseIf strhatchtype = "None" Then
            ' Choosing "None" sets the series back to no hatch pattern, which is how the menu
            ' undoes an earlier hatch choice.
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.None
        ElseIf strhatchtype = "OutlinedDiamond" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.OutlinedDiamond
        ElseIf strhatchtype = "Percent05" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Percent05
        ElseIf strhatchtype = "Percent10" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Percent10
        ElseIf strhatchtype = "Percent20" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Percent20
        ElseIf strhatchtype = "Percent25" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Percent25
        ElseIf strhatchtype = "Percent30" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Percent30
        ElseIf strhatchtype = "Percent40" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Percent40
        ElseIf strhatchtype = "Percent50" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Percent50
        ElseIf strhatchtype = "Percent60" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Percent60
        ElseIf strhatchtype = "Percent70" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Percent70
        ElseIf strhatchtype = "Percent75" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Percent75
        ElseIf strhatchtype = "Percent80" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Percent80
        ElseIf strhatchtype = "Percent90" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Percent90
        ElseIf strhatchtype = "Plaid" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Plaid
        ElseIf strhatchtype = "Shingle" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Shingle
        ElseIf strhatchtype = "SmallCheckerBoard" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.SmallCheckerBoard
        ElseIf strhatchtype = "SmallConfetti" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.SmallConfetti
        ElseIf strhatchtype = "SmallGrid" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.SmallGrid
        ElseIf strhatchtype = "SolidDiamond" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.SolidDiamond
        ElseIf strhatchtype = "Sphere" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Sphere
        ElseIf strhatchtype = "Trellis" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Trellis
        ElseIf strhatchtype = "Vertical" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Vertical
        ElseIf strhatchtype = "Wave" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Wave
        ElseIf strhatchtype = "Weave" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.Weave
        ElseIf strhatchtype = "WideDownwardDiagonal" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.WideDownwardDiagonal
        ElseIf strhatchtype = "WideUpwardDiagonal" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.WideUpwardDiagonal
        ElseIf strhatchtype = "ZigZag" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BackHatchStyle = DataVisualization.Charting.ChartHatchStyle.ZigZag
        End If


    End Sub
    '-----------
    Sub seriespresent()
        ''Command -1---->loading the series command into drop down menu
        Dim intseriesindex As Integer = 0
        ' Rebuilds the series data drop-down from scratch. It clears the drop-down, adds one item
        ' per series of PChart1 in collection order with the series name as its text, then hooks
        ' each item's MouseHover to seriespresenthover_hover. Item text is set only here, so this
        ' must run again after series are added, removed or renamed, or the menu will offer stale
        ' names.
        Dim intmenuindex As Integer = 0
        ' Clearing first keeps repeated calls from listing a series twice. The cleared items are
        ' dropped together with the MouseHover handlers attached to them, so handlers do not pile
        ' up.
        MainForm.DefInstance.SeriesdataToolStripMenuItem.DropDownItems.Clear()
        For intseriesindex = 0 To MainForm.DefInstance.PChart1.Series.Count - 1
            ' Example: with series "series_0" and "series_1", the drop-down gets two items with
            ' exactly those texts, and those texts are what scurrentselectedseries later receives.
            ' Zero series leaves the drop-down empty.
            MainForm.DefInstance.SeriesdataToolStripMenuItem.DropDownItems.Add(MainForm.DefInstance.PChart1.Series.Item(intseriesindex).Name.ToString())
        Next

        'Command -2---> loading over commands to each menu item
        For intmenuindex = 0 To MainForm.DefInstance.SeriesdataToolStripMenuItem.DropDownItems.Count - 1
            ' Hover, not click, selects a series and opens its submenu; the items added above
            ' carry no Click handler.
            AddHandler MainForm.DefInstance.SeriesdataToolStripMenuItem.DropDownItems(intmenuindex).MouseHover, AddressOf seriespresenthover_hover
        Next
    End Sub
    ''---- after series list is created--allocating function to each of the menu items
    Sub seriespresenthover_hover(ByVal sender As Object, ByVal e As System.EventArgs)
        ' sender is assigned to a ToolStripMenuItem, so this handler relies on the hovered item
        ' being a menu item. DropDownItems.Add(text) creates a menu item when it is called inside
        ' a menu drop-down.
        Dim menuserieslist As New ToolStripMenuItem
        menuserieslist = sender
        ' Records the hovered item's text as the target series for every later click handler. The
        ' last series name hovered decides which series a click changes.
        scurrentselectedseries = menuserieslist.Text.ToString

        ' The submenu is built only on the first hover of this item. Later hovers find it already
        ' present and go straight to showing it, so the six handlers are never attached twice to
        ' the same entries.
        If menuserieslist.HasDropDownItems Then
        Else
            menuserieslist.DropDownItems.Clear()
            ' The six entries are wired by position below, so their order here must stay in step
            ' with indexes 0 to 5 in the AddHandler calls. Inserting an entry would shift every
            ' handler onto the wrong label.
            menuserieslist.DropDownItems.Add("ChartType")
            menuserieslist.DropDownItems.Add("HatchType")
            ' This label starts at On and IsVisibleInLegend_click replaces it after each click.
            ' The label then reflects the state that was just set, not the state before the click.
            menuserieslist.DropDownItems.Add("Legend - On")
            menuserieslist.DropDownItems.Add("BorderStyle")
            menuserieslist.DropDownItems.Add("Palette")
            menuserieslist.DropDownItems.Add("Series Visible")

            ' Entries 0, 1, 3 and 4 open a list on hover. Their handlers fill the list each time
            ' rather than once, unlike this series submenu.
            AddHandler menuserieslist.DropDownItems(0).MouseHover, AddressOf chseriespresenthover_hover

            AddHandler menuserieslist.DropDownItems(1).MouseHover, AddressOf chserieshatchhover_hover

            ' Entries 2 and 5 are toggles with no list of their own, so they respond to Click
            ' instead of MouseHover.
            AddHandler menuserieslist.DropDownItems(2).Click, AddressOf IsVisibleInLegend_click

            AddHandler menuserieslist.DropDownItems(3).MouseHover, AddressOf chseriesborderhover_hover

            AddHandler menuserieslist.DropDownItems(4).MouseHover, AddressOf chseriesPalettehover_hover

            AddHandler menuserieslist.DropDownItems(5).Click, AddressOf IsVisibleChart_click
        End If
        ' Items added on hover do not open by themselves, here and in the lists below.
        menuserieslist.ShowDropDown()
    End Sub
    ''---- clear drop down list for series
    Sub chseriespresenthover_hover(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Fills the hovered ChartType entry with the 31 chart type names that charttype_Click
        ' recognises and hooks each one to it. The list is cleared and rebuilt on every hover, so
        ' each new item gets exactly one Click handler, and the old items are discarded together
        ' with theirs.
        Dim menuserieslist As New ToolStripMenuItem
        Dim intmenuindex As Integer = 0
        menuserieslist = sender
        menuserieslist.DropDownItems.Clear()

        ' Each text here must equal a name tested in charttype_Click. A text added without a
        ' matching branch would appear in the menu but do nothing when clicked.
        menuserieslist.DropDownItems.Add("Area")
        menuserieslist.DropDownItems.Add("Bar")
        menuserieslist.DropDownItems.Add("BoxPlot")
        menuserieslist.DropDownItems.Add("Bubble")
        menuserieslist.DropDownItems.Add("Candlestick")
        menuserieslist.DropDownItems.Add("Column")
        menuserieslist.DropDownItems.Add("Doughnut")
        menuserieslist.DropDownItems.Add("ErrorBar")
        menuserieslist.DropDownItems.Add("FastLine")
        menuserieslist.DropDownItems.Add("FastPoint")
        menuserieslist.DropDownItems.Add("Funnel")
        menuserieslist.DropDownItems.Add("Kagi")
        menuserieslist.DropDownItems.Add("Line")
        menuserieslist.DropDownItems.Add("Pie")
        menuserieslist.DropDownItems.Add("Point")
        menuserieslist.DropDownItems.Add("PointAndFigure")
        menuserieslist.DropDownItems.Add("Polar")
        menuserieslist.DropDownItems.Add("Pyramid")
        menuserieslist.DropDownItems.Add("Radar")
        menuserieslist.DropDownItems.Add("RangeColumn")
        menuserieslist.DropDownItems.Add("RangeBar")
        menuserieslist.DropDownItems.Add("Renko")
        menuserieslist.DropDownItems.Add("Spline")
        menuserieslist.DropDownItems.Add("SplineArea")
        menuserieslist.DropDownItems.Add("SplineRange")
        menuserieslist.DropDownItems.Add("StackedArea")
        menuserieslist.DropDownItems.Add("StackedArea100")
        menuserieslist.DropDownItems.Add("StackedColumn")
        menuserieslist.DropDownItems.Add("StepLine")
        menuserieslist.DropDownItems.Add("Stock")
        menuserieslist.DropDownItems.Add("ThreeLineBreak")

        ' Count is read after the adds, so the loop runs over indexes 0 to 30 for the 31 names
        ' above.
        For intmenuindex = 0 To menuserieslist.DropDownItems.Count - 1
            AddHandler menuserieslist.DropDownItems(intmenuindex).Click, AddressOf charttype_Click
        Next
        menuserieslist.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Same pattern as the chart type list, but with the 55 hatch names that hatchtype_Click tests.
    ''' The list is rebuilt on each hover, so clicks always reach one handler per item.
    ''' </summary>
    Sub chserieshatchhover_hover(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim menuserieslist As New ToolStripMenuItem
        Dim intmenuindex As Integer = 0

        menuserieslist = sender
        menuserieslist.DropDownItems.Clear()

        ' Entries are listed in the same order as the branches in hatchtype_Click. The match
        ' itself depends only on spelling, not on position.
        menuserieslist.DropDownItems.Add("BackwardDiagonal")
        menuserieslist.DropDownItems.Add("Cross")
        menuserieslist.DropDownItems.Add("DarkDownwardDiagonal")
        menuserieslist.DropDownItems.Add("DarkHorizontal")
        menuserieslist.DropDownItems.Add("DarkUpwardDiagonal")
        menuserieslist.DropDownItems.Add("DarkVertical")
        menuserieslist.DropDownItems.Add("DashedDownwardDiagonal")
        menuserieslist.DropDownItems.Add("DashedHorizontal")
        menuserieslist.DropDownItems.Add("DashedUpwardDiagonal")
        menuserieslist.DropDownItems.Add("DashedVertical")
        menuserieslist.DropDownItems.Add("DiagonalBrick")
        menuserieslist.DropDownItems.Add("DiagonalCross")
        menuserieslist.DropDownItems.Add("Divot")
        menuserieslist.DropDownItems.Add("DottedDiamond")
        menuserieslist.DropDownItems.Add("DottedGrid")
        menuserieslist.DropDownItems.Add("ForwardDiagonal")
        menuserieslist.DropDownItems.Add("Horizontal")
        menuserieslist.DropDownItems.Add("HorizontalBrick")
        menuserieslist.DropDownItems.Add("LargeCheckerBoard")
        menuserieslist.DropDownItems.Add("LargeConfetti")
        menuserieslist.DropDownItems.Add("LargeGrid")
        menuserieslist.DropDownItems.Add("LightDownwardDiagonal")
        menuserieslist.DropDownItems.Add("LightHorizontal")
        menuserieslist.DropDownItems.Add("LightUpwardDiagonal")
        menuserieslist.DropDownItems.Add("LightVertical")
        menuserieslist.DropDownItems.Add("NarrowHorizontal")
        menuserieslist.DropDownItems.Add("NarrowVertical")
        menuserieslist.DropDownItems.Add("None")
        menuserieslist.DropDownItems.Add("OutlinedDiamond")
        menuserieslist.DropDownItems.Add("Percent05")
        menuserieslist.DropDownItems.Add("Percent10")
        menuserieslist.DropDownItems.Add("Percent20")
        menuserieslist.DropDownItems.Add("Percent25")
        menuserieslist.DropDownItems.Add("Percent30")
        menuserieslist.DropDownItems.Add("Percent40")
        menuserieslist.DropDownItems.Add("Percent50")
        menuserieslist.DropDownItems.Add("Percent60")
        menuserieslist.DropDownItems.Add("Percent70")
        menuserieslist.DropDownItems.Add("Percent75")
        menuserieslist.DropDownItems.Add("Percent80")
        menuserieslist.DropDownItems.Add("Percent90")
        menuserieslist.DropDownItems.Add("Plaid")
        menuserieslist.DropDownItems.Add("Shingle")
        menuserieslist.DropDownItems.Add("SmallCheckerBoard")
        menuserieslist.DropDownItems.Add("SmallConfetti")
        menuserieslist.DropDownItems.Add("SmallGrid")
        menuserieslist.DropDownItems.Add("SolidDiamond")
        menuserieslist.DropDownItems.Add("Sphere")
        menuserieslist.DropDownItems.Add("Trellis")
        menuserieslist.DropDownItems.Add("Vertical")
        menuserieslist.DropDownItems.Add("Wave")
        menuserieslist.DropDownItems.Add("Weave")
        menuserieslist.DropDownItems.Add("WideDownwardDiagonal")
        menuserieslist.DropDownItems.Add("WideUpwardDiagonal")
        menuserieslist.DropDownItems.Add("ZigZag")

        ' Every item gets hatchtype_Click, which applies the style to the series in
        ' scurrentselectedseries, not to a series derived from this item's parent menu.
        For intmenuindex = 0 To menuserieslist.DropDownItems.Count - 1
            AddHandler menuserieslist.DropDownItems(intmenuindex).Click, AddressOf hatchtype_Click
        Next

        menuserieslist.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Toggles whether the selected series has an entry in the chart legend and relabels the
    ''' clicked item to the state just set. With the flag True, a click sets it False and the label
    ''' to "Legend - Off"; the next click restores True and "Legend - On".
    ''' </summary>
    Sub IsVisibleInLegend_click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctlpchart As New DataVisualization.Charting.Chart
        Dim itemtext As New ToolStripMenuItem
        itemtext = sender

        ctlpchart = MainForm.DefInstance.PChart1
        ' Nothing here catches exceptions. If PChart1 holds no series named by
        ' scurrentselectedseries, the lookup raises out of the click event before either the label
        ' or the flag changes.
        If ctlpchart.Series(scurrentselectedseries).IsVisibleInLegend Then
            itemtext.Text = "Legend - Off"
            ctlpchart.Series(scurrentselectedseries).IsVisibleInLegend = False
        Else
            itemtext.Text = "Legend - On"
            ctlpchart.Series(scurrentselectedseries).IsVisibleInLegend = True
        End If
    End Sub
    ''' <summary>
    ''' Toggles Series.Enabled, which decides whether the selected series is drawn, and relabels the
    ''' item "InVisible" after hiding or "Visible" after showing. The first label, "Series Visible",
    ''' is replaced on the first click. This code leaves the series' other properties untouched, so
    ''' the other submenu entries can still restyle a hidden series.
    ''' </summary>
    Sub IsVisibleChart_click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctlpchart As New DataVisualization.Charting.Chart
        Dim itemtext As New ToolStripMenuItem
        itemtext = sender

        ctlpchart = MainForm.DefInstance.PChart1
        If ctlpchart.Series(scurrentselectedseries).Enabled Then
            itemtext.Text = "InVisible"
            ctlpchart.Series(scurrentselectedseries).Enabled = False
        Else
            itemtext.Text = "Visible"
            ctlpchart.Series(scurrentselectedseries).Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the BorderStyle entry's list on every hover with the six ChartDashStyle names that
    ''' bordertype_Click handles, and hooks each item's Click to that handler.
    ''' </summary>
    Sub chseriesborderhover_hover(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim menuserieslist As New ToolStripMenuItem
        Dim intmenuindex As Integer = 0
        menuserieslist = sender
        menuserieslist.DropDownItems.Clear()

        ' Spelling here must match a branch in bordertype_Click. Capitalisation need not match,
        ' because that handler lowers the text first.
        menuserieslist.DropDownItems.Add("Dash")
        menuserieslist.DropDownItems.Add("DashDot")
        menuserieslist.DropDownItems.Add("DashDotDot")
        menuserieslist.DropDownItems.Add("Dot")
        menuserieslist.DropDownItems.Add("NotSet")
        menuserieslist.DropDownItems.Add("Solid")

        For intmenuindex = 0 To menuserieslist.DropDownItems.Count - 1
            AddHandler menuserieslist.DropDownItems(intmenuindex).Click, AddressOf bordertype_Click
        Next
        menuserieslist.ShowDropDown()
    End Sub
    ''' <summary>
    ''' Sets BorderDashStyle on the selected series. The item text is lowered before comparison, so
    ''' "DashDotDot" becomes "dashdotdot" and matches its branch. Text that matches none of the six
    ''' names changes nothing.
    ''' </summary>
    Sub bordertype_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Assigning the Object sender to a ToolStripMenuItem converts it at run time. A sender of
        ' another type raises InvalidCastException, which nothing in this handler catches.
        Dim menuclicked As New ToolStripMenuItem
        menuclicked = sender
        Dim menutype As String = menuclicked.Text.ToLower
        If menutype = "dash" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Dash
        ElseIf menutype = "dashdot" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BorderDashStyle = DataVisualization.Charting.ChartDashStyle.DashDot
        ElseIf menutype = "dashdotdot" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BorderDashStyle = DataVisualization.Charting.ChartDashStyle.DashDotDot
        ElseIf menutype = "dot" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Dot
        ElseIf menutype = "notset" Then
            ' "NotSet" writes ChartDashStyle.NotSet itself rather than leaving the property as it
            ' was, so it replaces any dash style chosen earlier.
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BorderDashStyle = DataVisualization.Charting.ChartDashStyle.NotSet
        ElseIf menutype = "solid" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Solid
        End If

    End Sub
    ''' <summary>
    ''' Sets Palette on the selected series from the lowered item text. For example,
    ''' "SemiTransparent" becomes "semitransparent" and selects ChartColorPalette.SemiTransparent.
    ''' The 13 names tested match the list built in chseriesPalettehover_hover, and unmatched text
    ''' leaves the palette as it was.
    ''' </summary>
    Sub palletetype_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim menuclicked As New ToolStripMenuItem
        menuclicked = sender
        Dim menutype As String = menuclicked.Text.ToLower
        If menutype = "berry" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).Palette = DataVisualization.Charting.ChartColorPalette.Berry
        ElseIf menutype = "bright" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).Palette = DataVisualization.Charting.ChartColorPalette.Bright
        ElseIf menutype = "brightpastel" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).Palette = DataVisualization.Charting.ChartColorPalette.BrightPastel
        ElseIf menutype = "chocolate" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).Palette = DataVisualization.Charting.ChartColorPalette.Chocolate
        ElseIf menutype = "earthtones" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).Palette = DataVisualization.Charting.ChartColorPalette.EarthTones
        ElseIf menutype = "excel" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).Palette = DataVisualization.Charting.ChartColorPalette.Excel
        ElseIf menutype = "fire" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).Palette = DataVisualization.Charting.ChartColorPalette.Fire
        ElseIf menutype = "grayscale" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).Palette = DataVisualization.Charting.ChartColorPalette.Grayscale
        ElseIf menutype = "light" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).Palette = DataVisualization.Charting.ChartColorPalette.Light
        ElseIf menutype = "none" Then
            ' "none" writes ChartColorPalette.None explicitly, replacing whichever palette was
            ' chosen before.
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).Palette = DataVisualization.Charting.ChartColorPalette.None
        ElseIf menutype = "pastel" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        ElseIf menutype = "seagreen" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).Palette = DataVisualization.Charting.ChartColorPalette.SeaGreen
        ElseIf menutype = "semitransparent" Then
            MainForm.DefInstance.PChart1.Series(scurrentselectedseries).Palette = DataVisualization.Charting.ChartColorPalette.SemiTransparent
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the Palette entry's list on every hover with the 13 palette names that
    ''' palletetype_Click handles, and routes each item's Click to that handler.
    ''' </summary>
    Sub chseriesPalettehover_hover(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim menuserieslist As New ToolStripMenuItem
        Dim intmenuindex As Integer = 0
        menuserieslist = sender
        menuserieslist.DropDownItems.Clear()

        ' Spelling must match a branch in palletetype_Click. Capitalisation does not need to
        ' match, because that handler compares lower-cased text.
        menuserieslist.DropDownItems.Add("Berry")
        menuserieslist.DropDownItems.Add("Bright")
        menuserieslist.DropDownItems.Add("BrightPastel")
        menuserieslist.DropDownItems.Add("Chocolate")
        menuserieslist.DropDownItems.Add("EarthTones")
        menuserieslist.DropDownItems.Add("Excel")
        menuserieslist.DropDownItems.Add("Fire")
        menuserieslist.DropDownItems.Add("Grayscale")
        menuserieslist.DropDownItems.Add("Light")
        menuserieslist.DropDownItems.Add("None")
        menuserieslist.DropDownItems.Add("Pastel")
        menuserieslist.DropDownItems.Add("SeaGreen")
        menuserieslist.DropDownItems.Add("SemiTransparent")


        ' As in the other list builders, handlers are attached only to the items just created, so
        ' each item carries one handler per rebuild.
        For intmenuindex = 0 To menuserieslist.DropDownItems.Count - 1
            AddHandler menuserieslist.DropDownItems(intmenuindex).Click, AddressOf palletetype_Click
        Next

        menuserieslist.ShowDropDown()
    End Sub

End Module
