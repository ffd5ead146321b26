Partial Class PMACSextload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Me._LoadID400_2.Location = New System.Drawing.Point(208, 56)
		Me._LoadID400_2.MaxLength = 0
		Me._LoadID400_2.Name = "_LoadID400_2"
		Me._LoadID400_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID400_2.Size = New System.Drawing.Size(289, 25)
		Me._LoadID400_2.TabIndex = 305
		Me._LoadID400_2.Text = "Text1"
		Me._LoadID400_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadDeadface_400_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadface_400_2.Controls.Add(_LoadDeadfaceOpen_400_2)
		Me._LoadDeadface_400_2.Controls.Add(_LoadDeadfaceClose_400_2)
		Me._LoadDeadface_400_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadface_400_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadDeadface_400.SetIndex(Me._LoadDeadface_400_2, CType(2, Short))
		Me._LoadDeadface_400_2.Location = New System.Drawing.Point(424, 136)
		Me._LoadDeadface_400_2.Name = "_LoadDeadface_400_2"
		Me._LoadDeadface_400_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadface_400_2.Size = New System.Drawing.Size(216, 56)
		Me._LoadDeadface_400_2.TabIndex = 302
		Me._LoadDeadface_400_2.TabStop = False
		Me._LoadDeadfaceOpen_400_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadfaceOpen_400_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceOpen_400_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceOpen_400_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceOpen_400.SetIndex(Me._LoadDeadfaceOpen_400_2, CType(2, Short))
		Me._LoadDeadfaceOpen_400_2.Location = New System.Drawing.Point(112, 16)
		Me._LoadDeadfaceOpen_400_2.Name = "_LoadDeadfaceOpen_400_2"
		Me._LoadDeadfaceOpen_400_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceOpen_400_2.Size = New System.Drawing.Size(96, 32)
		Me._LoadDeadfaceOpen_400_2.TabIndex = 304
		Me._LoadDeadfaceOpen_400_2.TabStop = True
		Me._LoadDeadfaceOpen_400_2.Text = "Deadface Open"
		Me._LoadDeadfaceClose_400_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadfaceClose_400_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceClose_400_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceClose_400_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceClose_400.SetIndex(Me._LoadDeadfaceClose_400_2, CType(2, Short))
		Me._LoadDeadfaceClose_400_2.Location = New System.Drawing.Point(16, 16)
		Me._LoadDeadfaceClose_400_2.Name = "_LoadDeadfaceClose_400_2"
		Me._LoadDeadfaceClose_400_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceClose_400_2.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceClose_400_2.TabIndex = 303
		Me._LoadDeadfaceClose_400_2.TabStop = True
		Me._LoadDeadfaceClose_400_2.Text = "Deadface Close"
		Me._LoadDeadface_48_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadface_48_2.Controls.Add(_LoadDeadfaceOpen_48_2)
		Me._LoadDeadface_48_2.Controls.Add(_LoadDeadfaceClose_48_2)
		Me._LoadDeadface_48_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadface_48_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadDeadface_48.SetIndex(Me._LoadDeadface_48_2, CType(2, Short))
		Me._LoadDeadface_48_2.Location = New System.Drawing.Point(424, 200)
		Me._LoadDeadface_48_2.Name = "_LoadDeadface_48_2"
		Me._LoadDeadface_48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadface_48_2.Size = New System.Drawing.Size(216, 56)
		Me._LoadDeadface_48_2.TabIndex = 299
		Me._LoadDeadface_48_2.TabStop = False
		Me._LoadDeadfaceOpen_48_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadfaceOpen_48_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceOpen_48_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceOpen_48_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceOpen_48.SetIndex(Me._LoadDeadfaceOpen_48_2, CType(2, Short))
		Me._LoadDeadfaceOpen_48_2.Location = New System.Drawing.Point(112, 16)
		Me._LoadDeadfaceOpen_48_2.Name = "_LoadDeadfaceOpen_48_2"
		Me._LoadDeadfaceOpen_48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceOpen_48_2.Size = New System.Drawing.Size(88, 32)
		Me._LoadDeadfaceOpen_48_2.TabIndex = 301
		Me._LoadDeadfaceOpen_48_2.TabStop = True
		Me._LoadDeadfaceOpen_48_2.Text = "Deadface Open"
		Me._LoadDeadfaceClose_48_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadfaceClose_48_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceClose_48_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceClose_48_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceClose_48.SetIndex(Me._LoadDeadfaceClose_48_2, CType(2, Short))
		Me._LoadDeadfaceClose_48_2.Location = New System.Drawing.Point(16, 16)
		Me._LoadDeadfaceClose_48_2.Name = "_LoadDeadfaceClose_48_2"
		Me._LoadDeadfaceClose_48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceClose_48_2.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceClose_48_2.TabIndex = 300
		Me._LoadDeadfaceClose_48_2.TabStop = True
		Me._LoadDeadfaceClose_48_2.Text = "Deadface Close"
		Me._LoadID48_2.AcceptsReturn = True
		Me._LoadID48_2.AutoSize = False
		Me._LoadID48_2.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID48_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID48_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID48_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID48.SetIndex(Me._LoadID48_2, CType(2, Short))
		Me._LoadID48_2.Location = New System.Drawing.Point(208, 96)
		Me._LoadID48_2.MaxLength = 0
		Me._LoadID48_2.Name = "_LoadID48_2"
		Me._LoadID48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID48_2.Size = New System.Drawing.Size(289, 25)
		Me._LoadID48_2.TabIndex = 298
		Me._LoadID48_2.Text = "Text1"
		Me._LoadID48_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._A1_2.BackColor = System.Drawing.Color.Transparent
		Me._A1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._A1_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._A1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.A1.SetIndex(Me._A1_2, CType(2, Short))
		Me._A1_2.Location = New System.Drawing.Point(208, 160)
		Me._A1_2.Name = "_A1_2"
		Me._A1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._A1_2.Size = New System.Drawing.Size(25, 25)
		Me._A1_2.TabIndex = 328
		Me._A1_2.Text = "A"
		Me._I_limit1_2.BackColor = System.Drawing.Color.Transparent
		Me._I_limit1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._I_limit1_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I_limit1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I_limit1.SetIndex(Me._I_limit1_2, CType(2, Short))
		Me._I_limit1_2.Location = New System.Drawing.Point(48, 224)
		Me._I_limit1_2.Name = "_I_limit1_2"
		Me._I_limit1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I_limit1_2.Size = New System.Drawing.Size(80, 25)
		Me._I_limit1_2.TabIndex = 327
		Me._I_limit1_2.Text = "Current limit"
		Me._I_limit_2.BackColor = System.Drawing.Color.Transparent
		Me._I_limit_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._I_limit_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I_limit_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I_limit.SetIndex(Me._I_limit_2, CType(2, Short))
		Me._I_limit_2.Location = New System.Drawing.Point(48, 160)
		Me._I_limit_2.Name = "_I_limit_2"
		Me._I_limit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I_limit_2.Size = New System.Drawing.Size(80, 25)
		Me._I_limit_2.TabIndex = 326
		Me._I_limit_2.Text = "Current limit"
		Me._Load_48_2.BackColor = System.Drawing.Color.Transparent
		Me._Load_48_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Load_48_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_48_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Load_48.SetIndex(Me._Load_48_2, CType(2, Short))
		Me._Load_48_2.Location = New System.Drawing.Point(8, 224)
		Me._Load_48_2.Name = "_Load_48_2"
		Me._Load_48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_48_2.Size = New System.Drawing.Size(33, 33)
		Me._Load_48_2.TabIndex = 325
		Me._Load_48_2.Text = "48V"
		Me._Load_400_2.BackColor = System.Drawing.Color.Transparent
		Me._Load_400_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Load_400_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_400_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Load_400.SetIndex(Me._Load_400_2, CType(2, Short))
		Me._Load_400_2.Location = New System.Drawing.Point(8, 160)
		Me._Load_400_2.Name = "_Load_400_2"
		Me._Load_400_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_400_2.Size = New System.Drawing.Size(40, 25)
		Me._Load_400_2.TabIndex = 324
		Me._Load_400_2.Text = "400V"
		Me._A11_2.BackColor = System.Drawing.Color.Transparent
		Me._A11_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._A11_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._A11_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.A11.SetIndex(Me._A11_2, CType(2, Short))
		Me._A11_2.Location = New System.Drawing.Point(208, 224)
		Me._A11_2.Name = "_A11_2"
		Me._A11_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._A11_2.Size = New System.Drawing.Size(25, 25)
		Me._A11_2.TabIndex = 323
		Me._A11_2.Text = "A"
		Me._LoadPrior_2.BackColor = System.Drawing.Color.Transparent
		Me._LoadPrior_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadPrior_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadPrior_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadPrior.SetIndex(Me._LoadPrior_2, CType(2, Short))
		Me._LoadPrior_2.Location = New System.Drawing.Point(80, 288)
		Me._LoadPrior_2.Name = "_LoadPrior_2"
		Me._LoadPrior_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadPrior_2.Size = New System.Drawing.Size(73, 25)
		Me._LoadPrior_2.TabIndex = 322
		Me._LoadPrior_2.Text = "Priority"
		Me._LoadIDLabel400_2.BackColor = System.Drawing.Color.Transparent
		Me._LoadIDLabel400_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadIDLabel400_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadIDLabel400_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel400.SetIndex(Me._LoadIDLabel400_2, CType(2, Short))
		Me._LoadIDLabel400_2.Location = New System.Drawing.Point(8, 56)
		Me._LoadIDLabel400_2.Name = "_LoadIDLabel400_2"
		Me._LoadIDLabel400_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadIDLabel400_2.Size = New System.Drawing.Size(185, 25)
		Me._LoadIDLabel400_2.TabIndex = 321
		Me._LoadIDLabel400_2.Text = "400V Load Desciption/ID"
		Me._LoadIDLabel48_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadIDLabel48_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadIDLabel48_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadIDLabel48_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel48.SetIndex(Me._LoadIDLabel48_2, CType(2, Short))
		Me._LoadIDLabel48_2.Location = New System.Drawing.Point(8, 96)
		Me._LoadIDLabel48_2.Name = "_LoadIDLabel48_2"
		Me._LoadIDLabel48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadIDLabel48_2.Size = New System.Drawing.Size(201, 25)
		Me._LoadIDLabel48_2.TabIndex = 320
		Me._LoadIDLabel48_2.Text = "48V Load Description/ID"
		Me._LoadConfig_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadConfig_1.Controls.Add(_LoadILimit48_1)
		Me._LoadConfig_1.Controls.Add(_LoadILimit400_1)
		Me._LoadConfig_1.Controls.Add(_LoadSwitch_400_1)
		Me._LoadConfig_1.Controls.Add(_LoadSwitch_48_1)
		Me._LoadConfig_1.Controls.Add(_LoadPriority_1)
		Me._LoadConfig_1.Controls.Add(_LoadSend_1)
		Me._LoadConfig_1.Controls.Add(_LoadClose_1)
		Me._LoadConfig_1.Controls.Add(_LoadID400_1)
		Me._LoadConfig_1.Controls.Add(_LoadDeadface_400_1)
		Me._LoadConfig_1.Controls.Add(_LoadDeadface_48_1)
		Me._LoadConfig_1.Controls.Add(_LoadID48_1)
		Me._LoadConfig_1.Controls.Add(_A1_1)
		Me._LoadConfig_1.Controls.Add(_I_limit1_1)
		Me._LoadConfig_1.Controls.Add(_I_limit_1)
		Me._LoadConfig_1.Controls.Add(_Load_48_1)
		Me._LoadConfig_1.Controls.Add(_Load_400_1)
		Me._LoadConfig_1.Controls.Add(_A11_1)
		Me._LoadConfig_1.Controls.Add(_LoadPrior_1)
		Me._LoadConfig_1.Controls.Add(_LoadIDLabel400_1)
		Me._LoadConfig_1.Controls.Add(_LoadIDLabel48_1)
		Me._LoadConfig_1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadConfig_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadConfig.SetIndex(Me._LoadConfig_1, CType(1, Short))
		Me._LoadConfig_1.Location = New System.Drawing.Point(16, 576)
		Me._LoadConfig_1.Name = "_LoadConfig_1"
		Me._LoadConfig_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadConfig_1.Size = New System.Drawing.Size(672, 392)
		Me._LoadConfig_1.TabIndex = 265
		Me._LoadConfig_1.TabStop = False
		Me._LoadConfig_1.Text = "Ext Load 2 Configuration"
		Me._LoadConfig_1.Visible = False
		Me._LoadILimit48_1.AcceptsReturn = True
		Me._LoadILimit48_1.AutoSize = False
		Me._LoadILimit48_1.BackColor = System.Drawing.SystemColors.Window
		Me._LoadILimit48_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadILimit48_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadILimit48_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit48.SetIndex(Me._LoadILimit48_1, CType(1, Short))
		Me._LoadILimit48_1.Location = New System.Drawing.Point(136, 216)
		Me._LoadILimit48_1.MaxLength = 0
		Me._LoadILimit48_1.Name = "_LoadILimit48_1"
		Me._LoadILimit48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadILimit48_1.Size = New System.Drawing.Size(73, 25)
		Me._LoadILimit48_1.TabIndex = 287
		Me._LoadILimit48_1.Text = ""
		Me._LoadILimit48_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadILimit400_1.AcceptsReturn = True
		Me._LoadILimit400_1.AutoSize = False
		Me._LoadILimit400_1.BackColor = System.Drawing.SystemColors.Window
		Me._LoadILimit400_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadILimit400_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadILimit400_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit400.SetIndex(Me._LoadILimit400_1, CType(1, Short))
		Me._LoadILimit400_1.Location = New System.Drawing.Point(136, 144)
		Me._LoadILimit400_1.MaxLength = 0
		Me._LoadILimit400_1.Name = "_LoadILimit400_1"
		Me._LoadILimit400_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadILimit400_1.Size = New System.Drawing.Size(72, 25)
		Me._LoadILimit400_1.TabIndex = 286
		Me._LoadILimit400_1.Text = ""
		Me._LoadILimit400_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadSwitch_400_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadSwitch_400_1.Controls.Add(_LoadSwitchClose_400_1)
		Me._LoadSwitch_400_1.Controls.Add(_LoadSwitchOpen_400_1)
		Me._LoadSwitch_400_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitch_400_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadSwitch_400.SetIndex(Me._LoadSwitch_400_1, CType(1, Short))
		Me._LoadSwitch_400_1.Location = New System.Drawing.Point(232, 128)
		Me._LoadSwitch_400_1.Name = "_LoadSwitch_400_1"
		Me._LoadSwitch_400_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitch_400_1.Size = New System.Drawing.Size(184, 56)
		Me._LoadSwitch_400_1.TabIndex = 283
		Me._LoadSwitch_400_1.TabStop = False
		Me._LoadSwitchClose_400_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadSwitchClose_400_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchClose_400_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchClose_400_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchClose_400.SetIndex(Me._LoadSwitchClose_400_1, CType(1, Short))
		Me._LoadSwitchClose_400_1.Location = New System.Drawing.Point(16, 16)
		Me._LoadSwitchClose_400_1.Name = "_LoadSwitchClose_400_1"
		Me._LoadSwitchClose_400_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchClose_400_1.Size = New System.Drawing.Size(64, 32)
		Me._LoadSwitchClose_400_1.TabIndex = 285
		Me._LoadSwitchClose_400_1.TabStop = True
		Me._LoadSwitchClose_400_1.Text = "Switch Close"
		Me._LoadSwitchOpen_400_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadSwitchOpen_400_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchOpen_400_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchOpen_400_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchOpen_400.SetIndex(Me._LoadSwitchOpen_400_1, CType(1, Short))
		Me._LoadSwitchOpen_400_1.Location = New System.Drawing.Point(96, 16)
		Me._LoadSwitchOpen_400_1.Name = "_LoadSwitchOpen_400_1"
		Me._LoadSwitchOpen_400_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchOpen_400_1.Size = New System.Drawing.Size(65, 32)
		Me._LoadSwitchOpen_400_1.TabIndex = 284
		Me._LoadSwitchOpen_400_1.TabStop = True
		Me._LoadSwitchOpen_400_1.Text = "Switch Open"
		Me._LoadSwitch_48_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadSwitch_48_1.Controls.Add(_LoadSwitchClose_48_1)
		Me._LoadSwitch_48_1.Controls.Add(_LoadSwitchOpen_48_1)
		Me._LoadSwitch_48_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitch_48_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadSwitch_48.SetIndex(Me._LoadSwitch_48_1, CType(1, Short))
		Me._LoadSwitch_48_1.Location = New System.Drawing.Point(232, 200)
		Me._LoadSwitch_48_1.Name = "_LoadSwitch_48_1"
		Me._LoadSwitch_48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitch_48_1.Size = New System.Drawing.Size(185, 56)
		Me._LoadSwitch_48_1.TabIndex = 280
		Me._LoadSwitch_48_1.TabStop = False
		Me._LoadSwitchClose_48_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadSwitchClose_48_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchClose_48_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchClose_48_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchClose_48.SetIndex(Me._LoadSwitchClose_48_1, CType(1, Short))
		Me._LoadSwitchClose_48_1.Location = New System.Drawing.Point(16, 16)
		Me._LoadSwitchClose_48_1.Name = "_LoadSwitchClose_48_1"
		Me._LoadSwitchClose_48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchClose_48_1.Size = New System.Drawing.Size(64, 32)
		Me._LoadSwitchClose_48_1.TabIndex = 282
		Me._LoadSwitchClose_48_1.TabStop = True
		Me._LoadSwitchClose_48_1.Text = "Switch Close"
		Me._LoadSwitchOpen_48_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadSwitchOpen_48_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchOpen_48_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchOpen_48_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchOpen_48.SetIndex(Me._LoadSwitchOpen_48_1, CType(1, Short))
		Me._LoadSwitchOpen_48_1.Location = New System.Drawing.Point(96, 16)
		Me._LoadSwitchOpen_48_1.Name = "_LoadSwitchOpen_48_1"
		Me._LoadSwitchOpen_48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchOpen_48_1.Size = New System.Drawing.Size(65, 32)
		Me._LoadSwitchOpen_48_1.TabIndex = 281
		Me._LoadSwitchOpen_48_1.TabStop = True
		Me._LoadSwitchOpen_48_1.Text = "Switch Open"
		Me._LoadPriority_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadPriority_1.Controls.Add(_LoadHigh_1)
		Me._LoadPriority_1.Controls.Add(_LoadMedium_1)
		Me._LoadPriority_1.Controls.Add(_LoadLow_1)
		Me._LoadPriority_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadPriority_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadPriority.SetIndex(Me._LoadPriority_1, CType(1, Short))
		Me._LoadPriority_1.Location = New System.Drawing.Point(176, 272)
		Me._LoadPriority_1.Name = "_LoadPriority_1"
		Me._LoadPriority_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadPriority_1.Size = New System.Drawing.Size(377, 49)
		Me._LoadPriority_1.TabIndex = 276
		Me._LoadPriority_1.TabStop = False
		Me._LoadHigh_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadHigh_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadHigh_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadHigh_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadHigh.SetIndex(Me._LoadHigh_1, CType(1, Short))
		Me._LoadHigh_1.Location = New System.Drawing.Point(16, 16)
		Me._LoadHigh_1.Name = "_LoadHigh_1"
		Me._LoadHigh_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadHigh_1.Size = New System.Drawing.Size(57, 25)
		Me._LoadHigh_1.TabIndex = 279
		Me._LoadHigh_1.TabStop = True
		Me._LoadHigh_1.Text = "High"
		Me._LoadMedium_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadMedium_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadMedium_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadMedium_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadMedium.SetIndex(Me._LoadMedium_1, CType(1, Short))
		Me._LoadMedium_1.Location = New System.Drawing.Point(128, 16)
		Me._LoadMedium_1.Name = "_LoadMedium_1"
		Me._LoadMedium_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadMedium_1.Size = New System.Drawing.Size(89, 25)
		Me._LoadMedium_1.TabIndex = 278
		Me._LoadMedium_1.TabStop = True
		Me._LoadMedium_1.Text = "Medium"
		Me._LoadLow_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadLow_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadLow_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadLow_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadLow.SetIndex(Me._LoadLow_1, CType(1, Short))
		Me._LoadLow_1.Location = New System.Drawing.Point(256, 16)
		Me._LoadLow_1.Name = "_LoadLow_1"
		Me._LoadLow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadLow_1.Size = New System.Drawing.Size(65, 25)
		Me._LoadLow_1.TabIndex = 277
		Me._LoadLow_1.TabStop = True
		Me._LoadLow_1.Text = "Low"
		Me._LoadSend_1.BackColor = System.Drawing.SystemColors.Control
		Me._LoadSend_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSend_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSend_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSend.SetIndex(Me._LoadSend_1, CType(1, Short))
		Me._LoadSend_1.Location = New System.Drawing.Point(168, 344)
		Me._LoadSend_1.Name = "_LoadSend_1"
		Me._LoadSend_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSend_1.Size = New System.Drawing.Size(97, 33)
		Me._LoadSend_1.TabIndex = 275
		Me._LoadSend_1.Text = "Send"
		Me._LoadClose_1.BackColor = System.Drawing.SystemColors.Control
		Me._LoadClose_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadClose_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadClose_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadClose.SetIndex(Me._LoadClose_1, CType(1, Short))
		Me._LoadClose_1.Location = New System.Drawing.Point(416, 344)
		Me._LoadClose_1.Name = "_LoadClose_1"
		Me._LoadClose_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadClose_1.Size = New System.Drawing.Size(105, 33)
		Me._LoadClose_1.TabIndex = 274
		Me._LoadClose_1.Text = "Cancel"
		Me._LoadID400_1.AcceptsReturn = True
		Me._LoadID400_1.AutoSize = False
		Me._LoadID400_1.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID400_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID400_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID400_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID400.SetIndex(Me._LoadID400_1, CType(1, Short))
		Me._LoadID400_1.Location = New System.Drawing.Point(216, 48)
		Me._LoadID400_1.MaxLength = 0
		Me._LoadID400_1.Name = "_LoadID400_1"
		Me._LoadID400_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID400_1.Size = New System.Drawing.Size(289, 25)
		Me._LoadID400_1.TabIndex = 273
		Me._LoadID400_1.Text = "Text1"
		Me._LoadID400_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadDeadface_400_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadface_400_1.Controls.Add(_LoadDeadfaceOpen_400_1)
		Me._LoadDeadface_400_1.Controls.Add(_LoadDeadfaceClose_400_1)
		Me._LoadDeadface_400_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadface_400_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadDeadface_400.SetIndex(Me._LoadDeadface_400_1, CType(1, Short))
		Me._LoadDeadface_400_1.Location = New System.Drawing.Point(432, 128)
		Me._LoadDeadface_400_1.Name = "_LoadDeadface_400_1"
		Me._LoadDeadface_400_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadface_400_1.Size = New System.Drawing.Size(216, 56)
		Me._LoadDeadface_400_1.TabIndex = 270
		Me._LoadDeadface_400_1.TabStop = False
		Me._LoadDeadfaceOpen_400_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadfaceOpen_400_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceOpen_400_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceOpen_400_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceOpen_400.SetIndex(Me._LoadDeadfaceOpen_400_1, CType(1, Short))
		Me._LoadDeadfaceOpen_400_1.Location = New System.Drawing.Point(104, 16)
		Me._LoadDeadfaceOpen_400_1.Name = "_LoadDeadfaceOpen_400_1"
		Me._LoadDeadfaceOpen_400_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceOpen_400_1.Size = New System.Drawing.Size(88, 32)
		Me._LoadDeadfaceOpen_400_1.TabIndex = 272
		Me._LoadDeadfaceOpen_400_1.TabStop = True
		Me._LoadDeadfaceOpen_400_1.Text = "Deadface Open"
		Me._LoadDeadfaceClose_400_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadfaceClose_400_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceClose_400_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceClose_400_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceClose_400.SetIndex(Me._LoadDeadfaceClose_400_1, CType(1, Short))
		Me._LoadDeadfaceClose_400_1.Location = New System.Drawing.Point(16, 16)
		Me._LoadDeadfaceClose_400_1.Name = "_LoadDeadfaceClose_400_1"
		Me._LoadDeadfaceClose_400_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceClose_400_1.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceClose_400_1.TabIndex = 271
		Me._LoadDeadfaceClose_400_1.TabStop = True
		Me._LoadDeadfaceClose_400_1.Text = "Deadface Close"
		Me._LoadDeadface_48_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadface_48_1.Controls.Add(_LoadDeadfaceOpen_48_1)
		Me._LoadDeadface_48_1.Controls.Add(_LoadDeadfaceClose_48_1)
		Me._LoadDeadface_48_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadface_48_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadDeadface_48.SetIndex(Me._LoadDeadface_48_1, CType(1, Short))
		Me._LoadDeadface_48_1.Location = New System.Drawing.Point(432, 200)
		Me._LoadDeadface_48_1.Name = "_LoadDeadface_48_1"
		Me._LoadDeadface_48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadface_48_1.Size = New System.Drawing.Size(216, 56)
		Me._LoadDeadface_48_1.TabIndex = 267
		Me._LoadDeadface_48_1.TabStop = False
		Me._LoadDeadfaceOpen_48_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadfaceOpen_48_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceOpen_48_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceOpen_48_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceOpen_48.SetIndex(Me._LoadDeadfaceOpen_48_1, CType(1, Short))
		Me._LoadDeadfaceOpen_48_1.Location = New System.Drawing.Point(104, 16)
		Me._LoadDeadfaceOpen_48_1.Name = "_LoadDeadfaceOpen_48_1"
		Me._LoadDeadfaceOpen_48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceOpen_48_1.Size = New System.Drawing.Size(96, 32)
		Me._LoadDeadfaceOpen_48_1.TabIndex = 269
		Me._LoadDeadfaceOpen_48_1.TabStop = True
		Me._LoadDeadfaceOpen_48_1.Text = "Deadface Open"
		Me._LoadDeadfaceClose_48_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadDeadfaceClose_48_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceClose_48_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceClose_48_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceClose_48.SetIndex(Me._LoadDeadfaceClose_48_1, CType(1, Short))
		Me._LoadDeadfaceClose_48_1.Location = New System.Drawing.Point(16, 16)
		Me._LoadDeadfaceClose_48_1.Name = "_LoadDeadfaceClose_48_1"
		Me._LoadDeadfaceClose_48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceClose_48_1.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceClose_48_1.TabIndex = 268
		Me._LoadDeadfaceClose_48_1.TabStop = True
		Me._LoadDeadfaceClose_48_1.Text = "Deadface Close"
		Me._LoadID48_1.AcceptsReturn = True
		Me._LoadID48_1.AutoSize = False
		Me._LoadID48_1.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID48_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID48_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID48_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID48.SetIndex(Me._LoadID48_1, CType(1, Short))
		Me._LoadID48_1.Location = New System.Drawing.Point(216, 88)
		Me._LoadID48_1.MaxLength = 0
		Me._LoadID48_1.Name = "_LoadID48_1"
		Me._LoadID48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID48_1.Size = New System.Drawing.Size(289, 25)
		Me._LoadID48_1.TabIndex = 266
		Me._LoadID48_1.Text = "Text1"
		Me._LoadID48_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._A1_1.BackColor = System.Drawing.Color.Transparent
		Me._A1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._A1_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._A1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.A1.SetIndex(Me._A1_1, CType(1, Short))
		Me._A1_1.Location = New System.Drawing.Point(216, 152)
		Me._A1_1.Name = "_A1_1"
		Me._A1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._A1_1.Size = New System.Drawing.Size(24, 25)
		Me._A1_1.TabIndex = 296
		Me._A1_1.Text = "A"
		Me._I_limit1_1.BackColor = System.Drawing.Color.Transparent
		Me._I_limit1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._I_limit1_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I_limit1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I_limit1.SetIndex(Me._I_limit1_1, CType(1, Short))
		Me._I_limit1_1.Location = New System.Drawing.Point(56, 224)
		Me._I_limit1_1.Name = "_I_limit1_1"
		Me._I_limit1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I_limit1_1.Size = New System.Drawing.Size(80, 25)
		Me._I_limit1_1.TabIndex = 295
		Me._I_limit1_1.Text = "Current limit"
		Me._I_limit_1.BackColor = System.Drawing.Color.Transparent
		Me._I_limit_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._I_limit_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I_limit_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I_limit.SetIndex(Me._I_limit_1, CType(1, Short))
		Me._I_limit_1.Location = New System.Drawing.Point(56, 152)
		Me._I_limit_1.Name = "_I_limit_1"
		Me._I_limit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I_limit_1.Size = New System.Drawing.Size(80, 25)
		Me._I_limit_1.TabIndex = 294
		Me._I_limit_1.Text = "Current limit"
		Me._Load_48_1.BackColor = System.Drawing.Color.Transparent

	End Sub
#End Region 
End Class
