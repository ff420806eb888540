' Wires the chart-editing controls of frmGraphData to the chart held by
' MainForm.DefInstance.PChart1 and rebuilds that chart from the graphdataview grid. The series
' picked in ComboBox1series receives the border widths and axis label, while the four title text
' boxes and their colour and font link labels feed setgraphtitles, which rebuilds every title on
' each change. The link labels also store the chosen colour (ForeColor) and font, so
' setgraphtitles reads them back from there. DrawPlotGraph turns each grid column into a series,
' with My.Settings.gphxvalues choosing whether column 0 supplies X values. It also reads the
' arrseriesextra flags that chkgraph3d writes, through checkextradata. Errors are reported through
' programissue with the handler's name.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms

Partial Public Class frmGraphData
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies to the series whose name is in ComboBox1series; an empty name does nothing, and a
    ''' name with no matching series throws from the Series lookup and is reported. The
    ''' NumericUpDown Decimal is rounded by Convert.ToInt32 to the nearest even integer on a tie, so
    ''' 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Private Sub nummarkerborderwidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nummarkerborderwidth.ValueChanged
        Dim curseries As DataVisualization.Charting.Chart = New DataVisualization.Charting.Chart
        Try
            If ComboBox1series.Text <> "" Then
                curseries = MainForm.DefInstance.PChart1

                curseries.Series(ComboBox1series.Text).MarkerBorderWidth = Convert.ToInt32(nummarkerborderwidth.Value)
            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "nummarkerborderwidth_ValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same lookup and rounding as the marker border handler, but sets the series line width.
    ''' </summary>
    Private Sub numborderwidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numborderwidth.ValueChanged
        Dim curseries As DataVisualization.Charting.Chart = New DataVisualization.Charting.Chart
        Try
            If ComboBox1series.Text <> "" Then
                curseries = MainForm.DefInstance.PChart1

                curseries.Series(ComboBox1series.Text).BorderWidth = Convert.ToInt32(numborderwidth.Value)
            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "numborderwidth_ValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Every keystroke rewrites the AxisLabel of the selected series, so an unknown series name is
    ''' reported once per character typed.
    ''' </summary>
    Private Sub TextBox1xaxistb_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1xaxistb.TextChanged
        Dim curseries As DataVisualization.Charting.Chart = New DataVisualization.Charting.Chart

        Try
            If ComboBox1series.Text <> "" Then
                curseries = MainForm.DefInstance.PChart1

                curseries.Series(ComboBox1series.Text).AxisLabel = TextBox1xaxistb.Text
            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "TextBox1xaxistb_TextChanged")
        End Try

    End Sub


    ''' <summary>
    ''' While bonload is True the change is ignored, so filling the title boxes from code does not
    ''' rebuild the titles on each assignment.
    ''' </summary>
    Private Sub txtboxgraphtitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxgraphtitle.TextChanged
        Try
            If bonload = False Then
                setgraphtitles()
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "txtboxgraphtitle_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds all four titles from the current control state, so a change to any one text, colour
    ''' or font re-applies the other three as well.
    ''' </summary>
    Sub setgraphtitles()

        Dim curchart As DataVisualization.Charting.Chart = New DataVisualization.Charting.Chart

        Try

            curchart = MainForm.DefInstance.PChart1

            ' Clearing first means the four names added below are always unique, and repeated
            ' calls never pile up duplicate titles.
            curchart.Titles.Clear()

            ' Each title is added and immediately renamed, so the following lines can look it up
            ' by the docking key such as "top".
            curchart.Titles.Add(0).Name = "top"
            curchart.Titles("top").Text = txtboxgraphtitle.Text.ToString
            curchart.Titles("top").Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
            ' The link label's ForeColor and Font are the stored choice for this title, set by the
            ' colour and font link handlers.
            curchart.Titles("top").ForeColor = LinkLabel4topcolour.ForeColor
            curchart.Titles("top").Font = LinkLabel8topfont.Font

            ' Left title, styled from its own text box and link labels in the same way as the top
            ' one.
            curchart.Titles.Add(1).Name = "left"
            curchart.Titles("left").Text = txtboxgraphtitleleft.Text.ToString
            curchart.Titles("left").Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
            curchart.Titles("left").ForeColor = LinkLabel3leftcolor.ForeColor
            curchart.Titles("left").Font = LinkLabel7leftfont.Font

            ' Right title, built the same way.
            curchart.Titles.Add(2).Name = "right"
            curchart.Titles("right").Text = txtboxgraphtitleright.Text.ToString
            curchart.Titles("right").Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Right
            curchart.Titles("right").ForeColor = LinkLabel2rightcolour.ForeColor
            curchart.Titles("right").Font = LinkLabel6rightfont.Font

            ' Bottom title, built the same way.
            curchart.Titles.Add(3).Name = "bottom"
            curchart.Titles("bottom").Text = txtboxgraphtitlebottom.Text.ToString
            curchart.Titles("bottom").Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
            curchart.Titles("bottom").ForeColor = LinkLabel1bottomcolour.ForeColor
            curchart.Titles("bottom").Font = LinkLabel5bottomfont.Font

        Catch ex As Exception
            programissue(ex.Message.ToString, "setgraphtitles")
        End Try

    End Sub

    Private Sub txtboxgraphtitleleft_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxgraphtitleleft.TextChanged
        Try
            If bonload = False Then
                setgraphtitles()
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "txtboxgraphtitleleft_TextChanged")
        End Try
    End Sub

    Private Sub txtboxgraphtitleright_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxgraphtitleright.TextChanged
        Try
            If bonload = False Then
                setgraphtitles()
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "txtboxgraphtitleright_TextChanged")
        End Try
    End Sub

    Private Sub txtboxgraphtitlebottom_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxgraphtitlebottom.TextChanged
        Try
            If bonload = False Then
                setgraphtitles()
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "txtboxgraphtitlebottom_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the colour dialog shared on MainForm; the picked colour is kept on this link label and
    ''' then pushed to the chart through setgraphtitles.
    ''' </summary>
    Private Sub LinkLabel4topcolour_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4topcolour.LinkClicked
        Dim curchart As DataVisualization.Charting.Chart = New DataVisualization.Charting.Chart
        curchart = MainForm.DefInstance.PChart1

        Try
            ' Any result other than Cancel counts as accepted.
            If MainForm.DefInstance.ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                ' Both LinkColor and ForeColor are set so the label shows the colour, and
                ' setgraphtitles reads ForeColor.
                LinkLabel4topcolour.LinkColor = MainForm.DefInstance.ColorDialog1.Color
                LinkLabel4topcolour.ForeColor = MainForm.DefInstance.ColorDialog1.Color

                setgraphtitles()

            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "LinkLabel4topcolour_LinkClicked")
        End Try
    End Sub

    ''' <summary>
    ''' Left-title colour, same flow as the top one.
    ''' </summary>
    Private Sub LinkLabel3leftcolor_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3leftcolor.LinkClicked
        Dim curchart As DataVisualization.Charting.Chart = New DataVisualization.Charting.Chart

        curchart = MainForm.DefInstance.PChart1

        Try
            If MainForm.DefInstance.ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                LinkLabel3leftcolor.LinkColor = MainForm.DefInstance.ColorDialog1.Color
                LinkLabel3leftcolor.ForeColor = MainForm.DefInstance.ColorDialog1.Color

                setgraphtitles()

            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "LinkLabel3leftcolor_LinkClicked")
        End Try
    End Sub

    ''' <summary>
    ''' Right-title colour, same flow, without its own Try block.
    ''' </summary>
    Private Sub LinkLabel2rightcolour_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2rightcolour.LinkClicked
        Dim curchart As DataVisualization.Charting.Chart = New DataVisualization.Charting.Chart

        curchart = MainForm.DefInstance.PChart1

        If MainForm.DefInstance.ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            LinkLabel2rightcolour.LinkColor = MainForm.DefInstance.ColorDialog1.Color
            LinkLabel2rightcolour.ForeColor = MainForm.DefInstance.ColorDialog1.Color
            setgraphtitles()
        End If
    End Sub

    ''' <summary>
    ''' Bottom-title colour, same flow, without its own Try block.
    ''' </summary>
    Private Sub LinkLabel1bottomcolour_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1bottomcolour.LinkClicked
        Dim curchart As DataVisualization.Charting.Chart = New DataVisualization.Charting.Chart

        curchart = MainForm.DefInstance.PChart1
        If MainForm.DefInstance.ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            LinkLabel1bottomcolour.LinkColor = MainForm.DefInstance.ColorDialog1.Color
            LinkLabel1bottomcolour.ForeColor = MainForm.DefInstance.ColorDialog1.Color
            setgraphtitles()
        End If
    End Sub

    ''' <summary>
    ''' The font chosen in MainForm's shared FontDialog becomes the label's own font, which
    ''' setgraphtitles then copies to the top title.
    ''' </summary>
    Private Sub LinkLabel8topfont_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8topfont.LinkClicked
        Dim curchart As DataVisualization.Charting.Chart = New DataVisualization.Charting.Chart

        curchart = MainForm.DefInstance.PChart1
        If MainForm.DefInstance.FontDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            LinkLabel8topfont.Font = MainForm.DefInstance.FontDialog1.Font
            setgraphtitles()
        End If
    End Sub

    ''' <summary>
    ''' Left-title font, same flow.
    ''' </summary>
    Private Sub LinkLabel7leftfont_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7leftfont.LinkClicked
        Dim curchart As DataVisualization.Charting.Chart = New DataVisualization.Charting.Chart

        curchart = MainForm.DefInstance.PChart1
        If MainForm.DefInstance.FontDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            LinkLabel7leftfont.Font = MainForm.DefInstance.FontDialog1.Font
            setgraphtitles()
        End If
    End Sub

    ''' <summary>
    ''' Right-title font, same flow.
    ''' </summary>
    Private Sub LinkLabel6rightfont_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6rightfont.LinkClicked
        Dim curchart As DataVisualization.Charting.Chart = New DataVisualization.Charting.Chart

        curchart = MainForm.DefInstance.PChart1
        If MainForm.DefInstance.FontDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            LinkLabel6rightfont.Font = MainForm.DefInstance.FontDialog1.Font
            setgraphtitles()
        End If
    End Sub

    ''' <summary>
    ''' Bottom-title font, same flow.
    ''' </summary>
    Private Sub LinkLabel5bottomfont_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5bottomfont.LinkClicked
        Dim curchart As DataVisualization.Charting.Chart = New DataVisualization.Charting.Chart

        curchart = MainForm.DefInstance.PChart1
        If MainForm.DefInstance.FontDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            LinkLabel5bottomfont.Font = MainForm.DefInstance.FontDialog1.Font
            setgraphtitles()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the chart data from graphdataview: one series per column, points per row, chart
    ''' areas chosen per series, then 3D applied where flagged. Series objects survive between
    ''' calls; only their points are replaced.
    ''' </summary>
    Sub DrawPlotGraph()

        Dim cntcc As Integer = 0

        Dim cntr As Integer = 0
        Dim pchart1 As DataVisualization.Charting.Chart
        Dim seriesname As String = ""
        Dim firstseriesname As Integer = 0
        Dim bcount As Boolean
        pchart1 = New DataVisualization.Charting.Chart
        Dim legendcnt As Integer = 0
        Dim btooltip As Boolean = False
        Dim bgo As Boolean = False
        Dim curchartareaname As String = ""
        Try

            pchart1 = MainForm.DefInstance.PChart1


            ' Points are cleared but the series are kept, so per-series settings made by the other
            ' handlers (border widths, axis label) persist across redraws.
            For cntcc = 0 To pchart1.Series.Count - 1
                pchart1.Series(cntcc).Points.Clear()
            Next


            ' All chart areas are dropped and the default "ChartArea1" is recreated; any extra
            ' areas are added again by the column loop below.
            pchart1.ChartAreas.Clear()
            If pchart1.ChartAreas.IsUniqueName("ChartArea1") Then
                pchart1.ChartAreas.Add("ChartArea1")
            End If

            ' Each grid column becomes one series, column 0 included.
            For cntcc = 0 To graphdataview.Columns.Count - 1

                ' With the legend box checked, row 0 holds the series name and data starts at row
                ' 1. For example, row 0 of column 2 holding "Sales" names the series "Sales", and
                ' if that cell is empty the header is used instead. Otherwise the header names the
                ' series and data starts at row 0.
                If CheckBoxlegenddata.Checked = True Then
                    If IsNothing(graphdataview.Item(cntcc, 0).Value) = False Then

                        seriesname = graphdataview.Item(cntcc, 0).Value.ToString
                        firstseriesname = 1
                    Else
                        seriesname = graphdataview.Columns.Item(cntcc).HeaderText.ToString
                        firstseriesname = 1
                    End If
                Else
                    seriesname = graphdataview.Columns.Item(cntcc).HeaderText.ToString
                    firstseriesname = 0
                End If



                ' X-values mode: column 0 supplies X for every other column, and column 0 itself
                ' falls through to the Else branch.
                If My.Settings.gphxvalues = True And cntcc <> 0 Then
                    ' If two columns produce the same name, no second series is added and both
                    ' columns' points go into one series.
                    If pchart1.Series.IsUniqueName(seriesname) = True Then
                        pchart1.Series.Add(seriesname)
                    End If
                    ' When checkextradata(name, 1) is True the series gets a new chart area of its
                    ' own; otherwise it shares "ChartArea1".
                    If checkextradata(seriesname, 1) = True Then
                        curchartareaname = pchart1.ChartAreas.NextUniqueName
                        pchart1.ChartAreas.Add(curchartareaname)

                        pchart1.Series(seriesname).ChartArea = curchartareaname
                    Else
                        If pchart1.ChartAreas.IsUniqueName("ChartArea1") Then
                            pchart1.ChartAreas.Add("ChartArea1")

                        End If

                        pchart1.Series(seriesname).ChartArea = "ChartArea1"
                    End If

                    ' Rows without a column-0 value, such as an empty new row, add no point.
                    For cntr = firstseriesname To graphdataview.Rows.Count - 1
                        ' A numeric cell is plotted against column 0. For example, X cell "3" and
                        ' Y cell "5" add point (3, 5) as Doubles, while a non-numeric X is passed
                        ' as an object.
                        If IsNumeric(graphdataview.Item(cntcc, cntr).Value) = True Then
                            If IsNothing(graphdataview.Item(0, cntr).Value) = False Then
                                If IsNumeric(graphdataview.Item(0, cntr).Value) = True Then
                                    pchart1.Series(seriesname).Points.AddXY(CType(graphdataview.Item(0, cntr).Value, Double), CType(graphdataview.Item(cntcc, cntr).Value, Double))
                                Else
                                    pchart1.Series(seriesname).Points.AddXY(graphdataview.Item(0, cntr).Value, graphdataview.Item(cntcc, cntr).Value)
                                End If

                            End If
                        Else
                            ' A non-numeric Y cell is still passed as the raw cell value, with X
                            ' converted only when numeric.
                            If IsNothing(graphdataview.Item(0, cntr).Value) = False Then
                                If IsNumeric(graphdataview.Item(0, cntr).Value) = True Then
                                    pchart1.Series(seriesname).Points.AddXY(CType(graphdataview.Item(0, cntr).Value, Double), graphdataview.Item(cntcc, cntr).Value)
                                Else
                                    pchart1.Series(seriesname).Points.AddXY(graphdataview.Item(0, cntr).Value, graphdataview.Item(cntcc, cntr).Value)
                                End If

                            End If
                        End If

                    Next
                Else
                    ' Reached when X-values mode is off, or for column 0 when it is on.
                    If pchart1.Series.IsUniqueName(seriesname) = True Then
                        pchart1.Series.Add(seriesname)
                    End If

                    If checkextradata(seriesname, 1) = True Then
                        curchartareaname = pchart1.ChartAreas.NextUniqueName
                        pchart1.ChartAreas.Add(curchartareaname)


                        pchart1.Series(seriesname).ChartArea = curchartareaname
                    Else
                        If pchart1.ChartAreas.IsUniqueName("ChartArea1") Then
                            pchart1.ChartAreas.Add("ChartArea1")

                        End If

                        pchart1.Series(seriesname).ChartArea = "ChartArea1"
                    End If

                    ' Row range again starts at 1 when row 0 holds series names.
                    For cntr = firstseriesname To graphdataview.Rows.Count - 1


                        ' Without X values each row adds a Y only, so points are placed by index.
                        ' The skip test is on column 0, not on this column's cell.
                        If My.Settings.gphxvalues <> True Then
                            pchart1.Series(seriesname).Enabled = True
                            If IsNothing(graphdataview.Item(0, cntr).Value) = False Then
                                If IsNumeric(graphdataview.Item(cntcc, cntr).Value) = True Then
                                    pchart1.Series(seriesname).Points.AddY(CType(graphdataview.Item(cntcc, cntr).Value, Double))
                                Else
                                    pchart1.Series(seriesname).Points.AddY(graphdataview.Item(cntcc, cntr).Value)
                                End If

                            End If
                        Else
                            ' In X-values mode this is column 0, so its series is filled with
                            ' column 0 against itself but hidden.
                            pchart1.Series(seriesname).Enabled = False
                            If IsNothing(graphdataview.Item(0, cntr).Value) = False Then
                                If IsNumeric(graphdataview.Item(0, cntr).Value) = True Then
                                    pchart1.Series(seriesname).Points.AddXY(CType(graphdataview.Item(0, cntr).Value, Double), CType(graphdataview.Item(cntcc, cntr).Value, Double))
                                Else
                                    pchart1.Series(seriesname).Points.AddXY(graphdataview.Item(0, cntr).Value, graphdataview.Item(cntcc, cntr).Value)
                                End If
                            End If
                        End If


                    Next

                End If

            Next

            'set extra options
            For cntcc = 0 To pchart1.Series.Count - 1
                ' After all series exist, those flagged by checkextradata(name, 0) get 3D on
                ' whichever chart area they were assigned.
                If checkextradata(pchart1.Series.Item(cntcc).Name, 0) = True Then
                    pchart1.ChartAreas.Item(pchart1.Series.Item(cntcc).ChartArea).Area3DStyle.Enable3D = True
                End If
            Next


        Catch ex As Exception
            programissue(ex.Message.ToString, "DrawPlotGraph")
        End Try

    End Sub

    ''' <summary>
    ''' A DataGridView cannot hold rows without columns, so an empty grid first gets a "series_0"
    ''' column.
    ''' </summary>
    Private Sub ToolStripButton1insertrow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1insertrow.Click
        Try
            If graphdataview.Columns.Count = 0 Then
                graphdataview.Columns.Add("series_0", "series_0")
                graphdataview.Rows.Add()
            Else
                graphdataview.Rows.Add()
            End If

        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripButton1insertrow_Click")
        End Try


    End Sub

    ''' <summary>
    ''' New column names come from the current count plus one. With three columns the new one is
    ''' "series_4", and a grid started by the row button (one "series_0" column) gets "series_2"
    ''' next.
    ''' </summary>
    Private Sub ToolStripButton2insertcolumn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2insertcolumn.Click, AddNewColumnToolStripMenuItem.Click
        'code for adding columns to table

        Try
            Dim intcount As Integer = 0

            intcount = graphdataview.Columns.Count + 1


            graphdataview.Columns.Add("series_" & intcount.ToString, "series_" & intcount.ToString)

        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripButton2insertcolumn_Click")
        End Try


    End Sub

    ''' <summary>
    ''' Deletes every selected row except the uncommitted new row.
    ''' </summary>
    Private Sub ToolStripMenuItem1deleterow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1deleterow.Click
        Dim cntr As Integer = 0
        Dim myselectedrows As ArrayList = New ArrayList
        Dim string4 As String = ""
        'check which row or rows are selected
        Try

            For cntr = 0 To graphdataview.Rows.Count - 1
                If graphdataview.Rows(cntr).Selected = True Then

                    If graphdataview.Rows(cntr).IsNewRow = False Then
                        ' Indices are collected in ascending order and stored as strings; RemoveAt
                        ' converts each back to an Integer.
                        myselectedrows.Add(graphdataview.Rows(cntr).Index.ToString)

                    End If
                End If
            Next


            If myselectedrows.Count > 0 Then
                ' Removing from the highest index down keeps the lower indices still waiting to be
                ' removed valid. For example, rows 1 and 3 are removed as 3 then 1.
                myselectedrows.Reverse()
                For Each string4 In myselectedrows
                    graphdataview.Rows.RemoveAt(string4)
                Next
            End If

        Catch ex As Exception
            ' Errors whose message contains the new-row or index-out-of-range text end the
            ' deletion without being reported; any other error goes to programissue.
            If ex.Message.Contains("Uncommitted new row cannot") = True Or ex.Message.Contains("Row index provided is out") = True Then
                'no need to do anything
            Else
                programissue(ex.Message.ToString, "ToolStripMenuItem1deleterow_Click")
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Column 0 and the value -1 in iselectedcolumn are never removed here.
    ''' </summary>
    Private Sub ToolStripMenuItem1deletecolumn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1deletecolumn.Click
        Dim cntr As Integer = 0
        Dim seriesname As String = ""
        Dim myselectedrows As ArrayList = New ArrayList
        Dim string4 As String = ""
        Try
            If iselectedcolumn <> 0 And iselectedcolumn <> -1 Then
                ' The column's series, named as DrawPlotGraph names it, has its points cleared
                ' before the column is removed and the name is lost. A column never plotted has none.
                seriesname = graphdataview.Columns(iselectedcolumn).HeaderText
                If CheckBoxlegenddata.Checked = True AndAlso IsNothing(graphdataview.Item(iselectedcolumn, 0).Value) = False Then
                    seriesname = graphdataview.Item(iselectedcolumn, 0).Value.ToString
                End If
                If MainForm.DefInstance.PChart1.Series.IsUniqueName(seriesname) = False Then
                    MainForm.DefInstance.PChart1.Series(seriesname).Points.Clear()
                End If
                ' The series stays in the chart with no points; it is not removed from
                ' PChart1.Series.
                graphdataview.Columns.RemoveAt(iselectedcolumn)

            End If
        Catch ex As Exception
            ' As with row deletion, the new-row and index-out-of-range messages are ignored
            ' silently.
            If ex.Message.Contains("Uncommitted new") = True Or ex.Message.Contains("index provided is out") = True Then
                'no need to report message
            Else
                programissue(ex.Message.ToString, "ToolStripMenuItem1deletecolumn_Click")

            End If
        End Try

    End Sub


    ''' <summary>
    ''' Records the 3D choice for the selected series in arrseriesextra as name + "3d" +
    ''' "True"/"False". For example, series "Sales" checked gives "Sales3dTrue".
    ''' </summary>
    Private Sub chkgraph3d_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkgraph3d.CheckedChanged
        Dim cnt As Integer = 0
        Dim bfound As Boolean = False
        Try
            If ComboBox1series.Text <> "" Then

                For cnt = 0 To arrseriesextra.Count - 1
                    ' Each entry for which extraflag returns a non-empty result for this series'
                    ' "3d" key is overwritten with the new value.
                    If Not extraflag(arrseriesextra.Item(cnt).ToString, ComboBox1series.Text & "3d") = "" Then
                        arrseriesextra.Item(cnt) = ComboBox1series.Text & "3d" & chkgraph3d.Checked.ToString
                        bfound = True
                    End If
                Next
                ' With no matching entry, a new one is appended, so the list grows by at most one
                ' per series.
                If bfound = False Then
                    arrseriesextra.Add(ComboBox1series.Text & "3d" & chkgraph3d.Checked.ToString)
                End If
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "chkgraph3d_CheckedChanged")
        End Try

    End Sub

    ''' <summary>
    ''' Only the in-memory setting changes here; the chart shows the new X-values mode the next time
    ''' DrawPlotGraph runs.
    ''' </summary>
    Private Sub CheckBox1graphxvalues_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1graphxvalues.CheckedChanged
        If CheckBox1graphxvalues.Checked = True Then
            My.Settings.gphxvalues = True
        Else
            My.Settings.gphxvalues = False
        End If
    End Sub

End Class
