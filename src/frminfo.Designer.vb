<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frminfo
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
        Me.SuspendLayout()
        Me.lbcapname = New System.Windows.Forms.Label()
        Me.lbcapname.AutoSize = True
        Me.lbcapname.Location = New System.Drawing.Point(12, 12)
        Me.lbcapname.Name = "lbcapname"
        Me.lbcapname.Text = "Name :"
        Me.lbname = New System.Windows.Forms.Label()
        Me.lbname.AutoSize = True
        Me.lbname.Location = New System.Drawing.Point(100, 12)
        Me.lbname.Name = "lbname"
        Me.lbcaplocation = New System.Windows.Forms.Label()
        Me.lbcaplocation.AutoSize = True
        Me.lbcaplocation.Location = New System.Drawing.Point(12, 38)
        Me.lbcaplocation.Name = "lbcaplocation"
        Me.lbcaplocation.Text = "Location :"
        Me.lblocation = New System.Windows.Forms.Label()
        Me.lblocation.AutoSize = True
        Me.lblocation.Location = New System.Drawing.Point(100, 38)
        Me.lblocation.Name = "lblocation"
        Me.lbcapduration = New System.Windows.Forms.Label()
        Me.lbcapduration.AutoSize = True
        Me.lbcapduration.Location = New System.Drawing.Point(12, 64)
        Me.lbcapduration.Name = "lbcapduration"
        Me.lbcapduration.Text = "Length :"
        Me.lbduration = New System.Windows.Forms.Label()
        Me.lbduration.AutoSize = True
        Me.lbduration.Location = New System.Drawing.Point(100, 64)
        Me.lbduration.Name = "lbduration"
        Me.lbcapposition = New System.Windows.Forms.Label()
        Me.lbcapposition.AutoSize = True
        Me.lbcapposition.Location = New System.Drawing.Point(12, 90)
        Me.lbcapposition.Name = "lbcapposition"
        Me.lbcapposition.Text = "Position :"
        Me.lbposition = New System.Windows.Forms.Label()
        Me.lbposition.AutoSize = True
        Me.lbposition.Location = New System.Drawing.Point(100, 90)
        Me.lbposition.Name = "lbposition"
        Me.lbcapartist = New System.Windows.Forms.Label()
        Me.lbcapartist.AutoSize = True
        Me.lbcapartist.Location = New System.Drawing.Point(12, 116)
        Me.lbcapartist.Name = "lbcapartist"
        Me.lbcapartist.Text = "Artist :"
        Me.lbartist = New System.Windows.Forms.Label()
        Me.lbartist.AutoSize = True
        Me.lbartist.Location = New System.Drawing.Point(100, 116)
        Me.lbartist.Name = "lbartist"
        Me.lbcapalbum = New System.Windows.Forms.Label()
        Me.lbcapalbum.AutoSize = True
        Me.lbcapalbum.Location = New System.Drawing.Point(12, 142)
        Me.lbcapalbum.Name = "lbcapalbum"
        Me.lbcapalbum.Text = "Album :"
        Me.lbalbum = New System.Windows.Forms.Label()
        Me.lbalbum.AutoSize = True
        Me.lbalbum.Location = New System.Drawing.Point(100, 142)
        Me.lbalbum.Name = "lbalbum"
        Me.lbcapgenre = New System.Windows.Forms.Label()
        Me.lbcapgenre.AutoSize = True
        Me.lbcapgenre.Location = New System.Drawing.Point(12, 168)
        Me.lbcapgenre.Name = "lbcapgenre"
        Me.lbcapgenre.Text = "Genre :"
        Me.lbgenre = New System.Windows.Forms.Label()
        Me.lbgenre.AutoSize = True
        Me.lbgenre.Location = New System.Drawing.Point(100, 168)
        Me.lbgenre.Name = "lbgenre"
        Me.lbcapstatus = New System.Windows.Forms.Label()
        Me.lbcapstatus.AutoSize = True
        Me.lbcapstatus.Location = New System.Drawing.Point(12, 194)
        Me.lbcapstatus.Name = "lbcapstatus"
        Me.lbcapstatus.Text = "Status :"
        Me.lbstatus = New System.Windows.Forms.Label()
        Me.lbstatus.AutoSize = True
        Me.lbstatus.Location = New System.Drawing.Point(100, 194)
        Me.lbstatus.Name = "lbstatus"
        Me.btnclose = New System.Windows.Forms.Button()
        Me.btnclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnclose.Location = New System.Drawing.Point(377, 222)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(75, 27)
        Me.btnclose.Text = "Close"
        '
        'frminfo
        '
        Me.CancelButton = Me.btnclose
        Me.ClientSize = New System.Drawing.Size(464, 261)
        Me.Controls.Add(Me.lbcapname)
        Me.Controls.Add(Me.lbname)
        Me.Controls.Add(Me.lbcaplocation)
        Me.Controls.Add(Me.lblocation)
        Me.Controls.Add(Me.lbcapduration)
        Me.Controls.Add(Me.lbduration)
        Me.Controls.Add(Me.lbcapposition)
        Me.Controls.Add(Me.lbposition)
        Me.Controls.Add(Me.lbcapartist)
        Me.Controls.Add(Me.lbartist)
        Me.Controls.Add(Me.lbcapalbum)
        Me.Controls.Add(Me.lbalbum)
        Me.Controls.Add(Me.lbcapgenre)
        Me.Controls.Add(Me.lbgenre)
        Me.Controls.Add(Me.lbcapstatus)
        Me.Controls.Add(Me.lbstatus)
        Me.Controls.Add(Me.btnclose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frminfo"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Media Information"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbcapname As System.Windows.Forms.Label
    Friend WithEvents lbname As System.Windows.Forms.Label
    Friend WithEvents lbcaplocation As System.Windows.Forms.Label
    Friend WithEvents lblocation As System.Windows.Forms.Label
    Friend WithEvents lbcapduration As System.Windows.Forms.Label
    Friend WithEvents lbduration As System.Windows.Forms.Label
    Friend WithEvents lbcapposition As System.Windows.Forms.Label
    Friend WithEvents lbposition As System.Windows.Forms.Label
    Friend WithEvents lbcapartist As System.Windows.Forms.Label
    Friend WithEvents lbartist As System.Windows.Forms.Label
    Friend WithEvents lbcapalbum As System.Windows.Forms.Label
    Friend WithEvents lbalbum As System.Windows.Forms.Label
    Friend WithEvents lbcapgenre As System.Windows.Forms.Label
    Friend WithEvents lbgenre As System.Windows.Forms.Label
    Friend WithEvents lbcapstatus As System.Windows.Forms.Label
    Friend WithEvents lbstatus As System.Windows.Forms.Label
    Friend WithEvents btnclose As System.Windows.Forms.Button
End Class
