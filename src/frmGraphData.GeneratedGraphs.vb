' Plots a user-chosen function into the form's data grid and supports simple row editing on that
' grid. Choosing a graph type in the combo box shows as many labelled coefficient inputs (nNum1 to
' nNum5) as the formula needs. The add-graph button reads those coefficients and samples the
' function from minxaxis to maxxaxis in numstep increments, building two underscore-joined strings
' of x and y values. producedata splits the strings and writes them into a new grid column,
' optionally with x values in column 0 and a legend row on top. The copy and paste handlers share
' the form fields iselectedrows and iinsertcopies, so copy must run before paste.
Imports System.Windows.Forms.DataVisualization.Charting

Imports System.Drawing.Imaging
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class frmGraphData
    Inherits System.Windows.Forms.Form

''' <summary>
''' Sets the equation caption and coefficient labels for the chosen graph type, and calls
''' zgraphs_visibleonoff with the number of coefficients that formula uses. The case strings must
''' match the ones in btnaddgraph_Click, because that handler reads nNum1 to nNum5 in the order
''' these labels assign them. Text that matches no case leaves the form as it is, and any exception
''' is swallowed without a message.
''' </summary>
Private Sub boxGraphOptions_SelectedIndexChanged( _
 ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles boxGraphOptions.SelectedIndexChanged

    Dim tekchoose As New ComboBox
    Try
        ' DirectCast throws if sender is not a ComboBox, and the empty Catch below absorbs that.
        tekchoose = DirectCast(sender, ComboBox)

        With Me

            ' Matching is on the lowercased display text, so the items must read exactly as these
            ' literals apart from case.
            Select Case tekchoose.Text.ToLower
                Case "absolute"
                    zgraphs_visibleonoff(2)
                    Me.lbgrapheq.Text = "y = |x^a - b|"
                    .labgr1.Text = "a="
                    .labgr2.Text = "b="

                Case "circle"
                    zgraphs_visibleonoff(3)
                    Me.lbgrapheq.Text = "y = r - (x - h) + k"
                    .labgr1.Text = "h="
                    .labgr2.Text = "k="
                    .labgr3.Text = "r="

                Case "cubic"
                    zgraphs_visibleonoff(4)
                    Me.lbgrapheq.Text = "y = ax^3 + bx^2 + cx + d"
                    .labgr1.Text = "a="
                    .labgr2.Text = "b="
                    .labgr3.Text = "c="
                    .labgr4.Text = "d="

                Case "cosine"
                    zgraphs_visibleonoff(4)
                    Me.lbgrapheq.Text = "y = acos[(2*pi/c)(x-d)] + b)"
                    .labgr1.Text = "a="
                    .labgr2.Text = "b="
                    .labgr3.Text = "c="
                    .labgr4.Text = "d="

                Case "exponential"
                    zgraphs_visibleonoff(1)
                    Me.lbgrapheq.Text = "y = exp(ax)"
                    .labgr1.Text = "a="


                Case "sinh(x)"
                    ' The value -1 shows only the x-range and step controls, because the
                    ' hyperbolic formulas take no coefficients.
                    zgraphs_visibleonoff(-1)
                    Me.lbgrapheq.Text = "y = (e^x - e^-x) / 2"

                Case "line"
                    zgraphs_visibleonoff(2)
                    Me.lbgrapheq.Text = "y = mx + c"
                    .labgr1.Text = "m="
                    .labgr2.Text = "c="

                Case "log base 10"
                    zgraphs_visibleonoff(1)
                    Me.lbgrapheq.Text = "y = alog10X"
                    .labgr1.Text = "a="

                Case "log natural"
                    zgraphs_visibleonoff(1)
                    Me.lbgrapheq.Text = "y = alnX"
                    .labgr1.Text = "a="

                Case "parabola"
                    zgraphs_visibleonoff(3)
                    Me.lbgrapheq.Text = "y = ax^2 + bx + c"
                    .labgr1.Text = "a="
                    .labgr2.Text = "b="
                    .labgr3.Text = "c="

                Case "power"
                    zgraphs_visibleonoff(5)
                    Me.lbgrapheq.Text = "y = a(bx + c)^n + d"
                    .labgr1.Text = "a="
                    .labgr2.Text = "b="
                    .labgr3.Text = "c="
                    .labgr4.Text = "n="
                    .labgr5.Text = "d="

                Case "sine"
                    zgraphs_visibleonoff(4)
                    Me.lbgrapheq.Text = "y = asin[(2*pi/c)(x-d)] + b)"
                    .labgr1.Text = "a="
                    .labgr2.Text = "b="
                    .labgr3.Text = "c="
                    .labgr4.Text = "d="

                Case "square root (positive)"
                    zgraphs_visibleonoff(1)
                    Me.lbgrapheq.Text = "y = sqrt(a+x^2)"
                    .labgr1.Text = "a="

                Case "square root (negative)"
                    zgraphs_visibleonoff(1)
                    Me.lbgrapheq.Text = "y = sqrt(a-x^2)"
                    .labgr1.Text = "a="

                Case "square root"
                    zgraphs_visibleonoff(1)
                    Me.lbgrapheq.Text = "y = sqrt(ax)"
                    .labgr1.Text = "a="

                Case "cosh(x)"
                    zgraphs_visibleonoff(-1)
                    Me.lbgrapheq.Text = "y = (e^x + e^-x) / 2"

                Case "<select graph>"
                    zgraphs_visibleonoff(-1)
                    Me.lbgrapheq.Text = " "

            End Select

        End With
    Catch ex As Exception

    End Try

End Sub

''' <summary>
''' Samples the selected function over the x range and hands the points to producedata as one new
''' grid column. The x and y values are built as strings in which every value is preceded by "_", so
''' both strings begin with "_" and have the same number of entries.
''' </summary>
Private Sub btnaddgraph_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles btnaddgraph.Click
    Dim snum As Double = 0.0
    Dim istart As Integer = 0
    Dim iend As Integer = 0
    Dim recsom() As String = Nothing
    Dim pnterc, istep As Integer
    Dim dneg As Double
    Dim limtation As Integer
    Dim totalsnumber, sxnumbers, snumber11 As String
    totalsnumber = ""
    sxnumbers = ""
    snumber11 = ""
    Dim totsem As Integer = 0
    Dim kk As Integer = 0
    Dim i As Integer = 0
    Dim j As Integer = 0
    Dim ik As Integer = 0
    Dim dteilp As Double = 0.0
    Dim ix As Integer = 0

    Try

        ' Clearing runs before sampling, so the new column can land in an emptied grid.
        If chkcleargraphdata.Checked = True Then
            ToolStripcleardata_Click(sender, e)
        End If

        With Me

            ' These cases must stay in step with boxGraphOptions_SelectedIndexChanged, which
            ' decides which nNum inputs are visible and what each one means.
            Select Case boxGraphOptions.Text.ToLower
                Case "absolute"

                    ' The Double For loop includes maxxaxis only if repeated additions of the step
                    ' reach it exactly. For example, min 0, max 1, step 0.5 gives x = 0, 0.5, 1.
                    ' With a=2 and b=1, x=0.5 gives |0.25 - 1| = 0.75.
                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        totalsnumber = (Math.Abs(snum ^ Convert.ToDouble(.nNum1.Value) - Convert.ToDouble(.nNum2.Value))).ToString
                        ' The "_" goes in front of each value, so the leading separator is
                        ' stripped later in producedata.
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                Case "circle"

                    ' The upper half of the circle

                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        ' nNum1 is h, nNum2 is k and nNum3 is r. For h=0, k=0, r=2 and x=1, the
                        ' value is sqrt(4-1) = 1.732. Where |x-h| > r, Math.Sqrt of a negative
                        ' number gives NaN, and NaN is stored as text.
                        totalsnumber = (Math.Sqrt(Convert.ToDouble(.nNum3.Value) ^ 2.0 - (snum - Convert.ToDouble(.nNum1.Value)) ^ 2.0) + Convert.ToDouble(.nNum2.Value)).ToString
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                    ' The lower half is appended to the same strings, so each x appears twice and
                    ' the column holds both halves one after the other.
                    totalsnumber = ""

                    ' The lower half of the circle

                    For dteilp = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        ' This mirrors the upper half about k. For the example above it gives
                        ' -1.732 at x=1.
                        totalsnumber = (Convert.ToDouble(.nNum2.Value) - Math.Sqrt(Convert.ToDouble(.nNum3.Value) ^ 2.0 - (dteilp - Convert.ToDouble(.nNum1.Value)) ^ 2.0)).ToString
                        sxnumbers = sxnumbers & "_" & dteilp.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next


                Case "cubic"
                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        totalsnumber = (Convert.ToDouble(.nNum1.Value) * (snum ^ 3.0) + Convert.ToDouble(.nNum2.Value) * (snum ^ 2.0) + Convert.ToDouble(.nNum3.Value) * (snum) + Convert.ToDouble(.nNum4.Value)).ToString
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                Case "cosine"

                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        ' nNum3 is the period and nNum4 the shift. For a=2, b=1, c=4, d=0 and x=1,
                        ' the value is 2*cos(pi/2)+1, about 1. A period of zero makes the angle
                        ' infinite or NaN, so Cos returns NaN.
                        totalsnumber = (Convert.ToDouble(.nNum1.Value) * Math.Cos((2.0 * Math.PI) / (Convert.ToDouble(.nNum3.Value)) * (snum - Convert.ToDouble(.nNum4.Value))) + Convert.ToDouble(.nNum2.Value)).ToString
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                Case "exponential"

                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        ' Math.Exp returns a Double, which is converted to text here by implicit
                        ' conversion rather than by ToString.
                        totalsnumber = (Math.Exp(Convert.ToDouble(.nNum1.Value) * snum))
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                Case "sinh(x)"

                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        ' sinh and cosh ignore every nNum input, and only the x range and step
                        ' apply.
                        totalsnumber = ((Math.Pow(Math.E, snum) - Math.Pow(Math.E, -snum)) / 2).ToString
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                Case "line"

                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        totalsnumber = (Convert.ToDouble(.nNum1.Value) * snum + Convert.ToDouble(.nNum2.Value)).ToString
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                Case "log base 10"

                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        ' Math.Log10 returns negative infinity at x=0 and NaN for negative x, so a
                        ' range starting at or below zero puts those values into the column.
                        totalsnumber = (Convert.ToDouble(.nNum1.Value) * Math.Log10(snum)).ToString
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                Case "log natural"

                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        ' Math.Log behaves the same as Log10 at and below zero.
                        totalsnumber = (Convert.ToDouble(.nNum1.Value) * Math.Log(snum)).ToString
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                Case "parabola"

                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        totalsnumber = (Convert.ToDouble(.nNum1.Value) * (snum ^ 2.0) + Convert.ToDouble(.nNum2.Value) * snum + Convert.ToDouble(.nNum3.Value)).ToString
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                Case "power"

                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        ' For a=1, b=2, c=1, n=2, d=0 and x=1, the value is 1*(2+1)^2+0 = 9. A
                        ' negative base with a non-integer n gives NaN.
                        totalsnumber = (Convert.ToDouble(.nNum1.Value) * ((Convert.ToDouble(.nNum2.Value) * snum + Convert.ToDouble(.nNum3.Value)) ^ Convert.ToDouble(.nNum4.Value)) + Convert.ToDouble(.nNum5.Value)).ToString
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                Case "sine"

                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        totalsnumber = (Convert.ToDouble(.nNum1.Value) * Math.Sin((2.0 * Math.PI) / (Convert.ToDouble(.nNum3.Value)) * (snum - Convert.ToDouble(.nNum4.Value))) + Convert.ToDouble(.nNum2.Value)).ToString
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                Case "square root (positive)"

                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        ' a + x^2 stays non-negative for any a >= 0, so this branch yields real
                        ' values across the whole range.
                        totalsnumber = ((Convert.ToDouble(.nNum1.Value) + snum ^ 2.0) ^ 0.5).ToString
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                Case "square root (negative)"

                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        ' Real values appear only where x^2 <= a. For example, a=4 gives real
                        ' values for x from -2 to 2, and NaN outside that.
                        totalsnumber = ((Convert.ToDouble(.nNum1.Value) - snum ^ 2.0) ^ 0.5).ToString
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                Case "square root"

                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        ' Real values need a*x >= 0. A negative a therefore gives real values only
                        ' for x <= 0.
                        totalsnumber = ((Convert.ToDouble(.nNum1.Value) * snum) ^ 0.5).ToString
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                Case "cosh(x)"

                    For snum = Convert.ToDouble(.minxaxis.Value) To Convert.ToDouble(.maxxaxis.Value) Step Convert.ToDouble(.numstep.Value)
                        totalsnumber = ((Math.Pow(Math.E, snum) + Math.Pow(Math.E, -snum)) / 2).ToString
                        sxnumbers = sxnumbers & "_" & snum.ToString
                        snumber11 = snumber11 & "_" & totalsnumber
                    Next

                ' The placeholder selection adds nothing, so the strings stay empty and the guard
                ' below skips producedata.
                Case "<select graph>"

            End Select

        End With

        ' The guard makes sure producedata receives non-empty strings, which its Substring calls
        ' rely on. A range with min above max and a positive step runs no iterations and ends up
        ' here with empty strings.
        If snumber11.Length > 0 And sxnumbers.Length > 0 Then
            producedata(snumber11, sxnumbers)
        End If

    Catch ex As Exception
        ' Errors are reported with the method name, and no partial column is written.
        genfunctions.programissue(ex.Message.ToString, "btnaddgraph_Click")
    End Try

End Sub
''' <summary>
''' Hides every coefficient label and input and the range controls, then shows back the first iCase
''' label/input pairs together with the x-range, step and graph-type controls. The value -1 shows
''' only the range controls. Any value outside -1 and 1 to 6, such as 0, leaves everything hidden.
''' </summary>
Public Sub zgraphs_visibleonoff(iCase As Integer)

    With Me
        .labgr1.Visible = False
        .labgr2.Visible = False
        .labgr3.Visible = False
        .labgr4.Visible = False
        .labgr5.Visible = False
        .labgr6.Visible = False
        .nNum1.Visible = False
        .nNum2.Visible = False
        .nNum3.Visible = False
        .nNum4.Visible = False
        .nNum5.Visible = False
        .nNum6.Visible = False
        .minxaxis.Visible = False
        .maxxaxis.Visible = False
        .numstep.Visible = False
        .labminx.Visible = False
        .labmaxx.Visible = False
        .labstep.Visible = False
        .Labgraphtype.Visible = False

        Select Case iCase
            Case -1 'default without any data
                .minxaxis.Visible = True
                .maxxaxis.Visible = True
                .numstep.Visible = True
                .labminx.Visible = True
                .labmaxx.Visible = True
                .labstep.Visible = True
                .Labgraphtype.Visible = True

            Case 1
                .labgr1.Visible = True
                .nNum1.Visible = True
                .minxaxis.Visible = True
                .maxxaxis.Visible = True
                .numstep.Visible = True
                .labminx.Visible = True
                .labmaxx.Visible = True
                .labstep.Visible = True
                .Labgraphtype.Visible = True

            Case 2
                .labgr1.Visible = True
                .nNum1.Visible = True
                .labgr2.Visible = True
                .nNum2.Visible = True
                .minxaxis.Visible = True
                .maxxaxis.Visible = True
                .numstep.Visible = True
                .labminx.Visible = True
                .labmaxx.Visible = True
                .labstep.Visible = True
                .Labgraphtype.Visible = True

            Case 3
                .labgr1.Visible = True
                .nNum1.Visible = True
                .labgr2.Visible = True
                .nNum2.Visible = True
                .labgr3.Visible = True
                .nNum3.Visible = True
                .minxaxis.Visible = True
                .maxxaxis.Visible = True
                .numstep.Visible = True
                .labminx.Visible = True
                .labmaxx.Visible = True
                .labstep.Visible = True
                .Labgraphtype.Visible = True

            Case 4
                .labgr1.Visible = True
                .nNum1.Visible = True
                .labgr2.Visible = True
                .nNum2.Visible = True
                .labgr3.Visible = True
                .nNum3.Visible = True
                .labgr4.Visible = True
                .nNum4.Visible = True
                .minxaxis.Visible = True
                .maxxaxis.Visible = True
                .numstep.Visible = True
                .labminx.Visible = True
                .labmaxx.Visible = True
                .labstep.Visible = True
                .Labgraphtype.Visible = True

            Case 5
                .labgr1.Visible = True
                .nNum1.Visible = True
                .labgr2.Visible = True
                .nNum2.Visible = True
                .labgr3.Visible = True
                .nNum3.Visible = True
                .labgr4.Visible = True
                .nNum4.Visible = True
                .labgr5.Visible = True
                .nNum5.Visible = True
                .minxaxis.Visible = True
                .maxxaxis.Visible = True
                .numstep.Visible = True
                .labminx.Visible = True
                .labmaxx.Visible = True
                .labstep.Visible = True
                .Labgraphtype.Visible = True

            Case 6
                .labgr1.Visible = True
                .nNum1.Visible = True
                .labgr2.Visible = True
                .nNum2.Visible = True
                .labgr3.Visible = True
                .nNum3.Visible = True
                .labgr4.Visible = True
                .nNum4.Visible = True
                .labgr5.Visible = True
                .nNum5.Visible = True
                .labgr6.Visible = True
                .nNum6.Visible = True
                .minxaxis.Visible = True
                .maxxaxis.Visible = True
                .numstep.Visible = True
                .labminx.Visible = True
                .labmaxx.Visible = True
                .labstep.Visible = True
                .Labgraphtype.Visible = True
        End Select

    End With

End Sub
''' <summary>
''' Takes the y string first and the x string second, both in the underscore-prefixed form built by
''' btnaddgraph_Click. It adds one column for the y values and grows the grid to fit. The y values
''' are written from row 0, or from row 1 when the legend row is reserved. When
''' CheckBox1graphxvalues is checked, the x values go into column 0.
''' </summary>
Private Sub producedata(ByVal totalsnumber As String, ByVal sxnumbers As String)
    Dim xax, yax As String()
    Dim xaxpos, yaxpos As Integer
    Dim totsem As Integer = 0
    Dim j As Integer = 0
    Dim ntotrow As Integer = 0
    Dim bgra As Integer = 0

    Try
        ' This drops the leading "_". An empty string would throw here, which is why the caller
        ' checks the lengths first.
        totalsnumber = totalsnumber.Substring(1, totalsnumber.Length - 1)
        sxnumbers = sxnumbers.Substring(1, sxnumbers.Length - 1)
        yax = totalsnumber.Split("_"c)
        xax = sxnumbers.Split("_"c)
        ' xaxpos and yaxpos are counts taken from crossed arrays. The two arrays always have equal
        ' length because the caller appends to both in each step, so yaxpos bounds indexing into
        ' yax as well.
        xaxpos = yax.Length
        yaxpos = xax.Length
        ' The current column count becomes the index of the new column. For example, a grid with 2
        ' columns gets "seriesaddgaph_2" at index 2.
        totsem = graphdataview.Columns.Count
        ' With x values on, an empty grid first gets the x column, so the y values do not land in it.
        If totsem = 0 And CheckBox1graphxvalues.Checked = True Then
            graphdataview.Columns.Add("series_0", "series_0")
            totsem = 1
        End If

        graphdataview.Columns.Add("seriesaddgaph_" & totsem.ToString, "seriesaddgaph_" & totsem.ToString)
        ' bgra serves both as the legend-row offset and as the running row index in the loop
        ' below.
        If CheckBoxlegenddata.Checked = True Then
            bgra = 1
        Else
            bgra = 0
        End If
        ' Rows are added when the points, below the legend row if any, need more rows than the
        ' grid holds above its new row.
        If yaxpos + bgra > graphdataview.Rows.Count - 1 Then
            ntotrow = graphdataview.Rows.Count - 1
            ' This counts all rows except the last one. Example: 5 rows, so 4 usable, plus 10
            ' points and a legend row needs 11, so 7 rows are added.
            graphdataview.Rows.Add(yaxpos + bgra - ntotrow)
        End If

        For j = 0 To yaxpos - 1
            If CheckBox1graphxvalues.Checked = True Then
                ' The x values overwrite column 0 in each row they reach. Rows below the new
                ' points keep whatever x values earlier graphs left there.
                graphdataview.Item(0, bgra).Value = xax(j)
            End If
            graphdataview.Item(totsem, bgra).Value = yax(j)
            bgra = bgra + 1
        Next
        Exit Sub
    Catch ex As Exception
        genfunctions.programissue(ex.Message.ToString, "producedata")
    End Try

End Sub
''' <summary>
''' Calls ascii_check for Enter (13), "/" (47), space through "," (32 to 44), ":" through "&gt;" (58
''' to 62) and "@" through "~" (64 to 126). Digits, "-", ".", "?" and other control keys pass
''' through without the check. A null character is marked handled so the control ignores it.
''' </summary>
Private Sub richtxt_readout_KeyPress(ByVal sender As Object, _
                                ByVal e As System.Windows.Forms.KeyPressEventArgs)

    Dim osm1 As Short = Asc(e.KeyChar)

    Select Case osm1
        Case 13, 47
            ascii_check()
        Case 32 To 44, 58 To 62, 64 To 126
            ascii_check()
    End Select

    If osm1 = 0 Then
        e.Handled = True
    End If

End Sub

''' <summary>
''' On an empty grid this creates the first column and one row. Otherwise it inserts a blank row
''' above the selected row, but only when exactly one row is selected and that row is not the
''' new-entry row.
''' </summary>
Private Sub InsertRowToolStripMenuItem1_Click( _
  ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles InsertRowToolStripMenuItem.Click

    Dim i As Integer = 0
    Dim iend As Integer = -1

    Try
        If graphdataview.Columns.Count = 0 Then
            graphdataview.Columns.Add("series_0", "series_0")
            graphdataview.Rows.Add()
        Else
            ' iselectedrows is a form-level field, and the copy and paste handlers overwrite it as
            ' well.
            iselectedrows = graphdataview.SelectedRows.Count

            If iselectedrows = 1 Then

                For i = 0 To graphdataview.Rows.Count - 1
                    If graphdataview.Rows(i).Selected = True Then
                        If graphdataview.Rows(i).IsNewRow = True Then
                        Else
                            iend = i
                            Exit For
                        End If
                    End If
                Next

                If iend <> -1 Then
                    graphdataview.Rows.Insert(iend, 1)
                End If
            End If
        End If
    Catch ex As Exception
        genfunctions.programissue(ex.Message.ToString, "InsertRowToolStripMenuItem1_Click")
    End Try

End Sub

''' <summary>
''' Records the index of the first selected row that is not the new-entry row in iinsertcopies, for
''' PasteRowsToolStripMenuItem_Click to use. This handler is attached to the same menu item as
''' CopyToClipboardToolStripMenuItem_Click, so one click runs both.
''' </summary>
Private Sub CopyRowsToolStripMenuItem_Click( _
  ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles CopyToClipboardToolStripMenuItem.Click

    Dim i As Integer = 0

    Try
        iselectedrows = graphdataview.SelectedRows.Count

        For i = 0 To graphdataview.Rows.Count - 1
            If graphdataview.Rows(i).Selected = True Then
                If graphdataview.Rows(i).IsNewRow = True Then
                Else
                    iinsertcopies = i
                    ' Leaving at the first match keeps the topmost selected row as the copy
                    ' source.
                    Exit Sub
                End If
            End If
        Next

    Catch ex As Exception
        genfunctions.programissue(ex.Message.ToString, "CopyRowsToolStripMenuItem_Click")
    End Try

End Sub

''' <summary>
''' Inserts as many copies of row iinsertcopies as there are selected rows, at the first selected
''' non-new row. For example, if row 3 was copied and rows 6 and 7 are selected, two copies of row 3
''' go in at index 6. With no usable selection, index stays 0 and the copies go to the top.
''' </summary>
Private Sub PasteRowsToolStripMenuItem_Click( _
  ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles PasteRowsToolStripMenuItem.Click

    Dim i As Integer = 0
    Dim index As Integer = 0

    Try
        iselectedrows = graphdataview.SelectedRows.Count

        For i = 0 To graphdataview.Rows.Count - 1
            If graphdataview.Rows(i).Selected = True Then
                If graphdataview.Rows(i).IsNewRow = True Then
                Else
                    ' Store the index value in the variable 
                    index = i
                    Exit For
                End If
            End If
        Next

        graphdataview.Rows.InsertCopies( _
            iinsertcopies, index, iselectedrows)

    Catch ex As Exception
        genfunctions.programissue(ex.Message.ToString, "PasteRowsToolStripMenuItem_Click")
    End Try

End Sub

''' <summary>
''' GetClipboardContent packs the selected cells as a DataObject in text, HTML and CSV formats. Only
''' ExternalException, which clipboard access can raise, is caught here, so other exceptions reach
''' the caller.
''' </summary>
Private Sub CopyToClipboardToolStripMenuItem_Click( _
ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles CopyToClipboardToolStripMenuItem.Click

    ' Check to see the number of selected cells in the DataGridView control.  
    Try
        If (graphdataview.GetCellCount(DataGridViewElementStates.Selected) > 0) Then
            ' Add the selection to the clipboard.  
            Clipboard.SetDataObject(graphdataview.GetClipboardContent())
        End If
    Catch ex As ExternalException
    End Try

End Sub

''' <summary>
''' Removes every series from the main form's chart, reached through MainForm.DefInstance. The Chart
''' created on the declaration line is replaced by that reference before it is used.
''' </summary>
Private Sub chkusersel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    Dim achart As New Chart
    Dim nSeries As Integer = 0

    Try
        achart = MainForm.DefInstance.PChart1
        achart.Series.Clear()

    Catch ex As Exception
        genfunctions.programissue(ex.Message.ToString, "chkusersel_CheckedChanged")
    End Try

End Sub

End Class
