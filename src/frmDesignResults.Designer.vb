<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDesignResults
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
    Public WithEvents cmdBack As System.Windows.Forms.Button
    Public WithEvents cmdExit As System.Windows.Forms.Button
    Public WithEvents txtW As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtD As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtG As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents txtP As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents txtID As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents txtOD As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents txtN As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents txtF As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents txtR As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents txtM As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents lblT As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents lblH As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents lblP2 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents lblC As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents lblK As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents lblS As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents lblUCS As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents lblH1 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.txtW = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtD = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtG = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtP = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtOD = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtN = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtF = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtR = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtM = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblT = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblH = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblP2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblC = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblK = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblS = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblUCS = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblH1 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmdBack.Location = New System.Drawing.Point(10, 402)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(113, 33)
        Me.cmdBack.TabIndex = 2
        Me.cmdBack.Text = "< BACK"
        Me.cmdBack.UseVisualStyleBackColor = False
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmdExit.Location = New System.Drawing.Point(693, 402)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(113, 33)
        Me.cmdExit.TabIndex = 3
        Me.cmdExit.Text = "EXIT"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'txtW
        '
        Me.txtW.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtW.Location = New System.Drawing.Point(276, 22)
        Me.txtW.Name = "txtW"
        Me.txtW.Size = New System.Drawing.Size(110, 26)
        Me.txtW.TabIndex = 0
        Me.txtW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(266, 25)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Wire Diameter (Inch):"
        '
        'txtD
        '
        Me.txtD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtD.Location = New System.Drawing.Point(276, 58)
        Me.txtD.Name = "txtD"
        Me.txtD.Size = New System.Drawing.Size(110, 26)
        Me.txtD.TabIndex = 1
        Me.txtD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(266, 25)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Mean Coil Diameter (Inch):"
        '
        'txtG
        '
        Me.txtG.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtG.Location = New System.Drawing.Point(276, 94)
        Me.txtG.Name = "txtG"
        Me.txtG.Size = New System.Drawing.Size(110, 26)
        Me.txtG.TabIndex = 2
        Me.txtG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(266, 25)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Torsional Modulus (PSI):"
        '
        'txtP
        '
        Me.txtP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtP.Location = New System.Drawing.Point(276, 130)
        Me.txtP.Name = "txtP"
        Me.txtP.Size = New System.Drawing.Size(110, 26)
        Me.txtP.TabIndex = 3
        Me.txtP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(266, 25)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Load at Solid Height (Lbs):"
        '
        'txtID
        '
        Me.txtID.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtID.Location = New System.Drawing.Point(276, 166)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(110, 26)
        Me.txtID.TabIndex = 4
        Me.txtID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(6, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(266, 25)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Inside Diameter (Inch):"
        '
        'txtOD
        '
        Me.txtOD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtOD.Location = New System.Drawing.Point(276, 202)
        Me.txtOD.Name = "txtOD"
        Me.txtOD.Size = New System.Drawing.Size(110, 26)
        Me.txtOD.TabIndex = 5
        Me.txtOD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 204)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(266, 25)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Outside Diameter (Inch):"
        '
        'txtN
        '
        Me.txtN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtN.Location = New System.Drawing.Point(276, 238)
        Me.txtN.Name = "txtN"
        Me.txtN.Size = New System.Drawing.Size(110, 26)
        Me.txtN.TabIndex = 6
        Me.txtN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(6, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(266, 25)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Active Coils:"
        '
        'txtF
        '
        Me.txtF.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtF.Location = New System.Drawing.Point(276, 274)
        Me.txtF.Name = "txtF"
        Me.txtF.Size = New System.Drawing.Size(110, 26)
        Me.txtF.TabIndex = 7
        Me.txtF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(6, 276)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(266, 25)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Free Length (Inch):"
        '
        'txtR
        '
        Me.txtR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtR.Location = New System.Drawing.Point(276, 310)
        Me.txtR.Name = "txtR"
        Me.txtR.Size = New System.Drawing.Size(110, 26)
        Me.txtR.TabIndex = 8
        Me.txtR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 312)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(266, 25)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Rate (Lbs/Inch):"
        '
        'txtM
        '
        Me.txtM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtM.Location = New System.Drawing.Point(276, 346)
        Me.txtM.Name = "txtM"
        Me.txtM.Size = New System.Drawing.Size(110, 26)
        Me.txtM.TabIndex = 9
        Me.txtM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(6, 348)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(266, 25)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Deflection to Solid (Inch):"
        '
        'lblT
        '
        Me.lblT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblT.Location = New System.Drawing.Point(276, 22)
        Me.lblT.Name = "lblT"
        Me.lblT.Size = New System.Drawing.Size(110, 26)
        Me.lblT.TabIndex = 0
        Me.lblT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(6, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(266, 25)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "Total Coils:"
        '
        'lblH
        '
        Me.lblH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH.Location = New System.Drawing.Point(276, 58)
        Me.lblH.Name = "lblH"
        Me.lblH.Size = New System.Drawing.Size(110, 26)
        Me.lblH.TabIndex = 1
        Me.lblH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(6, 60)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(266, 25)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "Solid Height (Inch):"
        '
        'lblP2
        '
        Me.lblP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblP2.Location = New System.Drawing.Point(276, 94)
        Me.lblP2.Name = "lblP2"
        Me.lblP2.Size = New System.Drawing.Size(110, 26)
        Me.lblP2.TabIndex = 2
        Me.lblP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(266, 25)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Pitch (Inch):"
        '
        'lblC
        '
        Me.lblC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblC.Location = New System.Drawing.Point(276, 130)
        Me.lblC.Name = "lblC"
        Me.lblC.Size = New System.Drawing.Size(110, 26)
        Me.lblC.TabIndex = 3
        Me.lblC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 132)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(266, 25)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Spring Index:"
        '
        'lblK
        '
        Me.lblK.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblK.Location = New System.Drawing.Point(276, 166)
        Me.lblK.Name = "lblK"
        Me.lblK.Size = New System.Drawing.Size(110, 26)
        Me.lblK.TabIndex = 4
        Me.lblK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(6, 168)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(266, 25)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "Wahl Factor:"
        '
        'lblS
        '
        Me.lblS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblS.Location = New System.Drawing.Point(276, 202)
        Me.lblS.Name = "lblS"
        Me.lblS.Size = New System.Drawing.Size(110, 26)
        Me.lblS.TabIndex = 5
        Me.lblS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(6, 204)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(266, 25)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "Corrected Stress (PSI):"
        '
        'lblUCS
        '
        Me.lblUCS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUCS.Location = New System.Drawing.Point(276, 238)
        Me.lblUCS.Name = "lblUCS"
        Me.lblUCS.Size = New System.Drawing.Size(110, 26)
        Me.lblUCS.TabIndex = 6
        Me.lblUCS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(6, 240)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(266, 25)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "Uncorrected Stress (PSI):"
        '
        'lblH1
        '
        Me.lblH1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH1.Location = New System.Drawing.Point(276, 274)
        Me.lblH1.Name = "lblH1"
        Me.lblH1.Size = New System.Drawing.Size(110, 26)
        Me.lblH1.TabIndex = 7
        Me.lblH1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(6, 276)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(266, 25)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "Helix Angle (Degrees):"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtW)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtD)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtG)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtP)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtID)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtOD)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtN)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtF)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtR)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtM)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(394, 382)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblT)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.lblH)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.lblP2)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.lblC)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.lblK)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.lblS)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.lblUCS)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.lblH1)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.Location = New System.Drawing.Point(412, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(394, 310)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'frmDesignResults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(816, 447)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmdBack)
        Me.Controls.Add(Me.cmdExit)
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDesignResults"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Helical Spring Rev. 7.0"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
