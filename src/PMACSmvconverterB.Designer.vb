Partial Class PMACSmvconverterB
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.MVConverterBOutputIDisplay = New System.Windows.Forms.Label
		Me.MVConverterBOutputVDisplay = New System.Windows.Forms.Label
		Me.MVConverterBInputIDisplay = New System.Windows.Forms.Label
		Me.MVConverterBInputVDisplay = New System.Windows.Forms.Label
		Me._MVConverterBStageVoltage_5 = New System.Windows.Forms.Label
		Me._MVConverterBStageVoltage_4 = New System.Windows.Forms.Label
		Me._MVConverterBStageVoltage_3 = New System.Windows.Forms.Label
		Me._MVConverterBStageVoltage_2 = New System.Windows.Forms.Label
		Me._MVConverterBStageVoltage_1 = New System.Windows.Forms.Label
		Me._MVConverterBStageVoltage_0 = New System.Windows.Forms.Label
		Me._Label2_5 = New System.Windows.Forms.Label
		Me._Label2_4 = New System.Windows.Forms.Label
		Me._Label2_3 = New System.Windows.Forms.Label
		Me._Label2_2 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me.ConverterStatus = New System.Windows.Forms.Label
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.MVConverterBStageVoltage = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.MVConverterBStageVoltage, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.MVConverterBOutputIDisplay.BackColor = System.Drawing.Color.Black
		Me.MVConverterBOutputIDisplay.Cursor = System.Windows.Forms.Cursors.Default
		Me.MVConverterBOutputIDisplay.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MVConverterBOutputIDisplay.ForeColor = System.Drawing.Color.Yellow
		Me.MVConverterBOutputIDisplay.Location = New System.Drawing.Point(328, 280)
		Me.MVConverterBOutputIDisplay.Name = "MVConverterBOutputIDisplay"
		Me.MVConverterBOutputIDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MVConverterBOutputIDisplay.Size = New System.Drawing.Size(96, 33)
		Me.MVConverterBOutputIDisplay.TabIndex = 21
		Me.MVConverterBOutputIDisplay.Text = "Label3"
		Me.MVConverterBOutputVDisplay.BackColor = System.Drawing.Color.Black
		Me.MVConverterBOutputVDisplay.Cursor = System.Windows.Forms.Cursors.Default
		Me.MVConverterBOutputVDisplay.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MVConverterBOutputVDisplay.ForeColor = System.Drawing.Color.Yellow
		Me.MVConverterBOutputVDisplay.Location = New System.Drawing.Point(328, 240)
		Me.MVConverterBOutputVDisplay.Name = "MVConverterBOutputVDisplay"
		Me.MVConverterBOutputVDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MVConverterBOutputVDisplay.Size = New System.Drawing.Size(96, 33)
		Me.MVConverterBOutputVDisplay.TabIndex = 20
		Me.MVConverterBOutputVDisplay.Text = "Label3"
		Me.MVConverterBInputIDisplay.BackColor = System.Drawing.Color.Black
		Me.MVConverterBInputIDisplay.Cursor = System.Windows.Forms.Cursors.Default
		Me.MVConverterBInputIDisplay.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MVConverterBInputIDisplay.ForeColor = System.Drawing.Color.Yellow
		Me.MVConverterBInputIDisplay.Location = New System.Drawing.Point(328, 200)
		Me.MVConverterBInputIDisplay.Name = "MVConverterBInputIDisplay"
		Me.MVConverterBInputIDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MVConverterBInputIDisplay.Size = New System.Drawing.Size(96, 33)
		Me.MVConverterBInputIDisplay.TabIndex = 19
		Me.MVConverterBInputIDisplay.Text = "Label3"
		Me.MVConverterBInputVDisplay.BackColor = System.Drawing.Color.Black
		Me.MVConverterBInputVDisplay.Cursor = System.Windows.Forms.Cursors.Default
		Me.MVConverterBInputVDisplay.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MVConverterBInputVDisplay.ForeColor = System.Drawing.Color.Yellow
		Me.MVConverterBInputVDisplay.Location = New System.Drawing.Point(328, 160)
		Me.MVConverterBInputVDisplay.Name = "MVConverterBInputVDisplay"
		Me.MVConverterBInputVDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MVConverterBInputVDisplay.Size = New System.Drawing.Size(89, 33)
		Me.MVConverterBInputVDisplay.TabIndex = 18
		Me.MVConverterBInputVDisplay.Text = "Label3"
		Me._MVConverterBStageVoltage_5.BackColor = System.Drawing.Color.Black
		Me._MVConverterBStageVoltage_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._MVConverterBStageVoltage_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._MVConverterBStageVoltage_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MVConverterBStageVoltage_5.ForeColor = System.Drawing.Color.Red
		Me.MVConverterBStageVoltage.SetIndex(Me._MVConverterBStageVoltage_5, CType(5, Short))
		Me._MVConverterBStageVoltage_5.Location = New System.Drawing.Point(416, 544)
		Me._MVConverterBStageVoltage_5.Name = "_MVConverterBStageVoltage_5"
		Me._MVConverterBStageVoltage_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._MVConverterBStageVoltage_5.Size = New System.Drawing.Size(89, 25)
		Me._MVConverterBStageVoltage_5.TabIndex = 17
		Me._MVConverterBStageVoltage_5.Text = "Label3"
		Me._MVConverterBStageVoltage_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._MVConverterBStageVoltage_4.BackColor = System.Drawing.Color.Black
		Me._MVConverterBStageVoltage_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._MVConverterBStageVoltage_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._MVConverterBStageVoltage_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MVConverterBStageVoltage_4.ForeColor = System.Drawing.Color.Red
		Me.MVConverterBStageVoltage.SetIndex(Me._MVConverterBStageVoltage_4, CType(4, Short))
		Me._MVConverterBStageVoltage_4.Location = New System.Drawing.Point(416, 512)
		Me._MVConverterBStageVoltage_4.Name = "_MVConverterBStageVoltage_4"
		Me._MVConverterBStageVoltage_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._MVConverterBStageVoltage_4.Size = New System.Drawing.Size(89, 25)
		Me._MVConverterBStageVoltage_4.TabIndex = 16
		Me._MVConverterBStageVoltage_4.Text = "Label3"
		Me._MVConverterBStageVoltage_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._MVConverterBStageVoltage_3.BackColor = System.Drawing.Color.Black
		Me._MVConverterBStageVoltage_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._MVConverterBStageVoltage_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._MVConverterBStageVoltage_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MVConverterBStageVoltage_3.ForeColor = System.Drawing.Color.Red
		Me.MVConverterBStageVoltage.SetIndex(Me._MVConverterBStageVoltage_3, CType(3, Short))
		Me._MVConverterBStageVoltage_3.Location = New System.Drawing.Point(416, 480)
		Me._MVConverterBStageVoltage_3.Name = "_MVConverterBStageVoltage_3"
		Me._MVConverterBStageVoltage_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._MVConverterBStageVoltage_3.Size = New System.Drawing.Size(89, 25)
		Me._MVConverterBStageVoltage_3.TabIndex = 15
		Me._MVConverterBStageVoltage_3.Text = "Label3"
		Me._MVConverterBStageVoltage_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._MVConverterBStageVoltage_2.BackColor = System.Drawing.Color.Black
		Me._MVConverterBStageVoltage_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._MVConverterBStageVoltage_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._MVConverterBStageVoltage_2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MVConverterBStageVoltage_2.ForeColor = System.Drawing.Color.Red
		Me.MVConverterBStageVoltage.SetIndex(Me._MVConverterBStageVoltage_2, CType(2, Short))
		Me._MVConverterBStageVoltage_2.Location = New System.Drawing.Point(416, 448)
		Me._MVConverterBStageVoltage_2.Name = "_MVConverterBStageVoltage_2"
		Me._MVConverterBStageVoltage_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._MVConverterBStageVoltage_2.Size = New System.Drawing.Size(89, 25)
		Me._MVConverterBStageVoltage_2.TabIndex = 14
		Me._MVConverterBStageVoltage_2.Text = "Label3"
		Me._MVConverterBStageVoltage_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._MVConverterBStageVoltage_1.BackColor = System.Drawing.Color.Black
		Me._MVConverterBStageVoltage_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._MVConverterBStageVoltage_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._MVConverterBStageVoltage_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MVConverterBStageVoltage_1.ForeColor = System.Drawing.Color.Red
		Me.MVConverterBStageVoltage.SetIndex(Me._MVConverterBStageVoltage_1, CType(1, Short))
		Me._MVConverterBStageVoltage_1.Location = New System.Drawing.Point(416, 416)
		Me._MVConverterBStageVoltage_1.Name = "_MVConverterBStageVoltage_1"
		Me._MVConverterBStageVoltage_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._MVConverterBStageVoltage_1.Size = New System.Drawing.Size(89, 25)
		Me._MVConverterBStageVoltage_1.TabIndex = 13
		Me._MVConverterBStageVoltage_1.Text = "Label3"
		Me._MVConverterBStageVoltage_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._MVConverterBStageVoltage_0.BackColor = System.Drawing.Color.Black
		Me._MVConverterBStageVoltage_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._MVConverterBStageVoltage_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._MVConverterBStageVoltage_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MVConverterBStageVoltage_0.ForeColor = System.Drawing.Color.Red
		Me.MVConverterBStageVoltage.SetIndex(Me._MVConverterBStageVoltage_0, CType(0, Short))
		Me._MVConverterBStageVoltage_0.Location = New System.Drawing.Point(416, 384)
		Me._MVConverterBStageVoltage_0.Name = "_MVConverterBStageVoltage_0"
		Me._MVConverterBStageVoltage_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._MVConverterBStageVoltage_0.Size = New System.Drawing.Size(89, 25)
		Me._MVConverterBStageVoltage_0.TabIndex = 12
		Me._MVConverterBStageVoltage_0.Text = "Label3"
		Me._MVConverterBStageVoltage_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_5.BackColor = System.Drawing.Color.Black
		Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_5.ForeColor = System.Drawing.Color.Cyan
		Me.Label2.SetIndex(Me._Label2_5, CType(5, Short))
		Me._Label2_5.Location = New System.Drawing.Point(256, 544)
		Me._Label2_5.Name = "_Label2_5"
		Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_5.Size = New System.Drawing.Size(121, 25)
		Me._Label2_5.TabIndex = 11
		Me._Label2_5.Text = "Stage 6"
		Me._Label2_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label2_4.BackColor = System.Drawing.Color.Black
		Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_4.ForeColor = System.Drawing.Color.Cyan
		Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
		Me._Label2_4.Location = New System.Drawing.Point(256, 512)
		Me._Label2_4.Name = "_Label2_4"
		Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_4.Size = New System.Drawing.Size(121, 25)
		Me._Label2_4.TabIndex = 10
		Me._Label2_4.Text = "Stage 5"
		Me._Label2_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label2_3.BackColor = System.Drawing.Color.Black
		Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_3.ForeColor = System.Drawing.Color.Cyan
		Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
		Me._Label2_3.Location = New System.Drawing.Point(256, 480)
		Me._Label2_3.Name = "_Label2_3"
		Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_3.Size = New System.Drawing.Size(121, 25)
		Me._Label2_3.TabIndex = 9
		Me._Label2_3.Text = "Stage 4"
		Me._Label2_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label2_2.BackColor = System.Drawing.Color.Black
		Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_2.ForeColor = System.Drawing.Color.Cyan
		Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
		Me._Label2_2.Location = New System.Drawing.Point(256, 448)
		Me._Label2_2.Name = "_Label2_2"
		Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_2.Size = New System.Drawing.Size(121, 25)
		Me._Label2_2.TabIndex = 8
		Me._Label2_2.Text = "Stage 3"
		Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label2_1.BackColor = System.Drawing.Color.Black
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_1.ForeColor = System.Drawing.Color.Cyan
		Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
		Me._Label2_1.Location = New System.Drawing.Point(256, 416)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(121, 25)
		Me._Label2_1.TabIndex = 7
		Me._Label2_1.Text = "Stage 2"
		Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label2_0.BackColor = System.Drawing.Color.Black
		Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_0.ForeColor = System.Drawing.Color.Cyan
		Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
		Me._Label2_0.Location = New System.Drawing.Point(256, 384)
		Me._Label2_0.Name = "_Label2_0"
		Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_0.Size = New System.Drawing.Size(121, 25)
		Me._Label2_0.TabIndex = 6
		Me._Label2_0.Text = "Stage 1"
		Me._Label2_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_4.BackColor = System.Drawing.Color.Black
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_4.ForeColor = System.Drawing.Color.Cyan
		Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
		Me._Label1_4.Location = New System.Drawing.Point(280, 336)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.Size = New System.Drawing.Size(273, 33)
		Me._Label1_4.TabIndex = 5
		Me._Label1_4.Text = "MV Converter B Stage Voltages"
		Me._Label1_3.BackColor = System.Drawing.Color.Black
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.ForeColor = System.Drawing.Color.Yellow
		Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
		Me._Label1_3.Location = New System.Drawing.Point(48, 280)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(273, 33)
		Me._Label1_3.TabIndex = 4
		Me._Label1_3.Text = "MV Converter B Output Current:"
		Me._Label1_2.BackColor = System.Drawing.Color.Black
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_2.ForeColor = System.Drawing.Color.Yellow
		Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
		Me._Label1_2.Location = New System.Drawing.Point(48, 240)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(273, 33)
		Me._Label1_2.TabIndex = 3
		Me._Label1_2.Text = "MV Converter B Output Voltage:"
		Me._Label1_1.BackColor = System.Drawing.Color.Black
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.ForeColor = System.Drawing.Color.Yellow
		Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
		Me._Label1_1.Location = New System.Drawing.Point(48, 200)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(265, 33)
		Me._Label1_1.TabIndex = 2
		Me._Label1_1.Text = "MV Converter B Input Current:"
		Me._Label1_0.BackColor = System.Drawing.Color.Black
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_0.ForeColor = System.Drawing.Color.Yellow
		Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
		Me._Label1_0.Location = New System.Drawing.Point(48, 160)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(265, 33)
		Me._Label1_0.TabIndex = 1
		Me._Label1_0.Text = "MV Converter B Input Voltage:"
		Me.ConverterStatus.BackColor = System.Drawing.Color.Black
		Me.ConverterStatus.Cursor = System.Windows.Forms.Cursors.Default
		Me.ConverterStatus.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ConverterStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.ConverterStatus.Location = New System.Drawing.Point(168, 32)
		Me.ConverterStatus.Name = "ConverterStatus"
		Me.ConverterStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ConverterStatus.Size = New System.Drawing.Size(521, 105)
		Me.ConverterStatus.TabIndex = 0
		Me.ConverterStatus.Text = "Converter B is ON "
		Me.ConverterStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.Black
		Me.ClientSize = New System.Drawing.Size(852, 678)
		Me.Controls.Add(MVConverterBOutputIDisplay)
		Me.Controls.Add(MVConverterBOutputVDisplay)
		Me.Controls.Add(MVConverterBInputIDisplay)
		Me.Controls.Add(MVConverterBInputVDisplay)
		Me.Controls.Add(_MVConverterBStageVoltage_5)
		Me.Controls.Add(_MVConverterBStageVoltage_4)
		Me.Controls.Add(_MVConverterBStageVoltage_3)
		Me.Controls.Add(_MVConverterBStageVoltage_2)
		Me.Controls.Add(_MVConverterBStageVoltage_1)
		Me.Controls.Add(_MVConverterBStageVoltage_0)
		Me.Controls.Add(_Label2_5)
		Me.Controls.Add(_Label2_4)
		Me.Controls.Add(_Label2_3)
		Me.Controls.Add(_Label2_2)
		Me.Controls.Add(_Label2_1)
		Me.Controls.Add(_Label2_0)
		Me.Controls.Add(_Label1_4)
		Me.Controls.Add(_Label1_3)
		Me.Controls.Add(_Label1_2)
		Me.Controls.Add(_Label1_1)
		Me.Controls.Add(_Label1_0)
		Me.Controls.Add(ConverterStatus)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "PMACSmvconverterB"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "PMACS MV Converter B"
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.MVConverterBStageVoltage, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
#End Region 
	Public WithEvents MVConverterBOutputIDisplay As System.Windows.Forms.Label
	Public WithEvents MVConverterBOutputVDisplay As System.Windows.Forms.Label
	Public WithEvents MVConverterBInputIDisplay As System.Windows.Forms.Label
	Public WithEvents MVConverterBInputVDisplay As System.Windows.Forms.Label
	Public WithEvents _MVConverterBStageVoltage_5 As System.Windows.Forms.Label
	Public WithEvents _MVConverterBStageVoltage_4 As System.Windows.Forms.Label
	Public WithEvents _MVConverterBStageVoltage_3 As System.Windows.Forms.Label
	Public WithEvents _MVConverterBStageVoltage_2 As System.Windows.Forms.Label
	Public WithEvents _MVConverterBStageVoltage_1 As System.Windows.Forms.Label
	Public WithEvents _MVConverterBStageVoltage_0 As System.Windows.Forms.Label
	Public WithEvents _Label2_5 As System.Windows.Forms.Label
	Public WithEvents _Label2_4 As System.Windows.Forms.Label
	Public WithEvents _Label2_3 As System.Windows.Forms.Label
	Public WithEvents _Label2_2 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents ConverterStatus As System.Windows.Forms.Label
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents MVConverterBStageVoltage As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
End Class
