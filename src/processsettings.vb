''' <summary>
''' A dialog that edits two user settings: whether a run logs its values, and the path of the log
''' file. Each time the form is shown, the stored settings are copied into the controls. Browse only
''' fills the text box. Closing with OK writes both values back, and any other close leaves the
''' settings as they were.
''' </summary>
Public Class processsettings
    Inherits System.Windows.Forms.Form

    ' The PROSIM settings that each tick of a run reads: whether the grid is logged, and to which file.
    Friend WithEvents chksavefile As New CheckBox
    Friend WithEvents txtfilename As New TextBox
    Friend WithEvents btnbrowse As New Button
    Friend WithEvents btnok As New Button
    Friend WithEvents btncancel As New Button

    Public Sub New()
        Text = "Process Settings"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(430, 110)
        chksavefile.Text = "Save the process values to a log file while running"
        chksavefile.SetBounds(12, 12, 400, 22)
        txtfilename.SetBounds(12, 42, 310, 22)
        btnbrowse.Text = "Browse..."
        btnbrowse.SetBounds(330, 40, 88, 26)
        btnok.Text = "OK"
        ' Setting DialogResult on the buttons closes a form shown with ShowDialog when one of them
        ' is clicked, which then raises FormClosing below.
        btnok.DialogResult = DialogResult.OK
        btnok.SetBounds(236, 76, 88, 26)
        btncancel.Text = "Cancel"
        btncancel.DialogResult = DialogResult.Cancel
        btncancel.SetBounds(330, 76, 88, 26)
        Controls.AddRange(New Control() {chksavefile, txtfilename, btnbrowse, btnok, btncancel})
        AcceptButton = btnok
        CancelButton = btncancel
    End Sub

    ''' <summary>
    ''' The controls are reloaded on every showing, not once in New, so edits left from an earlier
    ''' cancelled showing of the same instance are discarded.
    ''' </summary>
    Private Sub processsettings_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        If Visible Then
            chksavefile.Checked = My.Settings.saveprosimfile
            txtfilename.Text = My.Settings.prosimdatfilename
        End If
    End Sub

    Private Sub btnbrowse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnbrowse.Click
        Dim sfd As New SaveFileDialog
        sfd.Title = "Process Log File"
        sfd.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
        ' The file may already exist, so no overwrite warning is asked for; nothing is written to
        ' it here.
        sfd.OverwritePrompt = False
        sfd.FileName = txtfilename.Text
        If sfd.ShowDialog() = DialogResult.OK Then txtfilename.Text = sfd.FileName
    End Sub

    Private Sub processsettings_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' OK keeps the choices (for this session, as the line style menus do); the log is appended
        ' to on every tick of a run.
        If DialogResult = DialogResult.OK Then
            My.Settings.saveprosimfile = chksavefile.Checked
            My.Settings.prosimdatfilename = txtfilename.Text
        End If
    End Sub
End Class
