' Mouse handlers on the right panel of Splitprosim run a two-click drawing tool. The first click
' stores an anchor in ifirstpointx/ifirstpointy, mouse moves draw a black preview, and the second
' click encodes the shape as a "|^|"-separated string, appends it to arrgraphics and calls
' drawlines. The select tool follows the same pattern with a red rectangle stored in
' arrselectgraphics. Shared state is the counters profirstpoint and proSelectfirstpoint and the
' prodd* and bselect flags. Menu handlers write line style, anchors, width, colour and font into
' My.Settings, which MouseDown reads when it builds each shape string.
Imports System.IO
Imports AxWMPLib
Imports WMPLib

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    ''' <summary>
    ''' Declared WithEvents so that ColorToolStripMenuItem_MouseHover can attach to it through a
    ''' Handles clause.
    ''' </summary>
    Friend WithEvents ColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' The drawing part runs only while the cursor is Cross or Help. Each click adds one to a
    ''' counter: on 1 the anchor is stored, and on 2 the shape is committed and the tool is reset.
    ''' Example: clicks at (10,20) and then (50,80) with the square tool give a record whose origin
    ''' is 10,20 and whose size is 40 by 60.
    ''' </summary>
    Private Sub Splitprosim_Panel2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Splitprosim.Panel2.MouseDown
        Dim paintargs As System.Windows.Forms.PaintEventArgs = Nothing
        Try
            Dim ol_ As String = "1"

            If Me.Cursor Is Cursors.Cross Or Me.Cursor Is Cursors.Help Then
                ' Any count other than 1 or 2 reaches Case Else and does nothing, and the counter
                ' is not reset there.
                profirstpoint += 1
                Dim sEndline As String = My.Settings.endlineprosim.ToString
                ol_ = My.Settings.linewidthprosim.ToString
                Dim sStartline As String = My.Settings.startlineprosm.ToString
                Dim sLinetype As String = My.Settings.linetyoprosim.ToString
                Dim slinecolr As String = My.Settings.colourprosimgr.Name.ToString
                ' Style fields are appended in this order: line type, start anchor, end anchor,
                ' width. Settings are read on every click, so a change made between the two clicks
                ' still takes effect.
                Dim Paramissing As String = sLinetype & "|^|" & sStartline & "|^|" & sEndline & "|^|" & ol_
                Select Case profirstpoint
                    Case 1
                        ifirstpointx = e.X
                        ifirstpointy = e.Y
                    Case 2
                        If proddline = True Then
                            ' Line record fields: kind, colour name, "0", "1", the anchor x and y,
                            ' the second click's x and y, then the style fields.
                            Dim arrplotparam As String = "line" & "|^|" & slinecolr & "|^|0|^|1|^|" & ifirstpointx.ToString & "|^|" & ifirstpointy.ToString & "|^|" & e.X.ToString & "|^|" & e.Y.ToString & "|^|" & Paramissing
                            arrgraphics.Add(arrplotparam)
                        End If
                        Dim offsetX As Single
                        Dim offsetY As Single
                        If proddsquare = True Then
                            ' Square and circle keep the anchor as origin and store only absolute
                            ' sizes. Clicks at (50,80) and then (10,20) still store origin 50,80
                            ' with size 40 by 60, so the shape always extends right and down from
                            ' the first click.
                            offsetX = Math.Abs(ifirstpointx - e.X)
                            offsetY = Math.Abs(ifirstpointy.ToString - e.Y)
                            Dim arrplotparam As String = "square" & "|^|" & slinecolr & "|^|0|^|1|^|" & ifirstpointx.ToString & "|^|" & ifirstpointy.ToString & "|^|" & offsetX.ToString & "|^|" & offsetY.ToString & "|^|" & Paramissing
                            arrgraphics.Add(arrplotparam)
                        End If
                        If proddcircle = True Then
                            offsetX = Math.Abs(ifirstpointx - e.X)
                            offsetY = Math.Abs(ifirstpointy.ToString - e.Y)
                            Dim arrplotparam As String = "circle" & "|^|" & slinecolr & "|^|0|^|1|^|" & ifirstpointx.ToString & "|^|" & ifirstpointy.ToString & "|^|" & offsetX.ToString & "|^|" & offsetY.ToString & "|^|" & Paramissing
                            arrgraphics.Add(arrplotparam)
                        End If
                        If proddlines = True Then
                            Dim arrplotparam As String = "line" & "|^|" & slinecolr & "|^|0|^|1|^|" & ifirstpointx.ToString & "|^|" & ifirstpointy.ToString & "|^|" & e.X.ToString & "|^|" & e.Y.ToString
                            arrgraphics.Add(arrplotparam)
                            arrplotparam = "line" & "|^|" & slinecolr & "|^|0|^|1|^|" & ifirstpointx.ToString & "|^|" & ifirstpointy.ToString & "|^|" & e.X.ToString & "|^|" & e.Y.ToString
                            arrgraphics.Add(arrplotparam)
                        End If
                        ' Every tool flag is cleared after the commit, so each shape needs its
                        ' tool chosen again and the next click starts a new anchor.
                        profirstpoint = 0
                        Me.Cursor = Cursors.Arrow
                        proddline = False
                        proddcircle = False
                        proddsquare = False
                        proddlines = False
                        ' No PaintEventArgs exists in a mouse event, so Nothing is passed on to
                        ' drawlines.
                        Call drawlines(sender, paintargs)
                    Case Else
                End Select
            End If

            ' Selection is handled separately from drawing. If both modes are active, one click
            ' advances both counters and they share the same anchor fields.
            If bselect = True Then
                proSelectfirstpoint += 1
                Me.Cursor = Cursors.UpArrow
                Select Case proSelectfirstpoint
                    Case 1
                        ifirstpointx = e.X
                        ifirstpointy = e.Y
                    Case 2
                        Dim offsetX As Single
                        Dim offsetY As Single
                        offsetX = Math.Abs(ifirstpointx - e.X)
                        offsetY = Math.Abs(ifirstpointy.ToString - e.Y)
                        ' Selection records have a fixed red colour and no style fields, and they
                        ' are kept in arrselectgraphics rather than arrgraphics.
                        Dim arrplotparam As String = "square|^|red|^|0|^|1|^|" & ifirstpointx.ToString & "|^|" & ifirstpointy.ToString & "|^|" & offsetX.ToString & "|^|" & offsetY.ToString
                        arrselectgraphics.Add(arrplotparam)
                        proSelectfirstpoint = 0
                        ' Selection is one-shot: bselect is cleared after the rectangle is stored.
                        bselect = False
                        Me.Cursor = Cursors.Default
                        Call drawlines(sender, paintargs)
                    Case Else
                End Select
            End If
        Catch ex As Exception
            MsgBox("tabprosim_split_MouseDown" & ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The preview appears only after the first click (counter = 1). Refresh first repaints the
    ''' panel through Splitprosim_Panel2_Paint, which wipes the previous preview. The shape is then
    ''' drawn straight onto the screen with CreateGraphics, so it is never stored and the next
    ''' repaint removes it.
    ''' </summary>
    Private Sub Splitprosim_Panel2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Splitprosim.Panel2.MouseMove
        Dim paintargs As System.Windows.Forms.PaintEventArgs = Nothing
        Dim offsetX As Single
        Dim offsetY As Single

        Try

            If proddline = True And profirstpoint = 1 Then
                Splitprosim.Panel2.Refresh()
                Using g As Graphics = Splitprosim.Panel2.CreateGraphics
                    g.DrawLine(Pens.Black, ifirstpointx, ifirstpointy, e.X, e.Y)
                End Using
            End If
            ' Same origin and size rule as the committed square, so the preview matches what the
            ' second click will store.
            If proddsquare = True And profirstpoint = 1 Then
                Splitprosim.Panel2.Refresh()
                offsetX = Math.Abs(ifirstpointx - e.X)
                offsetY = Math.Abs(ifirstpointy.ToString - e.Y)
                Using g As Graphics = Splitprosim.Panel2.CreateGraphics
                    g.DrawRectangle(Pens.Black, ifirstpointx, ifirstpointy, offsetX, offsetY)
                End Using
            End If
            If proddcircle = True And profirstpoint = 1 Then
                Splitprosim.Panel2.Refresh()
                offsetX = Math.Abs(ifirstpointx - e.X)
                offsetY = Math.Abs(ifirstpointy.ToString - e.Y)
                Using g As Graphics = Splitprosim.Panel2.CreateGraphics
                    g.DrawEllipse(Pens.Black, ifirstpointx, ifirstpointy, offsetX, offsetY)
                End Using
            End If

            If proddlines = True And profirstpoint = 1 Then
                Splitprosim.Panel2.Refresh()
                Using g As Graphics = Splitprosim.Panel2.CreateGraphics
                    g.DrawLine(Pens.Black, ifirstpointx, ifirstpointy, e.X, e.Y)
                End Using
            End If

            ' The selection preview refreshes the whole form, not only the panel, before it draws
            ' in red.
            If bselect = True And proSelectfirstpoint = 1 Then
                Me.Refresh()
                offsetX = Math.Abs(ifirstpointx - e.X)
                offsetY = Math.Abs(ifirstpointy.ToString - e.Y)
                Using g As Graphics = Splitprosim.Panel2.CreateGraphics
                    g.DrawRectangle(Pens.Red, ifirstpointx, ifirstpointy, offsetX, offsetY)
                End Using
            End If
            ' drawlines is called on every mouse move, even when no tool is active.
            Call drawlines(sender, paintargs)
        Catch ex As Exception
            MsgBox("Splitprosim_MouseMove" & ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Shapes are committed in MouseDown, so button release only calls drawlines.
    ''' </summary>
    Private Sub Splitprosim_Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Splitprosim.Panel2.MouseUp
        Dim paintargs As System.Windows.Forms.PaintEventArgs = Nothing
        Try
            Call drawlines(sender, paintargs)
        Catch ex As Exception
            programissue(ex.Message.ToString, "tabsplitprosim_MouseUp")
        End Try
    End Sub


    Private Sub Splitprosim_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs)
    End Sub

    Private Sub Splitprosim_Panel2_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Splitprosim.Panel2.Paint
        Try
            ' The background is cleared to white before drawlines, and the preview handlers rely
            ' on this so that Refresh erases the old rubber-band shape.
            e.Graphics.Clear(Color.White)
            Call drawlines(sender, e)
            bredraw = False
        Catch ex As Exception
            MsgBox("Splitprosim_Paint" & ex.Message.ToString)
        End Try
    End Sub

    Public Sub ToolStripButton1NewDesign_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1NewDesign.Click
        ' Adds one empty row to grddata.
        grddata.Rows.Add()
    End Sub

    Private Sub ToolStripButton1TrashDesign_Click_1(sender As Object, e As System.EventArgs)
        deletedisplay(False)
    End Sub
    Private Sub SelectToolToolStripMenuItem_Click_1(sender As Object, e As System.EventArgs) Handles SelectToolToolStripMenuItem.Click
        ' Toggles select mode. Only the flag changes, and proSelectfirstpoint keeps whatever value
        ' it had.
        If bselect = True Then
            bselect = False
        Else
            bselect = True
        End If
    End Sub

    ''' <summary>
    ''' Builds the colour submenu the first time the pointer hovers over it. Colour names are read
    ''' from menu\colouropts.txt under the startup folder, one per line, into mnucolouropts. The
    ''' file is read only while that list is empty, so later builds reuse the cached names.
    ''' </summary>
    Private Sub ColorToolStripMenuItem_MouseHover(sender As Object, e As System.EventArgs) Handles ColorToolStripMenuItem.MouseHover
        Dim stream As Stream = Nothing
        Dim sr As StreamReader
        Dim colourname As String = ""
        Dim mycolorlist() As String = Nothing
        Dim ic As Integer = 0
        Dim scolorname As String = ""

        Try
            ic = 0

            ' This guard stops later hovers from adding duplicate items and extra Click handlers.
            If ColorToolStripMenuItem.DropDownItems.Count = 0 Then
                If mnucolouropts.Count = 0 Then
                    sr = New StreamReader(Application.StartupPath & "\menu\colouropts.txt")
                    If Not IsNothing(sr) Then
                        colourname = sr.ReadLine()
                        While Not colourname Is Nothing
                            mnucolouropts.Add(colourname)
                            ic += 1
                            colourname = sr.ReadLine()
                        End While
                        sr.Close()
                    End If
                End If
                ic = 0
                For Each scolorname In mnucolouropts
                    ColorToolStripMenuItem.DropDownItems.Add(scolorname)
                    ' Using ic as the index relies on the submenu being empty before the loop, so
                    ' that item positions match the order of names in the list. Each item's back
                    ' colour is the named colour, and mycolourprosim_Click later reads it back.
                    ColorToolStripMenuItem.DropDownItems(ic).BackColor = System.Drawing.Color.FromName(scolorname)
                    AddHandler ColorToolStripMenuItem.DropDownItems(ic).Click, AddressOf mycolourprosim_Click
                    ic += 1
                Next
            End If
        Catch Ex As Exception
            MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
        Finally
            If Not (stream Is Nothing) Then
                stream.Close()
            End If
        End Try

    End Sub

    Public Sub mycolourprosim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' The clicked item's BackColor, reached by late binding, becomes the drawing colour
            ' and is saved at once. MouseDown stores its Name in each record, so choosing "Blue"
            ' puts "Blue" into the shape string.
            My.Settings.colourprosimgr = sender.backcolor
            My.Settings.Save()
        Catch ex As Exception
            programissue(ex.Message.ToString, "mycolourprosim_Click")
        End Try
    End Sub

    ''' <summary>
    ''' The chosen text colour and font are written to My.Settings only when the dialog returns OK.
    ''' Unlike mycolourprosim_Click, this handler does not call Save.
    ''' </summary>
    Private Sub TextFontColourToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles TextFontColourToolStripMenuItem.Click
        Dim foo As New FontDialog
        Try
            foo.ShowColor = True
            foo.ShowApply = True
            foo.ShowEffects = True
            foo.ShowHelp = True
            If foo.ShowDialog() = DialogResult.OK Then
                My.Settings.colourprosimtext = foo.Color
                My.Settings.fontprosim = foo.Font
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "TextFontColourToolStripMenuItem_Click")
        Finally
            ' The dialog is disposed on both the success path and the error path.
            foo.Dispose()
        End Try
    End Sub

    Private Sub AddTextToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles AddTextToolStripMenuItem.Click
        Dim mystring() As String = Nothing
        Try
            ' createlabel is called with False and an array that is Nothing.
            createlabel(False, mystring)
        Catch ex As Exception
            programissue(ex.Message.ToString, "AddTextToolStripMenuItem_Click")
        End Try
    End Sub

#Region "Graphic line details"
    Private Sub DashToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DashToolStripMenuItem.Click
        ' Line-type codes written by this group: 0 solid, 1 dot, 2 dash-dot-dot, 3 dash-dot, 4
        ' dash. MouseDown turns the code into a string for the first style field.
        My.Settings.linetyoprosim = 4
    End Sub

    Private Sub DashDotToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DashDotToolStripMenuItem.Click
        My.Settings.linetyoprosim = 3
    End Sub

    Private Sub DashDotDotToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DashDotDotToolStripMenuItem.Click
        My.Settings.linetyoprosim = 2
    End Sub

    Private Sub DotToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DotToolStripMenuItem.Click
        My.Settings.linetyoprosim = 1
    End Sub

    Private Sub SolidToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SolidToolStripMenuItem.Click
        My.Settings.linetyoprosim = 0
    End Sub

    Private Sub RoundAnchorSTToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RoundAnchorSTToolStripMenuItem.Click
        ' Start-anchor codes: 0 none, 1 arrow, 2 round. The end-anchor handlers below use the same
        ' codes in endlineprosim.
        My.Settings.startlineprosm = 2
    End Sub

    Private Sub ArrowAnchorSTToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ArrowAnchorSTToolStripMenuItem.Click
        My.Settings.startlineprosm = 1
    End Sub

    Private Sub NoneToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NoneToolStripMenuItem.Click
        My.Settings.startlineprosm = 0
    End Sub

    Private Sub RoundAnchorENToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RoundAnchorENToolStripMenuItem.Click
        My.Settings.endlineprosim = 2
    End Sub

    Private Sub ArrowAnchorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ArrowAnchorToolStripMenuItem.Click
        My.Settings.endlineprosim = 1
    End Sub

    Private Sub NoneToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles NoneToolStripMenuItem1.Click
        My.Settings.endlineprosim = 0
    End Sub

    Private Sub ToolStriplinewidthprosim_TextChanged(sender As Object, e As System.EventArgs) Handles ToolStriplinewidthprosim.TextChanged
        Try
            ' Empty text is skipped, so clearing the box keeps the previous width. Text that
            ' cannot be converted to the setting's type throws and is reported through
            ' programissue.
            If ToolStriplinewidthprosim.Text <> "" Then
                My.Settings.linewidthprosim = ToolStriplinewidthprosim.Text
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "ToolStriplinewidthprosim_TextChanged")
        End Try
    End Sub

#End Region

    Public Sub ToolStripButton2newgraph_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2newgraph.Click
        ' If the graph data form is open, its grid is emptied before the form is closed.
        If checkformopen("frmGraphData") = True Then
            ' A current cell left set makes Mono's grid fail while its columns are cleared.
            frmGraphData.graphdataview.CurrentCell = Nothing
            frmGraphData.graphdataview.Columns.Clear()
            frmGraphData.graphdataview.Rows.Clear()
            frmGraphData.Close()
        End If
        ' Resets the chart to no titles, no series and one empty area named ChartArea1.
        PChart1.Titles.Clear()
        PChart1.Series.Clear()
        PChart1.ChartAreas.Clear()
        PChart1.ChartAreas.Add("ChartArea1")
    End Sub

End Class
