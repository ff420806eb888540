Module mod_common
    Public reg_key As String
    Public reg_num As String
    Public reg_version As String
    Public program_name As String
    Public helpfilename As String
    Public numsr As String
    Public str1 As String
    Public str2 As String
    Public str3 As String
    Public str4 As String
    Public chemchkjk As String
    Public block As String
    Public backup As String
    Public goo As String
    Public cstart As String
    Public crnum As String
    Public installdate As String
    Public strunit_set As String
    Public strhome As String
    Public regdlist As String
    Public regprolist As String
    Public strindex As String
    Public mnuselect_previous As String
    Public program_val As Integer
    Public bol_register As Boolean
    Public bmediaplayer As Boolean
    Public bkeypress As Boolean
    Public gas_con As Boolean
    Public iautostart As Integer
    Public iplaynow As Integer
    Public ihidemenu As Integer
    Public imouseclick As Integer
    Public imousedclick As Integer
    Public iautoadd As Integer
    Public ialsontop As Integer
    Public isurscript As Integer
    Public ichkdrag As Integer
    Public ichksearch As Integer
    Public ichkshortcut As Integer
    Public irvists As Integer
    Public icache As Integer
    Public ioreitmain As Integer
    Public iwebdbclk As Integer
    Public enccoderval As Integer
    Public arrextensions() As String
    Public arrprocolsweb() As String
    Public arrmuslist As New ArrayList
    Public am1_(23) As Double

    Public Sub setup_windows()
        ' The main window opens maximized on the first tab, with the side tree hidden until a tab
        ' fills it.
        With MainForm.DefInstance
            .WindowState = FormWindowState.Maximized
            .treeView1.Visible = False
            .tabmain.SelectedIndex = 0
        End With
    End Sub

    Public Sub cleardisplayres()
        ' Empties the results display of the solvers.
        For Each ctrl As Control In MainForm.DefInstance.SplitContainer7.Panel2.Controls
            If TypeOf ctrl Is Label Then ctrl.Text = ""
        Next
    End Sub

    Public Sub changecolorback()
        ' The colours chosen in the settings dialog; each setting is named after the view it colours.
        With MainForm.DefInstance
            .mnuaudiovideoopts.BackColor = My.Settings.mnuaudiovideoopts
            For Each page As TabPage In .TabControl1.TabPages
                page.BackColor = My.Settings.TabControl1
            Next
            .treenetwork.BackColor = My.Settings.treenetwork
            .lstmusicplay.BackColor = My.Settings.lstmusicplay
            .panel_units.BackColor = My.Settings.panel_units
        End With
    End Sub

    Public Sub changefontsize()
        ' The display font chosen in the settings dialog, on the media views.
        With MainForm.DefInstance
            .lbrip011.Font = My.Settings.lbrip011
            .treenetwork.Font = My.Settings.lbrip011
            .lstmusicplay.Font = My.Settings.lbrip011
            .lstvwburn.Font = My.Settings.lbrip011
            .vwriptrackslist.Font = My.Settings.lbrip011
        End With
    End Sub

    Public Sub launchie(ByVal url As String)
        ' Opens the address in the system's web browser.
        Try
            Dim browser As New ProcessStartInfo
            set_shell_open(browser, url, "")
            System.Diagnostics.Process.Start(browser)
        Catch ex As Exception
            MsgBox("Couldn't open default web browser, directly open your web browser and visit:  " & url, MsgBoxStyle.Information)
        End Try
    End Sub

    Public Sub set_shell_open(ByVal info As ProcessStartInfo, ByVal target As String, ByVal args As String)
        ' Sets info to open a document or an address with the system's handler. Mono's shell execute runs a
        ' document as a program and opens no address: there the desktop's opener (xdg-open) takes it.
        info.FileName = target
        info.Arguments = args
        info.UseShellExecute = True
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' An address without its scheme, which Windows' shell takes as a web address.
            If target.StartsWith("www.") Then target = "http://" & target
            info.FileName = "xdg-open"
            info.Arguments = """" & target.Replace("\", "/") & """"
            info.UseShellExecute = False
        End If
    End Sub

    Public Sub ascii_check()
        ' The refusal shown for a key that is not part of a number. It takes no argument, so the
        ' key itself is not taken back.
        MsgBox("Only numeric values can be entered here.", MsgBoxStyle.Information, program_name)
    End Sub
End Module
