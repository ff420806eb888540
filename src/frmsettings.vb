''' <summary>
''' Settings dialog that loads shared option values and registry data into its controls, and on Save
''' writes each choice back to the registry key named by reg_key under LocalMachine while updating
''' the same shared variables. Most options are kept as integers, 1 for a checked box and 0 for a
''' clear one. The main form's TopMost is cleared when the dialog loads and set again from ialsontop
''' when it closes, whether Save or Button2 closed it. Colour and font buttons work apart from Save:
''' they write to My.Settings at once and apply the change through changecolorback or
''' changefontsize. Any exception is passed to programissue with the handler's name.
''' </summary>
Public Class frmsettings

    ''' <summary>
    ''' Fills the controls from the shared values. The first exception skips every later step, so
    ''' the controls after it keep their designer state.
    ''' </summary>
    Private Sub frmsettings_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim reg As Microsoft.Win32.RegistryKey = Nothing
        Dim count As Integer
        Dim y As String
        Dim dv As String
        Dim selectedmusi As String = "0"
        Dim fullpath As String
        Dim itm As ListViewItem

        fullpath = ""
        Dim msind As Boolean
        msind = False
        Try

            lviewfiletypes.View = View.Details

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''Get all Values
            ''''''''''''''''''''''''''''''''''''''''Assigment Of Values ''''''''''''''''''
            If iautostart = 1 Then
                autoplayplayer.Checked = True
            Else
                autoplayplayer.Checked = False
            End If


            ' Each playlist name is added, and the one equal to regdlist becomes the selection.
            ' msind records whether any name matched.
            For Each y In arrmuslist
                cmdmusiclistset.Items.Add(y)
                If Not (regdlist <> y) Then

                    cmdmusiclistset.SelectedItem = y
                    msind = True
                End If

            Next

            ' If nothing matched, the first playlist is selected. If there are no playlists, a
            ' placeholder entry is added and selected so the box is never empty.
            If ((msind = False) And (cmdmusiclistset.Items.Count > 0)) Then
                cmdmusiclistset.SelectedIndex = 0
            ElseIf cmdmusiclistset.Items.Count = 0 Then
                cmdmusiclistset.Items.Add("No Playlists Exists")
                cmdmusiclistset.SelectedIndex = 0
            End If


            If iplaynow = 1 Then
                chkfillplaynow.Checked = True

            Else
                chkfillplaynow.Checked = False
            End If

            If ihidemenu = 1 Then
                chkmenuautohide.Checked = True
            Else
                chkmenuautohide.Checked = False

            End If

            If imouseclick = 1 Then
                chkonclick.Checked = True
            Else
                chkonclick.Checked = False

            End If


            If imousedclick = 1 Then
                chkdoubleplay.Checked = True
            Else
                chkdoubleplay.Checked = False

            End If
            If iautoadd = 1 Then
                chkautoadd.Checked = True
            Else
                chkautoadd.Checked = False

            End If

            If ialsontop = 1 Then
                chkontop.Checked = True

            Else
                chkontop.Checked = False
            End If


            ' The main form loses TopMost while this dialog is open. Closing the dialog restores
            ' it from ialsontop, which Save sets from chkontop.
            MainForm.DefInstance.TopMost = False
            'go throug list of extensions
            lviewfiletypes.Items.Clear()
            lviewfiletypes.Refresh()
            ' Each arrextensions entry is a type name with a one-digit flag at the end. For "mp31"
            ' the flag is 1 and the item "mp3" is added checked. For "wav0" the item "wav" is
            ' added clear. A last character that is not a digit makes CInt throw.
            For Each y In arrextensions
                count = CInt(y.Substring(y.Length - 1, 1))
                itm = lviewfiletypes.Items.Add(y.Substring(0, y.Length - 1))

                If count = 1 Then itm.Checked = True Else itm.Checked = False


            Next

            If isurscript = 1 Then
                chksupse.Checked = True
            Else
                chksupse.Checked = False
            End If

            If ichkdrag = 1 Then
                chkdrag.Checked = True
            Else
                chkdrag.Checked = False
            End If

            If ichksearch = 1 Then
                chksearch.Checked = True
            Else
                chksearch.Checked = False
            End If


            If ichkshortcut = 1 Then
                chkshortcut.Checked = True
            Else
                chkshortcut.Checked = False
            End If

            ' irvists must lie within the control's Minimum and Maximum, because a Value outside
            ' that range throws and ends the load.
            numrecentvisits.Value = irvists
            ' Only 0, 1 and 2 select a cache radio. Any other value leaves the radios as designed.
            Select Case icache
                Case 0
                    cacherad1.Checked = True
                Case 1
                    cacherad2.Checked = True
                Case 2
                    cacherad3.Checked = True

            End Select
            txthomepage.Text = strhome
            ''''''' assignment of colours

            lbsizefont.Text = My.Settings.lbrip011.Size.ToString
            lbtypefont.Text = My.Settings.lbrip011.Name.ToString

            lbmenuscolor.BackColor = My.Settings.mnuaudiovideoopts
            lbtabbkcolor.BackColor = My.Settings.TabControl1
            lbnetworkcolor.BackColor = My.Settings.treenetwork
            lbmusiccolor.BackColor = My.Settings.lstmusicplay
            forecolourview.BackColor = My.Settings.panel_units

            reg = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(reg_key, False)
            ' The notation flag and the decimal places are read back from unitstr: "0.00E+00"
            ' gives 2 places, so a save rebuilds the same unitstr.
            dv = CStr(reg.GetValue("unitstr", "0.0000"))
            ' Everything before the "E" is "0." followed by one zero per decimal place, so 2 is
            ' taken from its length. For the default "0.0000" this gives 6 - 2 = 4 places.
            numdecplaces.Value = dv.Split("E"c)(0).Length - 2
            If dv.Contains("E") Then
                chkscinotation.Checked = True
            Else
                chkscinotation.Checked = False

            End If

            If ioreitmain = 0 Then
                radorienthorz.Checked = True
            Else
                radorientvert.Checked = True
            End If


            If iwebdbclk = 1 Then
                chkwebnodedbclk.Checked = True

            Else
                chkwebnodedbclk.Checked = False
            End If

            ' The key is closed only when the steps above finish without throwing.
            If Not IsNothing(reg) Then reg.Close()

        Catch ex As Exception
            Call programissue(ex.Message.ToString, "frmsettings_Load")

        End Try

    End Sub

    ''' <summary>
    ''' Writes every control to the registry and the shared variables, then closes the dialog. The
    ''' steps that follow the registry writes (setting TopMost, the player's autoStart and the
    ''' layout) change the running program at once. If any step throws, the handler reports it and
    ''' the dialog stays open.
    ''' </summary>
    Private Sub Savesettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim reg As Microsoft.Win32.RegistryKey = Nothing
        Dim i As Integer
        Dim y As String
        Dim val As String = ""
        Dim tmp As String = ""
        Dim count As Integer = 0
        Try
            ' CreateSubKey opens the key for writing, or creates it if it is missing.
            reg = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(reg_key)


            ' When no playlist exists, the placeholder entry is the selected item, so its text is
            ' what gets stored.
            If Not IsNothing(cmdmusiclistset.SelectedItem) Then
                reg.SetValue("deflist", cmdmusiclistset.SelectedItem.ToString)
            Else
                reg.SetValue("deflist", "")
            End If

            ' ptypes is cleared first. When no type is listed it stays empty, while arrextensions
            ' keeps its previous entries.
            reg.SetValue("ptypes", "")

            If lviewfiletypes.Items.Count > 0 Then


                ' Every type is written, with a "1" flag when checked and "0" when not, and a "|"
                ' separator. For mp3 checked and wav not this gives "mp31|wav0|", and the last
                ' "|" is then cut off.
                For i = 0 To lviewfiletypes.Items.Count - 1


                    y = lviewfiletypes.Items(i).Text
                    val = val + y + If(lviewfiletypes.Items(i).Checked, "1|", "0|")

                Next i
                ' At least one item was listed, so val ends with "|". Removing the last character
                ' drops only that separator.
                val = val.Trim()
                val = val.Substring(0, val.Length - 1)

                reg.SetValue("ptypes", val)

                ' arrextensions is replaced by the listed types, so the dialog shows them all again.
                arrextensions = New String() {}

                ' Splitting gives entries such as "mp31" and "wav0", the same name-plus-flag form
                ' the load step reads back.
                arrextensions = val.Split("|"c)

            End If
            'Now do the gui checks
            ''''''booleans are assigned 0 for false or 1 for true

            If chkfillplaynow.Checked Then
                iplaynow = 1
            Else
                iplaynow = 0
            End If

            reg.SetValue("iplaynow", iplaynow)

            If chkmenuautohide.Checked Then
                ihidemenu = 1
            Else
                ihidemenu = 0
            End If

            reg.SetValue("autohidemenu", ihidemenu)


            If chkonclick.Checked Then
                imouseclick = 1
            Else
                imouseclick = 0
            End If

            reg.SetValue("mouseclick", imouseclick)

            If chkdoubleplay.Checked Then
                imousedclick = 1
            Else
                imousedclick = 0
            End If

            reg.SetValue("mousedclick", imousedclick)

            If chkautoadd.Checked Then
                iautoadd = 1
            Else
                iautoadd = 0
            End If

            reg.SetValue("autoadd", iautoadd)

            ' Besides being saved, TopMost and the player's autoStart take effect on the main form
            ' at once.
            If chkontop.Checked Then
                MainForm.DefInstance.TopMost = True
                ialsontop = 1
            Else
                MainForm.DefInstance.TopMost = False
                ialsontop = 0
            End If

            reg.SetValue("alsontop", ialsontop)


            If autoplayplayer.Checked Then
                'codeforautostart
                iautostart = 1
                MainForm.DefInstance.AxWindowsMediaPlayer1.settings.autoStart = True
            Else
                iautostart = 0
                MainForm.DefInstance.AxWindowsMediaPlayer1.settings.autoStart = False
            End If
            reg.SetValue("autostart", iautostart)


            If chksupse.Checked Then
                isurscript = 1
            Else
                isurscript = 0
            End If
            reg.SetValue("surscript", isurscript)


            If chkdrag.Checked Then
                ichkdrag = 1
            Else
                ichkdrag = 0
            End If
            reg.SetValue("chkdrag", ichkdrag)


            If chksearch.Checked Then
                ichksearch = 1
            Else
                ichksearch = 0
            End If

            reg.SetValue("chksearch", ichksearch)

            If chkshortcut.Checked Then
                ichkshortcut = 1
            Else
                ichkshortcut = 0
            End If

            reg.SetValue("chkshortcut", ichkshortcut)

            reg.SetValue("rvisits", numrecentvisits.Value)
            irvists = CInt(numrecentvisits.Value)


            ' These checks run one after another. If no radio is checked, icache keeps its
            ' previous value and that value is saved.
            If cacherad1.Checked Then
                icache = 0
            End If

            If cacherad2.Checked Then
                icache = 1
            End If

            If cacherad3.Checked Then
                icache = 2
            End If
            reg.SetValue("chkcache", icache)

            ' An empty box changes nothing: both the stored homepage and strhome keep their old
            ' values.
            If (txthomepage.Text <> "") Then
                reg.SetValue("homepage", txthomepage.Text)
                strhome = txthomepage.Text

            End If

            ' One zero a decimal place: 2 decimal places give "0.00" or "0.00E+00".
            For count = 1 To CInt(numdecplaces.Value)
                tmp = tmp + "0"
            Next

            If chkscinotation.Checked Then
                strunit_set = "0." + tmp + "E+00"
            Else
                strunit_set = "0." + tmp

            End If
            reg.SetValue("unitstr", strunit_set)
            ' strindex is given the same format string, so the new number format is used without
            ' reading the registry again.
            strindex = strunit_set


            If radorienthorz.Checked Then
                ioreitmain = 0
            End If
            If radorientvert.Checked Then
                ioreitmain = 1
            End If

            reg.SetValue("oreitmain", ioreitmain)

            ' The main form's layout is rebuilt from the chosen orientation, 0 for horizontal and
            ' 1 for vertical.
            MainForm.DefInstance.setlayout(ioreitmain)

            If (chkwebnodedbclk.Checked) Then
                iwebdbclk = 1
            Else
                iwebdbclk = 0
            End If

            reg.SetValue("iwebdbclk", iwebdbclk)

            If Not IsNothing(reg) Then reg.Close()

            ' Closing raises FormClosed, which sets TopMost from the ialsontop value just saved.
            Me.Close()

        Catch ex As Exception
            Call programissue(ex.Message.ToString, "Savesettings_Button1_Click")

        End Try

    End Sub

    ''' <summary>
    ''' Closes without writing anything. Colour and font changes were already saved by their own
    ''' buttons, so they stay.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub frmsettings_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' The main form's TopMost comes back from ialsontop after every close. After Button2 this
        ' is the value from before the dialog opened.
        MainForm.DefInstance.TopMost = (ialsontop = 1)
    End Sub

    ''' <summary>
    ''' Applies the chosen colour to every target whose radio is checked, updating both its preview
    ''' label and My.Settings. The settings are saved straight away, and changecolorback applies
    ''' them without waiting for Save.
    ''' </summary>
    Private Sub btnfontmenucolor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfontmenucolor.Click
        Try
            ' With AnyColor off and SolidColorOnly on, the dialog offers only solid colours.
            ColorDialog1.SolidColorOnly = True
            ColorDialog1.AnyColor = False

            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                If radmenuitems.Checked = True Then
                    lbmenuscolor.BackColor = ColorDialog1.Color
                    My.Settings.mnuaudiovideoopts = ColorDialog1.Color
                End If
                If radtabbackgr.Checked = True Then
                    lbtabbkcolor.BackColor = ColorDialog1.Color
                    My.Settings.TabControl1 = ColorDialog1.Color
                End If

                If ranetworkview.Checked = True Then
                    lbnetworkcolor.BackColor = ColorDialog1.Color
                    My.Settings.treenetwork = ColorDialog1.Color
                End If
                If radmusicview.Checked = True Then
                    lbmusiccolor.BackColor = ColorDialog1.Color
                    My.Settings.lstmusicplay = ColorDialog1.Color
                End If

                If Radforecolour.Checked = True Then
                    forecolourview.BackColor = ColorDialog1.Color
                    My.Settings.panel_units = ColorDialog1.Color
                End If

                My.Settings.Save()
                Call changecolorback()
            End If
        Catch ex As Exception
            Call programissue(ex.Message.ToString, "btnfontmenucolor_Click")

        End Try


    End Sub

    Private Sub btnfontdisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfontdisplay.Click
        Try
            FontDialog1.FontMustExist = True
            ' Font sizes are limited to 6 through 15, and the dialog opens on the font currently
            ' stored.
            FontDialog1.MaxSize = 15
            FontDialog1.MinSize = 6
            FontDialog1.ScriptsOnly = False
            FontDialog1.ShowColor = False
            FontDialog1.ShowApply = True
            FontDialog1.ShowEffects = True
            FontDialog1.ShowHelp = True
            ' This later assignment leaves the Apply button hidden.
            FontDialog1.ShowApply = False
            FontDialog1.Font = My.Settings.lbrip011
            If (FontDialog1.ShowDialog() = DialogResult.OK) Then
                lbsizefont.Text = FontDialog1.Font.Size.ToString
                lbtypefont.Text = FontDialog1.Font.Name.ToString
                ' The chosen font is stored and saved at once, and changefontsize applies it. The
                ' labels show its size and name the same way the load step does.
                My.Settings.lbrip011 = FontDialog1.Font

                My.Settings.Save()
                Call changefontsize()
            End If


        Catch ex As Exception
            Call programissue(ex.Message.ToString, "btnfontdisplay_Click")

        End Try

    End Sub

    ''' <summary>
    ''' Resets the display font to the system default control font. It is saved at once and applied
    ''' through changefontsize.
    ''' </summary>
    Private Sub btneffont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btneffont.Click
        Try
            lbsizefont.Text = Control.DefaultFont.Size.ToString
            lbtypefont.Text = Control.DefaultFont.Name.ToString
            My.Settings.lbrip011 = Control.DefaultFont

            My.Settings.Save()
            Call changefontsize()


        Catch ex As Exception
            Call programissue(ex.Message.ToString, "btneffont_Click")

        End Try

    End Sub

    ''' <summary>
    ''' Sets all five colour targets and their preview labels to the default control back colour.
    ''' This includes panel_units, which the colour button sets through Radforecolour. The settings
    ''' are saved and then applied through changecolorback.
    ''' </summary>
    Private Sub btndefcolour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndefcolour.Click
        Try

            lbmenuscolor.BackColor = Control.DefaultBackColor
            My.Settings.mnuaudiovideoopts = Control.DefaultBackColor

            lbtabbkcolor.BackColor = Control.DefaultBackColor
            My.Settings.TabControl1 = Control.DefaultBackColor

            lbnetworkcolor.BackColor = Control.DefaultBackColor
            My.Settings.treenetwork = Control.DefaultBackColor

            lbmusiccolor.BackColor = Control.DefaultBackColor
            My.Settings.lstmusicplay = Control.DefaultBackColor

            forecolourview.BackColor = Control.DefaultBackColor
            My.Settings.panel_units = Control.DefaultBackColor

            My.Settings.Save()
            Call changecolorback()

        Catch ex As Exception
            Call programissue(ex.Message.ToString, "btndefcolour_Click")
        End Try

    End Sub
End Class
