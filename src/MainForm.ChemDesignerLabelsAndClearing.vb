Imports System.ComponentModel

Partial Public Class MainForm
    Friend mDrawRectlb As Boolean
    Private bchemdesselect As Boolean
    Private proddlinechem As Boolean
    Private proddsquarechem As Boolean
    Private proddcirclechem As Boolean
    Private proddlineschem As Boolean
    Private scrtlname As String
    Private profirstpointchem As Integer
    Private proSelectfirstpointchem As Integer
    Private ifirstpointxchem As Integer
    Private ifirstpointychem As Integer
    Private ilabelchemcounter As Integer
    Private mnuchemdessturs As New ArrayList

    Public Sub chemsavefile()
        ' Offers to save the design on the canvas, if it holds anything.
        If arrchemdesitem.Count + arrchemdesgcitem.Count + arrlabelchemdesitems.Count > 0 Then
            SaveToolStripMenuItem_Click(Me, EventArgs.Empty)
        End If
    End Sub

    Public Sub clearchemdesign()
        ' Removes every picture and label of the design, its drawn shapes and the selection box.
        Dim sname As String
        For Each sname In arrchemdesitem
            tabchemdesigner.Controls.RemoveByKey(sname)
        Next
        For Each sname In arrlabelchemdesitems
            tabchemdesigner.Controls.RemoveByKey(sname)
        Next
        arrchemdesitem.Clear()
        arrlabelchemdesitems.Clear()
        arrchemdesgcitem.Clear()
        arrchemdesselectgraphics.Clear()
        txchemtyping.Visible = False
        tabchemdesigner.Invalidate()
    End Sub

    Public Sub chemdescrlt(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' A double-click on a picture shows its resize handles until the page is clicked.
        mDrawRect = True
        sender.Invalidate()
    End Sub

    Public Sub PicchemdesBox1_Showtext(ByVal sender As Object, ByVal e As EventArgs)
        ' The tooltip of a picture: its name, place and size.
        Dim tip As New ToolTip
        tip.ToolTipTitle = "Item Name : " & sender.Name
        tip.IsBalloon = True
        tip.SetToolTip(sender, "Top : " & sender.Top & "  Left : " & sender.Left & vbCrLf & "Width : " & sender.Width & "  Height : " & sender.Height)
    End Sub

    Public Sub createchemdeslabel(ByVal bopen As Boolean, ByVal parts() As String)
        ' Builds one text label on the designer page, from a saved Text line (tag, name, text,
        ' font, top, left, ARGB colour) or as a new label in the designer's font and colour.
        Dim lblnew As New Label
        Dim fntconvert As TypeConverter = TypeDescriptor.GetConverter(GetType(Font))
        Try
            If bopen Then
                lblnew.Name = parts(1)
                lblnew.Text = parts(2)
                lblnew.Font = fntconvert.ConvertFromString(parts(3))
                lblnew.Location = New Point(parts(5), parts(4))
                If IsNumeric(parts(6)) AndAlso CInt(parts(6)) <> 0 Then lblnew.ForeColor = Color.FromArgb(parts(6))
                ' New labels are numbered above every loaded one.
                ilabelchemcounter = Math.Max(ilabelchemcounter, CInt(parts(1).Split("_")(1)) + 1)
            Else
                lblnew.Name = "chemlabel_" & ilabelchemcounter.ToString
                lblnew.Text = "Label"
                lblnew.Font = My.Settings.fontchemdes
                lblnew.ForeColor = My.Settings.colourchemdestext
                lblnew.BackColor = Color.White
                lblnew.Location = New Point(100, 200)
                ilabelchemcounter += 1
            End If
            lblnew.AutoSize = True
            lblnew.AllowDrop = True
            tabchemdesigner.Controls.Add(lblnew)
            lblnew.BringToFront()
            Modlabel.addlabelhandlers(lblnew)
            arrlabelchemdesitems.Add(lblnew.Name)
        Catch ex As Exception
            programissue(ex.Message.ToString, "createchemdeslabel")
        End Try
    End Sub

    Public Sub drawgrapics(ByVal tabname As String)
        ' Draws the designer's stored shapes and its selection box on the named tab page.
        Dim g As Graphics = tabmain.TabPages(tabname).CreateGraphics
        drawrecords(g, arrchemdesgcitem)
        drawrecords(g, arrchemdesselectgraphics)
        g.Dispose()
    End Sub
End Class
