' Runs the chemical designer page. It reads and writes .des design files, fills the Structures,
' Compounds, Symbols and Image insert menus from text files in the menu folder, and places
' pictures and text labels on the designer tab. Every menu line is a "display^image" spec, and all
' four menus add their lines to the shared list mnuchemdessturs. A menu click looks up the clicked
' text in that list and hands the whole line to createpiccontrolchemdes, which records each
' picture's name in arrchemdesitem. Saving walks arrchemdesitem, arrchemdesgcitem and
' arrlabelchemdesitems to write Item, Graphics and Text lines, and opening reads them back. The
' last two handlers belong to the process simulation page: they clear selection outlines and wipe
' the panel after a drop.
Imports System
Imports System.Collections
Imports System.Linq
Imports System.Collections.Generic  'acess to the list collection
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Math

Imports WMPLib
Imports System.Windows
Imports System.ComponentModel
Imports System.Management


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The designer's page. The code here reaches it through tabmain.TabPages("tabchemdesigner")
    ''' and passes the same key to rtncontrols when it looks up controls by name.
    ''' </summary>
    Friend WithEvents tabchemdesigner As System.Windows.Forms.TabPage


    '-------------------------Page 2 Begin --------------------------------------
    '-------------------------Chemical Design------------------------------------
    Public Sub ToolStripButton3chemopen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton3chemopen.Click
        ' Opening adds the saved items to whatever is already on the page; nothing on the tab or
        ' in the item lists is cleared first.
        Dim stream As Stream = Nothing
        Dim Readermyitems As StreamReader
        Dim OpenFileDialog1 As New OpenFileDialog
        Dim aLine As String : aLine = ""
        Dim parts(), typecontrol As String
        Dim istrt As Integer = 0 : Dim sname As String = ""
        OpenFileDialog1.InitialDirectory = Application.StartupPath & "\examples"
        OpenFileDialog1.Filter = "Data files (*.des)|*.des|All files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                stream = OpenFileDialog1.OpenFile()
                Readermyitems = New StreamReader(stream)
                If Not IsNothing(Readermyitems) Then
                    aLine = Readermyitems.ReadLine()
                    Do While aLine IsNot Nothing
                        ' Lines of four characters or fewer, such as blank ones, are skipped. A
                        ' longer line whose first field is not one of the three tags falls through
                        ' the Select Case and is ignored.
                        If aLine.Length > 4 Then
                            ' With the save routine's "|^|" separators, the line
                            ' Item:|^||^|ring_2|^|ring^app\ring.png|^|40|^|120 drops its empty
                            ' second field. That leaves parts(1) as the old name ring_2, parts(2)
                            ' as the saved Tag ring^app\ring.png, parts(3) as the top 40 and
                            ' parts(4) as the left 120.
                            parts = aLine.Split(stringSeparators, StringSplitOptions.RemoveEmptyEntries)
                            typecontrol = parts(0)
                            Select Case typecontrol
                                Case "Item:"
                                    ' Item lines hold tag, name, "display name^image", top and left.
                                    scrtlname = parts(2)
                                    ' The saved name is not reused: createpiccontrolchemdes gives
                                    ' the rebuilt picture a fresh name and appends it to
                                    ' arrchemdesitem.
                                    createpiccontrolchemdes(scrtlname)
                                    ' The last entry of arrchemdesitem is the picture just made,
                                    ' so it is moved from its default spot. New Point takes left,
                                    ' parts(4), as X and top, parts(3), as Y, with both strings
                                    ' converted to integers.
                                    rtncontrols(arrchemdesitem(arrchemdesitem.Count - 1), "tabchemdesigner")(0).Location = New Point(parts(4), parts(3))
                                Case "Graphics:"
                                    ' "Graphics:|^|" is 12 characters long, so Substring(12)
                                    ' strips exactly the prefix that the save adds. The rest is
                                    ' stored unchanged in arrchemdesgcitem.
                                    arrchemdesgcitem.Add(aLine.Substring(12, aLine.Length - 12))
                                Case "Text:"
                                    ' The save routine writes Text lines as tag, name, text, font,
                                    ' top, left and ARGB colour, in that order. The line is split
                                    ' again with its empty fields kept, so an empty text keeps
                                    ' its place.
                                    createchemdeslabel(True, aLine.Split(stringSeparators, StringSplitOptions.None))

                            End Select
                        End If

                        aLine = Readermyitems.ReadLine()
                    Loop
                    Readermyitems.Close()
                End If

            Catch Ex As Exception
                ' Any failure, such as a top that is not a number or an image that will not load,
                ' stops reading at that line. Items made from earlier lines stay on the page.
                MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
            Finally
                ' Check this again, since we need to make sure we didn't throw an exception on open.
                If (stream IsNot Nothing) Then
                    stream.Close()
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds one designer picture from a spec "display^image path": parts(0) names it and parts(1)
    ''' locates its image.
    ''' </summary>
    Public Sub createpiccontrolchemdes(ByVal snamecreate As String)
        Dim newPictureBox1 As New PictureBox
        Dim psection, newctrl As String
        psection = snamecreate
        Dim parts As String()
        parts = psection.Split(New Char() {"^"c})
        ' & binds more loosely than +, so the count plus one is appended: with three names already
        ' listed, "ring" becomes ring_4.
        newPictureBox1.Name = parts(0) & "_" & arrchemdesitem.Count + 1
        ' The save routine writes the Tag back out, so an opened design makes the same picture.
        newPictureBox1.Tag = psection
        ' A fixed starting spot. The open routine moves the picture to its saved place straight
        ' after this call.
        newPictureBox1.Location = New Point(100, 200)
        ' An "app\" prefix marks an image in the program's own image folder, so "app\ring.png"
        ' becomes StartupPath\image\ring.png. Paths without "app\" are used as given. Path.Combine,
        ' as GDI+ takes the path as it is written.
        If parts(1).Contains("app\") Then
            parts(1) = parts(1).Replace("app\", "")
            parts(1) = Path.Combine(Application.StartupPath, "image", parts(1))
        End If
        ' Image.FromFile throws if the file is missing or is not an image. The exception goes to
        ' the caller, and neither the page nor arrchemdesitem gains an entry.
        newPictureBox1.Image = Image.FromFile(parts(1))
        ' Added to the page only once its image has loaded, so a failed insert leaves nothing.
        tabmain.TabPages("tabchemdesigner").Controls.Add(newPictureBox1)
        newPictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        ' Wires the same mouse, drag-and-drop, paint and hover handlers onto every designer
        ' picture. AllowDrop below lets the picture receive the DragEnter and DragDrop events.
        AddHandler newPictureBox1.MouseDoubleClick, AddressOf chemdescrlt
        AddHandler newPictureBox1.MouseDown, AddressOf PictureBox1_MouseDown
        AddHandler newPictureBox1.DragEnter, AddressOf PictureBox2_DragEnter
        AddHandler newPictureBox1.DragDrop, AddressOf PictureBox2_DragDrop
        AddHandler newPictureBox1.MouseMove, AddressOf PictureBox1_MouseMove
        AddHandler newPictureBox1.MouseUp, AddressOf PictureBox1_MouseUp
        AddHandler newPictureBox1.MouseHover, AddressOf PicchemdesBox1_Showtext
        AddHandler newPictureBox1.Paint, AddressOf Piccontrol_Paint
        AddHandler newPictureBox1.MouseLeave, AddressOf PicBox_MouseLeave
        newPictureBox1.AllowDrop = True
        ' The name is recorded last, so arrchemdesitem lists only pictures that were made and
        ' added. Both saving and opening rely on this list.
        arrchemdesitem.Add(newPictureBox1.Name)
    End Sub

    Public Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveToolStripMenuItem.Click
        Dim saveFileDialog1 As New SaveFileDialog()
        Dim arrctrlNames, arrctrlNames1 As New ArrayList()
        Dim typecontrol, sline, sitemname, ltemname As String
        Dim ictrlcnt As Integer
        Dim Picc As PictureBox
        Dim arrctrls(), ctrl As Control
        Dim Lbl As Label
        Dim itop, ileft As Integer
        Dim conctrlr As System.ComponentModel.TypeConverter
        ' A Font TypeConverter turns each label's font into one string, for example "Arial, 9pt",
        ' so the font fits in a single field.
        conctrlr = TypeDescriptor.GetConverter(GetType(Font))
        Dim scriptlines As String()
        Dim stext, simg As String
        stext = "" : simg = ""
        ' A local seditctlrname leaves the second field of every Item line empty.
        Dim seditctlrname As String = ""
        saveFileDialog1.InitialDirectory = Application.StartupPath & "\examples"
        saveFileDialog1.Title = "Save Design File"
        saveFileDialog1.CheckFileExists = False
        saveFileDialog1.CheckPathExists = True
        saveFileDialog1.DefaultExt = "des"
        saveFileDialog1.Filter = "Data Files (*.des)|*.des"
        saveFileDialog1.FilterIndex = 2
        saveFileDialog1.RestoreDirectory = True
        saveFileDialog1.OverwritePrompt = True
        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' False overwrites the chosen file. The three loops write every picture first, then
            ' the graphics entries, then the labels.
            Using SW As New StreamWriter(saveFileDialog1.FileName, False)

            '-----------------
            For Each ltemname In arrchemdesitem
                ' A listed name whose control is no longer on the tab yields an empty array and is
                ' skipped, so only pictures still present are written.
                arrctrls = rtncontrols(ltemname, "tabchemdesigner")
                If arrctrls.Length > 0 Then
                    Picc = arrctrls(0)
                    itop = arrctrls(0).Top : ileft = arrctrls(0).Left
                    ' Tag holds the spec the picture was built from, which lets the open routine
                    ' rebuild it through createpiccontrolchemdes.
                    stext = Picc.Name : simg = Picc.Tag.ToString()
                    sline = "Item:|^|" & seditctlrname & "|^|" & stext & "|^|" & simg & "|^|" & itop & "|^|" & ileft
                    SW.WriteLine(sline)
                    sline = ""
                End If
            Next

            '----------------------
            For Each ltemname In arrchemdesgcitem
                ' Each stored string goes out unchanged behind the 12-character prefix that the
                ' open routine strips off again.
                ltemname = "Graphics:|^|" & ltemname
                SW.WriteLine(ltemname)
            Next

            '---------------------
            sline = ""
            For Each ltemname In arrlabelchemdesitems
                arrctrls = rtncontrols(ltemname, "tabchemdesigner")
                If arrctrls.Length > 0 Then
                    Lbl = arrctrls(0)
                    sline = "Text:|^|" & Lbl.Name.ToString
                    sline = sline & "|^|" & Lbl.Text
                    sline = sline & "|^|" & conctrlr.ConvertToString(Lbl.Font)
                    sline = sline & "|^|" & Lbl.Top.ToString
                    sline = sline & "|^|" & Lbl.Left.ToString
                    ' ToArgb packs alpha and RGB into one signed integer, so opaque red is written
                    ' as -65536.
                    sline = sline & "|^|" & Lbl.ForeColor.ToArgb.ToString
                    SW.WriteLine(sline)
                    sline = ""
                End If
            Next
            '----------------------
            SW.Close()
            End Using
        End If
    End Sub

    Private Sub Create_OutputImage()

    End Sub

    ''' <summary>
    ''' Sends a new PrintDocument with default printer settings straight to the printer, without
    ''' showing a print dialog.
    ''' </summary>
    Private Sub PrintGraphicsItems_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim prtdoc As New PrintDocument
        prtdoc.Print()
    End Sub

    ''' <summary>
    ''' Draws a fixed figure on a printed page. Two blue lines meet at (10,10), one running 90 units
    ''' down and one 90 units right. A yellow 200 by 200 square starts at (20,20), and a gray circle
    ''' of diameter 100 starts at (40,40), inside the square.
    ''' </summary>
    Private Sub PrintGraphicsItemHandler(ByVal sender As Object, ByVal ppeArgs As PrintPageEventArgs)
        Dim grfx As Graphics = ppeArgs.Graphics
        grfx.DrawLine(Pens.Blue, 10, 10, 10, 100)
        grfx.DrawLine(Pens.Blue, 10, 10, 100, 10)
        grfx.DrawRectangle(Pens.Yellow, 20, 20, 200, 200)
        grfx.FillEllipse(Brushes.Gray, 40, 40, 100, 100)
    End Sub

    '-----------------------Menu Structure

    Private Sub StructuresToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StructuresToolStripMenuItem.MouseHover
        Dim newitm As New ToolStripMenuItem
        Dim stream As Stream = Nothing
        Dim Readermyitems As StreamReader
        Dim aLine As String : aLine = ""
        Dim parts() As String = Nothing
        Dim indx As Integer = 0
        Try
            indx = 0
            ' Runs on MouseHover despite its name. The file is read only while the drop-down is
            ' empty, so the first hover builds the menu and later hovers leave it as it is.
            If StructuresToolStripMenuItem.DropDownItems.Count = 0 Then
                Readermyitems = New StreamReader(Application.StartupPath & "\menu\" & "chestrucs.txt")
                If Not IsNothing(Readermyitems) Then
                    aLine = Readermyitems.ReadLine()
                    Do While aLine IsNot Nothing
                        ' Only lines containing "^" count. The full line goes into the shared
                        ' list, and the text before the first "^" becomes the menu item, so
                        ' "Benzene^app\benzene.png" shows as Benzene.
                        If aLine.Contains("^") Then
                            mnuchemdessturs.Add(aLine)
                            parts = aLine.Split(New Char() {"^"c})
                            StructuresToolStripMenuItem.DropDownItems.Add(parts(0))
                            ' indx counts the items added so far, so Item(indx) is the one just
                            ' added and is the one that gets the click handler.
                            AddHandler StructuresToolStripMenuItem.DropDownItems.Item(indx).Click, AddressOf mysturcture_Click
                            indx = indx + 1
                        End If
                        aLine = Readermyitems.ReadLine()
                    Loop
                    Readermyitems.Close()
                End If
            End If
        Catch ex As Exception
            ' A missing chestrucs.txt ends up here and leaves the drop-down empty, so the next
            ' hover tries to read the file again.
            programissue(ex.Message.ToString, "StructuresToolStripMenuItem_Click")
        Finally
            If (stream IsNot Nothing) Then  ' Check this again, since we need to make sure we didn't throw an exception on open.
                stream.Close()
            End If
        End Try
    End Sub
    Public Sub mysturcture_Click(sender As Object, e As System.EventArgs)
        Dim item, itemparts() As String
        item = "" : itemparts = Nothing
        Dim stxt As String = ""
        Try
            ' The clicked item's text is compared with the display part of each line, and the
            ' first match is passed whole to createpiccontrolchemdes. All four menus share the
            ' list, so a display name found in two menu files resolves to whichever line was
            ' loaded first; with no match, nothing is created.
            stxt = sender.ToString
            For Each item In mnuchemdessturs
                itemparts = item.Split(New Char() {"^"c})
                If stxt = itemparts(0) Then
                    createpiccontrolchemdes(item)
                    Exit For
                End If
            Next
        Catch ex As Exception
            programissue(ex.Message.ToString, "mysturcture_Click")
        End Try
    End Sub

    '------------------------Menu Compounds
    Private Sub CompoundsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CompoundsToolStripMenuItem.MouseHover
        Dim newitm As New ToolStripMenuItem
        Dim stream As Stream = Nothing
        Dim Readermyitems As StreamReader
        Dim aLine As String : aLine = ""
        Dim parts() As String = Nothing
        Dim indx As Integer = 0
        Try
            indx = 0
            ' Loads chemcompounds.txt once, the same way as the Structures menu, but read errors
            ' are shown in a message box.
            If CompoundsToolStripMenuItem.DropDownItems.Count = 0 Then
                Readermyitems = New StreamReader(Application.StartupPath & "\menu\" & "chemcompounds.txt")
                If Not IsNothing(Readermyitems) Then
                    aLine = Readermyitems.ReadLine()
                    Do While aLine IsNot Nothing
                        If aLine.Contains("^") Then
                            mnuchemdessturs.Add(aLine)
                            parts = aLine.Split(New Char() {"^"c})
                            CompoundsToolStripMenuItem.DropDownItems.Add(parts(0))
                            AddHandler CompoundsToolStripMenuItem.DropDownItems.Item(indx).Click, AddressOf mycompounds_Click
                            indx = indx + 1
                        End If
                        aLine = Readermyitems.ReadLine()
                    Loop
                    Readermyitems.Close()
                End If
            End If
        Catch Ex As Exception
            MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
        Finally
            If (stream IsNot Nothing) Then  ' Check this again, since we need to make sure we didn't throw an exception on open.
                stream.Close()
            End If
        End Try
    End Sub
    Public Sub mycompounds_Click(sender As Object, e As System.EventArgs)
        Dim item, itemparts() As String
        item = "" : itemparts = Nothing
        Dim stxt As String = ""
        Try
            ' Same lookup as mysturcture_Click: the first line in the shared list whose display
            ' part equals the clicked text becomes a picture.
            stxt = sender.ToString
            For Each item In mnuchemdessturs
                itemparts = item.Split(New Char() {"^"c})
                If stxt = itemparts(0) Then
                    createpiccontrolchemdes(item)
                    Exit For
                End If
            Next
        Catch ex As Exception
            programissue(ex.Message.ToString, "mycompounds_Click")
        End Try
    End Sub

    '---------------------Menu Symbols
    Private Sub SymbolsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SymbolsToolStripMenuItem.MouseHover
        Dim newitm As New ToolStripMenuItem
        Dim stream As Stream = Nothing
        Dim Readermyitems As StreamReader
        Dim aLine As String : aLine = ""
        Dim parts() As String = Nothing
        Dim indx As Integer = 0
        Try
            indx = 0
            ' Loads chemsymbols.txt once, like the other menus. The Clear below therefore only
            ' ever runs on a drop-down that is already empty.
            If SymbolsToolStripMenuItem.DropDownItems.Count = 0 Then
                Readermyitems = New StreamReader(Application.StartupPath & "\menu\" & "chemsymbols.txt")
                If Not IsNothing(Readermyitems) Then
                    aLine = Readermyitems.ReadLine()
                    SymbolsToolStripMenuItem.DropDownItems.Clear()
                    Do While aLine IsNot Nothing
                        If aLine.Contains("^") Then
                            mnuchemdessturs.Add(aLine)
                            parts = aLine.Split(New Char() {"^"c})
                            SymbolsToolStripMenuItem.DropDownItems.Add(parts(0))
                            AddHandler SymbolsToolStripMenuItem.DropDownItems.Item(indx).Click, AddressOf mysymbols_Click
                            indx = indx + 1
                        End If
                        aLine = Readermyitems.ReadLine()
                    Loop
                    Readermyitems.Close()
                End If
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "SymbolsToolStripMenuItem")
        Finally
            If (stream IsNot Nothing) Then  ' Check this again, since we need to make sure we didn't throw an exception on open.
                stream.Close()
            End If
        End Try

    End Sub
    Public Sub mysymbols_Click(sender As Object, e As System.EventArgs)
        Dim item, itemparts() As String
        item = "" : itemparts = Nothing
        Dim stxt As String = ""
        Try
            ' Same first-match lookup in the shared list as the other menu click handlers.
            stxt = sender.ToString
            For Each item In mnuchemdessturs
                itemparts = item.Split(New Char() {"^"c})
                If stxt = itemparts(0) Then
                    createpiccontrolchemdes(item)
                    Exit For
                End If
            Next
        Catch ex As Exception
            programissue(ex.Message.ToString, "mysymbols_Click")
        End Try
    End Sub

    '----------------------------------Menu Image
    Private Sub ImageToolStripMenuItem_MouseHover(sender As System.Object, e As System.EventArgs) Handles ImageToolStripMenuItem.MouseHover
        Dim newitm As New ToolStripMenuItem
        Dim stream As Stream = Nothing
        Dim Readermyitems As StreamReader
        Dim aLine As String : aLine = ""
        Dim parts() As String = Nothing
        Dim indx As Integer = 0
        Try
            indx = 0
            ' There is no emptiness check here: each hover re-reads chemdeuserimage.txt and
            ' rebuilds the drop-down, so entries appended by myaddusers_Click show up.
            Readermyitems = New StreamReader(Application.StartupPath & "\menu\" & "chemdeuserimage.txt")
            If Not IsNothing(Readermyitems) Then
                aLine = Readermyitems.ReadLine()
                ImageToolStripMenuItem.DropDownItems.Clear()
                ' "Add Image" always sits at index 0, so the file's entries start at index 1 and
                ' indx begins there.
                ImageToolStripMenuItem.DropDownItems.Add("Add Image")
                AddHandler ImageToolStripMenuItem.DropDownItems.Item(indx).Click, AddressOf myaddusers_Click
                indx = 1
                Do While aLine IsNot Nothing
                    If aLine.Contains("^") Then
                        ' Each rebuild appends the file's lines to mnuchemdessturs again. Lookups
                        ' stop at the first match, so the repeats do not change which picture a
                        ' click makes.
                        mnuchemdessturs.Add(aLine)
                        parts = aLine.Split(New Char() {"^"c})
                        ImageToolStripMenuItem.DropDownItems.Add(parts(0))
                        AddHandler ImageToolStripMenuItem.DropDownItems.Item(indx).Click, AddressOf myusers_Click
                        indx = indx + 1
                    End If
                    aLine = Readermyitems.ReadLine()
                Loop
                Readermyitems.Close()
            End If
        Catch Ex As Exception
            MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
        Finally
            ' Check this again, since we need to make sure we didn't throw an exception on open.
            If (stream IsNot Nothing) Then
                stream.Close()
            End If
        End Try
    End Sub

    Public Sub myusers_Click(sender As Object, e As System.EventArgs)
        Dim item, itemparts() As String
        item = "" : itemparts = Nothing
        Dim stxt As String = ""
        Try
            ' Same first-match lookup as the other menu click handlers.
            stxt = sender.ToString
            For Each item In mnuchemdessturs
                itemparts = item.Split(New Char() {"^"c})
                If stxt = itemparts(0) Then
                    createpiccontrolchemdes(item)
                    Exit For
                End If
            Next
        Catch ex As Exception
            programissue(ex.Message.ToString, "mysymbols_Click")
        End Try
    End Sub

    Public Sub myaddusers_Click(sender As Object, e As System.EventArgs)
        Dim ctrltext As String : ctrltext = ""
        Dim arrctrls, arrctrls1 As New ArrayList()
        Dim file As String
        Dim Writerusers As StreamWriter
        Dim uri As Uri = Nothing
        file = "" : Writerusers = Nothing
        Try
            ' OpenFileDialog1 here is the form's own dialog, not the local one created in the open
            ' routine.
            With OpenFileDialog1
                .FileName = ""
                .Title = "Select a image file"
                If .ShowDialog() = DialogResult.OK Then
                    Try
                        ' The file name without its folder: "C:\pics\a.png" gives "a.png".
                        file = Path.GetFileName(.FileName)
                        ctrltext = file & "^" & .FileName  'save the file name and its path
                        ' The picture is made before the line is written, so an image that fails
                        ' to load goes to the inner Catch and is never added to
                        ' chemdeuserimage.txt.
                        createpiccontrolchemdes(ctrltext)
                        ' True appends to the file, keeping the user images added earlier.
                        Writerusers = New StreamWriter(Application.StartupPath & "\menu\" & "chemdeuserimage.txt", True) 'save the file and path to the text file
                        Writerusers.WriteLine(ctrltext)
                        Writerusers.Close()
                        ' Calling the hover handler rebuilds the Image menu so the new entry
                        ' appears at once.
                        ImageToolStripMenuItem_MouseHover(sender, e)
                    Catch Ex As Exception
                        programissue(Ex.Message.ToString, "Myaddusers_Click")
                    Finally
                        ' Check this again, since we need to make sure we didn't throw an exception on open.
                        If (Not IsNothing(Writerusers)) Then
                            Writerusers.Close()
                        End If
                    End Try
                End If
            End With
        Catch ex As Exception
            programissue(ex.Message.ToString, "myaddusers_Click")
        End Try
    End Sub
    '--------------------------------------Menu Image

    Private Sub TextToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles TextToolStripMenuItem1.Click
        ' Passes False and no saved fields, where the open routine passes True and a split Text
        ' line.
        createchemdeslabel(False, Nothing)
    End Sub


    '------------------------ End Chemical Designer
    '-----------------------------Page 1 --------------------------------------
    Private Sub Splitprosim_Panel2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Splitprosim.Panel2.Click
        Dim arrctrls() As Control
        Dim item As String = ""
        Dim icpic As PictureBox
        Dim Lbl As Label
        ' A click on the bare panel clears the picture selection flag and invalidates each picture
        ' in arritems on tabprosim, so every one of them repaints.
        If mDrawRect Then
            mDrawRect = False
            For Each item In arritems
                arrctrls = rtncontrols(item, "tabprosim")
                If arrctrls.Length > 0 Then
                    icpic = arrctrls(0)
                    icpic.Invalidate()
                End If
            Next
        End If

        ' Labels are handled the same way: the flag is cleared and each label in arrlabelitems is
        ' invalidated so it repaints.
        If mDrawRectlb Then
            mDrawRectlb = False
            For Each item In arrlabelitems
                arrctrls = rtncontrols(item, "tabprosim")
                If arrctrls.Length > 0 Then
                    Lbl = arrctrls(0)
                    Lbl.Invalidate()
                End If
            Next
        End If
    End Sub

    Private Sub Splitprosim_Panel2_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Splitprosim.Panel2.DragDrop
        Dim pv As PaintEventArgs
        Dim g As Object = Nothing
        Try
            ' The split container is refreshed and then painted white through a temporary
            ' Graphics, which Using disposes before drawlines is called.
            Splitprosim.Refresh()
            Using gclear As Graphics = Splitprosim.CreateGraphics()
                gclear.Clear(Color.White)
            End Using
            drawlines(sender, pv)
        Catch ex2 As Exception
            MsgBox("Splitprosim_DragDrop" & ex2.Message.ToString)
        End Try
    End Sub

End Class
