Partial Public Class MainForm

    ' Pastes the clipboard into the data window's grid and plots it.
    Public Sub ToolStripButton2pastegraph_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton2pastegraph.Click
        Try
            If Clipboard.ContainsText() Then
                paste_data(0, "")
                frmGraphData.DrawPlotGraph()
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripButton2pastegraph_Click")
        End Try
    End Sub

    Public Sub ToolStripButton2printgraph_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton2printgraph.Click
        Try
            PChart1.Printing.Print(True)
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripButton2printgraph_Click")
        End Try
    End Sub

    Public Sub ToolStripButton1graphprintpreview_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton1graphprintpreview.Click
        Try
            PChart1.Printing.PrintPreview()
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripButton1graphprintpreview_Click")
        End Try
    End Sub

    Public Sub ToolStripButton2graphprintpage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton2graphprintpage.Click
        Try
            PChart1.Printing.PageSetup()
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStripButton2graphprintpage_Click")
        End Try
    End Sub

    ' icase 0 pastes the clipboard text, 1 the text given (a drop). Lines are grid rows and
    ' cells are split at tabs, or at commas in a line with no tab. The block goes into the data
    ' window's grid from its current cell (else the first), adding columns and rows as needed.
    Public Sub paste_data(ByVal icase As Integer, ByVal data As String)
        Dim lines() As String
        Dim cells() As String
        Dim irow As Integer = 0
        Dim icol As Integer = 0
        Dim r, c As Integer
        Try
            If icase = 0 Then
                data = Clipboard.GetText()
            End If
            If IsNothing(data) OrElse data.Trim = "" Then
                Exit Sub
            End If
            If checkformopen("frmGraphData") = False Then
                frmGraphData.Show()
            End If
            With frmGraphData.graphdataview
                If Not IsNothing(.CurrentCell) Then
                    irow = .CurrentCell.RowIndex
                    icol = .CurrentCell.ColumnIndex
                End If
                lines = data.Replace(vbCr, "").TrimEnd(vbLf.ToCharArray).Split(vbLf.ToCharArray)
                For r = 0 To lines.Length - 1
                    If lines(r).Contains(vbTab) Then
                        cells = lines(r).Split(vbTab.ToCharArray)
                    Else
                        cells = lines(r).Split(","c)
                    End If
                    For c = 0 To cells.Length - 1
                        Do While icol + c >= .Columns.Count
                            .Columns.Add("series_" & (.Columns.Count + 1).ToString, "series_" & (.Columns.Count + 1).ToString)
                        Loop
                        ' The grid's last row is its new row, so a row is added while the target is not above it.
                        Do While irow + r >= .Rows.Count - 1
                            .Rows.Add()
                        Loop
                        .Item(icol + c, irow + r).Value = cells(c).Trim
                    Next
                Next
            End With
        Catch ex As Exception
            programissue(ex.Message.ToString, "paste_data")
        End Try
    End Sub

    Private Sub SeriesdataToolStripMenuItem_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles SeriesdataToolStripMenuItem.MouseHover
        modpchart.seriespresent()
        ' Items added on hover do not open by themselves.
        If SeriesdataToolStripMenuItem.HasDropDownItems Then
            SeriesdataToolStripMenuItem.ShowDropDown()
        End If
    End Sub

    ' Text or a graph file (*.chg) may be dropped on the chart.
    Private Sub PChart1_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles PChart1.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Or e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub PChart1_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles PChart1.DragDrop
        Dim files() As String
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                files = CType(e.Data.GetData(DataFormats.FileDrop), String())
                If files(0).ToLower.EndsWith(".chg") Then
                    opengraphfile(files(0))
                End If
            ElseIf e.Data.GetDataPresent(DataFormats.Text) Then
                paste_data(1, CStr(e.Data.GetData(DataFormats.Text)))
                frmGraphData.DrawPlotGraph()
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "PChart1_DragDrop")
        End Try
    End Sub

    ' The point under the mouse is shown in frmgraphdisplay, which reads it from modpchart.
    Private Sub PChart1_MouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PChart1.MouseDoubleClick
        Dim result As DataVisualization.Charting.HitTestResult
        Try
            result = PChart1.HitTest(e.X, e.Y)
            If result.ChartElementType = DataVisualization.Charting.ChartElementType.DataPoint Then
                modpchart.strgraphseriesname = result.Series.Name
                modpchart.strgraphchartname = result.ChartArea.Name
                modpchart.igraphptindexselected = result.PointIndex
                modpchart.xgraphxvaluept = result.Series.Points(result.PointIndex).XValue
                modpchart.ygraphxvaluept = result.Series.Points(result.PointIndex).YValues(0)
                frmgraphdisplay.ShowDialog()
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "PChart1_MouseDoubleClick")
        End Try
    End Sub
End Class
