' Lets the user move and resize picture-box icons on the right panel of a split container with the
' mouse, and creates those icons. MouseDown records the box's position, its size and the pressed
' point. It then sets one of eight edge or corner flags or, when the press is off every handle,
' marks a pending drag. MouseMove reads those flags and stored values to resize the box from the
' grabbed handle or to move it, keeping it at least 10 pixels in each dimension and inside the
' parent's client area. MouseUp clears the flags. createpiccontrol builds each new box, names it
' by type and number, wires the mouse, drag and paint handlers, and advances per-type counters.
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Math
Imports System.Drawing.Image

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    ''' <summary>
    ''' Set True on mouse down and False on mouse up; these handlers do not read it.
    ''' </summary>
    Dim m_MouseIsDown As Boolean

    ''' <summary>
    ''' Screen position of the press, set on mouse down.
    ''' </summary>
    Dim StartPoint As Point
    ''' <summary>
    ''' Number for the next new pump. createpiccontrol reads it for a new pump and raises it past
    ''' every pump number it assigns, whether the pump is loaded or new.
    ''' </summary>
    Private cltrpumpcounter As Integer

    Public WithEvents Splitprosim As System.Windows.Forms.SplitContainer

    ''' <summary>
    ''' Starts a press on an icon. It records the box's top-left relative to its parent and on
    ''' screen, its size, and the pressed point in both box and screen coordinates; MouseMove
    ''' measures against all of these. It then picks a handle: the eight edge and corner tests run
    ''' in a fixed order and the first hit sets its flag, so a point inside two zones counts as the
    ''' earlier one. Off every handle, the cursor becomes a hand and mblnCheckDragFlag is set, which
    ''' keeps MouseMove out of the resize branches so only the move branch can run.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        m_MouseIsDown = True
        StartPoint = sender.PointToScreen(New Point(e.X, e.Y)) ' Set StartPoint to click point.
        Dim mPicBox As PictureBox
        mPicBox = sender                                    'set mpicbox to point to the picture box being clicked
        mPicBoxTopWhenMouseDown = mPicBox.Top               'moved from picturebox2_mousemove
        mPicBoxLeftWhenMouseDown = mPicBox.Left
        Dim StartPoint2 As Point
        Dim StartPoint2Screen As Point
        StartPoint2 = New Point(mPicBox.Left, mPicBox.Top)
        StartPoint2Screen = Me.PointToScreen(StartPoint2)   'convert the Left-Top corner of the picture box to screen coords
        mPicBoxTopWhenMouseDownSC = StartPoint2Screen.Y
        StartPoint2Screen = Me.PointToScreen(StartPoint2)
        mPicBoxLeftWhenMouseDownSC = StartPoint2Screen.X
        mPicBoxMouseDownFlag = True                     'mouse button down not yet up
        ' Cleared here so that MouseMove turns it on only after the pointer leaves a 3-pixel box
        ' around this press point.
        mblnDragOKFlag = False         'setting here must be same as picturebox2_mouseup
        mMousePointDown = e.Location
        mMousePointDownScrCo = sender.PointToScreen(mMousePointDown)

        mPicBox.BringToFront()      'put moving control in front of all others
        ' Size at press time. The resize math adds the pointer offset to these fixed values rather
        ' than to the live size, so many move events do not accumulate error.
        mPicBoxOldHeight = sender.Height
        mPicBoxOldWidth = sender.Width

        If MouseIsOnRectTopLeft(sender, mMousePointDown) Then
            mMouseIsOnRectTopLeftFlag = True
        ElseIf MouseIsOnRectTop(sender, mMousePointDown) Then
            mMouseIsOnRectTopFlag = True
        ElseIf MouseIsOnRectTopRight(sender, mMousePointDown) Then
            mMouseIsOnRectTopRightFlag = True
        ElseIf MouseIsOnRectRight(sender, mMousePointDown) Then
            mMouseIsOnRectRightFlag = True
        ElseIf MouseIsOnRectBottomRight(sender, mMousePointDown) Then
            mMouseIsOnRectBottomRightFlag = True
        ElseIf MouseIsOnRectBottom(sender, mMousePointDown) Then
            mMouseIsOnRectBottomFlag = True
        ElseIf MouseIsOnRectBottomLeft(sender, mMousePointDown) Then
            mMouseIsOnRectBottomLeftFlag = True
        ElseIf MouseIsOnRectLeft(sender, mMousePointDown) Then
            mMouseIsOnRectLeftFlag = True
        Else
            Cursor = Cursors.Hand
            mblnCheckDragFlag = True
        End If

    End Sub

    ''' <summary>
    ''' Runs on every pointer move over an icon, whether hovering or pressed. Each resize test reads
    ''' as (pointer on that handle with no button down) or (that handle's flag set at press), and it
    ''' also needs mDrawRect and no pending drag. Hovering therefore only sets the cursor, while
    ''' during a press the stored flag keeps the same handle active even after the pointer leaves
    ''' it. Resize offsets are measured in screen coordinates because the box moves and resizes
    ''' under the pointer, so box-relative coordinates would shift as it does.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        mMousePointMove = e.Location

        Dim posPoint As Point
        Dim mPicBoxParent As Control
        Dim mPointMoved As Single
        Dim mPointMovedV As Single
        posPoint = sender.PointToScreen(mMousePointMove)
        mPicBoxParent = sender.Parent
        Dim mPicBoxParentH As Integer = mPicBoxParent.ClientRectangle.Height     'set the parent height
        Dim mPicBoxParentW As Integer = mPicBoxParent.ClientRectangle.Width

        ' Marks a drag once the pointer is more than 3 pixels from the press point. With the press
        ' at (20,20), a move to (24,20) qualifies and a move to (23,23) does not.
        If (mMousePointMove.X < mMousePointDown.X - 3) _
                Or (mMousePointMove.X > mMousePointDown.X + 3) _
                Or (mMousePointMove.Y < mMousePointDown.Y - 3) _
                Or (mMousePointMove.Y > mMousePointDown.Y + 3) _
                        And mPicBoxMouseDownFlag Then
            mblnDragOKFlag = True
        End If

        Dim mPic As PictureBox
        ' mPic is the typed reference that the resize and move code below changes.
        mPic = sender                           'set mpic to point to the picture box being clicked
        mPicBoxParent = mPic.Parent             'set the parent
        mPicBoxParentH = mPicBoxParent.ClientRectangle.Height     'set the parent height
        mPicBoxParentW = mPicBoxParent.ClientRectangle.Width
        mMousePointMove = e.Location            'will get in PicBox coords

        If (mMousePointMove.X < mMousePointDown.X - 3) _
                Or (mMousePointMove.X > mMousePointDown.X + 3) _
                Or (mMousePointMove.Y < mMousePointDown.Y - 3) _
                Or (mMousePointMove.Y > mMousePointDown.Y + 3) _
                And mPicBoxMouseDownFlag Then
            mblnDragOKFlag = True
        End If

        posPoint = sender.PointToScreen(mMousePointMove)

        If (MouseIsOnRectTopLeft(sender, mMousePointMove) And Not mPicBoxMouseDownFlag Or mMouseIsOnRectTopLeftFlag) _
        And mDrawRect And Not mblnCheckDragFlag Then
            Cursor = Cursors.SizeNWSE
            If mPicBoxMouseDownFlag Then

                UndrawSelRectAndSetFlags(mPic)

                ' Offsets from the press point in screen space, where positive means right or
                ' down. Dragging this handle left or up makes them negative, which grows the box.
                mPointMoved = posPoint.X - mMousePointDownScrCo.X
                mPointMovedV = posPoint.Y - mMousePointDownScrCo.Y

                'allow picture box to shrink to minimum 10 but not move anything.
                If mPicBoxOldHeight - mPointMovedV < 10 Then
                    mPic.Height = 10
                    mPic.Top = mPicBoxTopWhenMouseDown + mPicBoxOldHeight - 10
                    mDrawRect = True

                    'or if trying to move to top of mpicboxparent
                ElseIf mPicBoxTopWhenMouseDown + mPointMovedV < 0 Then
                    mPic.Top = 0
                    mPic.Height = mPicBoxTopWhenMouseDown + mPicBoxOldHeight

                Else
                    mPic.Height = mPicBoxOldHeight - mPointMovedV
                    mPic.Top = mPicBoxTopWhenMouseDown + mPointMovedV
                End If
                'allow pic box to shrink to minimum 10 and keep its right edge
                If mPicBoxOldWidth - mPointMoved < 10 Then
                    mPic.Width = 10
                    mPic.Left = mPicBoxLeftWhenMouseDown + mPicBoxOldWidth - 10
                    mDrawRect = True

                ElseIf mPicBoxLeftWhenMouseDown + mPointMoved < 0 Then
                    mPic.Left = 0
                    mPic.Width = mPicBoxLeftWhenMouseDown + mPicBoxOldWidth

                Else
                    mPic.Width = mPicBoxOldWidth - mPointMoved
                    mPic.Left = mPicBoxLeftWhenMouseDown + mPointMoved
                End If
            End If
        ElseIf (MouseIsOnRectTop(sender, mMousePointMove) And Not mPicBoxMouseDownFlag Or mMouseIsOnRectTopFlag) _
        And mDrawRect And Not mblnCheckDragFlag Then
            Cursor = Cursors.SizeNS
            If mPicBoxMouseDownFlag Then

                UndrawSelRectAndSetFlags(mPic)

                ' Only the vertical offset matters for the top edge; the width and left stay as
                ' they were.
                mPointMovedV = posPoint.Y - mMousePointDownScrCo.Y

                If mPicBoxOldHeight - mPointMovedV < 10 Then
                    mPic.Height = 10
                    mPic.Top = mPicBoxTopWhenMouseDown + mPicBoxOldHeight - 10
                    mDrawRect = True
                ElseIf mPicBoxTopWhenMouseDown + mPointMovedV < 0 Then
                    mPic.Height = mPicBoxTopWhenMouseDown + mPicBoxOldHeight
                    mPic.Top = 0
                Else
                    mPic.Height = mPicBoxOldHeight - mPointMovedV
                    mPic.Top = mPicBoxTopWhenMouseDown + mPointMovedV
                End If
            End If
        ElseIf (MouseIsOnRectTopRight(sender, mMousePointMove) And Not mPicBoxMouseDownFlag Or mMouseIsOnRectTopRightFlag) _
        And mDrawRect And Not mblnCheckDragFlag Then
            Cursor = Cursors.SizeNESW
            If mPicBoxMouseDownFlag Then

                UndrawSelRectAndSetFlags(mPic)

                ' The top edge follows the top-left rules, while the right edge grows with a
                ' positive offset instead of shrinking.
                mPointMoved = posPoint.X - mMousePointDownScrCo.X
                mPointMovedV = posPoint.Y - mMousePointDownScrCo.Y

                If mPicBoxOldHeight - mPointMovedV < 10 Then
                    mPic.Height = 10
                    mPic.Top = mPicBoxTopWhenMouseDown + mPicBoxOldHeight - 10
                    mDrawRect = True
                ElseIf mPicBoxTopWhenMouseDown + mPointMovedV < 0 Then
                    mPic.Height = mPicBoxTopWhenMouseDown + mPicBoxOldHeight
                    mPic.Top = 0
                Else
                    mPic.Height = mPicBoxOldHeight - mPointMovedV
                    mPic.Top = mPicBoxTopWhenMouseDown + mPointMovedV
                End If

                ' This handle does not change Left, so the box's left at press and now are the
                ' same. With left 30, width 40 and a parent 200 wide, dragging right 150 would
                ' reach 220, so the width becomes 170 and the box ends at the parent's edge.
                ' Dragging left 35 leaves 5, so the width is 10.
                If mPicBoxOldWidth + mPointMoved < 10 Then
                    mPic.Width = 10
                    mDrawRect = True

                ElseIf mPic.Left + mPicBoxOldWidth + mPointMoved > mPicBoxParentW Then      'if the width is larger than the parent then keep on the screen
                    mPic.Width = mPicBoxParentW - mPicBoxLeftWhenMouseDown

                Else
                    mPic.Width = mPicBoxOldWidth + mPointMoved
                End If

            End If
        ElseIf (MouseIsOnRectRight(sender, mMousePointMove) And Not mPicBoxMouseDownFlag Or mMouseIsOnRectRightFlag) _
        And mDrawRect And Not mblnCheckDragFlag Then
            Cursor = Cursors.SizeWE
            If mPicBoxMouseDownFlag Then

                UndrawSelRectAndSetFlags(mPic)

                ' Only the right edge moves: the width follows the offset within the same limits
                ' as the top-right handle.
                mPointMoved = posPoint.X - mMousePointDownScrCo.X

                If mPicBoxOldWidth + mPointMoved < 10 Then
                    mPic.Width = 10
                    mDrawRect = True

                ElseIf mPic.Left + mPicBoxOldWidth + mPointMoved > mPicBoxParentW Then      'if the width is larger than the parent then keep on the screen
                    mPic.Width = mPicBoxParentW - mPicBoxLeftWhenMouseDown

                Else
                    mPic.Width = mPicBoxOldWidth + mPointMoved
                End If

            End If
        ElseIf (MouseIsOnRectBottomRight(sender, mMousePointMove) And Not mPicBoxMouseDownFlag Or mMouseIsOnRectBottomRightFlag) _
        And mDrawRect And Not mblnCheckDragFlag Then
            Cursor = Cursors.SizeNWSE

            If mPicBoxMouseDownFlag Then
                UndrawSelRectAndSetFlags(mPic)

                ' Neither the top nor the left moves, so the width and height rules just add the
                ' offset, floored at 10 and capped at the parent's client edge.
                mPointMoved = posPoint.X - mMousePointDownScrCo.X
                mPointMovedV = posPoint.Y - mMousePointDownScrCo.Y

                'allow picture box to shrink to minimum 10 but not move anything.
                'And then normal expanding
                If mPicBoxOldWidth + mPointMoved < 10 Then
                    mPic.Width = 10
                    mDrawRect = True
                ElseIf mPic.Left + mPicBoxOldWidth + mPointMoved > mPicBoxParentW Then      'if the width is larger than the parent then keep on the screen
                    mPic.Width = mPicBoxParentW - mPicBoxLeftWhenMouseDown
                Else
                    mPic.Width = mPicBoxOldWidth + mPointMoved
                End If
                If mPicBoxOldHeight + mPointMovedV < 10 Then
                    mPic.Height = 10
                    mDrawRect = True
                ElseIf mPic.Top + mPicBoxOldHeight + mPointMovedV > mPicBoxParentH Then  'if the height is larger than the parent then keep on the screen
                    mPic.Height = mPicBoxParentH - mPicBoxTopWhenMouseDown
                Else
                    mPic.Height = mPicBoxOldHeight + mPointMovedV
                End If
            End If
        ElseIf (MouseIsOnRectBottom(sender, mMousePointMove) And Not mPicBoxMouseDownFlag Or mMouseIsOnRectBottomFlag) _
        And mDrawRect And Not mblnCheckDragFlag Then
            Cursor = Cursors.SizeNS

            If mPicBoxMouseDownFlag Then

                UndrawSelRectAndSetFlags(mPic)

                ' Same height rules as the bottom-right handle; the width is untouched.
                mPointMovedV = posPoint.Y - mMousePointDownScrCo.Y


                If mPicBoxOldHeight + mPointMovedV < 10 Then
                    mPic.Height = 10
                    mDrawRect = True
                ElseIf mPic.Top + mPicBoxOldHeight + mPointMovedV > mPicBoxParentH Then 'if the height is larger than the parent then keep on the screen
                    mPic.Height = mPicBoxParentH - mPicBoxTopWhenMouseDown
                Else
                    mPic.Height = mPicBoxOldHeight + mPointMovedV
                End If
            End If
        ElseIf (MouseIsOnRectBottomLeft(sender, mMousePointMove) And Not mPicBoxMouseDownFlag Or mMouseIsOnRectBottomLeftFlag) _
        And mDrawRect And Not mblnCheckDragFlag Then
            Cursor = Cursors.SizeNESW

            If mPicBoxMouseDownFlag Then

                UndrawSelRectAndSetFlags(mPic)

                ' The height follows the bottom-edge rules and the width follows the left-edge
                ' rules, so the top and the right edge stay where they were.
                mPointMoved = posPoint.X - mMousePointDownScrCo.X
                mPointMovedV = posPoint.Y - mMousePointDownScrCo.Y


                If mPicBoxOldHeight + mPointMovedV < 10 Then
                    mPic.Height = 10
                    mDrawRect = True
                ElseIf mPic.Top + mPicBoxOldHeight + mPointMovedV > mPicBoxParentH Then  'if the height is larger than the parent then keep on the screen
                    mPic.Height = mPicBoxParentH - mPicBoxTopWhenMouseDown
                Else
                    mPic.Height = mPicBoxOldHeight + mPointMovedV
                End If

                If mPicBoxOldWidth - mPointMoved < 10 Then
                    mPic.Width = 10
                    mPic.Left = mPicBoxLeftWhenMouseDown + mPicBoxOldWidth - 10
                    mDrawRect = True

                ElseIf mPicBoxLeftWhenMouseDown + mPointMoved < 0 Then
                    mPic.Left = 0
                    mPic.Width = mPicBoxLeftWhenMouseDown + mPicBoxOldWidth

                Else
                    mPic.Width = mPicBoxOldWidth - mPointMoved
                    mPic.Left = mPicBoxLeftWhenMouseDown + mPointMoved
                End If
            End If
        ElseIf (MouseIsOnRectLeft(sender, mMousePointMove) And Not mPicBoxMouseDownFlag Or mMouseIsOnRectLeftFlag) _
        And mDrawRect And Not mblnCheckDragFlag Then
            Cursor = Cursors.SizeWE

            If mPicBoxMouseDownFlag Then


                UndrawSelRectAndSetFlags(mPic)

                ' Shrinking below 10 pins the right edge: with left 30 and width 40, dragging
                ' right 35 gives width 10 and left 60.
                mPointMoved = posPoint.X - mMousePointDownScrCo.X

                'allow picture box to shrink to minimum 10 keeping the right edge.
                'And then normal shrinking
                If mPicBoxOldWidth - mPointMoved < 10 Then
                    mPic.Width = 10
                    mPic.Left = mPicBoxLeftWhenMouseDown + mPicBoxOldWidth - 10
                    mDrawRect = True
                ElseIf mPicBoxLeftWhenMouseDown + mPointMoved < 0 Then
                    mPic.Left = 0
                    mPic.Width = mPicBoxLeftWhenMouseDown + mPicBoxOldWidth
                Else
                    mPic.Width = mPicBoxOldWidth - mPointMoved
                    mPic.Left = mPicBoxLeftWhenMouseDown + mPointMoved
                End If
            End If
        ElseIf Not mPicBoxMouseDownFlag Then
            ' With no button down and the pointer off every handle, the cursor goes back to an
            ' arrow.
            Cursor = Cursors.Arrow
        ElseIf mblnDragOKFlag And mPicBoxMouseDownFlag And Not mMouseIsOnRectTopFlag And Not mMouseIsOnRectRightFlag _
        And Not mMouseIsOnRectTopRightFlag Then 'drag the control and moving within the parent form

            'within mypicboxmousedown and the MouseisonRect_XXX are the conditions of moving the control within the form
            mPicBoxMouseMovedFlag = True        ' restored on mouseup
            ' The offset is taken in box coordinates from the press point. Moving the box by that
            ' offset brings the grab point back under the pointer, so each event moves it only by
            ' the latest step. For example, if the box was grabbed at (5,5) and the pointer moves
            ' to (8,7), the box shifts by (3,2) and the pointer is again at (5,5) inside it.
            mPointMoved = mMousePointMove.X - mMousePointDown.X
            mPointMovedV = mMousePointMove.Y - mMousePointDown.Y
            Dim mPoint As Point
            mPoint = mPic.Location


            ' Kept inside the parent's client area: with parent width 200 and box width 40, a left
            ' that would be 170 becomes 160.
            If mPoint.X + mPointMoved < 0 Then
                mPic.Left = 0
            ElseIf mPoint.X + mPic.Width + mPointMoved > mPicBoxParentW Then
                mPic.Left = mPicBoxParentW - mPic.Width
            Else
                mPic.Left = mPoint.X + mPointMoved
            End If
            If mPoint.Y + mPointMovedV < 0 Then
                mPic.Top = 0
            ElseIf mPoint.Y + mPic.Height + mPointMovedV > mPicBoxParentH Then
                mPic.Top = mPicBoxParentH - mPic.Height
            Else
                mPic.Top = mPoint.Y + mPointMovedV
            End If


        End If

    End Sub

    ''' <summary>
    ''' Accepts only bitmap data. KeyState is a bit set in which 1 is the left button and 8 is Ctrl,
    ''' so 9 means a left-button drag with Ctrl held, which asks for a copy; any other bitmap drag
    ''' asks for a move.
    ''' </summary>
    Private Sub PictureBox2_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then

            If e.KeyState = 9 Then
                e.Effect = DragDropEffects.Copy
            Else
                e.Effect = DragDropEffects.Move
            End If
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub
    Private Sub PictureBox2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)
        ' At drop time the button is already released, so 8 means Ctrl alone. Only a Ctrl drop
        ' keeps the target's image; any other drop places the dragged bitmap on it.
        If e.KeyState = 8 Then
        Else
            ' sender is typed Object, so this Image assignment is resolved at run time against the
            ' control that was dropped on.
            sender.Image = e.Data.GetData(DataFormats.Bitmap)

        End If


    End Sub
    ''' <summary>
    ''' Ends a press. It clears the eight handle flags, turns on mDrawRect if the box was resized or
    ''' dragged, resets the cursor, and invalidates the box after a move so it repaints in its new
    ''' place. Clearing mPicBoxMouseDownFlag at the end puts MouseMove back into hover-only cursor
    ''' handling. Any exception goes to programissue with this handler's name instead of leaving the
    ''' event.
    ''' </summary>
    Private Sub PictureBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim mItemLine As New ArrayList()
        Dim mTextfile() As String = Nothing
        Dim mtext As String = ""

        Dim mName As String
        Dim mPointMoved As Single
        Dim mPointMovedV As Single

        Try
            mName = sender.name
            m_MouseIsDown = False

            Dim mPicBox As PictureBox
            mPicBox = sender


            mMouseIsOnRectTopLeftFlag = False
            mMouseIsOnRectTopFlag = False
            mMouseIsOnRectTopRightFlag = False
            mMouseIsOnRectRightFlag = False
            mMouseIsOnRectBottomRightFlag = False
            mMouseIsOnRectBottomFlag = False
            mMouseIsOnRectBottomLeftFlag = False
            mMouseIsOnRectLeftFlag = False          'flag used by ondrawrect and ondraw_xxx

            If mblnResizingPicBoxFlag Then          'picbox has been resized so flags must be set to draw
                mDrawRect = True
            End If

            mblnResizingPicBoxFlag = False
            mblnCheckDragFlag = False
            If mblnDragOKFlag Then
                mDrawRect = True 'either resized or moved so force draw
            End If
            mblnDragOKFlag = False
            Cursor = Cursors.Arrow     'reset cursor

            mMousePointUp = e.Location

            mPointMoved = mMousePointUp.X - mMousePointDown.X
            mPointMovedV = mMousePointUp.Y - mMousePointDown.Y

            Dim mPoint As Point
            mPoint = mPicBox.Location


            If mPicBoxMouseMovedFlag Then
                mDrawRect = True
                mPicBox.Invalidate()
            End If
            mPicBoxMouseMovedFlag = False          'set in picbox2_mousemove ON if moving, used to invalidate the picturebox in mouse up
            mPicBoxMouseDownFlag = False

        Catch ex As Exception
            programissue(ex.Message.ToString, "picturebox1_mouseup")
        End Try

    End Sub

    ' this function will create a new control
    Sub createpiccontrol(ByRef scrltname As String, ByRef icrltnumber As String, ByVal snamecreate As String, ByVal bload As Boolean)
        ' Creates a PictureBox icon on the split container's second panel and returns its name and
        ' number through the two ByRef arguments. When bload is True, snamecreate is an existing
        ' name such as "pump_3", split into type and number; otherwise it is a type name and the
        ' number comes from that type's counter. Type matching ignores case, but the name keeps
        ' the casing passed in, so "Pump" gives "Pump_0".
        Dim myPiccontrol As New PictureBox
        Dim mytable As New TabControl
        Dim arrContrl As New ArrayList
        Dim icounter As Integer
        Dim arrname() As String
        Dim imagecontrol As String = ""
        Dim strname As String = ""
        icounter = 0
        Dim imagefile As String = ""


        If bload = True Then 'tab comes from also to select tab collection
            ' For "pump_3" this yields type "pump" and number 3. A name without an underscore has
            ' no arrname(1) and throws IndexOutOfRangeException, and a non-numeric suffix fails
            ' the implicit conversion to Integer.
            arrname = snamecreate.Split("_")
            snamecreate = arrname(0)
            icounter = arrname(1)
        Else
            'this should be the number of pump being created
            Select Case snamecreate.ToLower

                Case "pump"
                    icounter = cltrpumpcounter
                    imagefile = "pump.bmp"
                Case "flowmeter"
                    icounter = cltrflowmetercounter
                    imagefile = "flowmeter.bmp"
                Case "vessel"
                    icounter = cltrvesselcounter
                    imagefile = "VESSEL.bmp"
                ' A tank, like any type not listed, gets no counter here, so a new one is numbered
                ' 0 and has no image file.
                Case "tank"
                Case "two way valve"
                    icounter = clt2waycounter
                    imagefile = "valve2way.bmp"
                Case "three way valve"
                    icounter = cltr3waycounter
                    imagefile = "valve3way.bmp"
            End Select
        End If
        ' Picks the image again for both paths, because the load path skipped the Select above.
        Select Case snamecreate.ToLower
            Case "pump"

                imagefile = "pump.bmp"
            Case "flowmeter"

                imagefile = "flowmeter.bmp"
            Case "vessel"

                imagefile = "VESSEL.bmp"
            Case "tank"
            Case "two way valve"

                imagefile = "valve2way.bmp"
            Case "three way valve"
                imagefile = "valve3way.bmp"

        End Select
        ' The name joins type and number with an underscore, the same form the load path splits
        ' apart.
        myPiccontrol.Name = snamecreate & "_" & icounter.ToString
        myPiccontrol.BackColor = Color.Blue
        myPiccontrol.Location = New Point(100, 200)
        ' The box is added to the panel before its image loads, so a missing image file throws
        ' after the box is already on the panel and before any handler is attached.
        Splitprosim.Panel2.Controls.Add(myPiccontrol)
        ' Image.FromFile keeps the file open as long as the image is alive. Path.Combine, as GDI+
        ' takes the path as it is written. A tank has no image and stays a blue box.
        If imagefile <> "" Then myPiccontrol.Image = System.Drawing.Image.FromFile(System.IO.Path.Combine(Application.StartupPath, "image", imagefile))
        myPiccontrol.SizeMode = PictureBoxSizeMode.StretchImage
        ' Icons made here share these handler methods. Each handler works on sender, so the shared
        ' fields above describe whichever box was pressed last.
        AddHandler myPiccontrol.MouseDoubleClick, AddressOf showdatacrlt
        AddHandler myPiccontrol.MouseDown, AddressOf PictureBox1_MouseDown
        AddHandler myPiccontrol.DragEnter, AddressOf PictureBox2_DragEnter
        AddHandler myPiccontrol.DragDrop, AddressOf PictureBox2_DragDrop
        AddHandler myPiccontrol.MouseMove, AddressOf PictureBox1_MouseMove
        AddHandler myPiccontrol.MouseUp, AddressOf PictureBox1_MouseUp
        AddHandler myPiccontrol.MouseHover, AddressOf PictureBox1_Showtext
        AddHandler myPiccontrol.Paint, AddressOf Piccontrol_Paint
        AddHandler myPiccontrol.MouseLeave, AddressOf PicBox_MouseLeave
        AddHandler myPiccontrol.MouseClick, AddressOf PictureBox1_Showtext
        ' Needed for DragEnter and DragDrop to fire on this box.
        myPiccontrol.AllowDrop = True
        ' arritems receives the same name that is returned to the caller.
        arritems.Add(myPiccontrol.Name)
        scrltname = myPiccontrol.Name   'name is being returned here
        icrltnumber = icounter.ToString 'pump number is being returned here

        ' Tank and unlisted types have no counter to raise.
        Select Case snamecreate.ToLower
            Case "pump"
                ' The counter becomes one past the highest number used. For new pumps from 0 the
                ' numbers go 0, 1, 2, 3. On load a loaded number is never handed out again.
                cltrpumpcounter = Max(cltrpumpcounter, icounter + 1)
            Case "flowmeter"
                cltrflowmetercounter = Max(cltrflowmetercounter, icounter + 1)
            Case "vessel"
                cltrvesselcounter = Max(cltrvesselcounter, icounter + 1)
            Case "tank"
            Case "two way valve"
                clt2waycounter = Max(clt2waycounter, icounter + 1)
            Case "three way valve"
                cltr3waycounter = Max(cltr3waycounter, icounter + 1)

        End Select

    End Sub
End Class
