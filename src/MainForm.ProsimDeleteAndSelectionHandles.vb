' Deletes items, labels and line graphics that fall inside the current selection rectangle on
' Splitprosim.Panel2, draws and hit-tests the eight resize handles of a picture control, and
' appends grid rows to a text data file. The delete handler reads the single record in
' arrselectgraphics and removes enclosed item controls and labels. It passes the item names to
' deleteitem, which also clears their grid rows and combo references. It then drops the enclosed
' records from arrgraphics, wipes the panel and redraws it through drawlines. Piccontrol_Paint and
' the MouseIsOnRect functions share the same 5x5 handle geometry, and UndrawSelRectAndSetFlags
' sets the resize flags that switch that painting to white.
Imports Microsoft.VisualBasic.DateAndTime
Imports System.ComponentModel
Imports System.Collections.Generic
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    Private Sub DeleteToolStripMenuItemprosim_Click(sender As System.Object, e As System.EventArgs) Handles DeleteToolStripMenuItemprosim.Click
        Dim intX As Integer
        Dim intY As Integer
        Dim arrlines As New ArrayList
        Dim pe As System.Windows.Forms.PaintEventArgs = Nothing
        Dim ctr As Integer = 0
        Dim arrobjectid() As String
        Dim sdeleteobject As String = ""
        Dim arrobjectid1() As String
        Dim sdeleteobject1 As String = ""
        Dim iselectx, iselecty, iselectwidth, iselectheight As Integer

        Try
            Dim i As Integer = 0
            Dim dg As DataGridView = grddata

            ' Deletion runs only when exactly one selection record is stored; with none or
            ' several, this block is skipped but the panel is still wiped and redrawn below.
            If arrselectgraphics.Count = 1 Then
                ' Fields 4 to 7 of the split record are used as the selection's left, top, width
                ' and height, converted implicitly from string to Integer.
                arrobjectid1 = arrselectgraphics(0).Split(stringSeparators, StringSplitOptions.RemoveEmptyEntries)
                iselectx = arrobjectid1(4)
                iselecty = arrobjectid1(5)
                iselectwidth = arrobjectid1(6)
                iselectheight = arrobjectid1(7)
                For Each sdeleteobject1 In arritems
                    Dim objControls() As Control = rtncontrols(sdeleteobject1, "tabprosim")
                    intY = objControls(0).Top
                    intX = objControls(0).Left
                    ' Only the first returned control's top-left corner is tested, inclusive on
                    ' every edge. With a selection at (100,50) sized 200x80, a control at Left
                    ' 300, Top 130 is deleted, while one at Left 301 is kept.
                    If (intX >= iselectx And intX <= iselectx + iselectwidth) And (intY >= iselecty And intY <= iselecty + iselectheight) Then
                        arrlines.Add(sdeleteobject1)
                        Splitprosim.Panel2.Controls.RemoveByKey(sdeleteobject1)

                    End If

                Next


                ' deleteitem removes these names from arritems and the grid, then the list is
                ' emptied so it can collect labels.
                deleteitem(arrlines)
                arrlines.Clear()
                'Delete labels
                For Each sdeleteobject In arrlabelitems
                    Dim objControls() As Control = rtncontrols(sdeleteobject, "tabprosim")
                    intY = objControls(0).Top
                    intX = objControls(0).Left

                    If (intX >= iselectx And intX <= iselectx + iselectwidth) And (intY >= iselecty And intY <= iselecty + iselectheight) Then
                        arrlines.Add(sdeleteobject)
                        Splitprosim.Panel2.Controls.RemoveByKey(sdeleteobject)

                    End If
                Next
                ' Labels leave arrlabelitems in a second loop because changing an ArrayList while
                ' a For Each enumerates it throws.
                For Each sdeleteobject In arrlines

                    arrlabelitems.Remove(sdeleteobject)
                Next
                arrlines.Clear()
                sdeleteobject = ""

                For i = 0 To arrgraphics.Count - 1
                    arrobjectid = arrgraphics(i).split(stringSeparators, StringSplitOptions.RemoveEmptyEntries)
                    ' A graphic is enclosed when fields 4 and 5 are at or past the selection's
                    ' left and top, and fields 6 and 7 are within its right and bottom edges; the
                    ' string fields are compared numerically with the integer bounds.
                    If (arrobjectid(4) >= iselectx And arrobjectid(6) <= iselectx + iselectwidth) And (arrobjectid(5) >= iselecty And arrobjectid(7) <= iselecty + iselectheight) Then
                        arrgraphics(i) = "line|^|" + "Aquamarine" + "|^|" + arrobjectid(2) + "|^|" + arrobjectid(3) + "|^|" + arrobjectid(4) + "|^|" + arrobjectid(5) + "|^|" + arrobjectid(6) + "|^|" + arrobjectid(7) + arrobjectid(8) + "|^|" + arrobjectid(9) + "|^|" + arrobjectid(10) + "|^|" + arrobjectid(11)
                        ' The index is kept as a string; RemoveAt below converts it back to
                        ' Integer.
                        arrlines.Add(i.ToString)
                    End If
                Next
                ' Indices were gathered in ascending order, so reversing makes removal run from
                ' the highest down and keeps pending indices valid. Removing 2 before 5 would
                ' otherwise shift the old 6 into position 5 and remove it instead.
                arrlines.Reverse()
                For Each sdeleteobject In arrlines
                    arrgraphics.RemoveAt(sdeleteobject)
                Next
                ' With the selection cleared, another delete click without a new selection only
                ' redraws.
                arrselectgraphics.Clear()
            End If

            dg = Nothing
            ' The whole panel is painted white before drawlines redraws what remains; drawlines
            ' receives a Nothing PaintEventArgs.
            Using gclear As Graphics = Splitprosim.Panel2.CreateGraphics
                gclear.Clear(System.Drawing.Color.White)
            End Using
            Call drawlines(sender, pe)
            bredraw = False

        Catch ex As Exception
            ' Any exception skips the remaining steps, including the redraw, and is reported
            ' through programissue.
            programissue(ex.Message.ToString, "Error in Deleting item")
        End Try
    End Sub
    ''' <summary>
    ''' Each name is matched against grid rows as column 0 and column 1 joined by "_". The name is
    ''' removed from arritems, then from the first matching row. It is then passed to setcomboboxes
    ''' for six named columns of every remaining row, and finally its panel control is removed by
    ''' key.
    ''' </summary>
    Public Sub deleteitem(ByVal arrdelete As ArrayList)
        Dim i As Integer
        Dim ctr As Integer = 0
        Dim sdelete As String = ""
        Dim row As Integer = 0
        For Each sdelete In arrdelete
            arritems.Remove(sdelete)
            With grddata
                For i = 0 To .Rows.Count() - 1

                    ' Both cells must be non-null before ToString is called on either.
                    If Not IsNothing(.Rows(i).Cells(0).Value) And Not IsNothing(.Rows(i).Cells(1).Value) Then
                        If sdelete = .Rows(i).Cells(0).Value.ToString + "_" + .Rows(i).Cells(1).Value.ToString Then
                            .Rows.RemoveAt(i)
                            ' Only the first match is removed, and leaving here matters because
                            ' the loop bound was fixed before RemoveAt shifted the rows.
                            Exit For
                        End If
                    End If


                Next
                ' Runs after the removal, so only the rows that are left are visited.
                For i = 0 To .Rows.Count() - 1
                    setcomboboxes(i, 0, "coliteminput", sdelete)
                    setcomboboxes(i, 0, "colitemoutput1", sdelete)
                    setcomboboxes(i, 0, "colitemoutput2", sdelete)
                    setcomboboxes(i, 0, "coltanknumber", sdelete)
                    setcomboboxes(i, 0, "colItemInput1", sdelete)
                    setcomboboxes(i, 0, "colcrtlvalveno", sdelete)



                Next
                ' RemoveByKey does nothing when no control has that key, so repeating the click
                ' handler's removal has no effect.
                Splitprosim.Panel2.Controls.RemoveByKey(sdelete)
            End With

        Next

    End Sub
    ''' <summary>
    ''' sender is late-bound for Width and Height, and each handle is a 5x5 square at a corner or an
    ''' edge midpoint. Midpoint offsets such as h2 - 2.5 convert to Integer with round-half-to-even:
    ''' a width of 100 gives 47.5, so X = 48.
    ''' </summary>
    Private Sub Piccontrol_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim penBorder As New System.Drawing.Pen(Color.Black, 1)
        Dim penBorder2 As New System.Drawing.Pen(Color.Black, 2)
        Dim recBorder As New Rectangle(0, 0, sender.Width, sender.Height)

        Dim h2 As Single = sender.Width / 2
        Dim v2 As Single = sender.Height / 2
        Dim rectTL As New Rectangle(0, 0, 5, 5)
        Dim rectT As New Rectangle(h2 - 2.5, 0, 5, 5)
        Dim rectTR As New Rectangle(sender.Width - 5, 0, 5, 5)
        Dim rectR As New Rectangle(sender.Width - 5, v2 - 2.5, 5, 5)
        Dim rectB As New Rectangle(h2 - 2.5, sender.Height - 5, 5, 5)
        Dim rectBR As New Rectangle(sender.Width - 5, sender.Height - 5, 5, 5)
        Dim rectBL As New Rectangle(0, sender.Height - 5, 5, 5)
        Dim rectL As New Rectangle(0, v2 - 2.5, 5, 5)

        'inner rectangles and select rectangle are drawn black when the user is resizing OR moving
        'else they are made white when the user is drawing and the mouse is moved
        If mDrawRect And (Not mblnResizingPicBoxFlag) And (mDrawRect And (Not mblnDragOKFlag)) Then
            ' Black is used only when mDrawRect is set and neither mblnResizingPicBoxFlag nor
            ' mblnDragOKFlag is; every other state redraws the same shapes in white.
            e.Graphics.DrawRectangle(penBorder2, recBorder)
            e.Graphics.DrawRectangle(penBorder, rectTL)
            e.Graphics.DrawRectangle(penBorder, rectT)
            e.Graphics.DrawRectangle(penBorder, rectTR)
            e.Graphics.DrawRectangle(penBorder, rectR)
            e.Graphics.DrawRectangle(penBorder, rectB)
            e.Graphics.DrawRectangle(penBorder, rectBR)
            e.Graphics.DrawRectangle(penBorder, rectBL)
            e.Graphics.DrawRectangle(penBorder, rectL)
        Else
            ' The white pens exist only in this branch and are disposed here; the black pens are
            ' disposed after both paths.
            Dim penWhite As New System.Drawing.Pen(Color.White, 1)
            Dim penWhite2 As New System.Drawing.Pen(Color.White, 2)
            e.Graphics.DrawRectangle(penWhite2, recBorder)
            e.Graphics.DrawRectangle(penWhite, rectTL)
            e.Graphics.DrawRectangle(penWhite, rectT)
            e.Graphics.DrawRectangle(penWhite, rectTR)
            e.Graphics.DrawRectangle(penWhite, rectR)
            e.Graphics.DrawRectangle(penWhite, rectB)
            e.Graphics.DrawRectangle(penWhite, rectBR)
            e.Graphics.DrawRectangle(penWhite, rectBL)
            e.Graphics.DrawRectangle(penWhite, rectL)
            penWhite.Dispose()
            penWhite2.Dispose()
        End If
        penBorder.Dispose()
        penBorder2.Dispose()

    End Sub
    Private Sub PicBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.Arrow               'set the cursor to default
    End Sub
    ''' <summary>
    ''' Only the first call of a resize invalidates. The repaint happens after the flags below are
    ''' set, so it takes the white branch of Piccontrol_Paint and hides the handles.
    ''' </summary>
    Public Sub UndrawSelRectAndSetFlags(ByVal sender As Object)
        If Not mblnResizingPicBoxFlag Then
            sender.Invalidate()
        End If
        'set the resizing flags on
        mblnResizingPicBoxFlag = True
        mPicBoxMouseMovedFlag = True
    End Sub
    ''' <summary>
    ''' Hit tests use control-relative points with inclusive bounds, so this zone covers X and Y
    ''' from 0 through 5.
    ''' </summary>
    Private Function MouseIsOnRectTopLeft(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        MouseIsOnRectTopLeft = False
        If (MousePoint.X >= 0 And MousePoint.X <= 5) And (MousePoint.Y >= 0 And MousePoint.Y <= 5) Then
            MouseIsOnRectTopLeft = True
        End If
    End Function
    ''' <summary>
    ''' For a width of 100, X must lie between 47.5 and 52.5, which means integer X from 48 to 52.
    ''' </summary>
    Private Function MouseIsOnRectTop(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        MouseIsOnRectTop = False
        If MousePoint.X >= (sender.Width / 2 - 2.5) And MousePoint.X <= (sender.Width / 2 + 2.5) And MousePoint.Y >= 0 And MousePoint.Y <= 5 Then
            MouseIsOnRectTop = True
        End If
    End Function
    Private Function MouseIsOnRectTopRight(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        MouseIsOnRectTopRight = False
        If (MousePoint.X >= (sender.Width - 5) And MousePoint.X <= sender.Width) And MousePoint.Y >= 0 And MousePoint.Y <= 5 Then
            MouseIsOnRectTopRight = True
        End If
    End Function
    Private Function MouseIsOnRectRight(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        MouseIsOnRectRight = False
        ' For a height of 40, Y must lie between 17.5 and 22.5, so integer Y from 18 to 22.
        If (MousePoint.X >= (sender.Width - 5) And MousePoint.X <= sender.Width) And (MousePoint.Y >= sender.Height / 2 - 2.5) And MousePoint.Y <= sender.Height / 2 + 2.5 Then
            MouseIsOnRectRight = True
        End If
    End Function
    Private Function MouseIsOnRectBottomRight(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        MouseIsOnRectBottomRight = False
        If (MousePoint.X >= (sender.Width - 5) And MousePoint.X <= sender.Width) And MousePoint.Y >= sender.Height - 5 And MousePoint.Y <= sender.Height Then
            MouseIsOnRectBottomRight = True
        End If
    End Function
    Private Function MouseIsOnRectBottom(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        MouseIsOnRectBottom = False
        If MousePoint.X >= (sender.Width / 2 - 2.5) And MousePoint.X <= (sender.Width / 2 + 2.5) And MousePoint.Y >= sender.Height - 5 And MousePoint.Y <= sender.Height Then
            MouseIsOnRectBottom = True
        End If
    End Function
    Private Function MouseIsOnRectBottomLeft(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        MouseIsOnRectBottomLeft = False
        If (MousePoint.X >= 0 And MousePoint.X <= 5) And MousePoint.Y >= sender.Height - 5 And MousePoint.Y <= sender.Height Then
            MouseIsOnRectBottomLeft = True
        End If
    End Function
    Private Function MouseIsOnRectLeft(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        MouseIsOnRectLeft = False
        If (MousePoint.X >= 0 And MousePoint.X <= 5) And (MousePoint.Y >= sender.Height / 2 - 2.5) And MousePoint.Y <= sender.Height / 2 + 2.5 Then
            MouseIsOnRectLeft = True
        End If
    End Function
    ''' <summary>
    ''' Writes one line per grid row to the file named in My.Settings.prosimdatfilename, and an
    ''' optional header line before the first row.
    ''' </summary>
    Public Function saveprosimfile(ByVal sfilename As String, ByVal icount As Integer) As Boolean
        Try
            Dim savefiledialog As New System.Windows.Forms.SaveFileDialog
            Dim arritemstosave As New ArrayList
            Dim arrline As New ArrayList
            Dim sitem1 As String = ""
            Dim scolumndefault As String = ""
            Dim iconverter As TypeConverter = TypeDescriptor.GetConverter(GetType(Font))
            Dim isspaces As Integer
            Dim scellvalue As String = ""
            Dim scolumn As String = ""
            Dim sstartvalue As String = ""
            Dim icolumn As Integer = 0

            Dim temp As Integer
            ' The True argument appends, so each call adds lines after the earlier content.
            Dim file As New System.IO.StreamWriter(My.Settings.prosimdatfilename.ToString, True)
            temp = 0

            seditctlrname = ""
            With grddata
                For temp = 0 To .Rows.Count() - 1
                    For icolumn = 0 To .Columns.Count() - 1


                        scolumn = .Rows(temp).Cells(icolumn).OwningColumn.HeaderText
                        If Not IsNothing(.Rows(temp).Cells(icolumn).Value) Then
                            scellvalue = .Rows(temp).Cells(icolumn).Value.ToString
                        Else
                            ' A null cell is written as a single space, then padded like any other
                            ' value.
                            scellvalue = " "
                        End If
                        ' Numeric text is rewritten with four decimals before padding: "3" becomes
                        ' "3.0000".
                        If IsNumeric(scellvalue) Then
                            scellvalue = CType(scellvalue, Double).ToString("f4")
                        End If
                        ' Values of 20 or more characters stay unpadded, and the header is padded
                        ' only in this same step, so header width follows the cell value.
                        If scellvalue.Length < 20 Then
                            isspaces = 20 - scellvalue.Length
                            scellvalue = scellvalue.PadRight(20, " ")
                            scolumn = scolumn.PadRight(20, " ")

                        End If


                        sitem1 = sitem1 + scellvalue + " | "

                        ' sstartvalue keeps growing across rows but is written at most once per
                        ' call.
                        sstartvalue = sstartvalue + scolumn + " | "

                    Next

                    ' icount is passed ByVal, so only this call's first row can get the header,
                    ' and a caller passing 1 or more suppresses it.
                    If icount < 1 Then
                        file.WriteLine(sstartvalue + " Start time : " + DateTime.Now.ToString())
                        icount = icount + 1
                    End If
                    file.WriteLine(sitem1)
                    scolumn = ""
                    scellvalue = ""
                    sitem1 = ""
                Next
            End With
            file.Close()
            Return True

        Catch ex As Exception
            ' Any failure, such as an unwritable file, returns False instead of raising.
            Return False
        End Try
    End Function
    Public Sub ToolStripButton2chemnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2chemnew.Click
        ' chemsavefile runs before clearchemdesign, so the current design is saved before it is
        ' cleared.
        chemsavefile()
        clearchemdesign()

    End Sub
    Private Sub clear_draw_command()
        clearchemdesign()
    End Sub
End Class
