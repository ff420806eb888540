''' <summary>
''' Help window that, on load, fills its rich text box with the RTF file stored next to the
''' executable.
''' </summary>
Public Class frmDisplayhelp

    Private Sub frmDisplayhelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim stfilepath As String = Application.StartupPath + "\symbolsfile.rtf"
        rchSymboltxt.LoadFile(stfilepath)


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
