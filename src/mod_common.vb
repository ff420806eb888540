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
        Throw New NotImplementedException()
    End Sub

    Public Sub cleardisplayres()
        Throw New NotImplementedException()
    End Sub

    Public Sub changecolorback()
        Throw New NotImplementedException()
    End Sub

    Public Sub changefontsize()
        Throw New NotImplementedException()
    End Sub

    Public Sub launchie(ByVal url As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub ascii_check()
        Throw New NotImplementedException()
    End Sub
End Module
