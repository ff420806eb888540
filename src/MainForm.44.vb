Partial Public Class MainForm
    Private mDrawRect As Boolean
    Private mPicBoxMouseDownFlag As Boolean
    Private mblnDragOKFlag As Boolean
    Private mblnCheckDragFlag As Boolean
    Private mMouseIsOnRectTopLeftFlag As Boolean
    Private mMouseIsOnRectTopFlag As Boolean
    Private mMouseIsOnRectTopRightFlag As Boolean
    Private mMouseIsOnRectRightFlag As Boolean
    Private mMouseIsOnRectBottomRightFlag As Boolean
    Private mMouseIsOnRectBottomFlag As Boolean
    Private mMouseIsOnRectBottomLeftFlag As Boolean
    Private mMouseIsOnRectLeftFlag As Boolean
    Private mPicBoxMouseMovedFlag As Boolean
    Private mblnResizingPicBoxFlag As Boolean
    Private mMousePointMove As Point
    Private mMousePointDown As Point
    Private mMousePointUp As Point
    Private mMousePointDownScrCo As Point
    Private mPicBoxOldHeight As Integer
    Private mPicBoxOldWidth As Integer
    Private mPicBoxTopWhenMouseDown As Integer
    Private mPicBoxLeftWhenMouseDown As Integer
    Private mPicBoxTopWhenMouseDownSC As Integer
    Private mPicBoxLeftWhenMouseDownSC As Integer
    Private cltrflowmetercounter As Integer
    Private cltrvesselcounter As Integer
    Private clt2waycounter As Integer
    Private cltr3waycounter As Integer
    Private iprocesstime As Double
    Private setdivide As Double
    Private start_time_minute As Integer
    Private setminute As Integer
    Private sethour As Integer
    Private setsecond As Integer
    Private elasped_time As Integer
    Private bstart As Boolean
    Private proddline As Boolean
    Private proddsquare As Boolean
    Private proddcircle As Boolean
    Private proddlines As Boolean
    Private bredraw As Boolean
    Private bselect As Boolean
    Private profirstpoint As Integer
    Private ifirstpointx As Integer
    Private ifirstpointy As Integer
    Private proSelectfirstpoint As Integer
    Private ilabelcounter As Integer
    Private mouseX As Integer
    Private mouseY As Integer
    Private nCurrentPage As Integer
    Private currentfont As Font
    Private currentcolour As Color
    Private arritems As New ArrayList
    Private arrvalues As New ArrayList
    Private arrsavevalues As New ArrayList
    Private arrgraphics As New ArrayList
    Private mnucolouropts As New ArrayList
    Private arrselectgraphics As New ArrayList
    Private arrlabelitems As New ArrayList
    Private stringSeparators() As String = {"|^|"}

    Public Sub showdatacrlt(ByVal sender As Object, ByVal e As MouseEventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub setcomboboxes(ByVal irow As Integer, ByVal icolumn As Integer, ByVal colname As String, ByVal controlname As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub turnonoffitems(ByVal itemname As String, ByVal irow As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Sub drawlines(ByVal item As Object, ByVal e As PaintEventArgs)
        Throw New NotImplementedException()
    End Sub
End Class
