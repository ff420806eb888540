Partial Public Class MainForm
    Private mDrawRect As Boolean
    Private mPicBoxMouseDownFlag As Boolean
    Private mblnDragOKFlag As Boolean
    Private mblnCheckDragFlag As Boolean
    Private mMouseIsOnRectTopLeftFlag As Boolean
    Private mMouseIsOnRectTopFlag As Boolean
    Private mMouseIsOnRectTopRightFlag As Boolean
    Private mMouseIsOnRectRightFlag As Boolean
    Private mMouseIsOnRectBottomRightFlag As Boolean
    Private mMouseIsOnRectBottomFlag As Boolean
    Private mMouseIsOnRectBottomLeftFlag As Boolean
    Private mMouseIsOnRectLeftFlag As Boolean
    Private mPicBoxMouseMovedFlag As Boolean
    Private mblnResizingPicBoxFlag As Boolean
    Private mMousePointMove As Point
    Private mMousePointDown As Point
    Private mMousePointUp As Point
    Private mMousePointDownScrCo As Point
    Private mPicBoxOldHeight As Integer
    Private mPicBoxOldWidth As Integer
    Private mPicBoxTopWhenMouseDown As Integer
    Private mPicBoxLeftWhenMouseDown As Integer
    Private mPicBoxTopWhenMouseDownSC As Integer
    Private mPicBoxLeftWhenMouseDownSC As Integer
    Private cltrflowmetercounter As Integer
    Private cltrvesselcounter As Integer
    Private clt2waycounter As Integer
    Private cltr3waycounter As Integer
    Private iprocesstime As Double
    Private setdivide As Double
    Private start_time_minute As Integer
    Private setminute As Integer
    Private sethour As Integer
    Private setsecond As Integer
    Private elasped_time As Integer
    Private bstart As Boolean
    Private proddline As Boolean
    Private proddsquare As Boolean
    Private proddcircle As Boolean
    Private proddlines As Boolean
    Private bredraw As Boolean
    Private bselect As Boolean
    Private profirstpoint As Integer
    Private ifirstpointx As Integer
    Private ifirstpointy As Integer
    Private proSelectfirstpoint As Integer
    Private ilabelcounter As Integer
    Private mouseX As Integer
    Private mouseY As Integer
    Private nCurrentPage As Integer
    Private currentfont As Font
    Private currentcolour As Color
    Private arritems As New ArrayList
    Private arrvalues As New ArrayList
    Private arrsavevalues As New ArrayList
    Private arrgraphics As New ArrayList
    Private mnucolouropts As New ArrayList
    Private arrselectgraphics As New ArrayList
    Private arrlabelitems As New ArrayList
    Private stringSeparators() As String = {"|^|"}

    Public Sub showdatacrlt(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' A double-click on an icon shows its resize handles and selects its row in the grid.
        Dim i As Integer
        ' The flag is set before Invalidate so that the repaint it queues already sees it. sender
        ' is typed Object, so Invalidate and Name are resolved late, at run time.
        mDrawRect = True
        sender.Invalidate()
        With grddata
            ' The grid selection is cleared first, so at the end only rows matching this icon stay
            ' selected.
            .ClearSelection()
            For i = 0 To .Rows.Count - 1
                ' Both cells are checked for Nothing because the next line calls ToString on each
                ' of them.
                If Not IsNothing(.Rows(i).Cells("colitemname").Value) And Not IsNothing(.Rows(i).Cells("colitemnumber").Value) Then
                    ' The key is compared case-sensitively, and every row carrying the same key
                    ' gets selected.
                    If .Rows(i).Cells("colitemname").Value.ToString & "_" & .Rows(i).Cells("colitemnumber").Value.ToString = sender.Name Then
                        .Rows(i).Selected = True
                    End If
                End If
            Next
        End With
    End Sub

    ' The choice an item key gives in a link column: the key itself, or for the vessel and valve
    ' number columns the number of a vessel or of a two way valve ("" for any other item).
    Private Function comboitem(ByVal colname As String, ByVal skey As String) As String
        ' A key such as "Vessel_2" splits into "Vessel" and "2". A key with no "_" makes parts(1)
        ' throw in the two number columns.
        Dim parts() As String = skey.Split("_")
        ' Column names are lowercased here, so the caller's casing of colname does not matter.
        Select Case colname.ToLower
            Case "coltanknumber"
                If parts(0).ToLower <> "vessel" Then Return ""
                Return parts(1)
            Case "colcrtlvalveno"
                If parts(0).ToLower <> "two way valve" Then Return ""
                Return parts(1)
        End Select
        Return skey
    End Function

    Public Sub setcomboboxes(ByVal irow As Integer, ByVal icolumn As Integer, ByVal colname As String, ByVal controlname As String)
        ' Keeps the choices of one link column in step with the items: an item in arritems is
        ' offered on every row, one no longer there is taken off (a cell holding it goes back to
        ' "<select>"). Row irow also gets "<select>", "manual" for inputs and every item so far.
        Dim i As Integer
        Dim cell As DataGridViewComboBoxCell
        ' sitem is the single choice being added or taken off. It is "" when the item does not
        ' belong in this column, such as a pump in coltanknumber.
        Dim sitem As String = comboitem(colname, controlname)
        Dim sother As String
        With grddata
            For i = 0 To .Rows.Count - 1
                If Not .Rows(i).IsNewRow Then
                    cell = .Rows(i).Cells(colname)
                    ' Only row irow gets its whole list filled in. Every other row only gains or
                    ' loses sitem.
                    If i = irow Then
                        If Not cell.Items.Contains("<select>") Then cell.Items.Add("<select>")
                        ' "manual" is offered only in columns whose names begin with
                        ' "coliteminput", in any case.
                        If colname.ToLower.StartsWith("coliteminput") And Not cell.Items.Contains("manual") Then cell.Items.Add("manual")
                        For Each sother In arritems
                            sother = comboitem(colname, sother)
                            ' Items that give "" are skipped, and Contains keeps a choice from
                            ' being listed twice.
                            If sother <> "" And Not cell.Items.Contains(sother) Then cell.Items.Add(sother)
                        Next
                        ' An empty cell gets "<select>", which is the free-slot marker that
                        ' grddata_CellEndEdit looks for.
                        If IsNothing(cell.Value) Then cell.Value = "<select>"
                    End If
                    If sitem <> "" Then
                        ' Adding or removing depends on whether controlname is still in arritems,
                        ' so the caller must update arritems before calling.
                        If arritems.Contains(controlname) Then
                            If Not cell.Items.Contains(sitem) Then cell.Items.Add(sitem)
                        Else
                            ' The value is reset before the choice is removed, because a combo
                            ' cell whose value is not among its items raises a DataError when
                            ' shown.
                            If Not IsNothing(cell.Value) AndAlso cell.Value.ToString = sitem Then cell.Value = "<select>"
                            cell.Items.Remove(sitem)
                        End If
                    End If
                End If
            Next
        End With
    End Sub

    Public Sub turnonoffitems(ByVal itemname As String, ByVal irow As Integer)
        ' Locks (greys) the cells that the item's flow rule does not read; the others stay open.
        Dim soff As String = ""
        Dim col As DataGridViewColumn
        ' Any other item name leaves soff as "", which becomes ",,". No column then matches, and
        ' every editable cell is unlocked.
        Select Case itemname.ToLower
            Case "flowmeter", "two way valve"
                soff = "colitemoutput2,colvesselvolume,colvesselperoverfill,colvessflowoutpercent,colcrtlvalve,colcrtlvalveno,colproport,collowlevel,colhighpercentage,colouthighpercent,Collowpercentage,Coloutlowpercent"
            Case "pump"
                soff = "colitemoutput2,colvesselvolume,colvesselperoverfill,colvessflowoutpercent,coltxtmanualvalue"
            Case "vessel"
                soff = "colItemInput1,colitemoutput2,colmanual,coltime,coltimetxt,coltxttimeopenper,colcrtlvalve,colcrtlvalveno,colproport,colhlevel,collowlevel,coltanknumber"
            Case "three way valve"
                soff = "coltxtmanualvalue,colvesselvolume,colvesselperoverfill,colvessflowoutpercent,colcrtlvalve,colcrtlvalveno,colproport,collowlevel,colhighpercentage,colouthighpercent,Collowpercentage,Coloutlowpercent"
        End Select
        ' Commas wrap the list so only whole names match; "coltime" is found only as ",coltime,",
        ' never inside ",coltimetxt,". The match is case-sensitive, so each entry must equal
        ' col.Name exactly.
        soff = "," & soff & ","
        For Each col In grddata.Columns
            ' The name and number columns and the computed (read-only) columns are left alone.
            If col.Index > 1 And Not col.ReadOnly Then
                With grddata.Rows(irow).Cells(col.Index)
                    .ReadOnly = soff.Contains("," & col.Name & ",")
                    If .ReadOnly Then
                        .Style.BackColor = Color.LightGray
                    Else
                        ' Color.Empty clears the cell's own colour, so the cell goes back to the
                        ' column or grid style.
                        .Style.BackColor = Color.Empty
                    End If
                End With
            End If
        Next
    End Sub

    Public Sub drawlines(ByVal item As Object, ByVal e As PaintEventArgs)
        ' Draws the stored shapes and the selection boxes on the canvas, with the paint event's
        ' graphics when there is one.
        Dim g As Graphics
        ' When there is no paint event, the drawing goes straight onto Panel2 and lasts only until
        ' its next repaint. That Graphics was created here, so it is disposed below; e.Graphics
        ' belongs to the paint event and is not disposed.
        If IsNothing(e) Then
            g = Splitprosim.Panel2.CreateGraphics
        Else
            g = e.Graphics
        End If
        drawrecords(g, arrgraphics)
        ' Selection boxes are drawn second, so they appear over the shapes.
        drawrecords(g, arrselectgraphics)
        If IsNothing(e) Then g.Dispose()
    End Sub

    ' Draws shape records "kind|^|colour|^|0|^|1|^|x|^|y|^|x2 or width|^|y2 or height", with
    ' optionally "|^|line type|^|start cap|^|end cap|^|width" (the codes of the Line Style menus).
    Friend Sub drawrecords(ByVal g As Graphics, ByVal records As ArrayList)
        Dim f() As String
        Dim srecord As String
        Dim pn As Pen
        ' A line type code indexes this array, so 0 is solid and 4 is dash. A code outside 0 to 4
        ' throws, as does a cap code outside 0 to 2.
        Dim styles() As Drawing2D.DashStyle = {Drawing2D.DashStyle.Solid, Drawing2D.DashStyle.Dot, Drawing2D.DashStyle.DashDotDot, Drawing2D.DashStyle.DashDot, Drawing2D.DashStyle.Dash}
        Dim caps() As Drawing2D.LineCap = {Drawing2D.LineCap.Flat, Drawing2D.LineCap.ArrowAnchor, Drawing2D.LineCap.RoundAnchor}
        For Each srecord In records
            ' Empty fields are dropped, so every field must hold text for the indexes below to
            ' line up.
            f = srecord.Split(stringSeparators, StringSplitOptions.RemoveEmptyEntries)
            pn = New Pen(Color.FromName(f(1)), 1)
            ' Only records with all twelve fields set a style. Shorter records keep a solid
            ' one-pixel pen with flat caps.
            If f.Length > 11 Then
                pn.DashStyle = styles(CInt(f(8)))
                pn.StartCap = caps(CInt(f(9)))
                pn.EndCap = caps(CInt(f(10)))
                pn.Width = CSng(f(11))
            End If
            ' The kind is matched case-sensitively. An unknown kind draws nothing, but its pen is
            ' still disposed.
            Select Case f(0)
                Case "line"
                    g.DrawLine(pn, CSng(f(4)), CSng(f(5)), CSng(f(6)), CSng(f(7)))
                Case "square"
                    ' For squares and circles the last two numbers are a size, not a point. So
                    ' "square|^|Red|^|0|^|1|^|10|^|20|^|30|^|40" draws a 30 by 40 box with its
                    ' corner at 10,20.
                    g.DrawRectangle(pn, CSng(f(4)), CSng(f(5)), CSng(f(6)), CSng(f(7)))
                Case "circle"
                    g.DrawEllipse(pn, CSng(f(4)), CSng(f(5)), CSng(f(6)), CSng(f(7)))
            End Select
            ' A new Pen is made for each record, so each one is disposed here to free its GDI
            ' handle.
            pn.Dispose()
        Next
    End Sub
End Class
