' Event handlers for the main form's chemical designer tab, its process simulation panel, a chart
' and a grid of periodic-table labels. Designer content lives in lists on modulechemdesigner: item
' names, label names, graphic records and selection rectangles. The delete handler removes every
' control and list entry inside the single selection rectangle, then wipes the tab and has
' drawgrapics repaint it. The font chosen here is stored in My.Settings and applied when an inline
' label edit is committed. Each periodic-table label forwards a symbol key and its sender to
' getperiodic_data, and the print handlers send the whole form to PrintForm1.
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Data.OleDb
Imports System.Math
Imports WMPLib
Imports System.ComponentModel


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    ''' <summary>
    ''' Lets the user pick the designer text font and colour. Both are written to My.Settings only
    ''' when the dialog returns OK, and txchemtyping_KeyPress reads them when it commits a label;
    ''' nothing in this handler restyles labels already on the tab.
    ''' </summary>
    Private Sub FontToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem1.Click
        Dim setfont As New FontDialog()
        'set the font
        setfont.ShowColor = True
        ' ShowColor is what makes setfont.Color carry a user choice. No Apply event is subscribed
        ' here, so the Apply button stores nothing; only OK saves the choice.
        setfont.ShowApply = True
        setfont.ShowEffects = True
        setfont.ShowHelp = True
        If setfont.ShowDialog() = Windows.Forms.DialogResult.OK Then
            My.Settings.colourchemdestext = setfont.Color
            My.Settings.fontchemdes = setfont.Font
        End If
    End Sub


    ''' <summary>
    ''' Deletes everything inside the current selection rectangle in three passes: item controls,
    ''' label controls, then graphic records. It then clears the selection and repaints the tab.
    ''' </summary>
    Private Sub DeleteToolStripMenuItems1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItems1.Click
        ' Collects names or indices to remove after each scan, because removing entries from a
        ' list while For Each or an index loop walks it would throw or skip entries.
        Dim keylist As New ArrayList

        Try

            Dim conditems, condidxs As Integer
            conditems = 0

            ' Works only when exactly one selection rectangle exists. With zero or several, the
            ' block is skipped and only the wipe and repaint below run.
            If modulechemdesigner.arrchemdesselectgraphics.Count = 1 Then
                'now cycle through highlight array one by one
                'then get its properties to get x,y coordinate in order to delete it
                Dim selecteditem As String() = modulechemdesigner.arrchemdesselectgraphics(0).Split(stringSeparators, System.StringSplitOptions.RemoveEmptyEntries)
                ' Fields 4 to 7 of the selection record are read as left, top, width and height.
                ' The implicit string-to-Integer conversions throw on non-numeric text, which
                ' lands in Catch before anything is deleted.
                Dim selectstartx As Integer = selecteditem(4)
                Dim selectstarty As Integer = selecteditem(5)
                Dim selectwidth As Integer = selecteditem(6)
                Dim selectheight As Integer = selecteditem(7)

                Dim conitems As Control(), itemsitem As String = ""
                ' rtncontrols looks up the named control on the tabchemdesigner page. An empty
                ' result means the name has no control, and the entry is left alone.
                For Each itemsitem In modulechemdesigner.arrchemdesitem
                    conitems = rtncontrols(itemsitem, "tabchemdesigner")

                    If conitems.Length > 0 Then

                        Dim itmy As Integer = conitems(0).Top  ' select top coordinate
                        Dim itmx As Integer = conitems(0).Left   ' select left coordinate
                        ' Only the control's top-left corner is tested, and every edge is
                        ' inclusive. A box at 10,10 sized 100x50 covers x 10 to 110 and y 10 to
                        ' 60, so a control whose corner is at 110,60 is deleted even if its body
                        ' extends past the box.
                        If itmx >= selectstartx And itmx <= selectstartx + selectwidth And itmy >= selectstarty And itmy <= selectstarty + selectheight Then
                            keylist.Add(itemsitem)
                            ' The control leaves the tab at once, while its name waits in keylist
                            ' until the scan ends.
                            tabmain.TabPages("tabchemdesigner").Controls.RemoveByKey(itemsitem)
                        End If
                    End If
                Next


                itemsitem = ""
                ' Second pass drops the collected names from arrchemdesitem. ArrayList.Remove
                ' deletes only the first matching entry, so a name listed twice leaves one copy
                ' behind.
                For Each itemsitem In keylist

                    modulechemdesigner.arrchemdesitem.Remove(itemsitem)
                Next

                Dim itm As String = ""

                keylist.Clear()

                ' Labels are scanned by index rather than For Each so that positions can be
                ' recorded for RemoveAt.
                For conditems = 0 To modulechemdesigner.arrlabelchemdesitems.Count - 1
                    itm = CStr(modulechemdesigner.arrlabelchemdesitems.Item(conditems))  'get the item
                    'get the only control from 
                    Dim lblconl As Control()
                    lblconl = rtncontrols(itm, "tabchemdesigner")


                    If lblconl.Length > 0 Then
                        Dim itmy As Integer = lblconl(0).Top  ' select top coordinate
                        Dim itmx As Integer = lblconl(0).Left   ' select left coordinate
                        If itmx >= selectstartx And itmx <= selectstartx + selectwidth And itmy >= selectstarty And itmy <= selectstarty + selectheight Then
                            ' The index is stored as a string and converted back to Integer when
                            ' RemoveAt is called.
                            keylist.Add(conditems.ToString)
                            tabmain.TabPages("tabchemdesigner").Controls.RemoveByKey(itm)
                        End If
                    End If

                Next

                ' Reversing makes the indices come out in descending order. If labels 1 and 3 are
                ' selected, removing 3 and then 1 hits both; removing 1 first would shift the old
                ' index 3 to 2 and delete the wrong label.
                keylist.Reverse()
                For Each itm In keylist
                    modulechemdesigner.arrlabelchemdesitems.RemoveAt(itm)  'now delete the item
                Next


                itm = ""

                keylist.Clear()

                ' Graphic records are split on stringSeparators. Fields 4 and 5 are compared
                ' against the box's left and top edges, and fields 6 and 7 against its right and
                ' bottom edges.
                For conditems = 0 To modulechemdesigner.arrchemdesgcitem.Count - 1

                    Dim arraysplitd As String() = modulechemdesigner.arrchemdesgcitem(conditems).split(stringSeparators, System.StringSplitOptions.RemoveEmptyEntries)


                    ' The fields are strings compared with Integers, so they are converted to
                    ' numbers. With the box 10,10,100,50 (right 110, bottom 60), a record with
                    ' 20,15,90,40 matches, but 5,15,90,40 fails because 5 is less than 10.
                    If (arraysplitd(4) >= selectstartx And arraysplitd(6) <= selectstartx + selectwidth And arraysplitd(5) >= selectstarty And arraysplitd(7) <= selectstarty + selectheight) = True Then

                        modulechemdesigner.arrchemdesgcitem(conditems) = "line|^|Aquamarine|^|" & arraysplitd(2) & "|^|" & arraysplitd(3) & "|^|" & arraysplitd(4) & "|^|" & arraysplitd(5) & "|^|" & arraysplitd(6) & "|^|" & arraysplitd(7) & arraysplitd(8) & "|^|" & arraysplitd(9) & "|^|" & arraysplitd(10) & "|^|" & arraysplitd(11)

                        ' Only the position is recorded here; the record is removed after the loop
                        ' so that the indices stay valid while the loop runs.
                        keylist.Add(conditems.ToString)


                    End If


                Next

                ' Same descending order as the label pass, so each RemoveAt hits the intended
                ' record.
                keylist.Reverse()
                For Each itm In keylist
                    modulechemdesigner.arrchemdesgcitem.RemoveAt(itm)

                Next


                ' Emptying the selection makes a repeated delete remove nothing until a new
                ' rectangle is drawn.
                modulechemdesigner.arrchemdesselectgraphics.Clear()

            End If
            ' The tab is painted white through a temporary Graphics, which the Using block
            ' disposes, and then drawgrapics repaints. This runs even when nothing was deleted.
            Using g As Graphics = Me.tabchemdesigner.CreateGraphics
                g.Clear(Color.White)
            End Using
            drawgrapics("tabchemdesigner")

        Catch ex As Exception

            ' There is no rollback: controls and entries removed before the failure stay removed,
            ' so the tab and the lists may be left partly updated.
            MsgBox("Error in Deleting item : " & ex.Message.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Flips bchemdesselect on each click; the menu item holds no on/off state of its own.
    ''' </summary>
    Private Sub SelectToolToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectToolToolStripMenuItem1.Click
        If bchemdesselect = True Then
            bchemdesselect = False

        Else
            bchemdesselect = True


        End If
    End Sub

    ''' <summary>
    ''' Commits the inline text edit into the designer label being edited.
    ''' </summary>
    Private Sub txchemtyping_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txchemtyping.KeyPress
        Try
            ' Keys.Enter and Keys.Escape have the codes 13 and 27, which are the carriage-return
            ' and escape characters that KeyChar reports. Escape commits the text exactly like
            ' Enter; no branch restores the old text.
            If e.KeyChar = Convert.ToChar(Keys.Enter) Or e.KeyChar = Convert.ToChar(Keys.Escape) Then   ' or escape key
                ' The target label is named by Module1.seditctlrname, which must be set before the
                ' textbox is shown. If no control matches, nothing changes and the textbox stays
                ' visible and editable.
                Dim getlabe As Control() = rtncontrols(Module1.seditctlrname, "tabchemdesigner")
                If getlabe.Length > 0 Then
                    ' Assigning to a Label throws InvalidCastException if the named control is
                    ' another type; the Catch below reports it, and the edit stays open.
                    Dim labeldes As Label = getlabe(0)
                    labeldes.Font = My.Settings.fontchemdes
                    labeldes.ForeColor = My.Settings.colourchemdestext
                    getlabe(0).Text = Me.txchemtyping.Text
                    ' Hiding the box and making it read-only ends the edit session until it is
                    ' shown again.
                    Me.txchemtyping.Visible = False
                    Me.txchemtyping.ReadOnly = True
                End If
            End If

        Catch ex As Exception
            MsgBox("The following error occured :" & ex.Message.ToString)

        End Try
    End Sub

    ''' <summary>
    ''' Supplies hover text for data points on PChart1.
    ''' </summary>
    Private Sub PChart1_GetToolTipText(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataVisualization.Charting.ToolTipEventArgs) Handles PChart1.GetToolTipText

        ' A fresh HitTest is taken at the same coordinates as e. The condition below tests
        ' e.HitTestResult, but the values shown are read from this result.
        Dim result As DataVisualization.Charting.HitTestResult = PChart1.HitTest(e.X, e.Y)

        ' Check we are in chart area
        ' and check if we are hovering of a point
        If IsNothing(e.HitTestResult.ChartArea) = False And e.HitTestResult.ChartElementType = DataVisualization.Charting.ChartElementType.DataPoint Then

            Dim toolTip As String = ""


            ' PointIndex selects the hovered point in its series. Only YValues(0) is shown, so a
            ' series with several Y values per point shows just the first.
            Dim xvalue = result.Series.Points(result.PointIndex).XValue
            Dim xval As String = xvalue.ToString
            Dim yval As String = result.Series.Points(result.PointIndex).YValues(0).ToString

            ' For area ChartArea1, series S1 and point 2,5, the text becomes three lines: "Graph
            ' Area : ChartArea1", "Graph Series : S1" and "Graph Point : X = 2   Y = 5". When the
            ' pointer is not over a data point, e.Text is left unchanged.
            toolTip = "Graph Area : " + result.ChartArea.Name.ToString + vbCrLf + "Graph Series : " + result.Series.Name.ToString + vbCrLf


            toolTip = toolTip + "Graph Point : X = " + xval + "   Y = " + yval + vbCrLf


            ' show the tooltip
            e.Text = toolTip
        End If
    End Sub
    ''' <summary>
    ''' Same steps as Printchemdes_Click.
    ''' </summary>
    Public Sub ToolStripButton1print_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1print.Click


        ' Landscape is set on the printer's default page settings before each print, so it holds
        ' even if something else changed it since the last print.
        PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = True
        PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter
        PrintForm1.Form = Me
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
    End Sub

    ''' <summary>
    ''' Prints the whole form window as it is displayed, whichever tab is showing, not just the
    ''' designer surface.
    ''' </summary>
    Public Sub Printchemdes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Printchemdes.Click


        PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = True
        PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter
        PrintForm1.Form = Me
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
    End Sub

    ''' <summary>
    ''' Differs from the two print handlers only in PrintToPreview, which opens a preview instead of
    ''' sending the page to the printer.
    ''' </summary>
    Public Sub Printpreviewchemdes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Printpreviewchemdes.Click


        PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = True
        PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
        PrintForm1.Form = Me
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
    End Sub

    Public Sub ToolStripButton1stop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1stop.Click
        Me.Tprosim.Stop()
    End Sub

    ''' <summary>
    ''' Empties the selection and repaints. Afterwards the delete handler sees a count of zero and
    ''' removes nothing.
    ''' </summary>
    Private Sub btnclearselectionchem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclearselectionchem.Click
        modulechemdesigner.arrchemdesselectgraphics.Clear()
        Using g As Graphics = Me.tabchemdesigner.CreateGraphics
            g.Clear(Color.White)
        End Using
        drawgrapics("tabchemdesigner")
    End Sub

    ''' <summary>
    ''' Clears the process simulation selection rectangles and repaints Splitprosim.Panel2.
    ''' </summary>
    Private Sub btnclearprosimselbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclearprosimselbox.Click
        ' drawlines is called directly rather than from a Paint event, so this caller passes
        ' Nothing and supplies no paint-event Graphics.
        Dim pe As PaintEventArgs = Nothing
        Try
            arrselectgraphics.Clear()
            Using g As Graphics = Me.Splitprosim.Panel2.CreateGraphics
                g.Clear(Color.White)
            End Using
            drawlines(sender, pe)
            ' bredraw is set False only after drawlines returns; on an exception it keeps its
            ' previous value.
            bredraw = False
        Catch ex As Exception
            ' Errors go to programissue together with the handler name instead of a message box.
            programissue(ex.Message.ToString, "btnclearprosimselbox_Click")
        End Try

    End Sub

    Private Sub btnsetunits_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsetunits.Click

        ' Delegates entirely to setup_unitset.
        setup_unitset()

    End Sub

    Private Sub ClearScreenToolStripMenuItems1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearScreenToolStripMenuItems1.Click
        ' Delegates entirely to clearchemdesign.
        Call clearchemdesign()

    End Sub

    ''' <summary>
    ''' ne is wired to Click and MouseClick rather than MouseHover. Hovering over it does nothing,
    ''' and one mouse click raises both events, so getperiodic_data runs twice.
    ''' </summary>
    Private Sub ne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ne.Click, ne.MouseClick
        ' Every handler here passes 1 as the first argument, a lower-case symbol key chosen by the
        ' handler, and the sender label.
        getperiodic_data(1, "ne", sender)

    End Sub

    ''' <summary>
    ''' The usual pattern: both MouseClick and MouseHover call getperiodic_data. MouseHover fires
    ''' once while the pointer rests, and again only after the pointer leaves and re-enters.
    ''' </summary>
    Private Sub ac_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ac.MouseClick, ac.MouseHover
        getperiodic_data(1, "ac", sender)

    End Sub

    Private Sub ag_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ag.MouseClick, ag.MouseHover
        getperiodic_data(1, "ag", sender)
    End Sub

    ''' <summary>
    ''' The key comes from the string in the call, not from the control name: aI sends "al".
    ''' </summary>
    Private Sub aI_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles aI.MouseClick, aI.MouseHover
        getperiodic_data(1, "al", sender)

    End Sub

    Private Sub am_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles am.MouseClick, am.MouseHover
        getperiodic_data(1, "am", sender)
    End Sub

    Private Sub ar_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ar.MouseClick, ar.MouseHover
        getperiodic_data(1, "ar", sender)

    End Sub

    Private Sub as_Renamed_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles as_Renamed.MouseClick, as_Renamed.MouseHover
        getperiodic_data(1, "as", sender)
    End Sub

    Private Sub at_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles at.MouseClick, at.MouseHover
        getperiodic_data(1, "at", sender)
    End Sub

    Private Sub au_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles au.MouseClick, au.MouseHover
        getperiodic_data(1, "au", sender)
    End Sub

    ''' <summary>
    ''' Labels whose names carry an lb prefix send the key without it, so lbb sends "b".
    ''' </summary>
    Private Sub lbb_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbb.MouseClick, lbb.MouseHover
        getperiodic_data(1, "b", sender)
    End Sub

    Private Sub ba_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ba.MouseClick, ba.MouseHover
        getperiodic_data(1, "ba", sender)
    End Sub

    Private Sub bi_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles bi.MouseClick, bi.MouseHover
        getperiodic_data(1, "bi", sender)
    End Sub

    Private Sub bk_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles bk.MouseClick, bk.MouseHover
        getperiodic_data(1, "bk", sender)
    End Sub

    Private Sub br_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles br.MouseClick, br.MouseHover
        getperiodic_data(1, "br", sender)
    End Sub

    Private Sub c_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles c.MouseHover, c.MouseClick
        getperiodic_data(1, "c", sender)
    End Sub

    Private Sub cd_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cd.MouseClick, cd.MouseHover
        getperiodic_data(1, "cd", sender)
    End Sub

    Private Sub cf_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cf.MouseClick, cf.MouseHover
        getperiodic_data(1, "cf", sender)
    End Sub

    Private Sub cl_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cl.MouseClick, cl.MouseHover
        getperiodic_data(1, "cl", sender)
    End Sub

    Private Sub cm_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm.MouseClick, cm.MouseHover
        getperiodic_data(1, "cm", sender)
    End Sub

    Private Sub co_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles co.MouseClick, co.MouseHover
        getperiodic_data(1, "co", sender)
    End Sub

    Private Sub cr_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cr.MouseClick, cr.MouseHover
        getperiodic_data(1, "cr", sender)
    End Sub

    Private Sub cs_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cs.MouseClick, cs.MouseHover
        getperiodic_data(1, "cs", sender)
    End Sub

    Private Sub cu_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cu.MouseClick, cu.MouseHover
        getperiodic_data(1, "cu", sender)
    End Sub

    Private Sub dy_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dy.MouseClick, dy.MouseHover
        getperiodic_data(1, "dy", sender)
    End Sub

    Private Sub er_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles er.MouseClick, er.MouseHover
        getperiodic_data(1, "er", sender)
    End Sub

    Private Sub es1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles es1.MouseClick, es1.MouseHover
        getperiodic_data(1, "es", sender)
    End Sub

    Private Sub eu_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles eu.MouseClick, eu.MouseHover
        getperiodic_data(1, "eu", sender)
    End Sub

    Private Sub f_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles f.MouseClick, f.MouseHover
        getperiodic_data(1, "f", sender)
    End Sub

    Private Sub fe_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles fe.MouseClick, fe.MouseHover
        getperiodic_data(1, "fe", sender)
    End Sub

    Private Sub fm_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles fm.MouseClick, fm.MouseHover
        getperiodic_data(1, "fm", sender)
    End Sub

    Private Sub fr_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles fr.MouseClick, fr.MouseHover
        getperiodic_data(1, "fr", sender)
    End Sub

    Private Sub ga_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ga.MouseClick, ga.MouseHover
        getperiodic_data(1, "ga", sender)
    End Sub

    Private Sub gd_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles gd.MouseClick, gd.MouseHover
        getperiodic_data(1, "gd", sender)
    End Sub

    Private Sub ge_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ge.MouseClick, ge.MouseHover
        getperiodic_data(1, "ge", sender)
    End Sub

    ''' <summary>
    ''' VB identifiers ignore case, so H here is the same control as h in the handler name.
    ''' </summary>
    Private Sub h_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles H.MouseClick, H.MouseHover
        getperiodic_data(1, "h", sender)
    End Sub

    Private Sub he_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles he.MouseClick, he.MouseHover
        getperiodic_data(1, "he", sender)
    End Sub

    Private Sub hf_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles hf.MouseClick, hf.MouseHover
        getperiodic_data(1, "hf", sender)
    End Sub

    Private Sub hg_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles hg.MouseClick, hg.MouseHover
        getperiodic_data(1, "hg", sender)
    End Sub

    Private Sub ho_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ho.MouseClick, ho.MouseHover
        getperiodic_data(1, "ho", sender)
    End Sub

    ''' <summary>
    ''' In_Renamed handles only MouseHover, so clicking it does nothing. Its key "In" is the only
    ''' one in this file with a capital letter.
    ''' </summary>
    Private Sub In_Renamed_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles In_Renamed.MouseHover
        getperiodic_data(1, "In", sender)
    End Sub

    Private Sub ir_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ir.MouseClick, ir.MouseHover
        getperiodic_data(1, "ir", sender)
    End Sub

    Private Sub lbk_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbk.MouseClick, lbk.MouseHover
        getperiodic_data(1, "k", sender)
    End Sub

    Private Sub kr_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles kr.MouseClick, kr.MouseHover
        getperiodic_data(1, "kr", sender)
    End Sub

    ''' <summary>
    ''' Control l sends the key "i", not "l".
    ''' </summary>
    Private Sub l_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles l.MouseClick, l.MouseHover
        getperiodic_data(1, "i", sender)
    End Sub

    Private Sub la_Renamed_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles la.MouseClick, la.MouseHover
        getperiodic_data(1, "la", sender)
    End Sub

    Private Sub li_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles li.MouseClick, li.MouseHover
        getperiodic_data(1, "li", sender)
    End Sub

    Private Sub lr_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lr.MouseClick, lr.MouseHover
        getperiodic_data(1, "lr", sender)
    End Sub

    Private Sub lu_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lu.MouseClick, lu.MouseHover
        getperiodic_data(1, "lu", sender)
    End Sub

    ''' <summary>
    ''' li is also handled by li_MouseHover above with the same key, so each click or hover on li
    ''' reaches getperiodic_data twice.
    ''' </summary>
    Private Sub li_Renamed_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles li.MouseClick, li.MouseHover
        getperiodic_data(1, "li", sender)
    End Sub

    Private Sub md_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles md.MouseClick, md.MouseHover
        getperiodic_data(1, "md", sender)
    End Sub

    Private Sub mg_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles mg.MouseClick, mg.MouseHover
        getperiodic_data(1, "mg", sender)
    End Sub

    Private Sub mn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles mn.MouseClick, mn.MouseHover
        getperiodic_data(1, "mn", sender)
    End Sub

    Private Sub mo_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles mo.MouseClick, mo.MouseHover
        getperiodic_data(1, "mo", sender)
    End Sub

    Private Sub n_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles n.MouseClick, n.MouseHover
        getperiodic_data(1, "n", sender)
    End Sub

    Private Sub na_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles na.MouseClick, na.MouseHover
        getperiodic_data(1, "na", sender)
    End Sub

    Private Sub nd_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nd.MouseClick, Nd.MouseHover
        getperiodic_data(1, "nd", sender)
    End Sub

    Private Sub nb_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles nb.MouseClick, nb.MouseHover
        getperiodic_data(1, "nb", sender)
    End Sub

    Private Sub ni_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ni.MouseClick, ni.MouseHover
        getperiodic_data(1, "ni", sender)
    End Sub

    Private Sub no_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles no.MouseClick, no.MouseHover
        getperiodic_data(1, "no", sender)
    End Sub

    Private Sub np_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles np.MouseClick, np.MouseHover
        getperiodic_data(1, "np", sender)
    End Sub

    Private Sub o_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles o.MouseClick, o.MouseHover
        getperiodic_data(1, "o", sender)
    End Sub

    Private Sub os_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles os.MouseClick, os.MouseHover
        getperiodic_data(1, "os", sender)
    End Sub

    Private Sub pa_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles pa.MouseClick, pa.MouseHover
        getperiodic_data(1, "pa", sender)
    End Sub

    Private Sub p_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles p.MouseClick, p.MouseHover
        getperiodic_data(1, "p", sender)
    End Sub

    Private Sub pd_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles pd.MouseClick, pd.MouseHover
        getperiodic_data(1, "pd", sender)
    End Sub

    Private Sub pb_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb.MouseClick, pb.MouseHover
        getperiodic_data(1, "pb", sender)
    End Sub

    Private Sub po_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles po.MouseClick, po.MouseHover
        getperiodic_data(1, "po", sender)
    End Sub

    Private Sub pm_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles pm.MouseClick, pm.MouseHover
        getperiodic_data(1, "pm", sender)
    End Sub

    Private Sub pr_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles pr.MouseClick, pr.MouseHover
        getperiodic_data(1, "pr", sender)
    End Sub

    Private Sub pt_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles pt.MouseClick, pt.MouseHover
        getperiodic_data(1, "pt", sender)
    End Sub

    Private Sub pu_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles pu.MouseClick, pu.MouseHover
        getperiodic_data(1, "pu", sender)
    End Sub

    Private Sub ra_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ra.MouseClick, ra.MouseHover
        getperiodic_data(1, "ra", sender)
    End Sub

    Private Sub rb_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb.MouseClick, rb.MouseHover
        getperiodic_data(1, "rb", sender)
    End Sub

    Private Sub re_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles re.MouseClick, re.MouseHover
        getperiodic_data(1, "re", sender)
    End Sub

    Private Sub rh_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles rh.MouseClick, rh.MouseHover
        getperiodic_data(1, "rh", sender)
    End Sub

    Private Sub rn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles rn.MouseClick, rn.MouseHover
        getperiodic_data(1, "rn", sender)
    End Sub

    Private Sub ru_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ru.MouseClick, ru.MouseHover
        getperiodic_data(1, "ru", sender)
    End Sub

    Private Sub lbs_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbs.MouseClick, lbs.MouseHover
        getperiodic_data(1, "s", sender)
    End Sub

    Private Sub lbsb_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbsb.MouseClick, lbsb.MouseHover
        getperiodic_data(1, "sb", sender)
    End Sub

    Private Sub sc_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles sc.MouseClick, sc.MouseHover
        getperiodic_data(1, "sc", sender)
    End Sub

    Private Sub se_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles se.MouseClick, se.MouseHover
        getperiodic_data(1, "se", sender)
    End Sub

    ''' <summary>
    ''' lbpsi drops both letters of its prefix and sends "si".
    ''' </summary>
    Private Sub lbpsi_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbpsi.MouseClick, lbpsi.MouseHover
        getperiodic_data(1, "si", sender)
    End Sub

    Private Sub sm_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles sm.MouseClick, sm.MouseHover
        getperiodic_data(1, "sm", sender)
    End Sub

    Private Sub sn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles sn.MouseClick, sn.MouseHover
        getperiodic_data(1, "sn", sender)
    End Sub

    Private Sub sr_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles sr.MouseClick, sr.MouseHover
        getperiodic_data(1, "sr", sender)
    End Sub

    Private Sub ta_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ta.MouseClick, ta.MouseHover
        getperiodic_data(1, "ta", sender)
    End Sub

    Private Sub tb_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb.MouseClick, tb.MouseHover
        getperiodic_data(1, "tb", sender)
    End Sub

    Private Sub tc_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles tc.MouseClick, tc.MouseHover
        getperiodic_data(1, "tc", sender)
    End Sub

    Private Sub th_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles th.MouseClick, th.MouseHover
        getperiodic_data(1, "th", sender)
    End Sub

    ''' <summary>
    ''' tI sends "tl"; as with aI, the key follows the string, not the control name.
    ''' </summary>
    Private Sub tI_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles tI.MouseClick, tI.MouseHover
        getperiodic_data(1, "tl", sender)
    End Sub

    Private Sub be_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles be.MouseClick, be.MouseHover
        getperiodic_data(1, "be", sender)
    End Sub

    Private Sub ca_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ca.MouseClick, ca.MouseHover
        getperiodic_data(1, "ca", sender)
    End Sub

    Private Sub ce_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ce.MouseClick, ce.MouseHover
        getperiodic_data(1, "ce", sender)
    End Sub

    Private Sub lbfl_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbfl.MouseClick, lbfl.MouseHover
        getperiodic_data(1, "fl", sender)
    End Sub

    Private Sub lblv_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblv.MouseClick, lblv.MouseHover
        getperiodic_data(1, "lv", sender)
    End Sub

    ''' <summary>
    ''' The lbuu labels send three-letter keys such as "uuo".
    ''' </summary>
    Private Sub lbuuo_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbuuo.MouseClick, lbuuo.MouseHover
        getperiodic_data(1, "uuo", sender)
    End Sub

    Private Sub lbuup_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbuup.MouseClick, lbuup.MouseHover
        getperiodic_data(1, "uup", sender)
    End Sub

    Private Sub lbuus_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbuus.MouseClick, lbuus.MouseHover
        getperiodic_data(1, "uus", sender)
    End Sub

    Private Sub lbuut_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbuut.MouseClick, lbuut.MouseHover
        getperiodic_data(1, "uut", sender)
    End Sub

    Private Sub lbw_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbw.MouseClick, lbw.MouseHover
        getperiodic_data(1, "w", sender)
    End Sub

    Private Sub te_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles te.MouseClick, te.MouseHover
        getperiodic_data(1, "te", sender)
    End Sub

    Private Sub ti1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ti1.MouseClick, ti1.MouseHover
        getperiodic_data(1, "ti", sender)
    End Sub

    Private Sub tm_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles tm.MouseClick, tm.MouseHover
        getperiodic_data(1, "tm", sender)
    End Sub

    Private Sub u_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles u.MouseClick, u.MouseHover
        getperiodic_data(1, "u", sender)
    End Sub

    ''' <summary>
    ''' From une through uun, each control sends a key unrelated to its name: une "mt", unh "sg",
    ''' unn "rg", uno "hs", unp "db", unq "rf", uns "bh", uub "cn", uun "ds". Renaming these
    ''' controls has no effect on the data requested.
    ''' </summary>
    Private Sub une_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles une.MouseClick, une.MouseHover
        getperiodic_data(1, "mt", sender)
    End Sub

    Private Sub unh_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles unh.MouseClick, unh.MouseHover
        getperiodic_data(1, "sg", sender)
    End Sub

    Private Sub unn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles unn.MouseClick, unn.MouseHover
        getperiodic_data(1, "rg", sender)
    End Sub

    Private Sub uno_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles uno.MouseClick, uno.MouseHover
        getperiodic_data(1, "hs", sender)
    End Sub

    Private Sub unp_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles unp.MouseClick, unp.MouseHover
        getperiodic_data(1, "db", sender)
    End Sub

    Private Sub unq_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles unq.MouseClick, unq.MouseHover
        getperiodic_data(1, "rf", sender)
    End Sub

    Private Sub uns_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles uns.MouseClick, uns.MouseHover
        getperiodic_data(1, "bh", sender)
    End Sub

    Private Sub uub_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles uub.MouseClick, uub.MouseHover
        getperiodic_data(1, "cn", sender)
    End Sub

    Private Sub uun_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles uun.MouseClick, uun.MouseHover
        getperiodic_data(1, "ds", sender)
    End Sub

    Private Sub v_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles v.MouseClick, v.MouseHover
        getperiodic_data(1, "v", sender)
    End Sub

    Private Sub xe_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles xe.MouseClick, xe.MouseHover
        getperiodic_data(1, "xe", sender)
    End Sub

    Private Sub y_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles y.MouseClick, y.MouseHover
        getperiodic_data(1, "y", sender)
    End Sub

    Private Sub yb_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles yb.MouseClick, yb.MouseHover
        getperiodic_data(1, "yb", sender)
    End Sub

    Private Sub zn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles zn.MouseClick, zn.MouseHover
        getperiodic_data(1, "zn", sender)
    End Sub

    ''' <summary>
    ''' Last handler of the grid. Any new label needs its own handler or a Handles clause to reach
    ''' getperiodic_data.
    ''' </summary>
    Private Sub zr_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles zr.MouseClick, zr.MouseHover
        getperiodic_data(1, "zr", sender)
    End Sub

End Class
