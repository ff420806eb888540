<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmiedialogfavs
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbiefavdisplaybkmks = New System.Windows.Forms.Label()
        Me.txtiedisplaynamefavs = New System.Windows.Forms.TextBox()
        Me.btnsaveiebookmarks = New System.Windows.Forms.Button()
        Me.btncanceliebookmarks = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbiefavdisplaybkmks
        '
        Me.lbiefavdisplaybkmks.AutoSize = True
        Me.lbiefavdisplaybkmks.Location = New System.Drawing.Point(13, 24)
        Me.lbiefavdisplaybkmks.Name = "lbiefavdisplaybkmks"
        Me.lbiefavdisplaybkmks.Size = New System.Drawing.Size(253, 17)
        Me.lbiefavdisplaybkmks.TabIndex = 0
        Me.lbiefavdisplaybkmks.Text = "Enter a Diaplsy Name for IE Bookmark."
        '
        'txtiedisplaynamefavs
        '
        Me.txtiedisplaynamefavs.Location = New System.Drawing.Point(65, 64)
        Me.txtiedisplaynamefavs.Name = "txtiedisplaynamefavs"
        Me.txtiedisplaynamefavs.Size = New System.Drawing.Size(176, 22)
        Me.txtiedisplaynamefavs.TabIndex = 1
        '
        'btnsaveiebookmarks
        '
        Me.btnsaveiebookmarks.Location = New System.Drawing.Point(52, 108)
        Me.btnsaveiebookmarks.Name = "btnsaveiebookmarks"
        Me.btnsaveiebookmarks.Size = New System.Drawing.Size(75, 23)
        Me.btnsaveiebookmarks.TabIndex = 2
        Me.btnsaveiebookmarks.Text = "Save"
        Me.btnsaveiebookmarks.UseVisualStyleBackColor = True
        '
        'btncanceliebookmarks
        '
        Me.btncanceliebookmarks.Location = New System.Drawing.Point(200, 108)
        Me.btncanceliebookmarks.Name = "btncanceliebookmarks"
        Me.btncanceliebookmarks.Size = New System.Drawing.Size(75, 23)
        Me.btncanceliebookmarks.TabIndex = 3
        Me.btncanceliebookmarks.Text = "Cancel"
        Me.btncanceliebookmarks.UseVisualStyleBackColor = True
        '
        'frmiedialogfavs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(347, 192)
        Me.Controls.Add(Me.btncanceliebookmarks)
        Me.Controls.Add(Me.btnsaveiebookmarks)
        Me.Controls.Add(Me.txtiedisplaynamefavs)
        Me.Controls.Add(Me.lbiefavdisplaybkmks)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmiedialogfavs"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "IE Favorites Addition"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbiefavdisplaybkmks As System.Windows.Forms.Label
    Friend WithEvents txtiedisplaynamefavs As System.Windows.Forms.TextBox
    Friend WithEvents btnsaveiebookmarks As System.Windows.Forms.Button
    Friend WithEvents btncanceliebookmarks As System.Windows.Forms.Button
End Class
