' Manages the design surface: printing the tab pages, adding and editing free text labels, saving
' and loading design files, and clearing the display. A design file holds one line per entry, with
' fields joined by "|^|". Each line starts with "Item:" for a grid row and its control,
' "Graphics:" for an entry of arrgraphics, or "Text:" for a label. Saving walks grddata,
' arrgraphics and the labels named label_0 to label_ilabelcounter. Loading dispatches each line by
' that prefix to selectadditem, arrgraphics or createlabel. Label editing must run in order:
' editlabel stores the label name in seditctlrname, and txttyping_KeyPress later uses that name to
' find the label.
Imports System.IO
Imports System.ComponentModel

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    '===============================================================================================
    '   currently following code used for testing the control design
    '===============================================================================================


#Region "design"

#Region "print stuff"

    ''' <summary>
    ''' Stacks tab pages down the page, starting at nCurrentPage. Each page is rendered to a bitmap
    ''' and drawn at the left margin. When the next page would pass MarginBounds.Bottom, it sets
    ''' HasMorePages and returns, so the printing framework calls this handler again. Example: with
    ''' a margin top of 100, a bottom of 1000 and pages 400 high, page 0 prints at 100 and page 1 at
    ''' 500. Then 900 + 400 = 1300 is past 1000, so printing resumes at tab 2 on a new sheet.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Declare variable to hold the print position:
        Dim iPrintWidth As Integer
        Dim iFig As Integer = 0
        ' 
        ' Variable to hold the bitmap we want to print:
        Dim bm As Bitmap

        ' This is the tricky part, making a bitmap to the same size as
        ' the tab, and then asking the tab to draw itself onto that
        ' bitmap, which then gets printed by the page printer:

        iPrintWidth = e.MarginBounds.Top ' Top of the print area

        For iFig = nCurrentPage To TabControl1.TabPages.Count - 1

            'Create the new bitmap for each tab page.
            bm = New Bitmap(TabControl1.TabPages(iFig).Width, TabControl1.TabPages(iFig).Height)
            ' Have this tab page draw itself onto the bitmap:
            TabControl1.TabPages(iFig).DrawToBitmap(bm, New Rectangle(Point.Empty, bm.Size))
            ' Now print the bitmap to the page:
            e.Graphics.DrawImage(bm, New Point(e.MarginBounds.X, iPrintWidth))
            ' Now move the print point down, ready to print the next tab page bitmap. 
            iPrintWidth += bm.Height
            ' Get rid of the bitmap, ready to make it again with next tab page:
            bm.Dispose()
            bm = Nothing

            ' Test if enough paper to print another page-full of data:
            If iFig < TabControl1.TabPages.Count - 1 Then
                ' Because currently iFig is the number of the tab we've just 
                ' printed and added to the page, but iFig+1 is the next 
                ' page down which will be printed next time,
                If (iPrintWidth + TabControl1.TabPages(iFig + 1).Height) > e.MarginBounds.Bottom Then
                    ' Remembers the first tab not yet printed, so the next PrintPage call resumes
                    ' there.
                    nCurrentPage = iFig + 1
                    e.HasMorePages = True
                    Exit Sub
                End If
            End If

        Next iFig

        ' Every tab has been printed, so reset to the first tab for the next print job.
        nCurrentPage = 0

    End Sub

#End Region

    Private Sub TextToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TextToolStripMenuItem.Click
        ' False requests a new label with the default name, text, font and colour, rather than one
        ' loaded from a file.
        createlabel(False, Nothing)
    End Sub


    ''' <summary>
    ''' Starts in-place editing. The txttyping box is placed over the label with the label's text,
    ''' and the label text is blanked so only the box shows. sender is an Object, so its members are
    ''' resolved at run time.
    ''' </summary>
    Private Sub editlabel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim sname As String

        sname = sender.name
        txttyping.Top = sender.top
        txttyping.Left = sender.left
        txttyping.Text = sender.text
        txttyping.Visible = True
        txttyping.ReadOnly = False

        sender.text = ""
        ' txttyping_KeyPress uses this name to find the label again when editing ends.
        seditctlrname = sender.name

    End Sub

    Private Sub editlabel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        m_MouseIsDown = True
        ' The start point is converted to screen coordinates because e.X and e.Y are relative to
        ' the label.
        StartPoint = sender.PointToScreen(New Point(e.X, e.Y))

    End Sub
    ''' <summary>
    ''' With no button held, the handler records where the cursor sits inside the control. While a
    ''' button is held, it shifts the control by the change in that offset, so the grab point stays
    ''' under the cursor. Example: with a recorded offset of 10 and Left at 50, e.X = 15 moves Left
    ''' to 55.
    ''' </summary>
    Public Sub editlabel_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = MouseButtons.None Then
            mouseX = e.X
            mouseY = e.Y
        Else
            ' X_val is the new Top and Y_val the new Left, despite the letters in their names.
            Dim X_val As Single = sender.Top + (e.Y - mouseY)
            Dim Y_val As Single = sender.Left + (e.X - mouseX)
            ' The move is dropped if any edge would leave the form's client area, so the control
            ' stays fully visible.
            If Not (X_val < 0 Or X_val + sender.Height > Me.ClientSize.Height) Then
                If Not (Y_val < 0 Or Y_val + sender.Width > Me.ClientSize.Width) Then
                    sender.Top = X_val
                    sender.Left = Y_val
                End If
            End If
        End If

    End Sub

    Private Sub editlabel_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Try
            m_MouseIsDown = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txttyping_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttyping.KeyPress


        ' Both Return and Escape end editing, and both write the typed text back; Escape does not
        ' restore the old text.
        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = Convert.ToChar(Keys.Escape) Then

            Dim clab() As Control
            ' Looks up the label named by editlabel among the controls under tabprosim.
            clab = rtncontrols(seditctlrname, "tabprosim")
            Dim cl As Label
            cl = clab(0)

            ' An edited label takes the current font and colour from settings, not the ones it had
            ' before.
            cl.Font = My.Settings.fontprosim
            cl.ForeColor = My.Settings.colourprosimtext

            clab(0).Text = txttyping.Text

            txttyping.Visible = False

            ' ReadOnly is set back to match how editlabel found the box before editing.
            txttyping.ReadOnly = True

        End If


    End Sub

    Private Sub txttyping_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttyping.MouseEnter

    End Sub

    Private Sub txttyping_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttyping.MouseLeave

    End Sub

    Private Sub txttyping_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttyping.TextChanged
    End Sub


    ''' <summary>
    ''' Handling this event keeps the grid from showing its default data-error dialog.
    ''' </summary>
    Private Sub grddata_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grddata.DataError
        Try

        Catch ex As Exception
            MsgBox("sender : " & sender.name.ToString & "  error : " & ex.Message.ToString)
        End Try


    End Sub
    Private Sub ToolStripButton2colourdialog_Click(sender As System.Object, e As System.EventArgs)

        Dim fontd As New FontDialog

        fontd.ShowColor = True
        fontd.ShowApply = True
        fontd.ShowEffects = True
        fontd.ShowHelp = True

        ' On Cancel, currentfont and currentcolour keep their earlier values.
        If (fontd.ShowDialog() = DialogResult.OK) Then

            currentfont = fontd.Font
            currentcolour = fontd.Color
        End If


    End Sub
    ''' <summary>
    ''' Writes the whole design: first one "Item:" line per grid row that has a matching control,
    ''' then every arrgraphics entry, then every text label found. ToolStripButton2OpenDesign_Click
    ''' reads this format back.
    ''' </summary>
    Public Sub ToolStripButton1savedesign_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1savedesign.Click


        Dim sfd As New SaveFileDialog()
        Dim arritemstodelete As New ArrayList
        Dim strtext As New ArrayList
        Dim isingleitemdata As String = ""
        Dim sgraphicsdata As String = ""
        Dim fntconvert As TypeConverter = TypeDescriptor.GetConverter(GetType(Font))

        ' A local seditctlrname holds each item's control name below.
        Dim seditctlrname As String = ""
        Dim crltlb()    As Control
        Dim ip          As Integer = 0
        Dim igrd        As Integer = 0      'row on a grid
        Dim itop        As Integer
        Dim ileft       As Integer


        With sfd

            .InitialDirectory = Application.StartupPath & "\examples"
            .Title = "Save Design File"
            .CheckFileExists = False
            .CheckPathExists = True
            .DefaultExt = "pro"
            .Filter = "Data Files (*.pro)|*.pro"
            .FilterIndex = 2
            .RestoreDirectory = True
            .OverwritePrompt = True

        End With

        Try
            If sfd.ShowDialog() = DialogResult.OK Then

                ' False opens the file for overwrite rather than append.
                Using strfile As New StreamWriter(sfd.FileName, False)

                'Pull out all the control items first

                With grddata
                    For igrd = 0 To .Rows.Count - 1

                        'Check we have data
                        If Not IsNothing(.Rows(igrd).Cells("colitemname").Value) And Not IsNothing(.Rows(igrd).Cells("colitemnumber").Value) Then
                            ' The control name is the item name and number joined by an
                            ' underscore, for example "pump" and "40" give "pump_40".
                            seditctlrname = .Rows(igrd).Cells("colitemname").Value.ToString & "_" & .Rows(igrd).Cells("colitemnumber").Value.ToString

                            crltlb = rtncontrols(seditctlrname, "tabprosim")

                            ' Rows with no matching control on the design surface are not saved.
                            If crltlb.Length > 0 Then
                                itop = crltlb(0).Top
                                ileft = crltlb(0).Left
                                strtext = getsaveitemdata(igrd, False, arritemstodelete)
                                For k = 0 To strtext.Count - 1
                                    isingleitemdata += strtext(k) & "|^|"
                                Next
                                ' Builds a line such as "Item:|^|pump_40|^|a|^|b|^|120|^|300": the
                                ' name, each string returned by getsaveitemdata with "|^|" after
                                ' it, then the control's Top and Left.
                                isingleitemdata = "Item:|^|" & seditctlrname & "|^|" & isingleitemdata & itop & "|^|" & ileft
                                strfile.WriteLine(isingleitemdata)
                                ' Cleared so the next row's fields do not add onto this one.
                                isingleitemdata = ""
                            End If
                        End If
                    Next

                    For Each sgraphicsdata In arrgraphics
                        ' Prefixed with "Graphics:|^|", which is exactly 12 characters, so the
                        ' loader can strip it with Substring(12).
                        sgraphicsdata = "Graphics:|^|" & sgraphicsdata
                        strfile.WriteLine(sgraphicsdata)
                    Next

                    ' find all the text labels
                    isingleitemdata = ""
                    ' Labels are probed by name from label_0 up to label_ilabelcounter inclusive.
                    ' Numbers with no matching control, such as deleted labels, are skipped.
                    For ip = 0 To ilabelcounter
                        crltlb = rtncontrols("label_" & ip.ToString, "tabprosim")
                        If crltlb.Length > 0 Then
                            ' Text line field order is prefix, name, text, font, Top, Left and
                            ' colour. createlabel reads fields 1 to 6 in this order.
                            isingleitemdata = "Text:|^|" & crltlb(0).Name
                            isingleitemdata = isingleitemdata & "|^|" & crltlb(0).Text
                            ' The font is stored as the converter's string form, so createlabel
                            ' can rebuild it with ConvertFromString.
                            isingleitemdata = isingleitemdata & "|^|" & fntconvert.ConvertToString(crltlb(0).Font)
                            isingleitemdata = isingleitemdata & "|^|" & crltlb(0).Top.ToString
                            isingleitemdata = isingleitemdata & "|^|" & crltlb(0).Left.ToString
                            ' The colour is stored as an ARGB integer and restored with
                            ' Color.FromArgb.
                            isingleitemdata = isingleitemdata & "|^|" & crltlb(0).ForeColor.ToArgb.ToString
                            strfile.WriteLine(isingleitemdata)
                            isingleitemdata = ""
                        End If
                    Next

                End With ' datagrid

                strfile.Close()
                End Using

            End If

        Catch ex As Exception
            MsgBox("Error in saving file : " & ex.Message.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the chosen file line by line and dispatches each line on its first field. Lines of 4
    ''' characters or fewer are ignored. The Finally block closes the underlying stream even when
    ''' reading fails.
    ''' </summary>
    Public Sub ToolStripButton2OpenDesign_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2OpenDesign.Click

        Dim myStream As Stream = Nothing
        Dim srOpenDesign As StreamReader
        Dim irow        As Integer
        Dim ofd         As OpenFileDialog = New OpenFileDialog()
        Dim sopendata   As String = ""

        Dim arritemdata() As String      'array to hold the delimited data of the section name and data ie. tank input data

        With ofd
            .InitialDirectory = Application.StartupPath & "\examples"

            .Filter = "Data files (*.pro)|*.pro|All files (*.*)|*.*"
            .FilterIndex = 1
            .RestoreDirectory = True
        End With

        If ofd.ShowDialog() = DialogResult.OK Then
            Try
                myStream = ofd.OpenFile()
                srOpenDesign = New StreamReader(myStream)
                If Not IsNothing(srOpenDesign) Then
                    sopendata = srOpenDesign.ReadLine
                    Do While sopendata IsNot Nothing
                        If sopendata.Length > 4 Then
                            ' Empty fields are kept, so every field stays at its saved index.
                            arritemdata = sopendata.Split(stringSeparators, StringSplitOptions.None)
                            ' Lines whose first field matches none of the three prefixes are
                            ' ignored.
                            Select Case arritemdata(0) ' piece of data begins with
                                Case "Item:"
                                    ' When the grid holds only one row, the first row is filled.
                                    ' Otherwise the row used is the one just added.
                                    If grddata.Rows.Count = 1 Then
                                        irow = 0
                                        grddata.Rows.Add()
                                    Else
                                        ' Rows.Add returns the index of the new row, which then
                                        ' receives the loaded item.
                                        irow = grddata.Rows.Add()
                                    End If
                                    ' The whole raw line is passed on, because selectadditem
                                    ' splits it again itself.
                                    selectadditem(irow, 0, True, arritemdata(1), sopendata)
                                Case "Graphics:"

                                    ' Removes the 12-character "Graphics:|^|" prefix, so
                                    ' arrgraphics gets back the string exactly as it was saved.
                                    arrgraphics.Add(sopendata.Substring(12, sopendata.Length - 12))
                                Case "Text:"
                                    ' The split fields go to createlabel, which reads the name,
                                    ' text, font, Top, Left and colour from indexes 1 to 6.
                                    createlabel(True, arritemdata)
                            End Select
                        End If

                        sopendata = srOpenDesign.ReadLine

                    Loop

                    srOpenDesign.Close()

                End If

            Catch Ex As Exception
                MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
            Finally
                ' Check this again, since we need to make sure we didn't throw an exception on open.
                If (myStream IsNot Nothing) Then
                    myStream.Close()
                End If
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Creates the control for a grid row and fills that row. When bload is False, the row gets
    ''' default values. When bload is True, values come from a saved "Item:" line. controlname and
    ''' itemnumber are passed empty and read after createpiccontrol, so the rest of this method
    ''' depends on what that call leaves in them.
    ''' </summary>
    Public Sub selectadditem(ByVal irow As Integer, ByVal icolumn As Integer, ByVal bload As Boolean, ByVal scontrolname As String, ByVal strdata As String)
        Dim itemname As String
        Dim itemnumber As String
        Dim controlname As String = ""
        Dim crtl() As Control
        Dim idataarr(), idata() As String ' holds the control name
        Dim icnt As Integer
        Dim arritemdata()   As String      'array to hold the delimited data of the section name and data ie. tank input data


        itemnumber = ""
        itemname = ""

        arritemdata = Nothing
        idata = Nothing
        icnt = 0

        With grddata

            If bload Then
                itemname = scontrolname
                ' Empty fields are dropped here, unlike in the open handler's split.
                arritemdata = strdata.Split(stringSeparators, StringSplitOptions.RemoveEmptyEntries)
            Else
                itemname = scontrolname
            End If

            createpiccontrol(controlname, itemnumber, itemname, bload)

            idataarr = controlname.Split("_") ' split up the item name e.g. pump_40 into pump and 40 which is the item number

            '8/5/13 createpiccontrol returns a new controlname which adds a unique number e.g. pump_40 becomes pump_40_1 if run more than once.
            setcomboboxes(irow, icolumn, "coliteminput", controlname)
            ' These six item-reference combo columns are the same six that grddata_UserDeletedRow
            ' refreshes when a row is removed.
            setcomboboxes(irow, icolumn, "colitemoutput1", controlname)
            setcomboboxes(irow, icolumn, "colitemoutput2", controlname)
            setcomboboxes(irow, icolumn, "coltanknumber", controlname)
            setcomboboxes(irow, icolumn, "colItemInput1", controlname)
            setcomboboxes(irow, icolumn, "colcrtlvalveno", controlname) '13/5/13
            ' A new item gets its number and a default value in every input column of its row.
            If bload = False Then
                '11/5/13 initialise input data to some defaults
                .Rows(irow).Cells("colitemnumber").Value = itemnumber
                .Rows(irow).Cells("coltxtmanualvalue").Value = "100"
                .Rows(irow).Cells("colmanual").Value = False
                .Rows(irow).Cells("collevel").Value = False
                .Rows(irow).Cells("coltime").Value = False
                .Rows(irow).Cells("colcrtlvalve").Value = False
                .Rows(irow).Cells("coltimetxt").Value = "0"
                .Rows(irow).Cells("colvesselvolume").Value = "0"
                .Rows(irow).Cells("colvesselperoverfill").Value = "100"
                .Rows(irow).Cells("colvessflowoutpercent").Value = "1"
                .Rows(irow).Cells("colopenpercent").Value = "100"
                .Rows(irow).Cells("colproport").Value = False
                .Rows(irow).Cells("colhlevel").Value = False
                .Rows(irow).Cells("collowlevel").Value = False
                .Rows(irow).Cells("colhighpercentage").Value = "0"
                .Rows(irow).Cells("colouthighpercent").Value = "100"
                .Rows(irow).Cells("Collowpercentage").Value = "0"
                .Rows(irow).Cells("Coloutlowpercent").Value = "100"
                .Rows(irow).Cells("colflowin").Value = "0"
                .Rows(irow).Cells("colflowin1").Value = "0"
                .Rows(irow).Cells("colflowout").Value = "0"
                .Rows(irow).Cells("colflowout1").Value = "0"
                .Rows(irow).Cells("coltotvolume").Value = "0"
                .Rows(irow).Cells("colpervolume").Value = "0"
                .Rows(irow).Cells("coltxttimeopenper").Value = "100"

            Else
                ' Each saved field of the form "column|value" sets that column's cell, for example
                ' "colflowin|0" sets colflowin to "0". Fields without "|", such as the prefix, the
                ' name and the position, are skipped.
                For icnt = 0 To arritemdata.Length - 1
                    If arritemdata(icnt).Contains("|") Then
                        idata = arritemdata(icnt).Split("|")
                        .Rows(irow).Cells(idata(0)).Value = idata(1)
                    End If
                Next
                ' Fields 34 and 35 of the split line are used as the control's saved Top and Left.
                crtl = rtncontrols(controlname, "tabprosim")
                crtl(0).Top = arritemdata(34)
                crtl(0).Left = arritemdata(35)

            End If

            ' The item type, the part of the control name before the first underscore, goes to
            ' turnonoffitems with the row index.
            Call turnonoffitems(idataarr(0), irow)

        End With ' end data grid

    End Sub

    ''' <summary>
    ''' Adds a text label to Splitprosim.Panel2. When bload is True, the name, text, font, position
    ''' and colour come from a split "Text:" line. Otherwise, the label is named label_ plus the
    ''' current ilabelcounter and uses the settings font and colour. Either way, ilabelcounter ends
    ''' above the new label's number.
    ''' </summary>
    Public Sub createlabel(ByVal bload As Boolean, ByVal stextdata() As String)

        Dim lblnew As New Label
        Dim icolor As Color
        Dim tabnew As New TabControl
        Dim arritemdata As New ArrayList
        Dim pointnew As Point
        Dim splitctrl() As String
        Dim slabelname As String = ""
        Dim stext As String = ""
        Dim sfont As Font


        ' A new label appears at 100, 200. When loading, this is replaced by the saved position.
        pointnew = New Point(100, 200)

        Try

            Dim fntconvert As TypeConverter = TypeDescriptor.GetConverter(GetType(Font))

            If bload = True Then
                slabelname = stextdata(1)
                stext = stextdata(2)
                ' Point takes x before y, so Left (field 5) comes before Top (field 4).
                pointnew = New Point(stextdata(5), stextdata(4))
                sfont = fntconvert.ConvertFromString(stextdata(3))

                If IsNumeric(stextdata(6)) Then
                    ' A saved colour value of 0 leaves the label's default ForeColor in place.
                    If Not CInt(stextdata(6)) = 0 Then
                        lblnew.ForeColor = Color.FromArgb(stextdata(6)) ' as saved as argb value of color
                    End If
                End If

            Else
                slabelname = "label_" & ilabelcounter.ToString '8/2/13
                stext = "Label"
                ' icolor is set only for new labels, so a loaded label gets the default Color
                ' value as its BackColor.
                icolor = Color.White
                sfont = My.Settings.fontprosim
                lblnew.ForeColor = My.Settings.colourprosimtext

            End If

            lblnew.Name = slabelname
            lblnew.BackColor = icolor
            lblnew.Location = pointnew
            lblnew.Text = stext
            lblnew.Font = sfont

            Splitprosim.Panel2.Controls.Add(lblnew)
            'add dragdrop, mousedoubleclick, move and paint handlers
            Modlabel.addlabelhandlers(lblnew)
    
            lblnew.AllowDrop = True

            ' deletedisplay removes labels by the names listed here.
            arrlabelitems.Add(lblnew.Name)

            If bload = True Then
                splitctrl = slabelname.Split("_")
                ' Adds one plus the loaded label's number, so the counter always ends above that
                ' number. Example: from 0, loading label_3 gives 4, and then loading label_5 gives
                ' 10. Since the counter only grows, a later new label never reuses a loaded name.
                ilabelcounter += (1 + CInt(splitctrl(1))) ' set the label counter to load the next label up from the rest of the data
            Else
                ilabelcounter += 1
            End If

        Catch Ex As Exception
            MsgBox("Error in creating label : " & Ex.Message.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the control name from the first two cells of the deleted row. It removes that name
    ''' from arritems, refreshes the combo columns in every remaining row, and removes the control
    ''' from the panel. Rows with either cell empty are left alone.
    ''' </summary>
    Private Sub grddata_UserDeletedRow(sender As Object, e As System.Windows.Forms.DataGridViewRowEventArgs) Handles grddata.UserDeletedRow


        Dim sitemname As String = ""
        Dim i As Integer = 0
        Dim j As Integer = 0

        If Not IsNothing(e.Row.Cells(0).Value) And Not IsNothing(e.Row.Cells(1).Value) Then
            sitemname = e.Row.Cells(0).Value.ToString & "_" & e.Row.Cells(1).Value.ToString
            arritems.Remove(sitemname) ' remove from arrayitems used when loading data to only add items if they have not been added yet

            With grddata
                For j = 0 To .Rows.Count - 1

                    setcomboboxes(j, 0, "coliteminput", sitemname)
                    setcomboboxes(j, 0, "colitemoutput1", sitemname)
                    setcomboboxes(j, 0, "colitemoutput2", sitemname)
                    setcomboboxes(j, 0, "coltanknumber", sitemname)
                    setcomboboxes(j, 0, "colItemInput1", sitemname)
                    setcomboboxes(j, 0, "colcrtlvalveno", sitemname) '13/5/13

                Next
            End With


            ' RemoveByKey matches on the control's Name and does nothing when no control has that
            ' name.
            Splitprosim.Panel2.Controls.RemoveByKey(sitemname)

        End If
    End Sub

    ''' <summary>
    ''' When beverything is False, only the grid items' controls and their arritems entries are
    ''' removed, and labels and graphics stay. When it is True, labels are removed too, and
    ''' arritems, arrlabelitems and arrgraphics are all cleared. Both branches reset the five
    ''' item-type counters and clear the grid rows, and neither branch resets ilabelcounter.
    ''' </summary>
    Public Sub deletedisplay(ByVal beverything As Boolean)

        Dim sitemname As String = ""
        Dim arrdelete As New ArrayList
        Dim icount As Integer = 0
        Dim slabel As String = ""
        Dim irow As Integer = 0

        Try

            With grddata

                If Not beverything Then
                    ' remove only the items listed in the grid
                    For irow = 0 To .Rows.Count - 1
                        If Not IsNothing(.Rows(irow).Cells(0).Value) And Not IsNothing(.Rows(irow).Cells(1).Value) Then
                            sitemname = .Rows(irow).Cells(0).Value.ToString & "_" & .Rows(irow).Cells(1).Value.ToString
                            Splitprosim.Panel2.Controls.RemoveByKey(sitemname)
                            arritems.Remove(sitemname)
                        End If
                    Next

                    cltrpumpcounter = 0
                    cltrvesselcounter = 0
                    cltrflowmetercounter = 0
                    clt2waycounter = 0
                    cltr3waycounter = 0

                    ' Rows are cleared only after the loop, because the loop reads each row's
                    ' cells to find the control names.
                    .Rows.Clear()
                Else
                    ' remove the items, the text labels and the graphics
                    For irow = 0 To .Rows.Count - 1
                        If Not IsNothing(.Rows(irow).Cells(0).Value) And Not IsNothing(.Rows(irow).Cells(1).Value) Then
                            sitemname = .Rows(irow).Cells(0).Value.ToString & "_" & .Rows(irow).Cells(1).Value.ToString
                            Splitprosim.Panel2.Controls.RemoveByKey(sitemname)
                        End If
                    Next

                    For Each slabel In arrlabelitems
                        Splitprosim.Panel2.Controls.RemoveByKey(slabel)
                    Next

                    arritems.Clear()
                    arrlabelitems.Clear()
                    arrgraphics.Clear()

                    cltrpumpcounter = 0
                    cltrvesselcounter = 0
                    cltrflowmetercounter = 0
                    clt2waycounter = 0
                    cltr3waycounter = 0

                    .Rows.Clear()
                End If

            End With ' datagrid

        Catch ex As Exception
            MsgBox("Error in deleting display : " & ex.Message.ToString)
        End Try

    End Sub

    Public Sub ToolStripButton2cleareverything_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2cleareverything.Click

        ' True removes the grid items, every text label and the graphics list.
        deletedisplay(True)

    End Sub

#End Region


End Class
