' Saves the chart PChart1 to a line-based text file, reads such a file back into it, exports it as
' an image and opens the graph data form. Each saved line is a key ending in a colon followed by a
' value. The save handler writes the title lines first, then for each series a fixed run of keys
' from its name through its points to its area and enabled flag. The loader rebuilds the chart by
' matching each key and depends on that order: the series name line picks the series that later
' lines change, and the Xvalue and plot3d lines set state that later Points and grapharea lines
' read. The X value mode is kept in My.Settings.gphxvalues, which saving and loading share.
Imports System.ComponentModel
Imports System.IO
Imports System.Management
Imports WMPLib
Imports AxWMPLib
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dialog used by the image export handler below, which resets its options on each click before
    ''' showing it.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    ''' <summary>
    ''' Writes the chart's titles and series to a .chg file that the user picks. Title lines are
    ''' collected in samplegraph and series lines in settings, and both are written in that order
    ''' once collection ends. If the dialog is cancelled, no file is opened.
    ''' </summary>
    Public Sub ToolStripButton3savegraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3savegraph.Click

        Dim samplegraph As ArrayList = New ArrayList
        Dim chartsamplegraphxstream As StreamWriter = Nothing
        Dim temprowcnt As Integer = 0
        Dim folderdialog As SaveFileDialog = New SaveFileDialog()
        Dim settings As ArrayList = New ArrayList
        Dim areasettings As ArrayList = New ArrayList
        Dim colourcodestring, tempstring, tempstrings As String
        Dim tempexceltemplate As String = ""
        colourcodestring = ""
        Dim tempdirectory As String
        ' Turns fonts into text; in opengraphfile a converter of the same type turns that text
        ' back into a Font.
        Dim ctltxtConverter As TypeConverter = TypeDescriptor.GetConverter(GetType(Font))
        tempdirectory = ""
        tempstrings = ""
        tempstring = ""

        Dim seriescnt As Integer = 0
        Try

            ' Both the save and open dialogs start in the examples folder under the program's
            ' startup folder.
            folderdialog.InitialDirectory = Application.StartupPath & "\examples"
            folderdialog.Title = "Save Design File"

            folderdialog.CheckFileExists = False
            folderdialog.CheckPathExists = True
            folderdialog.DefaultExt = "chg"
            folderdialog.Filter = "Chart Files (*.chg)|*.chg"

            folderdialog.FilterIndex = 2

            folderdialog.RestoreDirectory = True
            folderdialog.OverwritePrompt = True

            If folderdialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' False means an existing file is replaced rather than appended to.
                chartsamplegraphxstream = New StreamWriter(folderdialog.FileName, False)

                ' The four titles are read by the names top, left, right and bottom, which are the
                ' names opengraphfile gives them. A chart with any titles is therefore expected to
                ' hold all four.
                If PChart1.Titles.Count > 0 Then
                    samplegraph.Add("titletop:" & PChart1.Titles("top").Text().ToString)
                    ' Colours are stored as ARGB integers. The loader skips a value of 0, so a
                    ' colour whose ARGB is 0 is not restored.
                    samplegraph.Add("titletopcolour:" & PChart1.Titles("top").ForeColor.ToArgb().ToString)
                    samplegraph.Add("titletopfont:" & ctltxtConverter.ConvertToString(PChart1.Titles("top").Font))

                    samplegraph.Add("titleleft:" & PChart1.Titles("left").Text().ToString)
                    samplegraph.Add("titleleftcolour:" & PChart1.Titles("left").ForeColor.ToArgb().ToString)
                    samplegraph.Add("titleleftfont:" & ctltxtConverter.ConvertToString(PChart1.Titles("left").Font))

                    samplegraph.Add("titleright:" & PChart1.Titles("right").Text().ToString)
                    samplegraph.Add("titlerightcolour:" & PChart1.Titles("right").ForeColor.ToArgb().ToString)
                    samplegraph.Add("titlerightfont:" & ctltxtConverter.ConvertToString(PChart1.Titles("right").Font))

                    samplegraph.Add("titlebottom:" & PChart1.Titles("bottom").Text().ToString)
                    samplegraph.Add("titlebottomcolour:" & PChart1.Titles("bottom").ForeColor.ToArgb().ToString)
                    samplegraph.Add("titlebottomfont:" & ctltxtConverter.ConvertToString(PChart1.Titles("bottom").Font))

                End If

                If PChart1.Series.Count > 0 Then
                    For seriescnt = 0 To PChart1.Series.Count - 1
                        ' The serriesname key must come first for each series, because the loader
                        ' uses it to pick the series that each following key changes.
                        settings.Add("serriesname:" & PChart1.Series(seriescnt).Name.ToString)
                        settings.Add("axislabel:" & PChart1.Series(seriescnt).AxisLabel.ToString)
                        settings.Add("borderwidth:" & PChart1.Series(seriescnt).BorderWidth.ToString)
                        settings.Add("MarkerStep:" & PChart1.Series(seriescnt).MarkerStep.ToString)
                        ' Enumerations such as MarkerStyle, Palette, the dash and hatch styles and
                        ' the chart type are written as integers and cast back with CType on load.
                        settings.Add("MarkerStyle:" & CInt(PChart1.Series(seriescnt).MarkerStyle).ToString)
                        settings.Add("PointColor:" & PChart1.Series(seriescnt).Color.ToArgb().ToString)
                        settings.Add("BorderColor:" & PChart1.Series(seriescnt).BorderColor.ToArgb.ToString)

                        settings.Add("Font:" & ctltxtConverter.ConvertToString(PChart1.Series(seriescnt).Font))

                        settings.Add("MarkerBorderColor:" & PChart1.Series(seriescnt).MarkerBorderColor.ToArgb.ToString)
                        settings.Add("MarkerSize:" & PChart1.Series(seriescnt).MarkerSize.ToString)
                        settings.Add("MarkerColor:" & PChart1.Series(seriescnt).MarkerColor.ToArgb.ToString)
                        ' The same global X value flag is written for every series. On load it is
                        ' applied before that series' Points lines, and it decides how each point
                        ' is parsed.
                        settings.Add("Xvalue:" & My.Settings.gphxvalues.ToString)

                        ' The 3D flag belongs to the series' chart area, not to the series, so
                        ' series sharing an area write the same value. It comes before grapharea
                        ' so that the loader already holds it when it sets up the area.
                        If PChart1.ChartAreas(PChart1.Series(seriescnt).ChartArea).Area3DStyle.Enable3D Then
                            settings.Add("plot3d:True")
                        Else
                            settings.Add("plot3d:False")
                        End If
                        settings.Add("Palette:" & CInt(PChart1.Series(seriescnt).Palette).ToString)
                        settings.Add("BorderDashStyle:" & CInt(PChart1.Series(seriescnt).BorderDashStyle).ToString)
                        settings.Add("BackHatchStyle:" & CInt(PChart1.Series(seriescnt).BackHatchStyle).ToString)
                        settings.Add("graphlegend:" & PChart1.Series(seriescnt).IsVisibleInLegend.ToString)

                        ' Each point becomes one line. With X values on, a point at X 2 and Y 5.5
                        ' is written as Points:2,5.5; otherwise it is written as Points:5.5. Only
                        ' the first Y value is kept.
                        For temprowcnt = 0 To PChart1.Series(PChart1.Series(seriescnt).Name.ToString).Points.Count - 1
                            If My.Settings.gphxvalues = True Then
                                settings.Add("Points:" & PChart1.Series(PChart1.Series(seriescnt).Name.ToString).Points(temprowcnt).XValue.ToString & "," & PChart1.Series(PChart1.Series(seriescnt).Name.ToString).Points(temprowcnt).YValues(0).ToString)
                            Else
                                settings.Add("Points:" & PChart1.Series(PChart1.Series(seriescnt).Name.ToString).Points(temprowcnt).YValues(0).ToString)
                            End If
                        Next

                        settings.Add("graphtype:" & CInt(PChart1.Series(seriescnt).ChartType).ToString)
                        ' The area name comes after the points, so on load the area is created and
                        ' the series is moved to it once its data is in.
                        settings.Add("grapharea:" & PChart1.Series(seriescnt).ChartArea.ToString)
                        If PChart1.Series(seriescnt).Enabled Then
                            settings.Add("Enabled:True")
                        Else
                            settings.Add("Enabled:False")
                        End If

                    Next

                End If

                ' Titles are written before the series lines, which is the order opengraphfile
                ' relies on when it reaches the bottom title by position.
                For Each tempstrings In samplegraph
                    chartsamplegraphxstream.WriteLine(tempstrings)
                Next

                For Each tempstring In settings
                    chartsamplegraphxstream.WriteLine(tempstring)
                Next

                chartsamplegraphxstream.Close()
            End If

        Catch ex As Exception

            ' Errors are reported through genfunctions.programissue. Collected lines are not
            ' written, but the file may already have been created or emptied by the writer.
            genfunctions.programissue(ex.Message.ToString, "ToolStripButton3savegraph_Click")
            Exit Sub

        Finally
            ' This Close covers the error path, where the Close inside the Try block is skipped.
            If Not IsNothing(chartsamplegraphxstream) Then
                chartsamplegraphxstream.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Handles both the toolbar button and the Data menu item. The graph data form is shown if
    ''' checkformopen does not report it open, and it is brought to the front either way.
    ''' </summary>
    Public Sub ToolStripButton2Settingsgraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2Settingsgraph.Click, DataToolStripMenuItem.Click

        If checkformopen("frmGraphData") Then
            frmGraphData.BringToFront()
        Else
            frmGraphData.Show()
            frmGraphData.BringToFront()

        End If

    End Sub

    ''' <summary>
    ''' Exports the chart as an image in the format chosen by the file name's extension.
    ''' </summary>
    Public Sub ToolStripButton2copygraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2copygraph.Click
        Dim tempext As String = ""
        Try
            SaveFileDialog1.InitialDirectory = Application.StartupPath & "\examples"
            SaveFileDialog1.Title = "Save as Image File"
            SaveFileDialog1.CheckFileExists = False
            SaveFileDialog1.CheckPathExists = True
            SaveFileDialog1.DefaultExt = "gif"
            SaveFileDialog1.Filter = "Chart Image Files (*.Bmp)|*.Bmp|Emf (*.Emf)|*.Emf|Gif (*.Gif)|*.Gif|Jpeg (*.Jpeg)|*.Jpeg|Png (*.Png)|*.Png|Tiff (*.Tiff)|*.Tiff"
            SaveFileDialog1.FilterIndex = 0
            SaveFileDialog1.RestoreDirectory = True
            SaveFileDialog1.OverwritePrompt = True

            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Takes the text after the last dot, so plot.Png gives Png, which the Select then
                ' lowercases to png.
                tempext = SaveFileDialog1.FileName.ToString.Substring(SaveFileDialog1.FileName.LastIndexOf(".") + 1, SaveFileDialog1.FileName.Length - SaveFileDialog1.FileName.LastIndexOf(".") - 1)

                ' Only the six extensions in the filter are matched. Any other extension, such as
                ' jpg, falls through, and no image is saved and no message is shown.
                Select Case tempext.ToLower
                    Case "bmp"
                        PChart1.SaveImage(SaveFileDialog1.FileName, ChartImageFormat.Bmp)
                    Case "emf"
                        PChart1.SaveImage(SaveFileDialog1.FileName, ChartImageFormat.Emf)
                    Case "gif"
                        PChart1.SaveImage(SaveFileDialog1.FileName, ChartImageFormat.Gif)
                    Case "jpeg"
                        PChart1.SaveImage(SaveFileDialog1.FileName, ChartImageFormat.Jpeg)
                    Case "png"
                        PChart1.SaveImage(SaveFileDialog1.FileName, ChartImageFormat.Png)
                    Case "tiff"
                        PChart1.SaveImage(SaveFileDialog1.FileName, ChartImageFormat.Tiff)
                End Select

            End If
        Catch ex As Exception
            genfunctions.programissue(ex.Message.ToString, "ToolStripButton2copygraph_Click")
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Lets the user pick a graph file and passes its path to opengraphfile; nothing happens on
    ''' cancel.
    ''' </summary>
    Public Sub ToolStripButton2opengraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2opengraph.Click
        Dim chartdata As New OpenFileDialog()

        chartdata.InitialDirectory = Application.StartupPath & "\examples"
        chartdata.Filter = "Graph files (*.chg)|*.chg|All files (*.*)|*.*"
        chartdata.FilterIndex = 1
        chartdata.RestoreDirectory = True

        If chartdata.ShowDialog() = Windows.Forms.DialogResult.OK Then
            opengraphfile(chartdata.FileName)
        End If

    End Sub

    ' Reads a graph file into PChart1; a graph file dropped on the chart comes here too.
    Public Sub opengraphfile(ByVal sgraphfile As String)
        ' plot3d carries the value of the last plot3d line forward to the next grapharea line. It
        ' starts False, so an area with no earlier plot3d line is drawn flat.
        Dim newchart, plot3d As Boolean
        Dim chartareanamecnt As Integer
        Dim chartxstream As StreamReader
        chartxstream = Nothing

        Dim Tempstring2, settingsstring As String
        Dim STRstring As String = ""
        settingsstring = ""
        Tempstring2 = ""
        Dim seriesname As String
        Dim strsplit() As String

        ' Rebuilds fonts from the text form written by the save handler's font converter.
        Dim TypeFont As ComponentModel.TypeConverter = ComponentModel.TypeDescriptor.GetConverter(GetType(Font))

        seriesname = ""
        newchart = False
        chartareanamecnt = 0
        plot3d = False

            Try

                chartxstream = New StreamReader(sgraphfile)

                ' The old chart is cleared before any line is read, so a file that fails partway
                ' leaves only what was read up to that line.
                PChart1.Series.Clear()
                PChart1.Titles.Clear()
                PChart1.ChartAreas.Clear()
                ' After the clear no area has this name, so a default area named ChartArea1 is
                ' present before any series is added.
                If PChart1.ChartAreas.IsUniqueName("ChartArea1") Then
                    PChart1.ChartAreas.Add("ChartArea1")
                End If

                If Not IsNothing(chartxstream) Then

                    STRstring = chartxstream.ReadLine

                    Do While STRstring IsNot Nothing
                        ' Lines of four characters or fewer are skipped; none of the keys used
                        ' here is that short.
                        If STRstring.Length > 4 Then
                            ' Splits at the first colon, so MarkerSize:8 gives the key MarkerSize:
                            ' with its colon and the value 8. Later colons, for example inside a
                            ' title text, stay in the value. A line with no colon yields an empty
                            ' key, matches no case and is ignored.
                            settingsstring = STRstring.Substring(0, STRstring.IndexOf(":") + 1)
                            Tempstring2 = STRstring.Substring(settingsstring.Length, STRstring.Length - settingsstring.Length)

                            Select Case settingsstring
                                ' Each title is added under a temporary name and renamed at once,
                                ' so that the later colour and font lines find it by name. A
                                ' colour or font line for a title not yet added raises an error,
                                ' which ends the load.
                                Case "titletop:"
                                    PChart1.Titles.Add(CStr(0)).Name = "top"
                                    PChart1.Titles("top").Text = Tempstring2
                                    PChart1.Titles("top").Docking = Docking.Top

                                Case "titletopcolour:"
                                    ' A colour is applied only when the value is numeric and not
                                    ' 0, so a 0 leaves the default colour in place.
                                    If IsNumeric(Tempstring2) Then
                                        If CInt(Tempstring2) <> 0 Then
                                            PChart1.Titles("top").ForeColor = Color.FromArgb(CInt(Tempstring2))
                                        End If
                                    End If
                                Case "titletopfont:"
                                    PChart1.Titles("top").Font = CType(TypeFont.ConvertFromString(Tempstring2), Font)

                                Case "titleleft:"
                                    PChart1.Titles.Add(CStr(1)).Name = "left"
                                    PChart1.Titles("left").Text = Tempstring2
                                    PChart1.Titles("left").Docking = Docking.Left

                                Case "titleleftcolour:"
                                    If IsNumeric(Tempstring2) Then
                                        If CInt(Tempstring2) <> 0 Then
                                            PChart1.Titles("left").ForeColor = Color.FromArgb(CInt(Tempstring2))
                                        End If
                                    End If
                                Case "titleleftfont:"
                                    PChart1.Titles("left").Font = CType(TypeFont.ConvertFromString(Tempstring2), Font)

                                Case "titleright:"
                                    PChart1.Titles.Add(CStr(2)).Name = "right"
                                    PChart1.Titles("right").Text = Tempstring2
                                    PChart1.Titles("right").Docking = Docking.Right

                                Case "titlerightcolour:"
                                    If IsNumeric(Tempstring2) Then
                                        If CInt(Tempstring2) <> 0 Then
                                            PChart1.Titles("right").ForeColor = Color.FromArgb(CInt(Tempstring2))
                                        End If
                                    End If
                                Case "titlerightfont:"
                                    PChart1.Titles("right").Font = CType(TypeFont.ConvertFromString(Tempstring2), Font)

                                Case "titlebottom:"
                                    PChart1.Titles.Add(CStr(3)).Name = "bottom"
                                    PChart1.Titles("bottom").Text = Tempstring2
                                    PChart1.Titles("bottom").Docking = Docking.Bottom

                                Case "titlebottomcolour:"
                                    If IsNumeric(Tempstring2) Then
                                        If CInt(Tempstring2) <> 0 Then
                                            ' The bottom title is reached by position 3. That is
                                            ' the bottom title when the top, left and right title
                                            ' lines came before it, as the save handler writes
                                            ' them.
                                            PChart1.Titles(3).ForeColor = Color.FromArgb(CInt(Tempstring2))
                                        End If
                                    End If
                                Case "titlebottomfont:"
                                    PChart1.Titles(3).Font = CType(TypeFont.ConvertFromString(Tempstring2), Font)
                                Case "serriesname:"
                                    ' A name repeated in the file reuses the series added earlier,
                                    ' so its later points are appended to that series.
                                    If PChart1.Series.IsUniqueName(Tempstring2) Then
                                        PChart1.Series.Add(Tempstring2)
                                    End If
                                    ' Every following per-series key changes the series named here
                                    ' until the next serriesname line.
                                    seriesname = Tempstring2

                                Case "axislabel:"
                                    PChart1.Series(seriesname).AxisLabel = Tempstring2

                                Case "borderwidth:"
                                    PChart1.Series(seriesname).BorderWidth = CInt(Tempstring2)
                                Case "MarkerStep:"
                                    PChart1.Series(seriesname).MarkerStep = CInt(Tempstring2)
                                Case "MarkerStyle:"
                                    PChart1.Series(seriesname).MarkerStyle = CType(CInt(Tempstring2), MarkerStyle)
                                Case "PointColor:"
                                    If IsNumeric(Tempstring2) Then
                                        If CInt(Tempstring2) <> 0 Then
                                            PChart1.Series(seriesname).Color = Color.FromArgb(CInt(Tempstring2))
                                        End If
                                    End If
                                Case "BorderColor:"
                                    If IsNumeric(Tempstring2) Then
                                        If CInt(Tempstring2) <> 0 Then
                                            PChart1.Series(seriesname).BorderColor = Color.FromArgb(CInt(Tempstring2))
                                        End If
                                    End If
                                Case "Font:"

                                    PChart1.Series(seriesname).Font = CType(TypeFont.ConvertFromString(Tempstring2), Font)

                                Case "MarkerBorderColor:"
                                    If IsNumeric(Tempstring2) Then
                                        If CInt(Tempstring2) <> 0 Then
                                            PChart1.Series(seriesname).MarkerBorderColor = Color.FromArgb(CInt(Tempstring2))
                                        End If
                                    End If

                                Case "MarkerSize:"
                                    PChart1.Series(seriesname).MarkerSize = CInt(Tempstring2)

                                Case "MarkerColor:"
                                    If IsNumeric(Tempstring2) Then
                                        If CInt(Tempstring2) <> 0 Then
                                            PChart1.Series(seriesname).MarkerColor = Color.FromArgb(CInt(Tempstring2))
                                        End If
                                    End If

                                Case "Points:"

                                    ' The gphxvalues flag, set by this series' earlier Xvalue
                                    ' line, decides the format. Points:2,5.5 gives X 2 and Y 5.5,
                                    ' while Points:5.5 gives only a Y value.
                                    If My.Settings.gphxvalues = True Then
                                        strsplit = Tempstring2.Split(","c)
                                        PChart1.Series(seriesname).Points.AddXY(CDbl(strsplit(0)), strsplit(1))
                                    Else
                                        PChart1.Series(seriesname).Points.Add(CDbl(Tempstring2))
                                    End If

                                Case "Xvalue:"
                                    ' The flag is stored in My.Settings, so it stays set after the
                                    ' load and also governs the next save.
                                    If Tempstring2 = "True" Then
                                        My.Settings.gphxvalues = True
                                    Else
                                        My.Settings.gphxvalues = False
                                    End If

                                Case "plot3d:"
                                    If Tempstring2 = "True" Then
                                        plot3d = True
                                    Else
                                        plot3d = False
                                    End If

                                Case "graphtype:"
                                    PChart1.Series(seriesname).ChartType = CType(CInt(Tempstring2), SeriesChartType)
                                Case "grapharea:"
                                    ' An area named in the file is created the first time it
                                    ' appears, and later series that name it are placed in the
                                    ' same area.
                                    If PChart1.ChartAreas.IsUniqueName(Tempstring2) Then
                                        PChart1.ChartAreas.Add(Tempstring2)
                                    End If

                                    PChart1.Series(seriesname).ChartArea = Tempstring2
                                    newchart = False

                                    ' The area takes the plot3d value read last, so when series
                                    ' share an area, the last of them in the file sets its 3D
                                    ' style.
                                    If plot3d Then
                                        PChart1.ChartAreas(Tempstring2).Area3DStyle.Enable3D = True
                                    Else
                                        PChart1.ChartAreas(Tempstring2).Area3DStyle.Enable3D = False
                                    End If
                                Case "graphlegend:"
                                    If Tempstring2 = "True" Then
                                        PChart1.Series(seriesname).IsVisibleInLegend = True
                                    Else
                                        PChart1.Series(seriesname).IsVisibleInLegend = False
                                    End If

                                Case "Palette:"
                                    PChart1.Series(seriesname).Palette = CType(CInt(Tempstring2), ChartColorPalette)

                                Case "BorderDashStyle:"
                                    PChart1.Series(seriesname).BorderDashStyle = CType(CInt(Tempstring2), ChartDashStyle)
                                Case "BackHatchStyle:"
                                    PChart1.Series(seriesname).BackHatchStyle = CType(CInt(Tempstring2), ChartHatchStyle)

                                Case "Enabled:"

                                    If Tempstring2 = "True" Then
                                        PChart1.Series(seriesname).Enabled = True
                                    Else
                                        PChart1.Series(seriesname).Enabled = False
                                    End If

                            End Select

                        End If

                        Tempstring2 = ""
                        STRstring = chartxstream.ReadLine
                    Loop
                    chartxstream.Close()
                    ' After a load the graph data form is shown or brought forward, as the Data
                    ' menu handler does.
                    If checkformopen("frmGraphData") Then
                        frmGraphData.BringToFront()
                    Else
                        frmGraphData.Show()
                        frmGraphData.BringToFront()

                    End If

                End If

            Catch ex As Exception
                ' Errors are reported through genfunctions.programissue with the method name, and
                ' the Finally block closes the reader on every path.
                genfunctions.programissue(ex.Message.ToString, "opengraphfile")
                Exit Sub
            Finally
                If Not IsNothing(chartxstream) Then
                    chartxstream.Close()
                End If
            End Try

    End Sub

End Class
