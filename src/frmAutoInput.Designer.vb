<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutoInput
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdOk As System.Windows.Forms.Button
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents cmdBack As System.Windows.Forms.Button
	Public WithEvents txtPDesired As System.Windows.Forms.TextBox
	Public WithEvents txtSDesired As System.Windows.Forms.TextBox
	Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
	Public WithEvents lblPDesired As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents lblSDesired As System.Windows.Forms.Label
	Public WithEvents lblInfo1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoInput))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cmdOk = New System.Windows.Forms.Button
		Me.cmdExit = New System.Windows.Forms.Button
		Me.cmdBack = New System.Windows.Forms.Button
		Me.txtPDesired = New System.Windows.Forms.TextBox
		Me.txtSDesired = New System.Windows.Forms.TextBox
		Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog
		Me.lblPDesired = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.lblSDesired = New System.Windows.Forms.Label
		Me.lblInfo1 = New System.Windows.Forms.Label
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmdOk
		'
		Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOk.Location = New System.Drawing.Point(401, 334)
		Me.cmdOk.Name = "cmdOk"
		Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOk.Size = New System.Drawing.Size(97, 33)
		Me.cmdOk.TabIndex = 2
		Me.cmdOk.Text = "OK"
		Me.cmdOk.UseVisualStyleBackColor = False
		'
		'cmdExit
		'
		Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
		Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExit.Location = New System.Drawing.Point(504, 334)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(97, 33)
		Me.cmdExit.TabIndex = 4
		Me.cmdExit.Text = "EXIT"
		Me.cmdExit.UseVisualStyleBackColor = False
		'
		'cmdBack
		'
		Me.cmdBack.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBack.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
		Me.cmdBack.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBack.Location = New System.Drawing.Point(12, 334)
		Me.cmdBack.Name = "cmdBack"
		Me.cmdBack.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBack.Size = New System.Drawing.Size(97, 33)
		Me.cmdBack.TabIndex = 3
		Me.cmdBack.Text = "<  BACK"
		Me.cmdBack.UseVisualStyleBackColor = False
		'
		'txtPDesired
		'
		Me.txtPDesired.AcceptsReturn = True
		Me.txtPDesired.BackColor = System.Drawing.SystemColors.Window
		Me.txtPDesired.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPDesired.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
		Me.txtPDesired.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPDesired.Location = New System.Drawing.Point(413, 102)
		Me.txtPDesired.MaxLength = 0
		Me.txtPDesired.Name = "txtPDesired"
		Me.txtPDesired.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPDesired.Size = New System.Drawing.Size(137, 26)
		Me.txtPDesired.TabIndex = 1
		Me.txtPDesired.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSDesired
		'
		Me.txtSDesired.AcceptsReturn = True
		Me.txtSDesired.BackColor = System.Drawing.SystemColors.Window
		Me.txtSDesired.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSDesired.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
		Me.txtSDesired.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSDesired.Location = New System.Drawing.Point(412, 101)
		Me.txtSDesired.MaxLength = 0
		Me.txtSDesired.Name = "txtSDesired"
		Me.txtSDesired.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSDesired.Size = New System.Drawing.Size(137, 26)
		Me.txtSDesired.TabIndex = 0
		Me.txtSDesired.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblPDesired
		'
		Me.lblPDesired.BackColor = System.Drawing.SystemColors.Control
		Me.lblPDesired.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblPDesired.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
		Me.lblPDesired.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPDesired.Location = New System.Drawing.Point(142, 102)
		Me.lblPDesired.Name = "lblPDesired"
		Me.lblPDesired.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblPDesired.Size = New System.Drawing.Size(265, 25)
		Me.lblPDesired.TabIndex = 8
		Me.lblPDesired.Text = "Desired load at solid height, Lbs  ="
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(7, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(569, 50)
		Me.Label1.TabIndex = 7
		Me.Label1.Text = "It is recommended that the load at solid height be at least 10 % greater than the" & _
			" maximum planned working load."
		'
		'lblSDesired
		'
		Me.lblSDesired.BackColor = System.Drawing.SystemColors.Control
		Me.lblSDesired.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSDesired.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
		Me.lblSDesired.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSDesired.Location = New System.Drawing.Point(64, 103)
		Me.lblSDesired.Name = "lblSDesired"
		Me.lblSDesired.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSDesired.Size = New System.Drawing.Size(337, 25)
		Me.lblSDesired.TabIndex = 6
		Me.lblSDesired.Text = "Maximum allowable corrected stress, PSI  ="
		'
		'lblInfo1
		'
		Me.lblInfo1.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInfo1.Location = New System.Drawing.Point(6, 16)
		Me.lblInfo1.Name = "lblInfo1"
		Me.lblInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo1.Size = New System.Drawing.Size(578, 69)
		Me.lblInfo1.TabIndex = 5
		Me.lblInfo1.Text = "Maximum stress occurs when the spring is loaded to solid height. For information " & _
			"on allowable stress for spring see ""Machinery's Handbook"", Rev.23 (p. 316-329)"
		'
		'OpenFileDialog1
		'
		Me.OpenFileDialog1.FileName = "OpenFileDialog1"
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.lblInfo1)
		Me.GroupBox1.Controls.Add(Me.lblSDesired)
		Me.GroupBox1.Controls.Add(Me.txtSDesired)
		Me.GroupBox1.Location = New System.Drawing.Point(11, 12)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(590, 148)
		Me.GroupBox1.TabIndex = 9
		Me.GroupBox1.TabStop = False
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.Label1)
		Me.GroupBox2.Controls.Add(Me.lblPDesired)
		Me.GroupBox2.Controls.Add(Me.txtPDesired)
		Me.GroupBox2.Location = New System.Drawing.Point(11, 168)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(590, 160)
		Me.GroupBox2.TabIndex = 10
		Me.GroupBox2.TabStop = False
		'
		'frmAutoInput
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(611, 376)
		Me.ControlBox = False
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.cmdOk)
		Me.Controls.Add(Me.cmdExit)
		Me.Controls.Add(Me.cmdBack)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 26)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmAutoInput"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Helical Spring Rev. 7.0"
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.windows.Forms.FolderBrowserDialog
#End Region
End Class
