<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmunitset
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnok As System.Windows.Forms.Button
    Friend WithEvents lblunitset As System.Windows.Forms.Label
    Friend WithEvents chkscinotation As System.Windows.Forms.CheckBox
    Friend WithEvents numdecplaces As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbdecplaces As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents cmbunitset As System.Windows.Forms.ComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnok = New System.Windows.Forms.Button()
        Me.lblunitset = New System.Windows.Forms.Label()
        Me.cmbunitset = New System.Windows.Forms.ComboBox()
        Me.chkscinotation = New System.Windows.Forms.CheckBox()
        Me.numdecplaces = New System.Windows.Forms.NumericUpDown()
        Me.lbdecplaces = New System.Windows.Forms.Label()
        CType(Me.numdecplaces, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(86, 213)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(106, 28)
        Me.btnok.TabIndex = 0
        Me.btnok.Text = "&Ok"
        '
        'lblunitset
        '
        Me.lblunitset.Location = New System.Drawing.Point(10, 18)
        Me.lblunitset.Name = "lblunitset"
        Me.lblunitset.Size = New System.Drawing.Size(289, 47)
        Me.lblunitset.TabIndex = 2
        Me.lblunitset.Text = "Select the required decimal places from the list box:"
        '
        'cmbunitset
        '
        Me.cmbunitset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbunitset.Enabled = False
        Me.cmbunitset.Items.AddRange(New Object() {"0.0", "0.00", "0.000", "0.0000", "0.00000", "0.000000", "0.0000000", "0.00000000", "0.000000000", "0.0000000000", "0.00000000000"})
        Me.cmbunitset.Location = New System.Drawing.Point(14, 172)
        Me.cmbunitset.Name = "cmbunitset"
        Me.cmbunitset.Size = New System.Drawing.Size(250, 24)
        Me.cmbunitset.TabIndex = 3
        Me.cmbunitset.Visible = False
        '
        'chkscinotation
        '
        Me.chkscinotation.AutoSize = True
        Me.chkscinotation.Location = New System.Drawing.Point(16, 134)
        Me.chkscinotation.Name = "chkscinotation"
        Me.chkscinotation.Size = New System.Drawing.Size(272, 21)
        Me.chkscinotation.TabIndex = 4
        Me.chkscinotation.Text = "Display answers in scientitfic notation?"
        Me.chkscinotation.UseVisualStyleBackColor = True
        '
        'numdecplaces
        '
        Me.numdecplaces.Location = New System.Drawing.Point(109, 104)
        Me.numdecplaces.Name = "numdecplaces"
        Me.numdecplaces.Size = New System.Drawing.Size(57, 22)
        Me.numdecplaces.TabIndex = 5
        '
        'lbdecplaces
        '
        Me.lbdecplaces.AutoSize = True
        Me.lbdecplaces.Location = New System.Drawing.Point(10, 65)
        Me.lbdecplaces.Name = "lbdecplaces"
        Me.lbdecplaces.Size = New System.Drawing.Size(235, 17)
        Me.lbdecplaces.TabIndex = 6
        Me.lbdecplaces.Text = "Enter the number of decimal places."
        '
        'frmunitset
        '
        Me.AcceptButton = Me.btnok
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(325, 313)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbdecplaces)
        Me.Controls.Add(Me.numdecplaces)
        Me.Controls.Add(Me.chkscinotation)
        Me.Controls.Add(Me.cmbunitset)
        Me.Controls.Add(Me.lblunitset)
        Me.Controls.Add(Me.btnok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmunitset"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Unit Set"
        CType(Me.numdecplaces, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
