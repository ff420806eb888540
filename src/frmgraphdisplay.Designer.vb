<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmgraphdisplay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmgraphdisplay))
        Me.lbxvaluept = New System.Windows.Forms.Label()
        Me.txtxvaluept = New System.Windows.Forms.TextBox()
        Me.btncancelgraph = New System.Windows.Forms.Button()
        Me.txtyvaluept = New System.Windows.Forms.TextBox()
        Me.lbyvaluept = New System.Windows.Forms.Label()
        Me.btnapplygraph = New System.Windows.Forms.Button()
        Me.Label1graseries = New System.Windows.Forms.Label()
        Me.Label2grachrtarea = New System.Windows.Forms.Label()
        Me.Lb1graseries = New System.Windows.Forms.Label()
        Me.Lb2grachrtarea = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbxvaluept
        '
        Me.lbxvaluept.AutoSize = True
        Me.lbxvaluept.Location = New System.Drawing.Point(16, 11)
        Me.lbxvaluept.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbxvaluept.Name = "lbxvaluept"
        Me.lbxvaluept.Size = New System.Drawing.Size(61, 17)
        Me.lbxvaluept.TabIndex = 0
        Me.lbxvaluept.Text = "X Value "
        '
        'txtxvaluept
        '
        Me.txtxvaluept.Location = New System.Drawing.Point(211, 11)
        Me.txtxvaluept.Margin = New System.Windows.Forms.Padding(4)
        Me.txtxvaluept.Name = "txtxvaluept"
        Me.txtxvaluept.Size = New System.Drawing.Size(132, 22)
        Me.txtxvaluept.TabIndex = 1
        '
        'btncancelgraph
        '
        Me.btncancelgraph.BackColor = System.Drawing.Color.White
        Me.btncancelgraph.Location = New System.Drawing.Point(3, 145)
        Me.btncancelgraph.Margin = New System.Windows.Forms.Padding(4)
        Me.btncancelgraph.Name = "btncancelgraph"
        Me.btncancelgraph.Size = New System.Drawing.Size(125, 28)
        Me.btncancelgraph.TabIndex = 2
        Me.btncancelgraph.Text = "Close/Cancel"
        Me.btncancelgraph.UseVisualStyleBackColor = False
        '
        'txtyvaluept
        '
        Me.txtyvaluept.Location = New System.Drawing.Point(211, 43)
        Me.txtyvaluept.Margin = New System.Windows.Forms.Padding(4)
        Me.txtyvaluept.Name = "txtyvaluept"
        Me.txtyvaluept.Size = New System.Drawing.Size(132, 22)
        Me.txtyvaluept.TabIndex = 4
        '
        'lbyvaluept
        '
        Me.lbyvaluept.AutoSize = True
        Me.lbyvaluept.Location = New System.Drawing.Point(16, 43)
        Me.lbyvaluept.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbyvaluept.Name = "lbyvaluept"
        Me.lbyvaluept.Size = New System.Drawing.Size(57, 17)
        Me.lbyvaluept.TabIndex = 3
        Me.lbyvaluept.Text = "Y Value"
        '
        'btnapplygraph
        '
        Me.btnapplygraph.BackColor = System.Drawing.Color.White
        Me.btnapplygraph.Location = New System.Drawing.Point(164, 145)
        Me.btnapplygraph.Margin = New System.Windows.Forms.Padding(4)
        Me.btnapplygraph.Name = "btnapplygraph"
        Me.btnapplygraph.Size = New System.Drawing.Size(84, 28)
        Me.btnapplygraph.TabIndex = 5
        Me.btnapplygraph.Text = "Apply"
        Me.btnapplygraph.UseVisualStyleBackColor = False
        '
        'Label1graseries
        '
        Me.Label1graseries.AutoSize = True
        Me.Label1graseries.Location = New System.Drawing.Point(16, 86)
        Me.Label1graseries.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1graseries.Name = "Label1graseries"
        Me.Label1graseries.Size = New System.Drawing.Size(56, 17)
        Me.Label1graseries.TabIndex = 6
        Me.Label1graseries.Text = "Series :"
        '
        'Label2grachrtarea
        '
        Me.Label2grachrtarea.AutoSize = True
        Me.Label2grachrtarea.Location = New System.Drawing.Point(16, 113)
        Me.Label2grachrtarea.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2grachrtarea.Name = "Label2grachrtarea"
        Me.Label2grachrtarea.Size = New System.Drawing.Size(84, 17)
        Me.Label2grachrtarea.TabIndex = 7
        Me.Label2grachrtarea.Text = "Chart Area :"
        '
        'Lb1graseries
        '
        Me.Lb1graseries.AutoSize = True
        Me.Lb1graseries.Location = New System.Drawing.Point(207, 86)
        Me.Lb1graseries.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lb1graseries.Name = "Lb1graseries"
        Me.Lb1graseries.Size = New System.Drawing.Size(0, 17)
        Me.Lb1graseries.TabIndex = 8
        '
        'Lb2grachrtarea
        '
        Me.Lb2grachrtarea.AutoSize = True
        Me.Lb2grachrtarea.Location = New System.Drawing.Point(207, 113)
        Me.Lb2grachrtarea.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lb2grachrtarea.Name = "Lb2grachrtarea"
        Me.Lb2grachrtarea.Size = New System.Drawing.Size(0, 17)
        Me.Lb2grachrtarea.TabIndex = 9
        '
        'frmgraphdisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FloralWhite
        Me.ClientSize = New System.Drawing.Size(459, 239)
        Me.Controls.Add(Me.Lb2grachrtarea)
        Me.Controls.Add(Me.Lb1graseries)
        Me.Controls.Add(Me.Label2grachrtarea)
        Me.Controls.Add(Me.Label1graseries)
        Me.Controls.Add(Me.btnapplygraph)
        Me.Controls.Add(Me.txtyvaluept)
        Me.Controls.Add(Me.lbyvaluept)
        Me.Controls.Add(Me.btncancelgraph)
        Me.Controls.Add(Me.txtxvaluept)
        Me.Controls.Add(Me.lbxvaluept)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmgraphdisplay"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Graph Data Point"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbxvaluept As System.Windows.Forms.Label
    Friend WithEvents txtxvaluept As System.Windows.Forms.TextBox
    Friend WithEvents btncancelgraph As System.Windows.Forms.Button
    Friend WithEvents txtyvaluept As System.Windows.Forms.TextBox
    Friend WithEvents lbyvaluept As System.Windows.Forms.Label
    Friend WithEvents btnapplygraph As System.Windows.Forms.Button
    Friend WithEvents Label1graseries As System.Windows.Forms.Label
    Friend WithEvents Label2grachrtarea As System.Windows.Forms.Label
    Friend WithEvents Lb1graseries As System.Windows.Forms.Label
    Friend WithEvents Lb2grachrtarea As System.Windows.Forms.Label

End Class
