Partial Friend Class PMACSextload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me._LoadDeadface_400_6.Size = New System.Drawing.Size(216, 56)
		Me._LoadDeadface_400_6.TabIndex = 430
		Me._LoadDeadface_400_6.TabStop = False
		Me._LoadDeadfaceOpen_400_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadDeadfaceOpen_400_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceOpen_400_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceOpen_400_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceOpen_400.SetIndex(_LoadDeadfaceOpen_400_6, CType(6, Short))
		Me._LoadDeadfaceOpen_400_6.Location = New System.Drawing.Point(112, 16)
		Me._LoadDeadfaceOpen_400_6.Name = "_LoadDeadfaceOpen_400_6"
		Me._LoadDeadfaceOpen_400_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceOpen_400_6.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceOpen_400_6.TabIndex = 432
		Me._LoadDeadfaceOpen_400_6.TabStop = True
		Me._LoadDeadfaceOpen_400_6.Text = "Deadface Open"
		Me._LoadDeadfaceClose_400_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadDeadfaceClose_400_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceClose_400_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceClose_400_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceClose_400.SetIndex(_LoadDeadfaceClose_400_6, CType(6, Short))
		Me._LoadDeadfaceClose_400_6.Location = New System.Drawing.Point(16, 16)
		Me._LoadDeadfaceClose_400_6.Name = "_LoadDeadfaceClose_400_6"
		Me._LoadDeadfaceClose_400_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceClose_400_6.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceClose_400_6.TabIndex = 431
		Me._LoadDeadfaceClose_400_6.TabStop = True
		Me._LoadDeadfaceClose_400_6.Text = "Deadface Close"
		Me._LoadDeadface_48_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadDeadface_48_6.Controls.Add(_LoadDeadfaceOpen_48_6)
		Me._LoadDeadface_48_6.Controls.Add(_LoadDeadfaceClose_48_6)
		Me._LoadDeadface_48_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadface_48_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadDeadface_48.SetIndex(_LoadDeadface_48_6, CType(6, Short))
		Me._LoadDeadface_48_6.Location = New System.Drawing.Point(424, 208)
		Me._LoadDeadface_48_6.Name = "_LoadDeadface_48_6"
		Me._LoadDeadface_48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadface_48_6.Size = New System.Drawing.Size(216, 56)
		Me._LoadDeadface_48_6.TabIndex = 427
		Me._LoadDeadface_48_6.TabStop = False
		Me._LoadDeadfaceOpen_48_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadDeadfaceOpen_48_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceOpen_48_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceOpen_48_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceOpen_48.SetIndex(_LoadDeadfaceOpen_48_6, CType(6, Short))
		Me._LoadDeadfaceOpen_48_6.Location = New System.Drawing.Point(112, 16)
		Me._LoadDeadfaceOpen_48_6.Name = "_LoadDeadfaceOpen_48_6"
		Me._LoadDeadfaceOpen_48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceOpen_48_6.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceOpen_48_6.TabIndex = 429
		Me._LoadDeadfaceOpen_48_6.TabStop = True
		Me._LoadDeadfaceOpen_48_6.Text = "Deadface Open"
		Me._LoadDeadfaceClose_48_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadDeadfaceClose_48_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceClose_48_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceClose_48_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceClose_48.SetIndex(_LoadDeadfaceClose_48_6, CType(6, Short))
		Me._LoadDeadfaceClose_48_6.Location = New System.Drawing.Point(16, 16)
		Me._LoadDeadfaceClose_48_6.Name = "_LoadDeadfaceClose_48_6"
		Me._LoadDeadfaceClose_48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceClose_48_6.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceClose_48_6.TabIndex = 428
		Me._LoadDeadfaceClose_48_6.TabStop = True
		Me._LoadDeadfaceClose_48_6.Text = "Deadface Close"
		Me._LoadID48_6.AcceptsReturn = True
		Me._LoadID48_6.AutoSize = False
		Me._LoadID48_6.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID48_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID48_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID48_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID48.SetIndex(_LoadID48_6, CType(6, Short))
		Me._LoadID48_6.Location = New System.Drawing.Point(208, 88)
		Me._LoadID48_6.MaxLength = 0
		Me._LoadID48_6.Name = "_LoadID48_6"
		Me._LoadID48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID48_6.Size = New System.Drawing.Size(289, 25)
		Me._LoadID48_6.TabIndex = 426
		Me._LoadID48_6.Text = "Text1"
		Me._LoadID48_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._A1_6.BackColor = System.Drawing.Color.Transparent
		Me._A1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._A1_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._A1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.A1.SetIndex(_A1_6, CType(6, Short))
		Me._A1_6.Location = New System.Drawing.Point(208, 160)
		Me._A1_6.Name = "_A1_6"
		Me._A1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._A1_6.Size = New System.Drawing.Size(25, 25)
		Me._A1_6.TabIndex = 456
		Me._A1_6.Text = "A"
		Me._I_limit1_6.BackColor = System.Drawing.Color.Transparent
		Me._I_limit1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._I_limit1_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I_limit1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I_limit1.SetIndex(_I_limit1_6, CType(6, Short))
		Me._I_limit1_6.Location = New System.Drawing.Point(48, 232)
		Me._I_limit1_6.Name = "_I_limit1_6"
		Me._I_limit1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I_limit1_6.Size = New System.Drawing.Size(80, 25)
		Me._I_limit1_6.TabIndex = 455
		Me._I_limit1_6.Text = "Current limit"
		Me._I_limit_6.BackColor = System.Drawing.Color.Transparent
		Me._I_limit_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._I_limit_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I_limit_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I_limit.SetIndex(_I_limit_6, CType(6, Short))
		Me._I_limit_6.Location = New System.Drawing.Point(48, 160)
		Me._I_limit_6.Name = "_I_limit_6"
		Me._I_limit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I_limit_6.Size = New System.Drawing.Size(80, 25)
		Me._I_limit_6.TabIndex = 454
		Me._I_limit_6.Text = "Current limit"
		Me._Load_48_6.BackColor = System.Drawing.Color.Transparent
		Me._Load_48_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Load_48_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_48_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Load_48.SetIndex(_Load_48_6, CType(6, Short))
		Me._Load_48_6.Location = New System.Drawing.Point(8, 232)
		Me._Load_48_6.Name = "_Load_48_6"
		Me._Load_48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_48_6.Size = New System.Drawing.Size(33, 33)
		Me._Load_48_6.TabIndex = 453
		Me._Load_48_6.Text = "48V"
		Me._Load_400_6.BackColor = System.Drawing.Color.Transparent
		Me._Load_400_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Load_400_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_400_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Load_400.SetIndex(_Load_400_6, CType(6, Short))
		Me._Load_400_6.Location = New System.Drawing.Point(8, 160)
		Me._Load_400_6.Name = "_Load_400_6"
		Me._Load_400_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_400_6.Size = New System.Drawing.Size(40, 25)
		Me._Load_400_6.TabIndex = 452
		Me._Load_400_6.Text = "400V"
		Me._A11_6.BackColor = System.Drawing.Color.Transparent
		Me._A11_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._A11_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._A11_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.A11.SetIndex(_A11_6, CType(6, Short))
		Me._A11_6.Location = New System.Drawing.Point(208, 232)
		Me._A11_6.Name = "_A11_6"
		Me._A11_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._A11_6.Size = New System.Drawing.Size(25, 25)
		Me._A11_6.TabIndex = 451
		Me._A11_6.Text = "A"
		Me._LoadPrior_6.BackColor = System.Drawing.Color.Transparent
		Me._LoadPrior_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadPrior_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadPrior_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadPrior.SetIndex(_LoadPrior_6, CType(6, Short))
		Me._LoadPrior_6.Location = New System.Drawing.Point(80, 296)
		Me._LoadPrior_6.Name = "_LoadPrior_6"
		Me._LoadPrior_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadPrior_6.Size = New System.Drawing.Size(73, 25)
		Me._LoadPrior_6.TabIndex = 450
		Me._LoadPrior_6.Text = "Priority"
		Me._LoadIDLabel400_6.BackColor = System.Drawing.Color.Transparent
		Me._LoadIDLabel400_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadIDLabel400_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadIDLabel400_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel400.SetIndex(_LoadIDLabel400_6, CType(6, Short))
		Me._LoadIDLabel400_6.Location = New System.Drawing.Point(8, 48)
		Me._LoadIDLabel400_6.Name = "_LoadIDLabel400_6"
		Me._LoadIDLabel400_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadIDLabel400_6.Size = New System.Drawing.Size(185, 25)
		Me._LoadIDLabel400_6.TabIndex = 449
		Me._LoadIDLabel400_6.Text = "400V Load Desciption/ID"
		Me._LoadIDLabel48_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadIDLabel48_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadIDLabel48_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadIDLabel48_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel48.SetIndex(_LoadIDLabel48_6, CType(6, Short))
		Me._LoadIDLabel48_6.Location = New System.Drawing.Point(8, 88)
		Me._LoadIDLabel48_6.Name = "_LoadIDLabel48_6"
		Me._LoadIDLabel48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadIDLabel48_6.Size = New System.Drawing.Size(201, 25)
		Me._LoadIDLabel48_6.TabIndex = 448
		Me._LoadIDLabel48_6.Text = "48V Load Description/ID"
		Me._LoadConfig_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadConfig_5.Controls.Add(_LoadILimit48_5)
		Me._LoadConfig_5.Controls.Add(_LoadILimit400_5)
		Me._LoadConfig_5.Controls.Add(_LoadSwitch_400_5)
		Me._LoadConfig_5.Controls.Add(_LoadSwitch_48_5)
		Me._LoadConfig_5.Controls.Add(_LoadPriority_5)
		Me._LoadConfig_5.Controls.Add(_LoadSend_5)
		Me._LoadConfig_5.Controls.Add(_LoadClose_5)
		Me._LoadConfig_5.Controls.Add(_LoadID400_5)
		Me._LoadConfig_5.Controls.Add(_LoadDeadface_400_5)
		Me._LoadConfig_5.Controls.Add(_LoadDeadface_48_5)
		Me._LoadConfig_5.Controls.Add(_LoadID48_5)
		Me._LoadConfig_5.Controls.Add(_A1_5)
		Me._LoadConfig_5.Controls.Add(_I_limit1_5)
		Me._LoadConfig_5.Controls.Add(_I_limit_5)
		Me._LoadConfig_5.Controls.Add(_Load_48_5)
		Me._LoadConfig_5.Controls.Add(_Load_400_5)
		Me._LoadConfig_5.Controls.Add(_A11_5)
		Me._LoadConfig_5.Controls.Add(_LoadPrior_5)
		Me._LoadConfig_5.Controls.Add(_LoadIDLabel400_5)
		Me._LoadConfig_5.Controls.Add(_LoadIDLabel48_5)
		Me._LoadConfig_5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadConfig_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadConfig.SetIndex(_LoadConfig_5, CType(5, Short))
		Me._LoadConfig_5.Location = New System.Drawing.Point(16, 576)
		Me._LoadConfig_5.Name = "_LoadConfig_5"
		Me._LoadConfig_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadConfig_5.Size = New System.Drawing.Size(672, 392)
		Me._LoadConfig_5.TabIndex = 393
		Me._LoadConfig_5.TabStop = False
		Me._LoadConfig_5.Text = "Ext Load 6 Configuration"
		Me._LoadConfig_5.Visible = False
		Me._LoadILimit48_5.AcceptsReturn = True
		Me._LoadILimit48_5.AutoSize = False
		Me._LoadILimit48_5.BackColor = System.Drawing.SystemColors.Window
		Me._LoadILimit48_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadILimit48_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadILimit48_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit48.SetIndex(_LoadILimit48_5, CType(5, Short))
		Me._LoadILimit48_5.Location = New System.Drawing.Point(128, 216)
		Me._LoadILimit48_5.MaxLength = 0
		Me._LoadILimit48_5.Name = "_LoadILimit48_5"
		Me._LoadILimit48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadILimit48_5.Size = New System.Drawing.Size(73, 25)
		Me._LoadILimit48_5.TabIndex = 415
		Me._LoadILimit48_5.Text = ""
		Me._LoadILimit48_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadILimit400_5.AcceptsReturn = True
		Me._LoadILimit400_5.AutoSize = False
		Me._LoadILimit400_5.BackColor = System.Drawing.SystemColors.Window
		Me._LoadILimit400_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadILimit400_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadILimit400_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit400.SetIndex(_LoadILimit400_5, CType(5, Short))
		Me._LoadILimit400_5.Location = New System.Drawing.Point(128, 144)
		Me._LoadILimit400_5.MaxLength = 0
		Me._LoadILimit400_5.Name = "_LoadILimit400_5"
		Me._LoadILimit400_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadILimit400_5.Size = New System.Drawing.Size(73, 25)
		Me._LoadILimit400_5.TabIndex = 414
		Me._LoadILimit400_5.Text = ""
		Me._LoadILimit400_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadSwitch_400_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadSwitch_400_5.Controls.Add(_LoadSwitchClose_400_5)
		Me._LoadSwitch_400_5.Controls.Add(_LoadSwitchOpen_400_5)
		Me._LoadSwitch_400_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitch_400_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadSwitch_400.SetIndex(_LoadSwitch_400_5, CType(5, Short))
		Me._LoadSwitch_400_5.Location = New System.Drawing.Point(224, 128)
		Me._LoadSwitch_400_5.Name = "_LoadSwitch_400_5"
		Me._LoadSwitch_400_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitch_400_5.Size = New System.Drawing.Size(185, 56)
		Me._LoadSwitch_400_5.TabIndex = 411
		Me._LoadSwitch_400_5.TabStop = False
		Me._LoadSwitchClose_400_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadSwitchClose_400_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchClose_400_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchClose_400_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchClose_400.SetIndex(_LoadSwitchClose_400_5, CType(5, Short))
		Me._LoadSwitchClose_400_5.Location = New System.Drawing.Point(16, 16)
		Me._LoadSwitchClose_400_5.Name = "_LoadSwitchClose_400_5"
		Me._LoadSwitchClose_400_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchClose_400_5.Size = New System.Drawing.Size(64, 32)
		Me._LoadSwitchClose_400_5.TabIndex = 413
		Me._LoadSwitchClose_400_5.TabStop = True
		Me._LoadSwitchClose_400_5.Text = "Switch Close"
		Me._LoadSwitchOpen_400_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadSwitchOpen_400_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchOpen_400_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchOpen_400_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchOpen_400.SetIndex(_LoadSwitchOpen_400_5, CType(5, Short))
		Me._LoadSwitchOpen_400_5.Location = New System.Drawing.Point(96, 16)
		Me._LoadSwitchOpen_400_5.Name = "_LoadSwitchOpen_400_5"
		Me._LoadSwitchOpen_400_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchOpen_400_5.Size = New System.Drawing.Size(65, 32)
		Me._LoadSwitchOpen_400_5.TabIndex = 412
		Me._LoadSwitchOpen_400_5.TabStop = True
		Me._LoadSwitchOpen_400_5.Text = "Switch Open"
		Me._LoadSwitch_48_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadSwitch_48_5.Controls.Add(_LoadSwitchClose_48_5)
		Me._LoadSwitch_48_5.Controls.Add(_LoadSwitchOpen_48_5)
		Me._LoadSwitch_48_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitch_48_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadSwitch_48.SetIndex(_LoadSwitch_48_5, CType(5, Short))
		Me._LoadSwitch_48_5.Location = New System.Drawing.Point(224, 200)
		Me._LoadSwitch_48_5.Name = "_LoadSwitch_48_5"
		Me._LoadSwitch_48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitch_48_5.Size = New System.Drawing.Size(185, 56)
		Me._LoadSwitch_48_5.TabIndex = 408
		Me._LoadSwitch_48_5.TabStop = False
		Me._LoadSwitchClose_48_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadSwitchClose_48_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchClose_48_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchClose_48_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchClose_48.SetIndex(_LoadSwitchClose_48_5, CType(5, Short))
		Me._LoadSwitchClose_48_5.Location = New System.Drawing.Point(16, 16)
		Me._LoadSwitchClose_48_5.Name = "_LoadSwitchClose_48_5"
		Me._LoadSwitchClose_48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchClose_48_5.Size = New System.Drawing.Size(64, 32)
		Me._LoadSwitchClose_48_5.TabIndex = 410
		Me._LoadSwitchClose_48_5.TabStop = True
		Me._LoadSwitchClose_48_5.Text = "Switch Close"
		Me._LoadSwitchOpen_48_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadSwitchOpen_48_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchOpen_48_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchOpen_48_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchOpen_48.SetIndex(_LoadSwitchOpen_48_5, CType(5, Short))
		Me._LoadSwitchOpen_48_5.Location = New System.Drawing.Point(96, 16)
		Me._LoadSwitchOpen_48_5.Name = "_LoadSwitchOpen_48_5"
		Me._LoadSwitchOpen_48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchOpen_48_5.Size = New System.Drawing.Size(65, 32)
		Me._LoadSwitchOpen_48_5.TabIndex = 409
		Me._LoadSwitchOpen_48_5.TabStop = True
		Me._LoadSwitchOpen_48_5.Text = "Switch Open"
		Me._LoadPriority_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadPriority_5.Controls.Add(_LoadHigh_5)
		Me._LoadPriority_5.Controls.Add(_LoadMedium_5)
		Me._LoadPriority_5.Controls.Add(_LoadLow_5)
		Me._LoadPriority_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadPriority_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadPriority.SetIndex(_LoadPriority_5, CType(5, Short))
		Me._LoadPriority_5.Location = New System.Drawing.Point(176, 280)
		Me._LoadPriority_5.Name = "_LoadPriority_5"
		Me._LoadPriority_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadPriority_5.Size = New System.Drawing.Size(377, 49)
		Me._LoadPriority_5.TabIndex = 404
		Me._LoadPriority_5.TabStop = False
		Me._LoadHigh_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadHigh_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadHigh_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadHigh_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadHigh.SetIndex(_LoadHigh_5, CType(5, Short))
		Me._LoadHigh_5.Location = New System.Drawing.Point(16, 16)
		Me._LoadHigh_5.Name = "_LoadHigh_5"
		Me._LoadHigh_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadHigh_5.Size = New System.Drawing.Size(57, 25)
		Me._LoadHigh_5.TabIndex = 407
		Me._LoadHigh_5.TabStop = True
		Me._LoadHigh_5.Text = "High"
		Me._LoadMedium_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadMedium_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadMedium_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadMedium_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadMedium.SetIndex(_LoadMedium_5, CType(5, Short))
		Me._LoadMedium_5.Location = New System.Drawing.Point(128, 16)
		Me._LoadMedium_5.Name = "_LoadMedium_5"
		Me._LoadMedium_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadMedium_5.Size = New System.Drawing.Size(89, 25)
		Me._LoadMedium_5.TabIndex = 406
		Me._LoadMedium_5.TabStop = True
		Me._LoadMedium_5.Text = "Medium"
		Me._LoadLow_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadLow_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadLow_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadLow_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadLow.SetIndex(_LoadLow_5, CType(5, Short))
		Me._LoadLow_5.Location = New System.Drawing.Point(256, 16)
		Me._LoadLow_5.Name = "_LoadLow_5"
		Me._LoadLow_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadLow_5.Size = New System.Drawing.Size(65, 25)
		Me._LoadLow_5.TabIndex = 405
		Me._LoadLow_5.TabStop = True
		Me._LoadLow_5.Text = "Low"
		Me._LoadSend_5.BackColor = System.Drawing.SystemColors.Control
		Me._LoadSend_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSend_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSend_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSend.SetIndex(_LoadSend_5, CType(5, Short))
		Me._LoadSend_5.Location = New System.Drawing.Point(144, 344)
		Me._LoadSend_5.Name = "_LoadSend_5"
		Me._LoadSend_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSend_5.Size = New System.Drawing.Size(97, 33)
		Me._LoadSend_5.TabIndex = 403
		Me._LoadSend_5.Text = "Send"
		Me._LoadClose_5.BackColor = System.Drawing.SystemColors.Control
		Me._LoadClose_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadClose_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadClose_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadClose.SetIndex(_LoadClose_5, CType(5, Short))
		Me._LoadClose_5.Location = New System.Drawing.Point(392, 344)
		Me._LoadClose_5.Name = "_LoadClose_5"
		Me._LoadClose_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadClose_5.Size = New System.Drawing.Size(105, 33)
		Me._LoadClose_5.TabIndex = 402
		Me._LoadClose_5.Text = "Cancel"
		Me._LoadID400_5.AcceptsReturn = True
		Me._LoadID400_5.AutoSize = False
		Me._LoadID400_5.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID400_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID400_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID400_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID400.SetIndex(_LoadID400_5, CType(5, Short))
		Me._LoadID400_5.Location = New System.Drawing.Point(216, 48)
		Me._LoadID400_5.MaxLength = 0
		Me._LoadID400_5.Name = "_LoadID400_5"
		Me._LoadID400_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID400_5.Size = New System.Drawing.Size(289, 25)
		Me._LoadID400_5.TabIndex = 401
		Me._LoadID400_5.Text = "Text1"
		Me._LoadID400_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadDeadface_400_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadDeadface_400_5.Controls.Add(_LoadDeadfaceOpen_400_5)
		Me._LoadDeadface_400_5.Controls.Add(_LoadDeadfaceClose_400_5)
		Me._LoadDeadface_400_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadface_400_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadDeadface_400.SetIndex(_LoadDeadface_400_5, CType(5, Short))
		Me._LoadDeadface_400_5.Location = New System.Drawing.Point(424, 128)
		Me._LoadDeadface_400_5.Name = "_LoadDeadface_400_5"
		Me._LoadDeadface_400_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadface_400_5.Size = New System.Drawing.Size(216, 56)
		Me._LoadDeadface_400_5.TabIndex = 398
		Me._LoadDeadface_400_5.TabStop = False
		Me._LoadDeadfaceOpen_400_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadDeadfaceOpen_400_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceOpen_400_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceOpen_400_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceOpen_400.SetIndex(_LoadDeadfaceOpen_400_5, CType(5, Short))
		Me._LoadDeadfaceOpen_400_5.Location = New System.Drawing.Point(104, 16)
		Me._LoadDeadfaceOpen_400_5.Name = "_LoadDeadfaceOpen_400_5"
		Me._LoadDeadfaceOpen_400_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceOpen_400_5.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceOpen_400_5.TabIndex = 400
		Me._LoadDeadfaceOpen_400_5.TabStop = True
		Me._LoadDeadfaceOpen_400_5.Text = "Deadface Open"
		Me._LoadDeadfaceClose_400_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadDeadfaceClose_400_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceClose_400_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceClose_400_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceClose_400.SetIndex(_LoadDeadfaceClose_400_5, CType(5, Short))
		Me._LoadDeadfaceClose_400_5.Location = New System.Drawing.Point(16, 16)
		Me._LoadDeadfaceClose_400_5.Name = "_LoadDeadfaceClose_400_5"
		Me._LoadDeadfaceClose_400_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceClose_400_5.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceClose_400_5.TabIndex = 399
		Me._LoadDeadfaceClose_400_5.TabStop = True
		Me._LoadDeadfaceClose_400_5.Text = "Deadface Close"
		Me._LoadDeadface_48_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadDeadface_48_5.Controls.Add(_LoadDeadfaceOpen_48_5)
		Me._LoadDeadface_48_5.Controls.Add(_LoadDeadfaceClose_48_5)
		Me._LoadDeadface_48_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadface_48_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadDeadface_48.SetIndex(_LoadDeadface_48_5, CType(5, Short))
		Me._LoadDeadface_48_5.Location = New System.Drawing.Point(424, 200)
		Me._LoadDeadface_48_5.Name = "_LoadDeadface_48_5"
		Me._LoadDeadface_48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadface_48_5.Size = New System.Drawing.Size(216, 56)
		Me._LoadDeadface_48_5.TabIndex = 395
		Me._LoadDeadface_48_5.TabStop = False
		Me._LoadDeadfaceOpen_48_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadDeadfaceOpen_48_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceOpen_48_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceOpen_48_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceOpen_48.SetIndex(_LoadDeadfaceOpen_48_5, CType(5, Short))
		Me._LoadDeadfaceOpen_48_5.Location = New System.Drawing.Point(104, 16)
		Me._LoadDeadfaceOpen_48_5.Name = "_LoadDeadfaceOpen_48_5"
		Me._LoadDeadfaceOpen_48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceOpen_48_5.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceOpen_48_5.TabIndex = 397
		Me._LoadDeadfaceOpen_48_5.TabStop = True
		Me._LoadDeadfaceOpen_48_5.Text = "Deadface Open"
		Me._LoadDeadfaceClose_48_5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LoadDeadfaceClose_48_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceClose_48_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceClose_48_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceClose_48.SetIndex(_LoadDeadfaceClose_48_5, CType(5, Short))
		Me._LoadDeadfaceClose_48_5.Location = New System.Drawing.Point(16, 16)
		Me._LoadDeadfaceClose_48_5.Name = "_LoadDeadfaceClose_48_5"
		Me._LoadDeadfaceClose_48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceClose_48_5.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceClose_48_5.TabIndex = 396
		Me._LoadDeadfaceClose_48_5.TabStop = True
		Me._LoadDeadfaceClose_48_5.Text = "Deadface Close"
		Me._LoadID48_5.AcceptsReturn = True
		Me._LoadID48_5.AutoSize = False
		Me._LoadID48_5.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID48_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID48_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID48_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID48.SetIndex(_LoadID48_5, CType(5, Short))
		Me._LoadID48_5.Location = New System.Drawing.Point(216, 88)
		Me._LoadID48_5.MaxLength = 0
		Me._LoadID48_5.Name = "_LoadID48_5"
		Me._LoadID48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID48_5.Size = New System.Drawing.Size(289, 25)
		Me._LoadID48_5.TabIndex = 394
		Me._LoadID48_5.Text = "Text1"
		Me._LoadID48_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._A1_5.BackColor = System.Drawing.Color.Transparent
		Me._A1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._A1_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._A1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.A1.SetIndex(_A1_5, CType(5, Short))
		Me._A1_5.Location = New System.Drawing.Point(208, 152)
		Me._A1_5.Name = "_A1_5"
		Me._A1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._A1_5.Size = New System.Drawing.Size(25, 25)
		Me._A1_5.TabIndex = 424
		Me._A1_5.Text = "A"
		Me._I_limit1_5.BackColor = System.Drawing.Color.Transparent
		Me._I_limit1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._I_limit1_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I_limit1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I_limit1.SetIndex(_I_limit1_5, CType(5, Short))
		Me._I_limit1_5.Location = New System.Drawing.Point(48, 224)
		Me._I_limit1_5.Name = "_I_limit1_5"
		Me._I_limit1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I_limit1_5.Size = New System.Drawing.Size(80, 25)
		Me._I_limit1_5.TabIndex = 423
		Me._I_limit1_5.Text = "Current limit"
		Me._I_limit_5.BackColor = System.Drawing.Color.Transparent
		Me._I_limit_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._I_limit_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I_limit_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I_limit.SetIndex(_I_limit_5, CType(5, Short))
		Me._I_limit_5.Location = New System.Drawing.Point(48, 152)
		Me._I_limit_5.Name = "_I_limit_5"
		Me._I_limit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I_limit_5.Size = New System.Drawing.Size(80, 25)
		Me._I_limit_5.TabIndex = 422
		Me._I_limit_5.Text = "Current limit"
		Me._Load_48_5.BackColor = System.Drawing.Color.Transparent
		Me._Load_48_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Load_48_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_48_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Load_48.SetIndex(_Load_48_5, CType(5, Short))
		Me._Load_48_5.Location = New System.Drawing.Point(8, 224)
		Me._Load_48_5.Name = "_Load_48_5"
		Me._Load_48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_48_5.Size = New System.Drawing.Size(33, 33)
		Me._Load_48_5.TabIndex = 421
		Me._Load_48_5.Text = "48V"
		Me._Load_400_5.BackColor = System.Drawing.Color.Transparent
		Me._Load_400_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Load_400_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_400_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Load_400.SetIndex(_Load_400_5, CType(5, Short))
		Me._Load_400_5.Location = New System.Drawing.Point(8, 152)
		Me._Load_400_5.Name = "_Load_400_5"
	End Sub
#End Region 
End Class
