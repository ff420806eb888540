<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmplaylistname
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtplaylistname = New System.Windows.Forms.TextBox()
        Me.btnok = New System.Windows.Forms.Button()
        Me.btncancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "MusicList Name :"
        '
        'txtplaylistname
        '
        Me.txtplaylistname.Location = New System.Drawing.Point(130, 12)
        Me.txtplaylistname.Name = "txtplaylistname"
        Me.txtplaylistname.Size = New System.Drawing.Size(220, 22)
        Me.txtplaylistname.TabIndex = 0
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(194, 48)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(75, 27)
        Me.btnok.TabIndex = 1
        Me.btnok.Text = "Save"
        '
        'btncancel
        '
        Me.btncancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btncancel.Location = New System.Drawing.Point(275, 48)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(75, 27)
        Me.btncancel.TabIndex = 2
        Me.btncancel.Text = "Cancel"
        '
        'frmplaylistname
        '
        Me.AcceptButton = Me.btnok
        Me.CancelButton = Me.btncancel
        Me.ClientSize = New System.Drawing.Size(364, 88)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtplaylistname)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.btncancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmplaylistname"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Save MusicList"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtplaylistname As System.Windows.Forms.TextBox
    Friend WithEvents btnok As System.Windows.Forms.Button
    Friend WithEvents btncancel As System.Windows.Forms.Button
End Class
