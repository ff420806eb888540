Partial Public Class MainForm
    Private MouseDownweb As Boolean
    Private m_point As Boolean
    Private mySelectedNode As System.Windows.Forms.TreeNode
    Private TabTarget As SizeF
    Private m_PanStartPoint As Point
    Private m_X1 As Integer
    Private m_Y1 As Integer
    Private m_X2 As Integer
    Private m_Y2 As Integer
    Private oDeltaX As Integer
    Private oDeltaY As Integer
    Private pro_path As String
    Private sb As System.Text.StringBuilder
    Private Shared m_vb6FormDefInstance As MainForm
    Private Shared m_InitializingDefInstance As Boolean
    Private arrpump As System.Collections.ArrayList

    Public Sub createcontectmnu()
        Throw New NotImplementedException()
    End Sub

    Public Sub displayinstructions(ByVal itab As Integer, ByVal topic As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub setup_sidetree(ByVal itab As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Sub chk_user()
        Throw New NotImplementedException()
    End Sub

    Public Function rtncontrols(ByVal name As String, ByVal tabname As String) As Control()
        Throw New NotImplementedException()
    End Function

    Public Sub process_start(ByVal path As String, ByVal args As String)
        Throw New NotImplementedException()
    End Sub

    Public Function checkformopen(ByVal name As String) As Boolean
        Throw New NotImplementedException()
    End Function
End Class
