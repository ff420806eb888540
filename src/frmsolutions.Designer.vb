<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmsolutions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lab_ans_2 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_3 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_4 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_5 As System.Windows.Forms.Label
    Friend WithEvents btn_sol As System.Windows.Forms.Button
    Friend WithEvents lab_ans_prs_7 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_prs_8 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_prs_9 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_prs_10 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_prs_11 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_prs_12 As System.Windows.Forms.Label
    Public WithEvents lab_ans_1 As System.Windows.Forms.Label
    Public WithEvents lab_solution As System.Windows.Forms.Label
    Friend WithEvents lab_ans_6 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_7 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_prs_13 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmsolutions))
        Me.lab_ans_1 = New System.Windows.Forms.Label()
        Me.lab_ans_2 = New System.Windows.Forms.Label()
        Me.lab_ans_3 = New System.Windows.Forms.Label()
        Me.lab_ans_4 = New System.Windows.Forms.Label()
        Me.lab_ans_5 = New System.Windows.Forms.Label()
        Me.lab_ans_6 = New System.Windows.Forms.Label()
        Me.lab_ans_prs_7 = New System.Windows.Forms.Label()
        Me.lab_ans_prs_8 = New System.Windows.Forms.Label()
        Me.lab_ans_prs_9 = New System.Windows.Forms.Label()
        Me.lab_ans_prs_10 = New System.Windows.Forms.Label()
        Me.btn_sol = New System.Windows.Forms.Button()
        Me.lab_ans_prs_11 = New System.Windows.Forms.Label()
        Me.lab_ans_prs_12 = New System.Windows.Forms.Label()
        Me.lab_solution = New System.Windows.Forms.Label()
        Me.lab_ans_7 = New System.Windows.Forms.Label()
        Me.lab_ans_prs_13 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lab_ans_1
        '
        Me.lab_ans_1.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_1.Location = New System.Drawing.Point(8, 70)
        Me.lab_ans_1.Name = "lab_ans_1"
        Me.lab_ans_1.Size = New System.Drawing.Size(286, 33)
        Me.lab_ans_1.TabIndex = 0
        Me.lab_ans_1.Text = "Label1"
        '
        'lab_ans_2
        '
        Me.lab_ans_2.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_2.Location = New System.Drawing.Point(8, 133)
        Me.lab_ans_2.Name = "lab_ans_2"
        Me.lab_ans_2.Size = New System.Drawing.Size(286, 32)
        Me.lab_ans_2.TabIndex = 1
        Me.lab_ans_2.Text = "Label2"
        '
        'lab_ans_3
        '
        Me.lab_ans_3.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_3.Location = New System.Drawing.Point(8, 189)
        Me.lab_ans_3.Name = "lab_ans_3"
        Me.lab_ans_3.Size = New System.Drawing.Size(286, 33)
        Me.lab_ans_3.TabIndex = 2
        Me.lab_ans_3.Text = "Label3"
        '
        'lab_ans_4
        '
        Me.lab_ans_4.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_4.Location = New System.Drawing.Point(8, 247)
        Me.lab_ans_4.Name = "lab_ans_4"
        Me.lab_ans_4.Size = New System.Drawing.Size(286, 32)
        Me.lab_ans_4.TabIndex = 3
        Me.lab_ans_4.Text = "Label4"
        '
        'lab_ans_5
        '
        Me.lab_ans_5.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_5.Location = New System.Drawing.Point(8, 313)
        Me.lab_ans_5.Name = "lab_ans_5"
        Me.lab_ans_5.Size = New System.Drawing.Size(286, 32)
        Me.lab_ans_5.TabIndex = 4
        Me.lab_ans_5.Text = "Label5"
        '
        'lab_ans_6
        '
        Me.lab_ans_6.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_6.Location = New System.Drawing.Point(8, 384)
        Me.lab_ans_6.Name = "lab_ans_6"
        Me.lab_ans_6.Size = New System.Drawing.Size(286, 33)
        Me.lab_ans_6.TabIndex = 5
        Me.lab_ans_6.Text = "Label6"
        '
        'lab_ans_prs_7
        '
        Me.lab_ans_prs_7.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_7.Location = New System.Drawing.Point(366, 69)
        Me.lab_ans_prs_7.Name = "lab_ans_prs_7"
        Me.lab_ans_prs_7.Size = New System.Drawing.Size(253, 33)
        Me.lab_ans_prs_7.TabIndex = 6
        Me.lab_ans_prs_7.Text = "Label7"
        '
        'lab_ans_prs_8
        '
        Me.lab_ans_prs_8.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_8.Location = New System.Drawing.Point(366, 136)
        Me.lab_ans_prs_8.Name = "lab_ans_prs_8"
        Me.lab_ans_prs_8.Size = New System.Drawing.Size(253, 32)
        Me.lab_ans_prs_8.TabIndex = 7
        Me.lab_ans_prs_8.Text = "Label8"
        '
        'lab_ans_prs_9
        '
        Me.lab_ans_prs_9.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_9.Location = New System.Drawing.Point(366, 193)
        Me.lab_ans_prs_9.Name = "lab_ans_prs_9"
        Me.lab_ans_prs_9.Size = New System.Drawing.Size(253, 32)
        Me.lab_ans_prs_9.TabIndex = 8
        Me.lab_ans_prs_9.Text = "Label9"
        '
        'lab_ans_prs_10
        '
        Me.lab_ans_prs_10.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_10.Location = New System.Drawing.Point(366, 249)
        Me.lab_ans_prs_10.Name = "lab_ans_prs_10"
        Me.lab_ans_prs_10.Size = New System.Drawing.Size(253, 33)
        Me.lab_ans_prs_10.TabIndex = 9
        Me.lab_ans_prs_10.Text = "Label10"
        '
        'btn_sol
        '
        Me.btn_sol.BackColor = System.Drawing.SystemColors.Control
        Me.btn_sol.Location = New System.Drawing.Point(268, 490)
        Me.btn_sol.Name = "btn_sol"
        Me.btn_sol.Size = New System.Drawing.Size(114, 29)
        Me.btn_sol.TabIndex = 10
        Me.btn_sol.Text = "&Okay"
        Me.btn_sol.UseVisualStyleBackColor = False
        '
        'lab_ans_prs_11
        '
        Me.lab_ans_prs_11.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_11.Location = New System.Drawing.Point(366, 312)
        Me.lab_ans_prs_11.Name = "lab_ans_prs_11"
        Me.lab_ans_prs_11.Size = New System.Drawing.Size(253, 32)
        Me.lab_ans_prs_11.TabIndex = 11
        Me.lab_ans_prs_11.Text = "Label11"
        '
        'lab_ans_prs_12
        '
        Me.lab_ans_prs_12.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_12.Location = New System.Drawing.Point(366, 384)
        Me.lab_ans_prs_12.Name = "lab_ans_prs_12"
        Me.lab_ans_prs_12.Size = New System.Drawing.Size(253, 33)
        Me.lab_ans_prs_12.TabIndex = 12
        Me.lab_ans_prs_12.Text = "Label12"
        '
        'lab_solution
        '
        Me.lab_solution.BackColor = System.Drawing.SystemColors.Window
        Me.lab_solution.Location = New System.Drawing.Point(14, 12)
        Me.lab_solution.Name = "lab_solution"
        Me.lab_solution.Size = New System.Drawing.Size(614, 36)
        Me.lab_solution.TabIndex = 13
        Me.lab_solution.Text = "Label1"
        Me.lab_solution.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_ans_7
        '
        Me.lab_ans_7.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_7.Location = New System.Drawing.Point(8, 445)
        Me.lab_ans_7.Name = "lab_ans_7"
        Me.lab_ans_7.Size = New System.Drawing.Size(286, 33)
        Me.lab_ans_7.TabIndex = 14
        Me.lab_ans_7.Text = "Label7"
        '
        'lab_ans_prs_13
        '
        Me.lab_ans_prs_13.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_13.Location = New System.Drawing.Point(366, 445)
        Me.lab_ans_prs_13.Name = "lab_ans_prs_13"
        Me.lab_ans_prs_13.Size = New System.Drawing.Size(253, 33)
        Me.lab_ans_prs_13.TabIndex = 15
        Me.lab_ans_prs_13.Text = "Label12"
        '
        'frmsolutions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(638, 527)
        Me.Controls.Add(Me.lab_ans_prs_13)
        Me.Controls.Add(Me.lab_ans_7)
        Me.Controls.Add(Me.lab_solution)
        Me.Controls.Add(Me.lab_ans_prs_12)
        Me.Controls.Add(Me.lab_ans_prs_11)
        Me.Controls.Add(Me.btn_sol)
        Me.Controls.Add(Me.lab_ans_prs_10)
        Me.Controls.Add(Me.lab_ans_prs_9)
        Me.Controls.Add(Me.lab_ans_prs_8)
        Me.Controls.Add(Me.lab_ans_prs_7)
        Me.Controls.Add(Me.lab_ans_6)
        Me.Controls.Add(Me.lab_ans_5)
        Me.Controls.Add(Me.lab_ans_4)
        Me.Controls.Add(Me.lab_ans_3)
        Me.Controls.Add(Me.lab_ans_2)
        Me.Controls.Add(Me.lab_ans_1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmsolutions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Solutions"
        Me.ResumeLayout(False)

    End Sub
End Class
