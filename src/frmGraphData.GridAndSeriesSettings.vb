' Shows the data of MainForm's chart PChart1 in a grid and lets the user restyle each of its
' series. On load, the grid gets a row of series names and then one row of Y values per point
' index, the title controls are filled from four titles named top, left, right and bottom, and the
' saved setting decides whether the first series is visible. Entering the graph settings tab fills
' the series and marker lists. Choosing a series copies its properties into the controls. Each
' link label or numeric box then writes changes straight back to the series whose name the series
' combo shows. Dropped or pasted text is handed to MainForm.paste_data, and clearing empties both
' the grid and the chart.
Partial Public Class frmGraphData
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can bind to these controls.
    ''' </summary>
    Public WithEvents boxGraphOptions As System.Windows.Forms.ComboBox
    Public WithEvents graphdataview As System.Windows.Forms.DataGridView


    Private Sub graphdataview_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles graphdataview.CellMouseClick
        ' Header clicks report RowIndex -1, so only clicks on data rows change the selected
        ' column.
        If Not e.RowIndex = -1 Then
            iselectedcolumn = e.ColumnIndex
        End If
    End Sub

    Private Sub graphdataview_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles graphdataview.DragDrop
        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim copytext As String = CType(e.Data.GetData(GetType(System.String)), String)
            ' Dropped text goes to paste_data with mode 1, while the toolbar paste passes mode 0
            ' and an empty string.
            MainForm.DefInstance.paste_data(1, copytext)
        End If
    End Sub

    Private Sub graphdataview_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles graphdataview.DragOver
        'see if the mouse location at this very second is over a cell of the grid
        Dim senderGrid As DataGridView = CType(sender, DataGridView)
        'pointtoclient changes the screen coordinates to the forms coordinates
        Dim pt As Point = senderGrid.PointToClient(New Point(e.X, e.Y))
        ' HitTest needs client coordinates, but DragEventArgs gives X and Y in screen coordinates,
        ' hence the conversion above.
        Dim ht As DataGridView.HitTestInfo = senderGrid.HitTest(pt.X, pt.Y)
        ' Only a cell accepts the copy. Over headers or empty grid space the effect is None, so
        ' DragDrop is not raised there.
        If ht.Type = DataGridViewHitTestType.Cell Then
            'set to copy
            e.Effect = DragDropEffects.Copy
        Else
            'set to none
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' The toolbar button and the menu item share this handler and both redraw through
    ''' DrawPlotGraph.
    ''' </summary>
    Private Sub ToolStripbtnplotdata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripbtnplotdata.Click, ToolStripMenuItem1plotgraph.Click
        DrawPlotGraph()

    End Sub

    Private Sub ToolStripcleardata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripcleardata.Click, ToolStripMenuItem1cleardata.Click
        Dim mychart As New DataVisualization.Charting.Chart
        mychart = MainForm.DefInstance.PChart1

        ' Everything runs in one Try, so a failure at any step skips the steps after it and is
        ' reported through programissue.
        Try
            graphdataview.CurrentCell = Nothing
            graphdataview.Columns.Clear()
            graphdataview.Rows.Clear()
            mychart.Series.Clear()
            mychart.Titles.Clear()
            mychart.ChartAreas.Clear()
            ' The extra per-series list is emptied together with the chart's series.
            arrseriesextra.Clear()
            ' ChartAreas.Clear leaves the chart with no area, so one area named ChartArea1 is
            ' added back for later series to draw in.
            mychart.ChartAreas.Add("ChartArea1")
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripcleardata_Click")
        End Try

    End Sub

    Private Sub ToolStrippastedata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrippastedata.Click, PasteClipboardDataToolStripMenuItem.Click
        MainForm.DefInstance.paste_data(0, "")
    End Sub


    Private Sub frmGraphData_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rowcounter As Integer = 0
        Dim mychart As New DataVisualization.Charting.Chart
        Dim counter As Integer = 0
        Dim convertx() As String
        Dim converty() As String
        Try
            counter = 0
            mychart = MainForm.DefInstance.PChart1

            ' Headers stay hidden because the series names go into the first data row instead.
            graphdataview.ColumnHeadersVisible = False
            If mychart.Series.Count > 0 Then
                graphdataview.Columns.Clear()
                graphdataview.Rows.Clear()

                ' One slot per series, so the name row has exactly as many cells as the grid has
                ' columns.
                ReDim convertx(mychart.Series.Count - 1)
                For counter = 0 To mychart.Series.Count - 1
                    graphdataview.Columns.Add(mychart.Series.Item(counter).Name.ToString, mychart.Series.Item(counter).Name.ToString)
                    convertx(counter) = mychart.Series.Item(counter).Name.ToString
                Next
                ' Each series name fills its own cell. For example, series A and B give the two
                ' cells {"A","B"}.
                graphdataview.Rows.Add(convertx)
                ' The number of rows comes from the first series alone. Points of a longer series
                ' past that count are not shown. For example, if series A has 3 points and B has
                ' 2, the grid gets the name row plus 3 value rows, and B's third cell is "0".
                For rowcounter = 0 To mychart.Series.Item(0).Points.Count - 1
                    ReDim converty(mychart.Series.Count - 1)
                    For counter = 0 To mychart.Series.Count - 1
                        ' An empty point, or a point missing from a shorter series, is written as 0,
                        ' so the grid cannot tell an empty point from a real zero.
                        If rowcounter < mychart.Series.Item(counter).Points.Count AndAlso Not mychart.Series.Item(counter).Points.Item(rowcounter).IsEmpty Then
                            ' Only the first Y value of each point is shown.
                            converty(counter) = mychart.Series.Item(counter).Points.Item(rowcounter).YValues(0).ToString
                        Else
                            converty(counter) = "0"
                        End If
                    Next
                    graphdataview.Rows.Add(converty)
                Next
            End If

            If mychart.Titles.Count > 0 Then
                ' The four titles are read only when the first title is named "top". If any of
                ' left, right or bottom is missing, the lookup fails and control jumps to the
                ' Catch, skipping the rest of the load.
                If mychart.Titles(0).Name = "top" Then

                    ' bonload is True only while the title controls are being filled from the
                    ' chart, and is set back to False afterwards.
                    bonload = True

                    txtboxgraphtitle.Text = mychart.Titles("top").Text.ToString
                    LinkLabel4topcolour.LinkColor = mychart.Titles("top").ForeColor
                    LinkLabel8topfont.Font = mychart.Titles("top").Font

                    txtboxgraphtitleleft.Text = mychart.Titles("left").Text.ToString
                    LinkLabel3leftcolor.LinkColor = mychart.Titles("left").ForeColor
                    LinkLabel7leftfont.Font = mychart.Titles("left").Font

                    txtboxgraphtitleright.Text = mychart.Titles("right").Text.ToString
                    LinkLabel2rightcolour.LinkColor = mychart.Titles("right").ForeColor
                    LinkLabel6rightfont.Font = mychart.Titles("right").Font

                    txtboxgraphtitlebottom.Text = mychart.Titles("bottom").Text.ToString
                    LinkLabel1bottomcolour.LinkColor = mychart.Titles("bottom").ForeColor
                    LinkLabel5bottomfont.Font = mychart.Titles("bottom").Font

                    bonload = False


                End If
            End If

            If My.Settings.plot3d = True Then

            End If

            ' The placeholder "<Select Graph>" sits at index 0 and is the entry selected below.
            boxGraphOptions.Items.Add("<Select Graph>")
            boxGraphOptions.Items.Add("Absolute")
            boxGraphOptions.Items.Add("Line")
            boxGraphOptions.Items.Add("Cubic")
            boxGraphOptions.Items.Add("Cosine")
            boxGraphOptions.Items.Add("Sine")
            boxGraphOptions.Items.Add("parabola")
            boxGraphOptions.Items.Add("Exponential")
            boxGraphOptions.Items.Add("Square Root (positive)")
            boxGraphOptions.Items.Add("Square Root (negative)")
            boxGraphOptions.Items.Add("Log Natural")
            boxGraphOptions.Items.Add("Log Base 10")
            boxGraphOptions.Items.Add("Power")
            boxGraphOptions.Items.Add("Square Root")
            boxGraphOptions.Items.Add("sinh(x)")
            boxGraphOptions.Items.Add("cosh(x)")
            boxGraphOptions.SelectedIndex = 0

            ' When the gphxvalues setting is on, the checkbox is ticked and the first series is
            ' hidden. Otherwise that series is shown. Both paths check that a series exists first.
            If My.Settings.gphxvalues = True Then
                CheckBox1graphxvalues.Checked = True
                If mychart.Series.Count > 0 Then
                    mychart.Series(0).Enabled = False
                End If
            Else
                CheckBox1graphxvalues.Checked = False
                'show this series
                If mychart.Series.Count > 0 Then
                    mychart.Series(0).Enabled = True
                End If
            End If

        Catch ex As Exception
            ' Errors whose message contains this text end the load without a report. Any other
            ' error is reported under the name "Graphsdata_load".
            If ex.Message.ToString.Contains("Index was out of range") Then
                Exit Sub
            Else
                programissue(ex.Message.ToString, "Graphsdata_load")
            End If
        End Try
    End Sub

    Private Sub tabgraphsettings_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabgraphsettings.SelectedIndexChanged
        Dim counter As Integer = 0
        Dim mychart As New DataVisualization.Charting.Chart
        mychart = MainForm.DefInstance.PChart1
        ' The tab is matched by its lower-cased Name, so the letter case of the control name does
        ' not matter.
        Dim strsearch As String = tabgraphsettings.SelectedTab.Name.ToString.ToLower
        Select Case strsearch
            Case "tabpagegraphsettings"
                ComboBox1series.Items.Clear()
                For counter = 0 To MainForm.DefInstance.PChart1.Series.Count - 1
                    ComboBox1series.Items.Add(mychart.Series.Item(counter).Name.ToString)
                Next
                If ComboBox1series.Items.Count > 0 Then
                    ' Selecting the first series raises ComboBox1series_SelectedIndexChanged,
                    ' which loads that series' settings into the controls.
                    ComboBox1series.SelectedIndex = 0
                End If
                ' The marker list is cleared before it is refilled, so repeated visits to the tab
                ' add no duplicates. The item texts equal the MarkerStyle enum names, which the
                ' matching in ComboBox1series_SelectedIndexChanged and
                ' cmdmarkerstyle_SelectedIndexChanged relies on.
                cmdmarkerstyle.Items.Clear()
                cmdmarkerstyle.Items.Add("Circle")
                cmdmarkerstyle.Items.Add("Cross")
                cmdmarkerstyle.Items.Add("Diamond")
                cmdmarkerstyle.Items.Add("None")
                cmdmarkerstyle.Items.Add("Square")
                cmdmarkerstyle.Items.Add("Star10")
                cmdmarkerstyle.Items.Add("Star4")
                cmdmarkerstyle.Items.Add("Star5")
                cmdmarkerstyle.Items.Add("Star6")
                cmdmarkerstyle.Items.Add("Triangle")
            Case Else
        End Select
    End Sub


    Private Sub ComboBox1series_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1series.SelectedIndexChanged
        ' The series is looked up by the name shown in the combo. Chart series names are unique,
        ' so the name selects exactly one series.
        Dim seriesselectedname As String = ComboBox1series.Text.ToString
        Dim mycht As New DataVisualization.Charting.Chart
        Dim n As Integer = 0

        mycht = MainForm.DefInstance.PChart1
        TextBox1xaxistb.Text = mycht.Series(seriesselectedname).AxisLabel.ToString

        ' A NumericUpDown throws if it is given a value outside its Minimum and Maximum, so each
        ' series value must fit the range set on that control.
        numborderwidth.Value = mycht.Series(seriesselectedname).BorderWidth
        nummarkerstep.Value = mycht.Series(seriesselectedname).MarkerStep

        ' The series' MarkerStyle text is compared with each list item. If nothing matches, the
        ' current selection is left as it was. A match raises cmdmarkerstyle_SelectedIndexChanged,
        ' which writes the same style back to the series.
        For n = 0 To cmdmarkerstyle.Items.Count - 1
            If cmdmarkerstyle.Items(n).ToString = mycht.Series(seriesselectedname).MarkerStyle.ToString Then
                cmdmarkerstyle.SelectedIndex = n
            End If
        Next

        llpointcolor.BackColor = mycht.Series(seriesselectedname).Color
        llmarkerbordercolor.BackColor = mycht.Series(seriesselectedname).BorderColor
        llpointfont.Font = mycht.Series(seriesselectedname).Font
        llmarkerbordercolor.BackColor = mycht.Series(seriesselectedname).MarkerBorderColor
        ' Setting Value raises nummarkersize_ValueChanged, which writes the same size back to the
        ' series.
        nummarkersize.Value = mycht.Series(seriesselectedname).MarkerSize
        llmarkerpointcolour.BackColor = mycht.Series(seriesselectedname).MarkerColor

        ' The result of checkextradata with flag 0 sets the 3D checkbox, and with flag 1 the
        ' new-chart-area checkbox.
        If checkextradata(seriesselectedname, 0) = True Then
            chkgraph3d.Checked = True
        Else
            chkgraph3d.Checked = False
        End If
        If checkextradata(seriesselectedname, 1) = True Then
            chknewchartarea.Checked = True
        Else
            chknewchartarea.Checked = False
        End If
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llpointcolor.LinkClicked
        Dim mychart As New DataVisualization.Charting.Chart
        mychart = MainForm.DefInstance.PChart1
        ' On Cancel, both the label and the series keep their colours. The ColorDialog belongs to
        ' MainForm and is shared by all the colour links.
        If MainForm.DefInstance.ColorDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            llpointcolor.BackColor = MainForm.DefInstance.ColorDialog1.Color
            ' The colour goes to whichever series the series combo names at the moment of the
            ' click.
            mychart.Series.Item(ComboBox1series.Text).Color = MainForm.DefInstance.ColorDialog1.Color

        End If
    End Sub

    Private Sub cmdmarkerstyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdmarkerstyle.SelectedIndexChanged
        Dim mychart As New DataVisualization.Charting.Chart
        mychart = MainForm.DefInstance.PChart1
        ' Each case maps the list text to the enum member of the same name. Any text not listed
        ' leaves the style unchanged.
        Select Case cmdmarkerstyle.Text.ToString
            Case "Circle"
                mychart.Series.Item(ComboBox1series.Text).MarkerStyle = DataVisualization.Charting.MarkerStyle.Circle
            Case "Cross"
                mychart.Series.Item(ComboBox1series.Text).MarkerStyle = DataVisualization.Charting.MarkerStyle.Cross
            Case "Diamond"
                mychart.Series.Item(ComboBox1series.Text).MarkerStyle = DataVisualization.Charting.MarkerStyle.Diamond
            Case "None"
                mychart.Series.Item(ComboBox1series.Text).MarkerStyle = DataVisualization.Charting.MarkerStyle.None
            Case "Square"
                mychart.Series.Item(ComboBox1series.Text).MarkerStyle = DataVisualization.Charting.MarkerStyle.Square
            Case "Star10"
                mychart.Series.Item(ComboBox1series.Text).MarkerStyle = DataVisualization.Charting.MarkerStyle.Star10
            Case "Star4"
                mychart.Series.Item(ComboBox1series.Text).MarkerStyle = DataVisualization.Charting.MarkerStyle.Star4
            Case "Star5"
                mychart.Series.Item(ComboBox1series.Text).MarkerStyle = DataVisualization.Charting.MarkerStyle.Star5
            Case "Star6"
                mychart.Series.Item(ComboBox1series.Text).MarkerStyle = DataVisualization.Charting.MarkerStyle.Star6
            Case "Triangle"
                mychart.Series.Item(ComboBox1series.Text).MarkerStyle = DataVisualization.Charting.MarkerStyle.Triangle
        End Select
    End Sub

    Private Sub llpointfont_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llpointfont.LinkClicked
        Dim mychart As New DataVisualization.Charting.Chart
        mychart = MainForm.DefInstance.PChart1
        ' On Cancel nothing changes. Otherwise the chosen font is shown on the label and applied
        ' to the selected series.
        If MainForm.DefInstance.FontDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            llpointfont.Font = MainForm.DefInstance.FontDialog1.Font
            mychart.Series.Item(ComboBox1series.Text).Font = MainForm.DefInstance.FontDialog1.Font
        End If
    End Sub

    Private Sub llmarkerbordercolor_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llmarkerbordercolor.LinkClicked
        Dim mychart As New DataVisualization.Charting.Chart
        mychart = MainForm.DefInstance.PChart1
        If MainForm.DefInstance.ColorDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            llmarkerbordercolor.BackColor = MainForm.DefInstance.ColorDialog1.Color
            ' The chosen colour becomes the series' marker border colour, matching the value the
            ' series load shows on this label.
            mychart.Series.Item(ComboBox1series.Text).MarkerBorderColor = MainForm.DefInstance.ColorDialog1.Color
        End If
    End Sub

    Private Sub llmarkerpointcolour_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llmarkerpointcolour.LinkClicked
        Dim mychart As New DataVisualization.Charting.Chart
        mychart = MainForm.DefInstance.PChart1
        If MainForm.DefInstance.ColorDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            llmarkerpointcolour.BackColor = MainForm.DefInstance.ColorDialog1.Color
            ' The chosen colour becomes the series' marker fill colour.
            mychart.Series.Item(ComboBox1series.Text).MarkerColor = MainForm.DefInstance.ColorDialog1.Color
        End If
    End Sub

    Private Sub nummarkersize_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nummarkersize.ValueChanged
        Dim mychart As New DataVisualization.Charting.Chart
        mychart = MainForm.DefInstance.PChart1
        Try
            ' With no series name in the combo there is no series to update, so the change is
            ' ignored.
            If ComboBox1series.Text <> "" Then
                mychart.Series.Item(ComboBox1series.Text).MarkerSize = nummarkersize.Value
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "nummarkersize_ValueChanged")
        End Try
    End Sub

    Private Sub nummarkerstep_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nummarkerstep.ValueChanged
        Dim mychart As New DataVisualization.Charting.Chart
        Try
            ' As with marker size, a change made before any series is chosen is ignored. Lookup
            ' errors are reported through programissue.
            If ComboBox1series.Text <> "" Then
                mychart = MainForm.DefInstance.PChart1
                mychart.Series.Item(ComboBox1series.Text).MarkerStep = nummarkerstep.Value
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "nummarkerstep_ValueChanged")
        End Try

    End Sub


End Class
