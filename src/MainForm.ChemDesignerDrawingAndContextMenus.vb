' Routes context-menu picks to existing toolbar and menu handlers, and runs the two-click shape
' tools on the chem designer tab. A tool menu item sets a Cross cursor and a shape flag. The first
' MouseDown stores a start point, and MouseMove draws a black rubber-band preview from it. The
' second MouseDown appends a "|^|"-delimited record to arrchemdesgcitem, clears the flags and
' redraws through drawgrapics. A selection mode records a red rectangle into
' arrchemdesselectgraphics the same way, with its own click counter. The line-type, anchor, width
' and colour menu items only write My.Settings values, which the next committed shape copies into
' its record.
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "context menu"


    ''' <summary>
    ''' Dispatches the graph context menu by comparing the clicked item's lowercased Text, read
    ''' through late binding, against fixed strings. Text that matches none of them does nothing, so
    ''' renaming a menu item silently disconnects it. Exceptions from the called handlers are
    ''' reported to programissue under this method's name.
    ''' </summary>
    Sub gphmenucnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim str As String = sender.text.ToString.ToLower
            If str = "save graph" Then
                ToolStripButton3savegraph_Click(sender, e)
            ElseIf str = "open file" Then
                ToolStripButton2opengraph_Click(sender, e)
            ElseIf str = "save as image" Then
                ToolStripButton2copygraph_Click(sender, e)
            ElseIf str = "paste data" Then
                ToolStripButton2pastegraph_Click(sender, e)
            ElseIf str = "data/settings" Then
                ToolStripButton2Settingsgraph_Click(sender, e)
            ElseIf str = "print graph" Then
                ToolStripButton2printgraph_Click(sender, e)
            ElseIf str = "print preview" Then
                ToolStripButton1graphprintpreview_Click(sender, e)
            ElseIf str = "print setup page" Then
                ToolStripButton2graphprintpage_Click(sender, e)

            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "gphmenucnt_Click")
        End Try
    End Sub
    Sub gphmenupros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim arr As New ArrayList
        Dim i As Integer = 0
        Try
            Dim str As String = sender.text.ToString.ToLower
            If str = "add row" Then
                ToolStripButton1NewDesign_Click(sender, e)
            ElseIf str = "delete selected row" Then
                Try

                    ' Builds a key "cell0_cell1" for each selected row that is not the new-row
                    ' placeholder; cells "A" and "3" give "A_3". Rows with either cell Nothing are
                    ' skipped, and deleteitem is only called when at least one key was collected.
                    For i = 0 To grddata.Rows.Count - 1
                        If grddata.Rows(i).Selected Then
                            If Not grddata.Rows(i).IsNewRow Then

                                ' And, not AndAlso, evaluates both IsNothing checks every time,
                                ' which is harmless because neither can throw.
                                If Not IsNothing(grddata.Rows(i).Cells(0).Value) And Not IsNothing(grddata.Rows(i).Cells(1).Value) Then
                                    arr.Add(grddata.Rows(i).Cells(0).Value.ToString & "_" & grddata.Rows(i).Cells(1).Value.ToString)
                                End If
                            End If
                        End If
                    Next
                    If arr.Count > 0 Then
                        deleteitem(arr)
                    End If

                Catch ex As Exception
                    programissue(ex.Message.ToString, "gphmenupros_Click_delete")
                End Try

            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "gphmenupros_Click")
        End Try

    End Sub

    ''' <summary>
    ''' Same text dispatch for the process menu. There is no Try block here, so an exception in a
    ''' called handler is not routed to programissue.
    ''' </summary>
    Sub promenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim str As String = sender.text.ToString.ToLower
        If str = "add new item" Then
            ToolStripButton1NewDesign_Click(sender, e)
        ElseIf str = "select tool" Then
            SelectToolToolStripMenuItem_Click_1(sender, e)
        ElseIf str = "delete" Then
            DeleteToolStripMenuItemprosim_Click(sender, e)
        ElseIf str = "line" Then
            LineToolStripMenuItem_Click(sender, e)
        ElseIf str = "square" Then
            SquareToolStripMenuItem_Click(sender, e)
        ElseIf str = "circle" Then
            CircleToolStripMenuItem_Click(sender, e)
        ElseIf str = "text" Then
            TextToolStripMenuItem_Click(sender, e)
        ElseIf str = "start process" Then
            btnstartgo_Click(sender, e)
        ElseIf str = "stop process" Then
            ToolStripButton1stop_Click(sender, e)
        ElseIf str = "settings" Then
            btnsettingsgo_Click(sender, e)
        ElseIf str = "print" Then
            ToolStripButton1print_Click(sender, e)
        ElseIf str = "printpreview" Then
            ToolStripButton1printpreview_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Text dispatch for the chem designer menu. "insert image" calls the image item's MouseHover
    ''' handler rather than a Click handler.
    ''' </summary>
    Sub chemenucnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim str As String = sender.text.ToString.ToLower
        If str = "insert image" Then
            ImageToolStripMenuItem_MouseHover(sender, e)
        ElseIf str = "select tool" Then
            SelectToolToolStripMenuItem1_Click(sender, e)
        ElseIf str = "delete" Then
            DeleteToolStripMenuItems1_Click(sender, e)
        ElseIf str = "line" Then
            LineToolStripMenuItem1_Click(sender, e)
        ElseIf str = "square" Then
            SquareToolStripMenuItem1_Click(sender, e)
        ElseIf str = "circle" Then
            CircleToolStripMenuItem1_Click(sender, e)
        ElseIf str = "text" Then
            TextToolStripMenuItem1_Click(sender, e)
        ElseIf str = "print" Then
            Printchemdes_Click(sender, e)
        ElseIf str = "printpreview" Then
            Printpreviewchemdes_Click(sender, e)
        End If
    End Sub
#End Region

#Region "end line chemdesign Settings "

    ''' <summary>
    ''' Creates a chem designer label, passing False and a Nothing array to createchemdeslabel.
    ''' </summary>
    Private Sub AddTextToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddTextToolStripMenuItem1.Click
        Dim val() As String = Nothing
        createchemdeslabel(False, val)


    End Sub
#End Region
    ''' <summary>
    ''' Clicking the tab clears the mDrawRect and mDrawRectlb flags. It then invalidates each
    ''' picture box and label named in arrchemdesitem and arrlabelchemdesitems so they repaint with
    ''' the flag now False. Only the first control rtncontrols returns is used, names with no match
    ''' are skipped, and DirectCast throws if that control is not the expected type.
    ''' </summary>
    Private Sub tabchemdesigner_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabchemdesigner.Click

        Dim crtls() As Control = Nothing
        Dim str As String = ""
        Dim pic As PictureBox

        Dim lblcontrol As Label
        If mDrawRect Then
            mDrawRect = False
            For Each str In arrchemdesitem
                crtls = rtncontrols(str, "tabchemdesigner")
                If crtls.Length > 0 Then
                    pic = DirectCast(crtls(0), PictureBox)

                    pic.Invalidate()

                End If
            Next

        End If
        If mDrawRectlb Then
            mDrawRectlb = False
            For Each str In arrlabelchemdesitems

                crtls = rtncontrols(str, "tabchemdesigner")
                If crtls.Length > 0 Then
                    lblcontrol = DirectCast(crtls(0), Label)

                    lblcontrol.Invalidate()

                End If
            Next

        End If

    End Sub
    ''' <summary>
    ''' After a drop, repaints the tab, clears it to white through a temporary Graphics, then draws
    ''' the stored shapes again with drawgrapics.
    ''' </summary>
    Private Sub tabchemdesigner_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles tabchemdesigner.DragDrop
        Try
            tabchemdesigner.Refresh()
            Using g As Graphics = tabchemdesigner.CreateGraphics
                g.Clear(Color.White)
            End Using
            drawgrapics("tabchemdesigner")
        Catch ex As Exception
            MsgBox("tabchemdesigner_DragDrop" & ex.Message.ToString)
        End Try
    End Sub
    Private Sub tabchemdesigner_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabchemdesigner.MouseDown
        Dim wdtha As Single = 0
        Dim hghta As Single = 0
        Dim prevline As String = "1"
        Dim lookin As String = ""
        Dim styl As String = ""
        Dim coorsa As String = ""
        Dim drawst As String = ""
        Dim oneline As String = ""
        Dim data() As String
        Try
            'label
            If Me.Cursor Is Cursors.Cross Or Me.Cursor Is Cursors.Help Then
                ' profirstpointchem counts clicks for the armed tool: 1 stores the start point and
                ' 2 commits the shape. Because it is reset to 0 after case 2, the sequence repeats
                ' for the next arming.
                profirstpointchem = profirstpointchem + 1
                Dim endl As Integer = My.Settings.endlinechemdes
                coorsa = endl.ToString
                prevline = My.Settings.linewidthchemdes.ToString

                Dim stl As Integer = My.Settings.startlinechemdes
                styl = stl.ToString
                Dim typ As Integer = My.Settings.linetypchemdes
                drawst = typ.ToString
                Dim colr As Color = My.Settings.colourchemdesgr
                ' Style suffix is line type, start anchor, end anchor and width, in that order.
                ' With line type 4, start 1, end 0 and width 2 it becomes "4|^|1|^|0|^|2".
                data = {drawst, "|^|", styl, "|^|", coorsa, "|^|", prevline}
                lookin = String.Concat(data)

                Select Case profirstpointchem
                    Case 1
                        ifirstpointxchem = e.X

                        ifirstpointychem = e.Y
                    Case 2
                        If proddlinechem Then

                            ' Line record layout is kind, colour name, 0, 1, x1, y1, x2, y2, then
                            ' the style suffix. A Red line from a click at (10,20) to one at
                            ' (50,60), with the suffix above, gives
                            ' "line|^|Red|^|0|^|1|^|10|^|20|^|50|^|60|^|4|^|1|^|0|^|2".
                            data = {"line|^|", colr.Name.ToString, "|^|0|^|1|^|", ifirstpointxchem.ToString, "|^|", ifirstpointychem.ToString, "|^|", e.X.ToString, "|^|", e.Y.ToString, "|^|", lookin}
                            oneline = String.Concat(data)
                            arrchemdesgcitem.Add(oneline)

                        End If
                        If proddsquarechem Then
                            ' Width and height are absolute differences and the position stays at
                            ' the first click. A first click at (10,20) and a second at (50,80)
                            ' store position (10,20), width 40 and height 60.
                            wdtha = Math.Abs(ifirstpointxchem - e.X)

                            hghta = Math.Abs(ifirstpointychem - e.Y)

                            data = {"square|^|", colr.Name.ToString, "|^|0|^|1|^|", ifirstpointxchem.ToString, "|^|", ifirstpointychem.ToString, "|^|", wdtha.ToString, "|^|", hghta.ToString, "|^|", lookin}

                            oneline = String.Concat(data)
                            arrchemdesgcitem.Add(oneline)

                        End If

                        If proddcirclechem Then
                            wdtha = Math.Abs(ifirstpointxchem - e.X)

                            hghta = Math.Abs(ifirstpointychem - e.Y)

                            ' The circle record has the same fields as the square, and the stored
                            ' rectangle is the ellipse's bounding box.
                            data = {"circle|^|", colr.Name.ToString, "|^|0|^|1|^|", ifirstpointxchem.ToString, "|^|", ifirstpointychem.ToString, "|^|", wdtha.ToString, "|^|", hghta.ToString, "|^|", lookin}
                            oneline = String.Concat(data)
                            arrchemdesgcitem.Add(oneline)

                        End If
                        ' These line records end after the second point and carry no style suffix.
                        If proddlineschem Then
                            data = {"line|^|", colr.Name.ToString, "|^|0|^|1|^|", ifirstpointxchem.ToString, "|^|", ifirstpointychem.ToString, "|^|", e.X.ToString, "|^|", e.Y.ToString}
                            oneline = String.Concat(data)
                            arrchemdesgcitem.Add(oneline)
                            data = {"line|^|", colr.Name.ToString, "|^|0|^|1|^|", ifirstpointxchem.ToString, "|^|", ifirstpointychem.ToString, "|^|", e.X.ToString, "|^|", e.Y.ToString}
                            oneline = String.Concat(data)
                            arrchemdesgcitem.Add(oneline)

                        End If


                        ' Disarms every shape tool and restores the Arrow cursor, so each arming
                        ' yields one committed shape before drawgrapics redraws. Every flag that
                        ' was set when the second click came adds its own record above, not just
                        ' one.
                        profirstpointchem = 0
                        Me.Cursor = Cursors.Arrow
                        proddlinechem = False
                        proddcirclechem = False
                        proddsquarechem = False
                        proddlineschem = False

                        drawgrapics("tabchemdesigner")
                End Select
            End If
            ' Selection runs independently of the shape tools with its own counter. The second
            ' click stores a red square, laid out like the square record but without a style
            ' suffix, in arrchemdesselectgraphics.
            If bchemdesselect Then
                proSelectfirstpointchem = proSelectfirstpointchem + 1
                Me.Cursor = Cursors.UpArrow
                Select Case proSelectfirstpointchem
                    Case 1
                        ifirstpointxchem = e.X

                        ifirstpointychem = e.Y
                    Case 2

                        wdtha = Math.Abs(ifirstpointxchem - e.X)

                        hghta = Math.Abs(ifirstpointychem - e.Y)


                        data = {"square|^|red|^|0|^|1|^|", ifirstpointxchem.ToString, "|^|", ifirstpointychem.ToString, "|^|", wdtha.ToString, "|^|", hghta.ToString}

                        oneline = String.Concat(data)
                        arrchemdesselectgraphics.Add(oneline)

                        proSelectfirstpointchem = 0
                        bchemdesselect = False
                        Me.Cursor = Cursors.Default

                        drawgrapics("tabchemdesigner")

                End Select
            End If
        Catch ex As Exception
            MsgBox("tabchemdesigner_MouseDown" & ex.Message.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' While a first point is pending, each mouse move refreshes the tab to erase the previous
    ''' preview, then draws a black preview with CreateGraphics. drawgrapics runs on every move,
    ''' even with no tool armed.
    ''' </summary>
    Private Sub tabchemdesigner_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabchemdesigner.MouseMove
        Try
            If proddlinechem And profirstpointchem = 1 Then
                tabchemdesigner.Refresh()

                Using g As Graphics = tabchemdesigner.CreateGraphics
                    g.DrawLine(Pens.Black, ifirstpointxchem, ifirstpointychem, e.X, e.Y)
                End Using

            End If
            Dim wdtha As Single
            Dim hghta As Single
            ' Preview size is computed the same way as the committed square, so the preview
            ' matches what the second click will store.
            If proddsquarechem And profirstpointchem = 1 Then
                tabchemdesigner.Refresh()


                wdtha = Math.Abs(ifirstpointxchem - e.X)

                hghta = Math.Abs(ifirstpointychem - e.Y)
                Using g As Graphics = tabchemdesigner.CreateGraphics
                    g.DrawRectangle(Pens.Black, ifirstpointxchem, ifirstpointychem, wdtha, hghta)
                End Using


            End If
            If proddcirclechem And profirstpointchem = 1 Then
                tabchemdesigner.Refresh()

                wdtha = Math.Abs(ifirstpointxchem - e.X)

                hghta = Math.Abs(ifirstpointychem - e.Y)

                Using g As Graphics = tabchemdesigner.CreateGraphics
                    g.DrawEllipse(Pens.Black, ifirstpointxchem, ifirstpointychem, wdtha, hghta)
                End Using


            End If
            If proddlineschem And profirstpointchem = 1 Then
                tabchemdesigner.Refresh()

                Using g As Graphics = tabchemdesigner.CreateGraphics
                    g.DrawLine(Pens.Black, ifirstpointxchem, ifirstpointychem, e.X, e.Y)
                End Using

            End If
            If bchemdesselect And proSelectfirstpointchem = 1 Then
                ' Refreshes the whole form here, not only the tab, before drawing the red
                ' selection preview.
                Refresh()

                wdtha = Math.Abs(ifirstpointxchem - e.X)

                hghta = Math.Abs(ifirstpointychem - e.Y)
                Using g As Graphics = tabchemdesigner.CreateGraphics
                    g.DrawRectangle(Pens.Red, ifirstpointxchem, ifirstpointychem, wdtha, hghta)
                End Using


            End If
            drawgrapics("tabchemdesigner")



        Catch ex As Exception
            MsgBox("tabchemdesigner_MouseMove" & ex.Message.ToString)
        End Try

    End Sub
    Private Sub tabchemdesigner_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabchemdesigner.MouseUp
        Try
            drawgrapics("tabchemdesigner")
        Catch ex As Exception
            MsgBox("tabchemdesigner_MouseUp" & ex.Message.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Each paint clears the tab to white before drawgrapics draws the stored shapes.
    ''' </summary>
    Private Sub tabchemdesigner_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles tabchemdesigner.Paint

        Try
            e.Graphics.Clear(Color.White)
            drawgrapics("tabchemdesigner")
        Catch ex As Exception
            MsgBox("tabchemdesigner_Paint" & ex.Message.ToString)
        End Try
    End Sub


#Region "line properties chemdesign settings"


    ''' <summary>
    ''' Line type codes written by these items, going by their names, are 0 solid, 1 dot, 2
    ''' dash-dot-dot, 3 dash-dot and 4 dash. The value becomes the first field of the next committed
    ''' shape's style suffix.
    ''' </summary>
    Private Sub ToolStripMenuItem39dashchem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ToolStripMenuItem39dashchem.Click
        My.Settings.linetypchemdes = 4


    End Sub
    Private Sub ToolStripMenuItem39dashdotchem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    ToolStripMenuItem39dashdotchem.Click
        My.Settings.linetypchemdes = 3

    End Sub
    Private Sub ToolStripMenuItem39dashdotdotchem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    ToolStripMenuItem39dashdotdotchem.Click
        My.Settings.linetypchemdes = 2

    End Sub
    Private Sub ToolStripMenuItem39dotchem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ToolStripMenuItem39dotchem.Click
        My.Settings.linetypchemdes = 1

    End Sub
    Private Sub ToolStripMenuItem39solidchem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ToolStripMenuItem39solidchem.Click
        My.Settings.linetypchemdes = 0

    End Sub
    ''' <summary>
    ''' Start anchor codes are 0 none, 1 arrow and 2 round. They take the second position in the
    ''' style suffix.
    ''' </summary>
    Private Sub RoundAnchorStartchem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RoundAnchorStartchem.Click
        My.Settings.startlinechemdes = 2

    End Sub
    Private Sub ArrowAnchorStartchem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ArrowAnchorStartchem.Click
        My.Settings.startlinechemdes = 1

    End Sub
    Private Sub nonechem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                         nonechem.Click
        My.Settings.startlinechemdes = 0

    End Sub
    ''' <summary>
    ''' End anchor codes use the same 0, 1, 2 scheme. They take the third position in the style
    ''' suffix.
    ''' </summary>
    Private Sub RoundAnchorEndchem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RoundAnchorEndchem.Click
        My.Settings.endlinechemdes = 2

    End Sub
    Private Sub ArrowAnchorEndchem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ArrowAnchorEndchem.Click
        My.Settings.endlinechemdes = 1

    End Sub
    Private Sub noneendchem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                        noneendchem.Click
        My.Settings.endlinechemdes = 0

    End Sub
    ''' <summary>
    ''' Runs on SelectedIndexChanged despite its name. CSng throws if the text is not numeric, and
    ''' there is no Try block here.
    ''' </summary>
    Private Sub widthlinechem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles widthlinechem.SelectedIndexChanged
        My.Settings.linewidthchemdes = CSng(widthlinechem.Text)


    End Sub

    ''' <summary>
    ''' Arming a tool sets its flag without clearing the other shape flags. If two tools are armed
    ''' together, the second click commits one record per set flag.
    ''' </summary>
    Private Sub LineToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        LineToolStripMenuItem1.Click

        Me.Cursor = Cursors.Cross
        proddlinechem = True

    End Sub
    Private Sub SquareToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        SquareToolStripMenuItem1.Click

        Me.Cursor = Cursors.Cross
        proddsquarechem = True

    End Sub
    Private Sub CircleToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CircleToolStripMenuItem1.Click

        Me.Cursor = Cursors.Cross
        proddcirclechem = True

    End Sub
    ''' <summary>
    ''' Builds the colour submenu lazily on the first hover and leaves it alone once it has items.
    ''' Colour names are read line by line from menu\colouropts.txt into mnucolouropts only while
    ''' that list is empty. Each name then becomes a submenu item whose BackColor comes from
    ''' Color.FromName and whose click goes to mycolourchemdes_Click.
    ''' </summary>
    Private Sub ColorToolStripMenuItemchem1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ColourToolStripMenuItemchem1.MouseHover
        Dim objstream As Stream = Nothing
        Dim ptreader As StreamReader
        Dim line As String
        Dim filearray() As String = Nothing
        Dim counter2 As Integer = 0
        Dim colour As String = ""
        Try

            counter2 = 0
            If ColourToolStripMenuItemchem1.DropDownItems.Count = 0 Then
                If mnucolouropts.Count = 0 Then
                    ptreader = New StreamReader(Application.StartupPath & "\menu\colouropts.txt")
                    If Not IsNothing(ptreader) Then
                        line = ptreader.ReadLine()
                        Do While line IsNot Nothing
                            mnucolouropts.Add(line)
                            counter2 = counter2 + 1
                            line = ptreader.ReadLine()
                        Loop
                        ptreader.Close()
                    End If
                End If

                counter2 = 0
                For Each colour In mnucolouropts
                    ColourToolStripMenuItemchem1.DropDownItems.Add(colour)
                    ' counter2 indexes the item just added, which holds because the loop only runs
                    ' when DropDownItems started empty.
                    ColourToolStripMenuItemchem1.DropDownItems(counter2).BackColor = Color.FromName(colour)
                    AddHandler ColourToolStripMenuItemchem1.DropDownItems(counter2).Click, AddressOf mycolourchemdes_Click
                    counter2 = counter2 + 1
                Next
            End If
        Catch ex As Exception
            ' A missing or unreadable file lands here and is reported to programissue with the
            ' exception text.
            programissue("Cannot read file from disk. Original error: " & ex.Message.ToString, "ColorToolStripMenuItemchem1_mousehover")
        Finally
            If (objstream IsNot Nothing) Then
                objstream.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Saves the clicked item's BackColor, read late-bound from sender, as the drawing colour and
    ''' persists it. The next committed shape writes that colour's Name into its record.
    ''' </summary>
    Sub mycolourchemdes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim bckclr As Color
        Try
            My.Settings.colourchemdesgr = sender.backcolor
            My.Settings.Save()


        Catch ex As Exception
            programissue(ex.Message.ToString, "mycolourchemdes_Click")
        End Try

    End Sub

#End Region

End Class
