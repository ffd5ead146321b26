Partial Class PMACSextload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
		Me._Load_48_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Load_48_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_48_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Load_48.SetIndex(Me._Load_48_1, CType(1, Short))
		Me._Load_48_1.Location = New System.Drawing.Point(16, 224)
		Me._Load_48_1.Name = "_Load_48_1"
		Me._Load_48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_48_1.Size = New System.Drawing.Size(33, 33)
		Me._Load_48_1.TabIndex = 293
		Me._Load_48_1.Text = "48V"
		Me._Load_400_1.BackColor = System.Drawing.Color.Transparent
		Me._Load_400_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Load_400_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_400_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Load_400.SetIndex(Me._Load_400_1, CType(1, Short))
		Me._Load_400_1.Location = New System.Drawing.Point(16, 152)
		Me._Load_400_1.Name = "_Load_400_1"
		Me._Load_400_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_400_1.Size = New System.Drawing.Size(40, 25)
		Me._Load_400_1.TabIndex = 292
		Me._Load_400_1.Text = "400V"
		Me._A11_1.BackColor = System.Drawing.Color.Transparent
		Me._A11_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._A11_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._A11_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.A11.SetIndex(Me._A11_1, CType(1, Short))
		Me._A11_1.Location = New System.Drawing.Point(216, 224)
		Me._A11_1.Name = "_A11_1"
		Me._A11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._A11_1.Size = New System.Drawing.Size(25, 25)
		Me._A11_1.TabIndex = 291
		Me._A11_1.Text = "A"
		Me._LoadPrior_1.BackColor = System.Drawing.Color.Transparent
		Me._LoadPrior_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadPrior_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadPrior_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadPrior.SetIndex(Me._LoadPrior_1, CType(1, Short))
		Me._LoadPrior_1.Location = New System.Drawing.Point(88, 288)
		Me._LoadPrior_1.Name = "_LoadPrior_1"
		Me._LoadPrior_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadPrior_1.Size = New System.Drawing.Size(73, 25)
		Me._LoadPrior_1.TabIndex = 290
		Me._LoadPrior_1.Text = "Priority"
		Me._LoadIDLabel400_1.BackColor = System.Drawing.Color.Transparent
		Me._LoadIDLabel400_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadIDLabel400_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadIDLabel400_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel400.SetIndex(Me._LoadIDLabel400_1, CType(1, Short))
		Me._LoadIDLabel400_1.Location = New System.Drawing.Point(16, 48)
		Me._LoadIDLabel400_1.Name = "_LoadIDLabel400_1"
		Me._LoadIDLabel400_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadIDLabel400_1.Size = New System.Drawing.Size(185, 25)
		Me._LoadIDLabel400_1.TabIndex = 289
		Me._LoadIDLabel400_1.Text = "400V Load Desciption/ID"
		Me._LoadIDLabel48_1.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadIDLabel48_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadIDLabel48_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadIDLabel48_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel48.SetIndex(Me._LoadIDLabel48_1, CType(1, Short))
		Me._LoadIDLabel48_1.Location = New System.Drawing.Point(16, 88)
		Me._LoadIDLabel48_1.Name = "_LoadIDLabel48_1"
		Me._LoadIDLabel48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadIDLabel48_1.Size = New System.Drawing.Size(201, 25)
		Me._LoadIDLabel48_1.TabIndex = 288
		Me._LoadIDLabel48_1.Text = "48V Load Description/ID"
		Me._LoadConfig_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadConfig_0.Controls.Add(Me._LoadID48_0)
		Me._LoadConfig_0.Controls.Add(Me._LoadDeadface_48_0)
		Me._LoadConfig_0.Controls.Add(Me._LoadDeadface_400_0)
		Me._LoadConfig_0.Controls.Add(Me._LoadID400_0)
		Me._LoadConfig_0.Controls.Add(Me._LoadClose_0)
		Me._LoadConfig_0.Controls.Add(Me._LoadSend_0)
		Me._LoadConfig_0.Controls.Add(Me._LoadPriority_0)
		Me._LoadConfig_0.Controls.Add(Me._LoadSwitch_48_0)
		Me._LoadConfig_0.Controls.Add(Me._LoadSwitch_400_0)
		Me._LoadConfig_0.Controls.Add(Me._LoadILimit400_0)
		Me._LoadConfig_0.Controls.Add(Me._LoadILimit48_0)
		Me._LoadConfig_0.Controls.Add(Me._LoadIDLabel48_0)
		Me._LoadConfig_0.Controls.Add(Me._LoadIDLabel400_0)
		Me._LoadConfig_0.Controls.Add(Me._LoadPrior_0)
		Me._LoadConfig_0.Controls.Add(Me._A11_0)
		Me._LoadConfig_0.Controls.Add(Me._Load_400_0)
		Me._LoadConfig_0.Controls.Add(Me._Load_48_0)
		Me._LoadConfig_0.Controls.Add(Me._I_limit_0)
		Me._LoadConfig_0.Controls.Add(Me._I_limit1_0)
		Me._LoadConfig_0.Controls.Add(Me._A1_0)
		Me._LoadConfig_0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadConfig_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadConfig.SetIndex(Me._LoadConfig_0, CType(0, Short))
		Me._LoadConfig_0.Location = New System.Drawing.Point(16, 576)
		Me._LoadConfig_0.Name = "_LoadConfig_0"
		Me._LoadConfig_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadConfig_0.Size = New System.Drawing.Size(672, 392)
		Me._LoadConfig_0.TabIndex = 39
		Me._LoadConfig_0.TabStop = False
		Me._LoadConfig_0.Text = "Ext Load 1 Configuration"
		Me._LoadConfig_0.Visible = False
		Me._LoadID48_0.AcceptsReturn = True
		Me._LoadID48_0.AutoSize = False
		Me._LoadID48_0.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID48_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID48_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID48.SetIndex(Me._LoadID48_0, CType(0, Short))
		Me._LoadID48_0.Location = New System.Drawing.Point(232, 96)
		Me._LoadID48_0.MaxLength = 0
		Me._LoadID48_0.Name = "_LoadID48_0"
		Me._LoadID48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID48_0.Size = New System.Drawing.Size(289, 25)
		Me._LoadID48_0.TabIndex = 264
		Me._LoadID48_0.Text = "Text1"
		Me._LoadID48_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadDeadface_48_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadface_48_0.Controls.Add(Me._LoadDeadfaceClose_48_0)
		Me._LoadDeadface_48_0.Controls.Add(Me._LoadDeadfaceOpen_48_0)
		Me._LoadDeadface_48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadface_48_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadDeadface_48.SetIndex(Me._LoadDeadface_48_0, CType(0, Short))
		Me._LoadDeadface_48_0.Location = New System.Drawing.Point(448, 192)
		Me._LoadDeadface_48_0.Name = "_LoadDeadface_48_0"
		Me._LoadDeadface_48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadface_48_0.Size = New System.Drawing.Size(200, 56)
		Me._LoadDeadface_48_0.TabIndex = 259
		Me._LoadDeadface_48_0.TabStop = False
		Me._LoadDeadfaceClose_48_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadfaceClose_48_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceClose_48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceClose_48_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceClose_48.SetIndex(Me._LoadDeadfaceClose_48_0, CType(0, Short))
		Me._LoadDeadfaceClose_48_0.Location = New System.Drawing.Point(16, 16)
		Me._LoadDeadfaceClose_48_0.Name = "_LoadDeadfaceClose_48_0"
		Me._LoadDeadfaceClose_48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceClose_48_0.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceClose_48_0.TabIndex = 262
		Me._LoadDeadfaceClose_48_0.TabStop = True
		Me._LoadDeadfaceClose_48_0.Text = "Deadface Close"
		Me._LoadDeadfaceOpen_48_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadfaceOpen_48_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceOpen_48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceOpen_48_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceOpen_48.SetIndex(Me._LoadDeadfaceOpen_48_0, CType(0, Short))
		Me._LoadDeadfaceOpen_48_0.Location = New System.Drawing.Point(104, 16)
		Me._LoadDeadfaceOpen_48_0.Name = "_LoadDeadfaceOpen_48_0"
		Me._LoadDeadfaceOpen_48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceOpen_48_0.Size = New System.Drawing.Size(88, 32)
		Me._LoadDeadfaceOpen_48_0.TabIndex = 260
		Me._LoadDeadfaceOpen_48_0.TabStop = True
		Me._LoadDeadfaceOpen_48_0.Text = "Deadface Open"
		Me._LoadDeadface_400_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadface_400_0.Controls.Add(Me._LoadDeadfaceClose_400_0)
		Me._LoadDeadface_400_0.Controls.Add(Me._LoadDeadfaceOpen_400_0)
		Me._LoadDeadface_400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadface_400_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadDeadface_400.SetIndex(Me._LoadDeadface_400_0, CType(0, Short))
		Me._LoadDeadface_400_0.Location = New System.Drawing.Point(448, 128)
		Me._LoadDeadface_400_0.Name = "_LoadDeadface_400_0"
		Me._LoadDeadface_400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadface_400_0.Size = New System.Drawing.Size(200, 56)
		Me._LoadDeadface_400_0.TabIndex = 257
		Me._LoadDeadface_400_0.TabStop = False
		Me._LoadDeadfaceClose_400_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadfaceClose_400_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceClose_400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceClose_400_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceClose_400.SetIndex(Me._LoadDeadfaceClose_400_0, CType(0, Short))
		Me._LoadDeadfaceClose_400_0.Location = New System.Drawing.Point(16, 16)
		Me._LoadDeadfaceClose_400_0.Name = "_LoadDeadfaceClose_400_0"
		Me._LoadDeadfaceClose_400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceClose_400_0.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceClose_400_0.TabIndex = 261
		Me._LoadDeadfaceClose_400_0.TabStop = True
		Me._LoadDeadfaceClose_400_0.Text = "Deadface Close"
		Me._LoadDeadfaceOpen_400_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadfaceOpen_400_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceOpen_400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceOpen_400_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceOpen_400.SetIndex(Me._LoadDeadfaceOpen_400_0, CType(0, Short))
		Me._LoadDeadfaceOpen_400_0.Location = New System.Drawing.Point(104, 16)
		Me._LoadDeadfaceOpen_400_0.Name = "_LoadDeadfaceOpen_400_0"
		Me._LoadDeadfaceOpen_400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceOpen_400_0.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceOpen_400_0.TabIndex = 258
		Me._LoadDeadfaceOpen_400_0.TabStop = True
		Me._LoadDeadfaceOpen_400_0.Text = "Deadface Open"
		Me._LoadID400_0.AcceptsReturn = True
		Me._LoadID400_0.AutoSize = False
		Me._LoadID400_0.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID400_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID400_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID400.SetIndex(Me._LoadID400_0, CType(0, Short))
		Me._LoadID400_0.Location = New System.Drawing.Point(232, 56)
		Me._LoadID400_0.MaxLength = 0
		Me._LoadID400_0.Name = "_LoadID400_0"
		Me._LoadID400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID400_0.Size = New System.Drawing.Size(289, 25)
		Me._LoadID400_0.TabIndex = 192
		Me._LoadID400_0.Text = "Text1"
		Me._LoadID400_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadClose_0.BackColor = System.Drawing.SystemColors.Control
		Me._LoadClose_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadClose_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadClose_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadClose.SetIndex(Me._LoadClose_0, CType(0, Short))
		Me._LoadClose_0.Location = New System.Drawing.Point(432, 336)
		Me._LoadClose_0.Name = "_LoadClose_0"
		Me._LoadClose_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadClose_0.Size = New System.Drawing.Size(105, 33)
		Me._LoadClose_0.TabIndex = 58
		Me._LoadClose_0.Text = "Cancel"
		Me._LoadSend_0.BackColor = System.Drawing.SystemColors.Control
		Me._LoadSend_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSend_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSend_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSend.SetIndex(Me._LoadSend_0, CType(0, Short))
		Me._LoadSend_0.Location = New System.Drawing.Point(120, 336)
		Me._LoadSend_0.Name = "_LoadSend_0"
		Me._LoadSend_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSend_0.Size = New System.Drawing.Size(97, 33)
		Me._LoadSend_0.TabIndex = 57
		Me._LoadSend_0.Text = "Send"
		Me._LoadPriority_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadPriority_0.Controls.Add(Me._LoadLow_0)
		Me._LoadPriority_0.Controls.Add(Me._LoadMedium_0)
		Me._LoadPriority_0.Controls.Add(Me._LoadHigh_0)
		Me._LoadPriority_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadPriority_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadPriority.SetIndex(Me._LoadPriority_0, CType(0, Short))
		Me._LoadPriority_0.Location = New System.Drawing.Point(192, 264)
		Me._LoadPriority_0.Name = "_LoadPriority_0"
		Me._LoadPriority_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadPriority_0.Size = New System.Drawing.Size(377, 49)
		Me._LoadPriority_0.TabIndex = 53
		Me._LoadPriority_0.TabStop = False
		Me._LoadLow_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadLow_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadLow_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadLow_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadLow.SetIndex(Me._LoadLow_0, CType(0, Short))
		Me._LoadLow_0.Location = New System.Drawing.Point(256, 16)
		Me._LoadLow_0.Name = "_LoadLow_0"
		Me._LoadLow_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadLow_0.Size = New System.Drawing.Size(65, 25)
		Me._LoadLow_0.TabIndex = 56
		Me._LoadLow_0.TabStop = True
		Me._LoadLow_0.Text = "Low"
		Me._LoadMedium_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadMedium_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadMedium_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadMedium_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadMedium.SetIndex(Me._LoadMedium_0, CType(0, Short))
		Me._LoadMedium_0.Location = New System.Drawing.Point(128, 16)
		Me._LoadMedium_0.Name = "_LoadMedium_0"
		Me._LoadMedium_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadMedium_0.Size = New System.Drawing.Size(89, 25)
		Me._LoadMedium_0.TabIndex = 55
		Me._LoadMedium_0.TabStop = True
		Me._LoadMedium_0.Text = "Medium"
		Me._LoadHigh_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadHigh_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadHigh_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadHigh_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadHigh.SetIndex(Me._LoadHigh_0, CType(0, Short))
		Me._LoadHigh_0.Location = New System.Drawing.Point(16, 16)
		Me._LoadHigh_0.Name = "_LoadHigh_0"
		Me._LoadHigh_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadHigh_0.Size = New System.Drawing.Size(57, 25)
		Me._LoadHigh_0.TabIndex = 54
		Me._LoadHigh_0.TabStop = True
		Me._LoadHigh_0.Text = "High"
		Me._LoadSwitch_48_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadSwitch_48_0.Controls.Add(Me._LoadSwitchOpen_48_0)
		Me._LoadSwitch_48_0.Controls.Add(Me._LoadSwitchClose_48_0)
		Me._LoadSwitch_48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitch_48_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadSwitch_48.SetIndex(Me._LoadSwitch_48_0, CType(0, Short))
		Me._LoadSwitch_48_0.Location = New System.Drawing.Point(248, 192)
		Me._LoadSwitch_48_0.Name = "_LoadSwitch_48_0"
		Me._LoadSwitch_48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitch_48_0.Size = New System.Drawing.Size(192, 56)
		Me._LoadSwitch_48_0.TabIndex = 50
		Me._LoadSwitch_48_0.TabStop = False
		Me._LoadSwitchOpen_48_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadSwitchOpen_48_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchOpen_48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchOpen_48_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchOpen_48.SetIndex(Me._LoadSwitchOpen_48_0, CType(0, Short))
		Me._LoadSwitchOpen_48_0.Location = New System.Drawing.Point(104, 16)
		Me._LoadSwitchOpen_48_0.Name = "_LoadSwitchOpen_48_0"
		Me._LoadSwitchOpen_48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchOpen_48_0.Size = New System.Drawing.Size(64, 32)
		Me._LoadSwitchOpen_48_0.TabIndex = 126
		Me._LoadSwitchOpen_48_0.TabStop = True
		Me._LoadSwitchOpen_48_0.Text = "Switch Open"
		Me._LoadSwitchClose_48_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadSwitchClose_48_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchClose_48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchClose_48_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchClose_48.SetIndex(Me._LoadSwitchClose_48_0, CType(0, Short))
		Me._LoadSwitchClose_48_0.Location = New System.Drawing.Point(16, 16)
		Me._LoadSwitchClose_48_0.Name = "_LoadSwitchClose_48_0"
		Me._LoadSwitchClose_48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchClose_48_0.Size = New System.Drawing.Size(64, 32)
		Me._LoadSwitchClose_48_0.TabIndex = 51
		Me._LoadSwitchClose_48_0.TabStop = True
		Me._LoadSwitchClose_48_0.Text = "Switch Close"
		Me._LoadSwitch_400_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadSwitch_400_0.Controls.Add(Me._LoadSwitchOpen_400_0)
		Me._LoadSwitch_400_0.Controls.Add(Me._LoadSwitchClose_400_0)
		Me._LoadSwitch_400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitch_400_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadSwitch_400.SetIndex(Me._LoadSwitch_400_0, CType(0, Short))
		Me._LoadSwitch_400_0.Location = New System.Drawing.Point(248, 128)
		Me._LoadSwitch_400_0.Name = "_LoadSwitch_400_0"
		Me._LoadSwitch_400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitch_400_0.Size = New System.Drawing.Size(192, 56)
		Me._LoadSwitch_400_0.TabIndex = 48
		Me._LoadSwitch_400_0.TabStop = False
		Me._LoadSwitchOpen_400_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadSwitchOpen_400_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchOpen_400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchOpen_400_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchOpen_400.SetIndex(Me._LoadSwitchOpen_400_0, CType(0, Short))
		Me._LoadSwitchOpen_400_0.Location = New System.Drawing.Point(104, 16)
		Me._LoadSwitchOpen_400_0.Name = "_LoadSwitchOpen_400_0"
		Me._LoadSwitchOpen_400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchOpen_400_0.Size = New System.Drawing.Size(65, 32)
		Me._LoadSwitchOpen_400_0.TabIndex = 125
		Me._LoadSwitchOpen_400_0.TabStop = True
		Me._LoadSwitchOpen_400_0.Text = "Switch Open"
		Me._LoadSwitchClose_400_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadSwitchClose_400_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchClose_400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchClose_400_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchClose_400.SetIndex(Me._LoadSwitchClose_400_0, CType(0, Short))
		Me._LoadSwitchClose_400_0.Location = New System.Drawing.Point(16, 16)
		Me._LoadSwitchClose_400_0.Name = "_LoadSwitchClose_400_0"
		Me._LoadSwitchClose_400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchClose_400_0.Size = New System.Drawing.Size(64, 32)
		Me._LoadSwitchClose_400_0.TabIndex = 49
		Me._LoadSwitchClose_400_0.TabStop = True
		Me._LoadSwitchClose_400_0.Text = "Switch Close"
		Me._LoadILimit400_0.AcceptsReturn = True
		Me._LoadILimit400_0.AutoSize = False
		Me._LoadILimit400_0.BackColor = System.Drawing.SystemColors.Window
		Me._LoadILimit400_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadILimit400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadILimit400_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit400.SetIndex(Me._LoadILimit400_0, CType(0, Short))
		Me._LoadILimit400_0.Location = New System.Drawing.Point(152, 144)
		Me._LoadILimit400_0.MaxLength = 0
		Me._LoadILimit400_0.Name = "_LoadILimit400_0"
		Me._LoadILimit400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadILimit400_0.Size = New System.Drawing.Size(73, 25)
		Me._LoadILimit400_0.TabIndex = 41
		Me._LoadILimit400_0.Text = ""
		Me._LoadILimit400_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadILimit48_0.AcceptsReturn = True
		Me._LoadILimit48_0.AutoSize = False
		Me._LoadILimit48_0.BackColor = System.Drawing.SystemColors.Window
		Me._LoadILimit48_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadILimit48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadILimit48_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit48.SetIndex(Me._LoadILimit48_0, CType(0, Short))
		Me._LoadILimit48_0.Location = New System.Drawing.Point(152, 208)
		Me._LoadILimit48_0.MaxLength = 0
		Me._LoadILimit48_0.Name = "_LoadILimit48_0"
		Me._LoadILimit48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadILimit48_0.Size = New System.Drawing.Size(73, 25)
		Me._LoadILimit48_0.TabIndex = 40
		Me._LoadILimit48_0.Text = ""
		Me._LoadILimit48_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadIDLabel48_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadIDLabel48_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadIDLabel48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadIDLabel48_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel48.SetIndex(Me._LoadIDLabel48_0, CType(0, Short))
		Me._LoadIDLabel48_0.Location = New System.Drawing.Point(32, 96)
		Me._LoadIDLabel48_0.Name = "_LoadIDLabel48_0"
		Me._LoadIDLabel48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadIDLabel48_0.Size = New System.Drawing.Size(201, 25)
		Me._LoadIDLabel48_0.TabIndex = 263
		Me._LoadIDLabel48_0.Text = "48V Load Description/ID"
		Me._LoadIDLabel400_0.BackColor = System.Drawing.Color.Transparent
		Me._LoadIDLabel400_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadIDLabel400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadIDLabel400_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel400.SetIndex(Me._LoadIDLabel400_0, CType(0, Short))
		Me._LoadIDLabel400_0.Location = New System.Drawing.Point(32, 56)
		Me._LoadIDLabel400_0.Name = "_LoadIDLabel400_0"
		Me._LoadIDLabel400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadIDLabel400_0.Size = New System.Drawing.Size(185, 25)
		Me._LoadIDLabel400_0.TabIndex = 191
		Me._LoadIDLabel400_0.Text = "400V Load Desciption/ID"
		Me._LoadPrior_0.BackColor = System.Drawing.Color.Transparent
		Me._LoadPrior_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadPrior_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadPrior_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadPrior.SetIndex(Me._LoadPrior_0, CType(0, Short))
		Me._LoadPrior_0.Location = New System.Drawing.Point(104, 280)
		Me._LoadPrior_0.Name = "_LoadPrior_0"
		Me._LoadPrior_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadPrior_0.Size = New System.Drawing.Size(73, 25)
		Me._LoadPrior_0.TabIndex = 52
		Me._LoadPrior_0.Text = "Priority"
		Me._A11_0.BackColor = System.Drawing.Color.Transparent
		Me._A11_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._A11_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._A11_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.A11.SetIndex(Me._A11_0, CType(0, Short))
		Me._A11_0.Location = New System.Drawing.Point(232, 216)
		Me._A11_0.Name = "_A11_0"
		Me._A11_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._A11_0.Size = New System.Drawing.Size(25, 25)
		Me._A11_0.TabIndex = 47
		Me._A11_0.Text = "A"
		Me._Load_400_0.BackColor = System.Drawing.Color.Transparent
		Me._Load_400_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Load_400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_400_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Load_400.SetIndex(Me._Load_400_0, CType(0, Short))
		Me._Load_400_0.Location = New System.Drawing.Point(32, 152)
		Me._Load_400_0.Name = "_Load_400_0"
		Me._Load_400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_400_0.Size = New System.Drawing.Size(40, 25)
		Me._Load_400_0.TabIndex = 46
		Me._Load_400_0.Text = "400V"
		Me._Load_48_0.BackColor = System.Drawing.Color.Transparent
		Me._Load_48_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Load_48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_48_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Load_48.SetIndex(Me._Load_48_0, CType(0, Short))
		Me._Load_48_0.Location = New System.Drawing.Point(32, 216)
		Me._Load_48_0.Name = "_Load_48_0"
		Me._Load_48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_48_0.Size = New System.Drawing.Size(33, 33)
		Me._Load_48_0.TabIndex = 45
		Me._Load_48_0.Text = "48V"
		Me._I_limit_0.BackColor = System.Drawing.Color.Transparent
		Me._I_limit_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._I_limit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I_limit_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I_limit.SetIndex(Me._I_limit_0, CType(0, Short))
		Me._I_limit_0.Location = New System.Drawing.Point(72, 152)
		Me._I_limit_0.Name = "_I_limit_0"
		Me._I_limit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I_limit_0.Size = New System.Drawing.Size(80, 25)
		Me._I_limit_0.TabIndex = 44
		Me._I_limit_0.Text = "Current limit"
		Me._I_limit1_0.BackColor = System.Drawing.Color.Transparent
		Me._I_limit1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._I_limit1_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I_limit1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I_limit1.SetIndex(Me._I_limit1_0, CType(0, Short))
		Me._I_limit1_0.Location = New System.Drawing.Point(72, 216)
		Me._I_limit1_0.Name = "_I_limit1_0"
		Me._I_limit1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I_limit1_0.Size = New System.Drawing.Size(80, 25)
		Me._I_limit1_0.TabIndex = 43
		Me._I_limit1_0.Text = "Current limit"
		Me._A1_0.BackColor = System.Drawing.Color.Transparent
		Me._A1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._A1_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._A1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.A1.SetIndex(Me._A1_0, CType(0, Short))
		Me._A1_0.Location = New System.Drawing.Point(232, 152)
		Me._A1_0.Name = "_A1_0"
		Me._A1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._A1_0.Size = New System.Drawing.Size(25, 25)
		Me._A1_0.TabIndex = 42
		Me._A1_0.Text = "A"
		Me.GFSet48.BackColor = System.Drawing.SystemColors.Control
		Me.GFSet48.Cursor = System.Windows.Forms.Cursors.Default
		Me.GFSet48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GFSet48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GFSet48.Location = New System.Drawing.Point(600, 536)
		Me.GFSet48.Name = "GFSet48"
		Me.GFSet48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GFSet48.Size = New System.Drawing.Size(88, 25)
		Me.GFSet48.TabIndex = 68
		Me.GFSet48.Text = "GF Setpoint"
		Me.GFSet400.BackColor = System.Drawing.SystemColors.Control
		Me.GFSet400.Cursor = System.Windows.Forms.Cursors.Default
		Me.GFSet400.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GFSet400.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GFSet400.Location = New System.Drawing.Point(608, 200)
		Me.GFSet400.Name = "GFSet400"
		Me.GFSet400.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GFSet400.Size = New System.Drawing.Size(88, 25)
		Me.GFSet400.TabIndex = 67
		Me.GFSet400.Text = "GF Setpoint"
		Me.GFLow400.AcceptsReturn = True
		Me.GFLow400.AutoSize = False
		Me.GFLow400.BackColor = System.Drawing.SystemColors.Window
		Me.GFLow400.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GFLow400.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GFLow400.ForeColor = System.Drawing.SystemColors.WindowText
		Me.GFLow400.Location = New System.Drawing.Point(608, 128)
		Me.GFLow400.MaxLength = 0
		Me.GFLow400.Name = "GFLow400"
		Me.GFLow400.ReadOnly = True
		Me.GFLow400.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GFLow400.Size = New System.Drawing.Size(64, 25)
		Me.GFLow400.TabIndex = 62
		Me.GFLow400.Text = ""
		Me.GFLow400.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.GFHigh400.AcceptsReturn = True
		Me.GFHigh400.AutoSize = False
		Me.GFHigh400.BackColor = System.Drawing.SystemColors.Window
		Me.GFHigh400.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GFHigh400.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GFHigh400.ForeColor = System.Drawing.SystemColors.WindowText
		Me.GFHigh400.Location = New System.Drawing.Point(608, 72)
		Me.GFHigh400.MaxLength = 0
		Me.GFHigh400.Name = "GFHigh400"
		Me.GFHigh400.ReadOnly = True
		Me.GFHigh400.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GFHigh400.Size = New System.Drawing.Size(64, 27)
		Me.GFHigh400.TabIndex = 61
		Me.GFHigh400.Text = ""
		Me.GFHigh400.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.GFLow48.AcceptsReturn = True
		Me.GFLow48.AutoSize = False
		Me.GFLow48.BackColor = System.Drawing.SystemColors.Window
		Me.GFLow48.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GFLow48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GFLow48.ForeColor = System.Drawing.SystemColors.WindowText
		Me.GFLow48.Location = New System.Drawing.Point(608, 472)
		Me.GFLow48.MaxLength = 0
		Me.GFLow48.Name = "GFLow48"
		Me.GFLow48.ReadOnly = True
		Me.GFLow48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GFLow48.Size = New System.Drawing.Size(64, 25)
		Me.GFLow48.TabIndex = 60
		Me.GFLow48.Text = ""
		Me.GFLow48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.GFHigh48.AcceptsReturn = True
		Me.GFHigh48.AutoSize = False
		Me.GFHigh48.BackColor = System.Drawing.SystemColors.Window
		Me.GFHigh48.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GFHigh48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GFHigh48.ForeColor = System.Drawing.SystemColors.WindowText
		Me.GFHigh48.Location = New System.Drawing.Point(608, 416)
	End Sub
#End Region 
End Class
