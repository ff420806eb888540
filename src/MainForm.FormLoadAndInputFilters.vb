' Sets up the main form at startup and handles a set of button and keystroke events. Form load
' reads settings from the registry under LocalMachine, using defaults where values are missing. It
' then sets up menus, images and list views, checks the media player's registration, and finally
' calls Button26_Click. Heat-balance entry runs in a fixed order: Command1_Click resets,
' en_okay_Click sizes the feed, product and heat arrays, and h_change_Click repeats until the
' change counter reaches zero and hsolution runs. Command5_Click_1 computes rectifying and
' stripping stage counts by loading shared quadratic coefficients for solve_quad. The KeyPress
' handlers filter numeric boxes by ASCII ranges and call ascii_check for rejected keys.
Imports WMPLib
Imports System
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.drawing.Drawing2D.GraphicsPath


Imports System.Drawing.Printing
Imports System.Data
Imports System.Data.OleDb


Imports System.IO
Imports System.IO.Directory
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Maps the selected tree node's caption to a key string for chem_prop_calculations; a new
    ''' calculation needs its own Case with the caption written in capitals.
    ''' </summary>
    Private Sub btn_chem_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_8.Click

        ' Node text is compared upper-cased, so each Case label must be written in capitals. Any
        ' other node text does nothing, and so does having no node selected.
        If Me.treeView1.SelectedNode Is Nothing Then Exit Sub
        Select Case Me.treeView1.SelectedNode.Text.ToUpper

            Case "CRITICAL CONSTANTS PROPERTIES"


                Call chem_prop_calculations("CRITICAL")


            Case "LIQUID DIFFUSIVITIES CALCULATIONS"


                Call chem_prop_calculations("DIFF_LIQUID")


            Case "CHEMICAL ORGANIC PROPERTIES"


                Call chem_prop_calculations("gas_LIQUID")


            Case "GAS DIFFUSIVITIES CALCULATIONS"


                Call chem_prop_calculations("GAS_LIQUID")


            Case "PRED. LIQUID HEAT CAP. CALCULATIONS"


                Call chem_prop_calculations("PRED_HEAT")


            Case "VISCOSITY CALCULATIONS"


                Call chem_prop_calculations("CAL_VIS")


            Case "THERM LIQUIDS"


                Call chem_prop_calculations("THERM_LIQUIDS")

            Case "THERM GASES"

                Call chem_prop_calculations("THERM_GASES")


        End Select
    End Sub
    Private Sub btn_apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_apply.Click
        ' Passes the data-file name and the current combo text to search_chemdat; the text is not
        ' checked here, so an empty selection is passed as is.
        search_chemdat("\hbaldta.dat", Combox_dataload.Text)
    End Sub

    Private Sub btn_apply1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_apply1.Click

        Call chem_prop_calculations("SUR_TEN")

    End Sub

    Private Sub checkBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBox1.CheckedChanged

        Dim check As Boolean = True

        ' Exactly one of Label5 and Label6 carries the unit text, and the other is cleared.
        ' ComboBox_units_SelectedIndexChanged and Command1_Click also write these labels, so
        ' whichever handler runs last decides what shows.
        Select Case Me.checkBox1.Checked
            Case False
                Me.Label5.Text = ""
                Me.Label6.Text = Me.lab_siunit.Text
            ' check is always True, so this Case is simply the checked state.
            Case check
                Me.Label5.Text = Me.lab_siunit.Text
                Me.Label6.Text = ""
        End Select
    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim bmediainstalled As Boolean = False

        Dim regKey As Microsoft.Win32.RegistryKey = Nothing
        Dim strsubmediaply As String = "SOFTWARE\Microsoft\MediaPlayer\PlayerUpgrade"
        Dim regmedia As Microsoft.Win32.RegistryKey = Nothing
        Dim strmediaver As String = "False"

        Try

            ' The key is opened read-only under LocalMachine and created when absent. Any failure
            ' here or later jumps to the Catch, which skips the remaining settings, the layout and
            ' the player check.
            regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(reg_key, False)
            If IsNothing(regKey) Then
                regKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(reg_key)
            End If

            ' GetValue returns the stored value, or the given default when the name is absent, so
            ' a freshly created key yields every default below; for example, rvisits becomes 10.
            isurscript = regKey.GetValue("surscript", 0)
            ichkdrag = regKey.GetValue("chkdrag", 0)
            ichksearch = regKey.GetValue("chksearch", 0)
            ichkshortcut = regKey.GetValue("chkshortcut", 0)
            irvists = regKey.GetValue("rvisits", 10)
            icache = regKey.GetValue("chkcache", 0)
            strhome = regKey.GetValue("homepage", "http://www.chemtools.example/")
            ioreitmain = regKey.GetValue("oreitmain", 0)

            iwebdbclk = regKey.GetValue("iwebdbclk", 0)


            Call setwebvalues(Me.WebBrowser1)

            Me.impan.AutoScroll = True

            ' AutoSize makes pb1 take its image's size before its width and height are read below,
            ' so the four values follow the image.
            pb1.SizeMode = PictureBoxSizeMode.AutoSize

            ' Halves and full sizes of the picture box; for example, a 400 by 300 image gives
            ' picbox_x 200, picbox_y 300, picbox_yh 150 and picbox_xh 400.
            Me.picbox_x = Me.pb1.Width / 2
            Me.picbox_y = Me.pb1.Height
            Me.picbox_yh = Me.pb1.Height / 2
            Me.picbox_xh = Me.pb1.Width


            ' ImageIndex values are positions in ImageList2, so these numbers must match the order
            ' of images in that list.
            Me.MenuStrip1.ImageList = DefInstance.ImageList2
            Me.AudioToolsToolStripMenuItem.ImageIndex = 28
            Me.HelpToolStripMenuItem.ImageIndex = 36
            Me.ToolStripMenuItem10.ImageIndex = 42
            Me.webmenugoforward.ImageIndex = 44
            Me.menuwebgo.ImageIndex = 26
            Me.menuwebrefresh.ImageIndex = 29
            Me.ToolStripMenuhome.ImageIndex = 35
            Me.menuwebstop.ImageIndex = 47
            Me.WebPageToolStripMenuItem.ImageIndex = 20
            Me.LbsurcitystatToolStripMenuItem.ImageIndex = 30

            ' Texts are cleared so these menu items show only their icons.
            DefInstance.AboutToolStripMenuItem1.Text = ""
            DefInstance.SettingsToolStripMenuItem.Text = ""
            DefInstance.HelpToolStripMenuItem1.Text = ""
            DefInstance.ExitToolStripMenuItem.Text = ""

            DefInstance.AboutToolStripMenuItem1.ImageIndex = 36
            DefInstance.SettingsToolStripMenuItem.ImageIndex = 14
            DefInstance.HelpToolStripMenuItem1.ImageIndex = 12
            DefInstance.ExitToolStripMenuItem.ImageIndex = 74

            DefInstance.ToolStripcalculator.ImageList = DefInstance.ImageList2
            DefInstance.ToolStripBtncopycalc.ImageIndex = 64
            DefInstance.ToolStripBtnpastecalc.ImageIndex = 49
            DefInstance.ToolStripSplitbtnops.ImageIndex = 27
            DefInstance.ToolStripSplitBtncnts.ImageIndex = 34


            Me.AxWindowsMediaPlayer1.ContextMenuStrip = mnumediaplayer
            Me.lstmusicplay.View = View.Details
            Me.vwriptrackslist.View = View.Details


            Me.lstvwburn.View = View.Details


            ' setlayout receives the oreitmain value read above, so the registry reads must come
            ' first.
            Call setlayout(ioreitmain)
            Call createcontectmnu()
            regmedia = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(strsubmediaply, False)
            If IsNothing(regmedia) Then
                bmediaplayer = False
            Else
                strmediaver = regmedia.GetValue("PlayerVersion", "False").ToString
                ' bmediaplayer becomes True only when the key exists and PlayerVersion holds
                ' something other than the text False. If the key exists but the value is False,
                ' bmediaplayer keeps its earlier value.
                If Not (strmediaver = "False") Then
                    bmediaplayer = True
                End If
                ' Closed only in this branch, because only here was the key opened.
                regmedia.Close()
            End If


            Dim strfileexs As String
            strfileexs = regKey.GetValue("ptypes", "avi1|mp41|flac1|mp31|cda1|vob1|asf1|aif1|aifc1|aiff1|au1|mid1|mpe1|mpeg1|mpg1|mpv21|mp21|snd1|wav1|wma1|wmv1|ifo1|mkv1|aac1|adt1|dts1|m4v1|mp4v1|3gp1|3gpp1|3g21|3gp21|mov1|dvr-ms1|wtv1|ogg1|ogv1|oga1|spx1|webm1|weba1|rmi1|midi1|m1v1|m2v1|mod1|mpa1")
            ' Split keeps each entry whole; for example, "avi1|mp41" gives the two elements "avi1"
            ' and "mp41".
            arrextensions = strfileexs.Split("|"c)


            iautostart = regKey.GetValue("autostart", "0")
            regdlist = regKey.GetValue("deflist", "Select MusicList")
            iplaynow = regKey.GetValue("iplaynow", 0)
            ihidemenu = regKey.GetValue("autohidemenu", 0)
            imouseclick = regKey.GetValue("mouseclick", 0)
            imousedclick = regKey.GetValue("mousedclick", 0)
            iautoadd = regKey.GetValue("autoadd", 0)
            ialsontop = regKey.GetValue("alsontop", 0)

            regprolist = regKey.GetValue("protocolweb", "http1|rtsp1|rtspu1|rtspt1")
            ' Same pattern as the extension list: one array element per '|'-separated entry.
            arrprocolsweb = regprolist.Split("|"c)

            ' The current value of enccoderval is the default, so it stays unchanged when no
            ' encode value is stored.
            enccoderval = regKey.GetValue("encode", enccoderval)

            ' Runs last, and only when every earlier step succeeded.
            Button26_Click(sender, e)

        Catch ex As Exception
            ' The message and an origin tag go to programissue; the form still opens with whatever
            ' settings were read before the failure.
            programissue(ex.Message.ToString, "mainform_load")
        Finally
            ' Closes the settings key on both success and failure; regmedia is closed on its own
            ' path.
            If regKey IsNot Nothing Then regKey.Close()
        End Try

    End Sub

    Private Sub pb1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb1.MouseDown
        ' The point where a pan starts; pb1_MouseMove drags the chart from it.
        m_PanStartPoint = New Point(e.X, e.Y)
    End Sub

    Private Sub pb1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb1.MouseMove

        ' Only left-button drags pan the picture.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim nDeltaX As Integer = m_PanStartPoint.X - e.X
            Dim nDeltaY As Integer = m_PanStartPoint.Y - e.Y
            ' AutoScrollPosition reads back negative offsets but is set with positive ones, so
            ' subtracting the reading adds the drag to the present scroll. Example: the pan
            ' started at x 100, the mouse is now at 90 and the panel reads -50. nDeltaX is 10, and
            ' the new position is 10 - (-50) = 60, scrolling 10 pixels further.
            Me.impan.AutoScrollPosition = New Point((nDeltaX - Me.impan.AutoScrollPosition.X), (nDeltaY - Me.impan.AutoScrollPosition.Y))
            oDeltaX = nDeltaX - Me.impan.AutoScrollPosition.X
            oDeltaY = nDeltaY - Me.impan.AutoScrollPosition.Y
        End If

    End Sub

    Private Sub pb1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pb1.Paint
        Dim g As Graphics
        g = e.Graphics
    End Sub
    Private Sub en_okay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Val reads only the leading number, so "3abc" counts as 3, and empty text counts as 0 and
        ' fails the test.
        If Val(pstreams.Text) > 0 And Val(fstreams.Text) > 0 Then

            Me.next_comp.Enabled = True
            ' h_count is the number of heat changes that h_change_Click counts down.
            h_count = pchange.Text
            ' ReDim without Preserve drops earlier contents. The second bound runs from 0 to the
            ' count, so fstreams 3 gives feed(0 To 1, 0 To 3): two rows of four columns.
            ReDim feed(0 To 1, 0 To fstreams.Text)
            ReDim prod(0 To 1, 0 To pstreams.Text)
            ReDim heat(0 To 1, 0 To pchange.Text)


            Me.n_num_lab.Enabled = True
            Label4.Enabled = True
            Me._Label10_1.Enabled = True
            Me.nstream.Enabled = True
            Me.Label11.Enabled = True

            Me.Label5.Enabled = True
            Me.Label6.Enabled = True
            Me._Label7_0.Enabled = True
            Me._Label8_0.Enabled = True
            Me.Label15.Enabled = True
            Me.ncomp.Enabled = True
            Me.Text4.Enabled = True
            Me.com_name.Enabled = True
            Me._Text5_1.Enabled = True
            Me._Text5_2.Enabled = True
            Me.Temp_change.Enabled = True
            Me.Label38.Enabled = True
            Me.Label39.Enabled = True

            ' Disabled so the arrays are not resized mid-entry; Command1_Click enables it again.
            Me.en_okay.Enabled = False

        Else
            Call MsgBox("Error !, The values of feed & product streams must be greater than 0,(> 0), Please adjust the stream values before continuing.", MsgBoxStyle.Information + MsgBoxStyle.ApplicationModal, program_name & " - Heat Cal.")
        End If
    End Sub
    Private Sub h_change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo eee


        ' Adds the product of _Text5_2 and _Text5_1 to the running total in _Text5_7; for example,
        ' 100 + 5 × 4 gives 120.
        Me._Text5_7.Text = Val(Me._Text5_7.Text) + Val(Me._Text5_2.Text) * Val(Me._Text5_1.Text)
        colk = colk + 1
        h_count = h_count - 1
        ' With pchange set to 2, the second click brings h_count to 0 and disables the button.
        If h_count <= 0 Then
            Me.h_change.Enabled = False
        Else
            Call MsgBox("Enter heat change for Heat Change No. = " & h_count)
        End If


        ' Tests the button state, so hsolution runs on the click that disabled it.
        If Me.h_change.Enabled = False Then
            Call hsolution()
        End If
' Normal completion also reaches this label, so error_pro runs after every click.
eee:
        error_pro()

    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo eee


        Dim j As Integer
        Dim k As Integer

        ' The arrays shrink back to two by two until en_okay_Click sizes them again from the
        ' stream counts.
        ReDim feed(0 To 1, 0 To 1)
        ReDim prod(0 To 1, 0 To 1)
        ReDim heat(0 To 1, 0 To 1)

        feed(1, 1) = 0
        prod(1, 1) = 0
        heat(1, 1) = 0

        Me.next_comp.Enabled = False

        Me.prod_comp.Enabled = False
        Me.h_change.Enabled = False
        Me.Label11.Text = "Number of components"
        Me.Label5.Text = "Temperature"
        Me.Label5.Enabled = False
        Me.Label6.Text = "Component Name"
        Me.Label6.Enabled = False
        Me._Label7_0.Text = "Component Flowrate"
        Me._Label7_0.Enabled = False
        Me._Label8_0.Text = "Component Heat Capacity"
        Me._Label8_0.Enabled = False
        Me.Label15.Enabled = False

        Me.ncomp.Text = 0
        Me.Text4.Text = 0
        Me.Text4.Enabled = True
        Me._Text5_5.Text = 0
        Me._Text5_6.Text = 0
        Me._Text5_7.Text = 0
        Me.Temp_change.Enabled = False
        Me.Temp_change.Text = 1
        Me.fstreams.Text = 1
        Me.pstreams.Text = 1
        Me.pchange.Text = 1
        Me.nstream.Text = 1
        ' Counters go back to their starting values; colk, for example, restarts at 1 and
        ' h_change_Click increments it.
        ghcols = 2
        prow = 2
        zf = 0
        colk = 1
        HTOTALS = 0

        htotal = 0
        hhtotal = 0
        pptotal = 0
        coltotal = 1
        t_rows = 1
        wid_col = 0
        ' Re-enabled so a new set of stream counts can be entered.
        Me.en_okay.Enabled = True
eee:
        ' Err.Number is 0 after normal completion and matches no Case, so the handler simply ends.
        ' Codes 1 to 1000 show a message and continue with the next statement. The three listed
        ' codes continue silently, and any other code ends the handler without a message.
        Select Case Err.Number

            Case 1 To 1000

                Call MsgBox("An undetermined error has occured, close & restart this program !")
                Resume Next

            Case 3009


                Resume Next
            Case 30010


                Resume Next

            Case 30014

                Resume Next

        End Select

    End Sub
    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        '******** PRINT OUT HEAT EXCHANGE EQUIPMENT RESULTS *****************
        heat_total_rows = t_rows + 8
        ' general_print is set before gensave runs; heat_total_rows adds 8 to t_rows, so after a
        ' reset (t_rows 1) it is 9.
        general_print = 1
        Call gensave()
    End Sub

    Private Sub ComboBox_units_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_units.SelectedIndexChanged
        ' Overwrites whatever checkBox1_CheckedChanged last put in Label5.
        Label5.Text = ComboBox_units.Text
    End Sub


    Private Sub _stream_info_2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _stream_info_0.KeyPress, _stream_info_1.KeyPress, _stream_info_2.KeyPress, _stream_info_3.KeyPress, _stream_info_4.KeyPress, _stream_info_5.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' Blocks every printable character except digits, '.', '-', '?', 'E' and 'e', so
            ' values such as -1.5E3 can be typed. Control keys such as Backspace are below 32 and
            ' pass. Blocked keys go to ascii_check and are marked Handled, so they never reach the
            ' box.
            Case 32 To 44, 47, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Call ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    Private Sub fstreams_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles fstreams.KeyPress, pstreams.KeyPress, _Text5_2.KeyPress, Rel_vol.KeyPress, Temp_change.KeyPress, pchange.KeyPress, ncomp.KeyPress, rel_strip.KeyPress, R_flux.KeyPress, f_text.KeyPress, tops_text.KeyPress, bots_text.KeyPress, _Text5_1.KeyPress, Text4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' Like _stream_info_2_KeyPress, but '-' (45) and '?' (63) are also blocked, so only
            ' digits, '.', 'E' and 'e' pass and negative values cannot be typed.
            Case 32 To 45, 47, 58 To 68, 70 To 100, 102 To 126
                Call ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    Private Sub _data_1_0_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _data_1_0.KeyPress, _data_1_1.KeyPress, _data_1_2.KeyPress, _data_1_3.KeyPress, amol.KeyPress, bmol.KeyPress, cmol.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' Same ranges as fstreams_KeyPress: digits, '.', 'E' and 'e' only.
            Case 32 To 45, 47, 58 To 68, 70 To 100, 102 To 126
                Call ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    Private Sub ch1m_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ch1m.KeyPress, ch2m.KeyPress, ch3m.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' Same ranges as _stream_info_2_KeyPress, so a leading minus is allowed.
            Case 32 To 44, 47, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Call ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    Private Sub ch1mw_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ch1mw.KeyPress, ch2mw.KeyPress, ch3mw.KeyPress, acon.KeyPress, bcon.KeyPress, ccon.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' Same ranges as fstreams_KeyPress, so a minus sign is rejected.
            Case 32 To 45, 47, 58 To 68, 70 To 100, 102 To 126
                Call ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    Private Sub txt_f1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_f1.KeyPress, txt_f2.KeyPress, txt_f3.KeyPress, txt_f4.KeyPress, txt_f5.KeyPress, txt_f6.KeyPress, txt_a1.KeyPress, txt_a2.KeyPress, txt_a3.KeyPress, txt_a4.KeyPress, txt_a5.KeyPress, txt_a6.KeyPress, txt_x1.KeyPress, txt_x2.KeyPress, txt_x3.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim objnamae() As Control
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Call ascii_check()
                KeyAscii = 0
            ' '?' is not blocked. Instead, the control paired with the sender by name is looked
            ' up, searching nested containers, and both go to check_boxes_forces.
            Case 63

                Dim selectname As String = eventSender.name.ToString

                Select Case selectname


                    Case "txt_f1"
                        objnamae = Me.Controls.Find("_L7_0_chk_0", True)
                    Case "txt_f2"
                        objnamae = Me.Controls.Find("_L7_1_chk_1", True)
                    Case "txt_f3"
                        objnamae = Me.Controls.Find("_L7_2_chk_2", True)
                    Case "txt_f4"
                        objnamae = Me.Controls.Find("_L7_3_chk_3", True)
                    Case "txt_f5"
                        objnamae = Me.Controls.Find("_L7_4_chk_4", True)
                    Case "txt_f6"
                        objnamae = Me.Controls.Find("_L7_5_chk_5", True)
                    Case "txt_a1"
                        objnamae = Me.Controls.Find("_Lab_an_0_chk_0", True)
                    Case "txt_a2"
                        objnamae = Me.Controls.Find("_Lab_an_1_chk_1", True)
                    Case "txt_a3"
                        objnamae = Me.Controls.Find("_Lab_an_2_chk_2", True)
                    Case "txt_a4"
                        objnamae = Me.Controls.Find("_Lab_an_3_chk_3", True)
                    Case "txt_a5"
                        objnamae = Me.Controls.Find("_Lab_an_4_chk_4", True)
                    Case "txt_a6"
                        objnamae = Me.Controls.Find("_Lab_an_5_chk_5", True)
                    Case "txt_x1"
                        objnamae = Me.Controls.Find("_dis_x_0_chk_0", True)
                    Case "txt_x2"
                        objnamae = Me.Controls.Find("_dis_x_1_chk_1", True)
                    Case "txt_x3"
                        objnamae = Me.Controls.Find("_dis_x_2_chk_2", True)


                End Select

                ' Find returns an empty array when the paired control is absent, and then nothing
                ' is called. bkeypress is True only while that call runs.
                If objnamae.Length > 0 Then
                    bkeypress = True
                    Call check_boxes_forces(objnamae(0), eventSender)
                    bkeypress = False
                End If

        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True


        End If

    End Sub

    Private Sub nNum1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)


        Dim KeyAscii As Short = Asc(e.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Call ascii_check()
        End Select
        If KeyAscii = 0 Then
            e.Handled = True


        End If
    End Sub

    Private Sub minxaxis_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Short = Asc(e.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Call ascii_check()
        End Select
        If KeyAscii = 0 Then
            e.Handled = True


        End If
    End Sub

    Private Sub richtxt_readout_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)


        Dim KeyAscii As Short = Asc(e.KeyChar)
        Select Case KeyAscii
            Case 13, 32 To 44, 47, 58 To 62, 64 To 126
                Call ascii_check()

        End Select
        If KeyAscii = 0 Then
            e.Handled = True


        End If
    End Sub

    Private Sub btnDataGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDataGrid.Click
        Cdatafiles.NewDataGrid()
    End Sub
    Private Sub Command5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command5.Click
        On Error GoTo eee

        ' strip, rect, fact_ass and wrong_text are shared with solve_quad and must be set before
        ' each call; strip is False for the first call and True for the second.
        strip = False
        rect = True
        ' Operating line y = s·x + b, with s = R/(R+1) and b = tops_text/(R+1), is set equal to
        ' the curve y = αx/(1+(α-1)x). This gives A1·x² + B1·x + C1 = 0. Example: R 2, tops 0.9, α
        ' 2.5 give s 0.6667, b 0.3, A1 1.0, B1 -1.3833, C1 0.3.
        s = (CDbl(Me.R_flux.Text) / (CDbl(Me.R_flux.Text) + 1))
        b = (CDbl(Me.tops_text.Text) / (CDbl(Me.R_flux.Text) + 1))
        A1 = s * (CDbl(Me.Rel_vol.Text) - 1)
        B1 = s + b * (CDbl(Me.Rel_vol.Text) - 1) - CDbl(Me.Rel_vol.Text)
        C1 = b
        fact_ass = Me.Rel_vol.Text
        wrong_text = "Rectifying section"

        Call solve_quad()

        ' num_stages is filled by solve_quad and formatted with strunit_set.
        Me.Rect_num.Text = Format(num_stages, strunit_set)
        ' Slope and intercept of the stripping line come from R_flux, f_text, tops_text and
        ' bots_text; the same quadratic is then built with rel_strip as α.
        s = (CDbl(Me.R_flux.Text) * CDbl(Me.f_text.Text) + CDbl(Me.tops_text.Text) - (CDbl(Me.R_flux.Text) + 1) * CDbl(Me.bots_text.Text)) / ((CDbl(Me.R_flux.Text) + 1) * (CDbl(Me.f_text.Text) - CDbl(Me.bots_text.Text)))
        b = (CDbl(Me.f_text.Text) - CDbl(Me.tops_text.Text)) * CDbl(Me.bots_text.Text) / ((CDbl(Me.R_flux.Text) + 1) * (CDbl(Me.f_text.Text) - CDbl(Me.bots_text.Text)))
        A1 = s * (CDbl(Me.rel_strip.Text) - 1)
        B1 = s + b * (CDbl(Me.rel_strip.Text) - 1) - CDbl(Me.rel_strip.Text)
        C1 = b
        strip = True
        fact_ass = CDbl(Me.rel_strip.Text)
        wrong_text = "Stripping section"
        Call solve_quad()
        Me.strip_num.Text = Format(num_stages, strunit_set)
' CDbl throws on non-numeric text, which lands here; error_pro also runs after normal completion.
eee:
        error_pro()

    End Sub

End Class
