<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDisplayhelp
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
        Me.rchSymboltxt = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'rchSymboltxt
        '
        Me.rchSymboltxt.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rchSymboltxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rchSymboltxt.Location = New System.Drawing.Point(0, 0)
        Me.rchSymboltxt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rchSymboltxt.Name = "rchSymboltxt"
        Me.rchSymboltxt.ReadOnly = True
        Me.rchSymboltxt.Size = New System.Drawing.Size(749, 444)
        Me.rchSymboltxt.TabIndex = 27
        Me.rchSymboltxt.Text = ""
        '
        'frmDisplayhelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(749, 444)
        Me.Controls.Add(Me.rchSymboltxt)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDisplayhelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Symbols Display"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rchSymboltxt As System.Windows.Forms.RichTextBox
End Class
