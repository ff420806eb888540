Partial Public Class MainForm
    Private mDrawRectlb As Boolean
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
    Private mnuchemdessturs As New ArrayList

    Public Sub chemsavefile()
        Throw New NotImplementedException()
    End Sub

    Public Sub clearchemdesign()
        Throw New NotImplementedException()
    End Sub

    Public Sub chemdescrlt(ByVal sender As Object, ByVal e As MouseEventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub PicchemdesBox1_Showtext(ByVal sender As Object, ByVal e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub createchemdeslabel(ByVal bopen As Boolean, ByVal parts() As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub drawgrapics(ByVal tabname As String)
        Throw New NotImplementedException()
    End Sub
End Class
