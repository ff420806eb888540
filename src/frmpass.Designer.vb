<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmpass
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnpass As System.Windows.Forms.Button
    Friend WithEvents txtpass As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btncancel As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmpass))
        Me.btnpass = New System.Windows.Forms.Button()
        Me.txtpass = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btncancel = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'btnpass
        '
        Me.btnpass.BackColor = System.Drawing.SystemColors.Control
        Me.btnpass.Location = New System.Drawing.Point(86, 102)
        Me.btnpass.Name = "btnpass"
        Me.btnpass.Size = New System.Drawing.Size(77, 36)
        Me.btnpass.TabIndex = 1
        Me.btnpass.Text = "&Ok"
        Me.btnpass.UseVisualStyleBackColor = False
        '
        'txtpass
        '
        Me.txtpass.Location = New System.Drawing.Point(86, 65)
        Me.txtpass.MaxLength = 1000
        Me.txtpass.Name = "txtpass"
        Me.txtpass.Size = New System.Drawing.Size(192, 22)
        Me.txtpass.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(29, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(317, 37)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Enter your registration number Below:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btncancel
        '
        Me.btncancel.BackColor = System.Drawing.SystemColors.Control
        Me.btncancel.Location = New System.Drawing.Point(192, 102)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(86, 36)
        Me.btncancel.TabIndex = 3
        Me.btncancel.Text = "&Cancel"
        Me.btncancel.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.Items.AddRange(New Object() {"$#VIEW1", "##TESTVIEW2", "#GD$GH#234$", "V$#HGTF#FGT", "WF1#$GHTT23"})
        Me.ComboBox1.Location = New System.Drawing.Point(288, 83)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(67, 24)
        Me.ComboBox1.TabIndex = 4
        Me.ComboBox1.Text = "VIEW1"
        Me.ComboBox1.Visible = False
        '
        'frmpass
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(363, 143)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.btncancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtpass)
        Me.Controls.Add(Me.btnpass)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmpass"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registration Key"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
