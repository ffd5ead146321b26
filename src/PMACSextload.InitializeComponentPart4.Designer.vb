Partial Friend Class PMACSextload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		_Load_400_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Load_400_5.Size = New System.Drawing.Size(40, 25)
		_Load_400_5.TabIndex = 420
		_Load_400_5.Text = "400V"
		_A11_5.BackColor = System.Drawing.Color.Transparent
		_A11_5.Cursor = System.Windows.Forms.Cursors.Default
		_A11_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_A11_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.A11.SetIndex(_A11_5, CType(5, Short))
		_A11_5.Location = New System.Drawing.Point(208, 224)
		_A11_5.Name = "_A11_5"
		_A11_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_A11_5.Size = New System.Drawing.Size(25, 25)
		_A11_5.TabIndex = 419
		_A11_5.Text = "A"
		_LoadPrior_5.BackColor = System.Drawing.Color.Transparent
		_LoadPrior_5.Cursor = System.Windows.Forms.Cursors.Default
		_LoadPrior_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadPrior_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadPrior.SetIndex(_LoadPrior_5, CType(5, Short))
		_LoadPrior_5.Location = New System.Drawing.Point(88, 296)
		_LoadPrior_5.Name = "_LoadPrior_5"
		_LoadPrior_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadPrior_5.Size = New System.Drawing.Size(73, 25)
		_LoadPrior_5.TabIndex = 418
		_LoadPrior_5.Text = "Priority"
		_LoadIDLabel400_5.BackColor = System.Drawing.Color.Transparent
		_LoadIDLabel400_5.Cursor = System.Windows.Forms.Cursors.Default
		_LoadIDLabel400_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadIDLabel400_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel400.SetIndex(_LoadIDLabel400_5, CType(5, Short))
		_LoadIDLabel400_5.Location = New System.Drawing.Point(16, 48)
		_LoadIDLabel400_5.Name = "_LoadIDLabel400_5"
		_LoadIDLabel400_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadIDLabel400_5.Size = New System.Drawing.Size(185, 25)
		_LoadIDLabel400_5.TabIndex = 417
		_LoadIDLabel400_5.Text = "400V Load Desciption/ID"
		_LoadIDLabel48_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadIDLabel48_5.Cursor = System.Windows.Forms.Cursors.Default
		_LoadIDLabel48_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadIDLabel48_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel48.SetIndex(_LoadIDLabel48_5, CType(5, Short))
		_LoadIDLabel48_5.Location = New System.Drawing.Point(16, 88)
		_LoadIDLabel48_5.Name = "_LoadIDLabel48_5"
		_LoadIDLabel48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadIDLabel48_5.Size = New System.Drawing.Size(201, 25)
		_LoadIDLabel48_5.TabIndex = 416
		_LoadIDLabel48_5.Text = "48V Load Description/ID"
		_LoadConfig_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadConfig_4.Controls.Add(_LoadILimit48_4)
		_LoadConfig_4.Controls.Add(_LoadILimit400_4)
		_LoadConfig_4.Controls.Add(_LoadSwitch_400_4)
		_LoadConfig_4.Controls.Add(_LoadSwitch_48_4)
		_LoadConfig_4.Controls.Add(_LoadPriority_4)
		_LoadConfig_4.Controls.Add(_LoadSend_4)
		_LoadConfig_4.Controls.Add(_LoadClose_4)
		_LoadConfig_4.Controls.Add(_LoadID400_4)
		_LoadConfig_4.Controls.Add(_LoadDeadface_400_4)
		_LoadConfig_4.Controls.Add(_LoadDeadface_48_4)
		_LoadConfig_4.Controls.Add(_LoadID48_4)
		_LoadConfig_4.Controls.Add(_A1_4)
		_LoadConfig_4.Controls.Add(_I_limit1_4)
		_LoadConfig_4.Controls.Add(_I_limit_4)
		_LoadConfig_4.Controls.Add(_Load_48_4)
		_LoadConfig_4.Controls.Add(_Load_400_4)
		_LoadConfig_4.Controls.Add(_A11_4)
		_LoadConfig_4.Controls.Add(_LoadPrior_4)
		_LoadConfig_4.Controls.Add(_LoadIDLabel400_4)
		_LoadConfig_4.Controls.Add(_LoadIDLabel48_4)
		_LoadConfig_4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadConfig_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadConfig.SetIndex(_LoadConfig_4, CType(4, Short))
		_LoadConfig_4.Location = New System.Drawing.Point(16, 576)
		_LoadConfig_4.Name = "_LoadConfig_4"
		_LoadConfig_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadConfig_4.Size = New System.Drawing.Size(672, 392)
		_LoadConfig_4.TabIndex = 361
		_LoadConfig_4.TabStop = False
		_LoadConfig_4.Text = "Ext Load 5 Configuration"
		_LoadConfig_4.Visible = False
		_LoadILimit48_4.AcceptsReturn = True
		_LoadILimit48_4.AutoSize = False
		_LoadILimit48_4.BackColor = System.Drawing.SystemColors.Window
		_LoadILimit48_4.Cursor = System.Windows.Forms.Cursors.IBeam
		_LoadILimit48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadILimit48_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit48.SetIndex(_LoadILimit48_4, CType(4, Short))
		_LoadILimit48_4.Location = New System.Drawing.Point(136, 216)
		_LoadILimit48_4.MaxLength = 0
		_LoadILimit48_4.Name = "_LoadILimit48_4"
		_LoadILimit48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadILimit48_4.Size = New System.Drawing.Size(73, 25)
		_LoadILimit48_4.TabIndex = 383
		_LoadILimit48_4.Text = ""
		_LoadILimit48_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_LoadILimit400_4.AcceptsReturn = True
		_LoadILimit400_4.AutoSize = False
		_LoadILimit400_4.BackColor = System.Drawing.SystemColors.Window
		_LoadILimit400_4.Cursor = System.Windows.Forms.Cursors.IBeam
		_LoadILimit400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadILimit400_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit400.SetIndex(_LoadILimit400_4, CType(4, Short))
		_LoadILimit400_4.Location = New System.Drawing.Point(136, 144)
		_LoadILimit400_4.MaxLength = 0
		_LoadILimit400_4.Name = "_LoadILimit400_4"
		_LoadILimit400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadILimit400_4.Size = New System.Drawing.Size(73, 25)
		_LoadILimit400_4.TabIndex = 382
		_LoadILimit400_4.Text = ""
		_LoadILimit400_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_LoadSwitch_400_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadSwitch_400_4.Controls.Add(_LoadSwitchClose_400_4)
		_LoadSwitch_400_4.Controls.Add(_LoadSwitchOpen_400_4)
		_LoadSwitch_400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadSwitch_400_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadSwitch_400.SetIndex(_LoadSwitch_400_4, CType(4, Short))
		_LoadSwitch_400_4.Location = New System.Drawing.Point(232, 128)
		_LoadSwitch_400_4.Name = "_LoadSwitch_400_4"
		_LoadSwitch_400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadSwitch_400_4.Size = New System.Drawing.Size(185, 56)
		_LoadSwitch_400_4.TabIndex = 379
		_LoadSwitch_400_4.TabStop = False
		_LoadSwitchClose_400_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadSwitchClose_400_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadSwitchClose_400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadSwitchClose_400_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchClose_400.SetIndex(_LoadSwitchClose_400_4, CType(4, Short))
		_LoadSwitchClose_400_4.Location = New System.Drawing.Point(16, 16)
		_LoadSwitchClose_400_4.Name = "_LoadSwitchClose_400_4"
		_LoadSwitchClose_400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadSwitchClose_400_4.Size = New System.Drawing.Size(64, 32)
		_LoadSwitchClose_400_4.TabIndex = 381
		_LoadSwitchClose_400_4.TabStop = True
		_LoadSwitchClose_400_4.Text = "Switch Close"
		_LoadSwitchOpen_400_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadSwitchOpen_400_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadSwitchOpen_400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadSwitchOpen_400_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchOpen_400.SetIndex(_LoadSwitchOpen_400_4, CType(4, Short))
		_LoadSwitchOpen_400_4.Location = New System.Drawing.Point(96, 16)
		_LoadSwitchOpen_400_4.Name = "_LoadSwitchOpen_400_4"
		_LoadSwitchOpen_400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadSwitchOpen_400_4.Size = New System.Drawing.Size(65, 32)
		_LoadSwitchOpen_400_4.TabIndex = 380
		_LoadSwitchOpen_400_4.TabStop = True
		_LoadSwitchOpen_400_4.Text = "Switch Open"
		_LoadSwitch_48_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadSwitch_48_4.Controls.Add(_LoadSwitchClose_48_4)
		_LoadSwitch_48_4.Controls.Add(_LoadSwitchOpen_48_4)
		_LoadSwitch_48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadSwitch_48_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadSwitch_48.SetIndex(_LoadSwitch_48_4, CType(4, Short))
		_LoadSwitch_48_4.Location = New System.Drawing.Point(232, 200)
		_LoadSwitch_48_4.Name = "_LoadSwitch_48_4"
		_LoadSwitch_48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadSwitch_48_4.Size = New System.Drawing.Size(185, 56)
		_LoadSwitch_48_4.TabIndex = 376
		_LoadSwitch_48_4.TabStop = False
		_LoadSwitchClose_48_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadSwitchClose_48_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadSwitchClose_48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadSwitchClose_48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchClose_48.SetIndex(_LoadSwitchClose_48_4, CType(4, Short))
		_LoadSwitchClose_48_4.Location = New System.Drawing.Point(16, 16)
		_LoadSwitchClose_48_4.Name = "_LoadSwitchClose_48_4"
		_LoadSwitchClose_48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadSwitchClose_48_4.Size = New System.Drawing.Size(64, 32)
		_LoadSwitchClose_48_4.TabIndex = 378
		_LoadSwitchClose_48_4.TabStop = True
		_LoadSwitchClose_48_4.Text = "Switch Close"
		_LoadSwitchOpen_48_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadSwitchOpen_48_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadSwitchOpen_48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadSwitchOpen_48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchOpen_48.SetIndex(_LoadSwitchOpen_48_4, CType(4, Short))
		_LoadSwitchOpen_48_4.Location = New System.Drawing.Point(96, 16)
		_LoadSwitchOpen_48_4.Name = "_LoadSwitchOpen_48_4"
		_LoadSwitchOpen_48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadSwitchOpen_48_4.Size = New System.Drawing.Size(65, 32)
		_LoadSwitchOpen_48_4.TabIndex = 377
		_LoadSwitchOpen_48_4.TabStop = True
		_LoadSwitchOpen_48_4.Text = "Switch Open"
		_LoadPriority_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadPriority_4.Controls.Add(_LoadHigh_4)
		_LoadPriority_4.Controls.Add(_LoadMedium_4)
		_LoadPriority_4.Controls.Add(_LoadLow_4)
		_LoadPriority_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadPriority_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadPriority.SetIndex(_LoadPriority_4, CType(4, Short))
		_LoadPriority_4.Location = New System.Drawing.Point(176, 280)
		_LoadPriority_4.Name = "_LoadPriority_4"
		_LoadPriority_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadPriority_4.Size = New System.Drawing.Size(377, 49)
		_LoadPriority_4.TabIndex = 372
		_LoadPriority_4.TabStop = False
		_LoadHigh_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadHigh_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadHigh_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadHigh_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadHigh.SetIndex(_LoadHigh_4, CType(4, Short))
		_LoadHigh_4.Location = New System.Drawing.Point(16, 16)
		_LoadHigh_4.Name = "_LoadHigh_4"
		_LoadHigh_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadHigh_4.Size = New System.Drawing.Size(57, 25)
		_LoadHigh_4.TabIndex = 375
		_LoadHigh_4.TabStop = True
		_LoadHigh_4.Text = "High"
		_LoadMedium_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadMedium_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadMedium_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadMedium_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadMedium.SetIndex(_LoadMedium_4, CType(4, Short))
		_LoadMedium_4.Location = New System.Drawing.Point(128, 16)
		_LoadMedium_4.Name = "_LoadMedium_4"
		_LoadMedium_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadMedium_4.Size = New System.Drawing.Size(89, 25)
		_LoadMedium_4.TabIndex = 374
		_LoadMedium_4.TabStop = True
		_LoadMedium_4.Text = "Medium"
		_LoadLow_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadLow_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadLow_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadLow_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadLow.SetIndex(_LoadLow_4, CType(4, Short))
		_LoadLow_4.Location = New System.Drawing.Point(256, 16)
		_LoadLow_4.Name = "_LoadLow_4"
		_LoadLow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadLow_4.Size = New System.Drawing.Size(65, 25)
		_LoadLow_4.TabIndex = 373
		_LoadLow_4.TabStop = True
		_LoadLow_4.Text = "Low"
		_LoadSend_4.BackColor = System.Drawing.SystemColors.Control
		_LoadSend_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadSend_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadSend_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSend.SetIndex(_LoadSend_4, CType(4, Short))
		_LoadSend_4.Location = New System.Drawing.Point(160, 344)
		_LoadSend_4.Name = "_LoadSend_4"
		_LoadSend_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadSend_4.Size = New System.Drawing.Size(97, 33)
		_LoadSend_4.TabIndex = 371
		_LoadSend_4.Text = "Send"
		_LoadClose_4.BackColor = System.Drawing.SystemColors.Control
		_LoadClose_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadClose_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadClose_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadClose.SetIndex(_LoadClose_4, CType(4, Short))
		_LoadClose_4.Location = New System.Drawing.Point(408, 344)
		_LoadClose_4.Name = "_LoadClose_4"
		_LoadClose_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadClose_4.Size = New System.Drawing.Size(105, 33)
		_LoadClose_4.TabIndex = 370
		_LoadClose_4.Text = "Cancel"
		_LoadID400_4.AcceptsReturn = True
		_LoadID400_4.AutoSize = False
		_LoadID400_4.BackColor = System.Drawing.SystemColors.Window
		_LoadID400_4.Cursor = System.Windows.Forms.Cursors.IBeam
		_LoadID400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadID400_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID400.SetIndex(_LoadID400_4, CType(4, Short))
		_LoadID400_4.Location = New System.Drawing.Point(216, 48)
		_LoadID400_4.MaxLength = 0
		_LoadID400_4.Name = "_LoadID400_4"
		_LoadID400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadID400_4.Size = New System.Drawing.Size(289, 25)
		_LoadID400_4.TabIndex = 369
		_LoadID400_4.Text = "Text1"
		_LoadID400_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_LoadDeadface_400_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadDeadface_400_4.Controls.Add(_LoadDeadfaceOpen_400_4)
		_LoadDeadface_400_4.Controls.Add(_LoadDeadfaceClose_400_4)
		_LoadDeadface_400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadDeadface_400_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadDeadface_400.SetIndex(_LoadDeadface_400_4, CType(4, Short))
		_LoadDeadface_400_4.Location = New System.Drawing.Point(432, 128)
		_LoadDeadface_400_4.Name = "_LoadDeadface_400_4"
		_LoadDeadface_400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadDeadface_400_4.Size = New System.Drawing.Size(216, 56)
		_LoadDeadface_400_4.TabIndex = 366
		_LoadDeadface_400_4.TabStop = False
		_LoadDeadfaceOpen_400_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadDeadfaceOpen_400_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadDeadfaceOpen_400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadDeadfaceOpen_400_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceOpen_400.SetIndex(_LoadDeadfaceOpen_400_4, CType(4, Short))
		_LoadDeadfaceOpen_400_4.Location = New System.Drawing.Point(104, 16)
		_LoadDeadfaceOpen_400_4.Name = "_LoadDeadfaceOpen_400_4"
		_LoadDeadfaceOpen_400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadDeadfaceOpen_400_4.Size = New System.Drawing.Size(80, 32)
		_LoadDeadfaceOpen_400_4.TabIndex = 368
		_LoadDeadfaceOpen_400_4.TabStop = True
		_LoadDeadfaceOpen_400_4.Text = "Deadface Open"
		_LoadDeadfaceClose_400_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadDeadfaceClose_400_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadDeadfaceClose_400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadDeadfaceClose_400_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceClose_400.SetIndex(_LoadDeadfaceClose_400_4, CType(4, Short))
		_LoadDeadfaceClose_400_4.Location = New System.Drawing.Point(16, 16)
		_LoadDeadfaceClose_400_4.Name = "_LoadDeadfaceClose_400_4"
		_LoadDeadfaceClose_400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadDeadfaceClose_400_4.Size = New System.Drawing.Size(80, 32)
		_LoadDeadfaceClose_400_4.TabIndex = 367
		_LoadDeadfaceClose_400_4.TabStop = True
		_LoadDeadfaceClose_400_4.Text = "Deadface Close"
		_LoadDeadface_48_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadDeadface_48_4.Controls.Add(_LoadDeadfaceOpen_48_4)
		_LoadDeadface_48_4.Controls.Add(_LoadDeadfaceClose_48_4)
		_LoadDeadface_48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadDeadface_48_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadDeadface_48.SetIndex(_LoadDeadface_48_4, CType(4, Short))
		_LoadDeadface_48_4.Location = New System.Drawing.Point(432, 200)
		_LoadDeadface_48_4.Name = "_LoadDeadface_48_4"
		_LoadDeadface_48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadDeadface_48_4.Size = New System.Drawing.Size(216, 56)
		_LoadDeadface_48_4.TabIndex = 363
		_LoadDeadface_48_4.TabStop = False
		_LoadDeadfaceOpen_48_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadDeadfaceOpen_48_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadDeadfaceOpen_48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadDeadfaceOpen_48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceOpen_48.SetIndex(_LoadDeadfaceOpen_48_4, CType(4, Short))
		_LoadDeadfaceOpen_48_4.Location = New System.Drawing.Point(104, 16)
		_LoadDeadfaceOpen_48_4.Name = "_LoadDeadfaceOpen_48_4"
		_LoadDeadfaceOpen_48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadDeadfaceOpen_48_4.Size = New System.Drawing.Size(88, 32)
		_LoadDeadfaceOpen_48_4.TabIndex = 365
		_LoadDeadfaceOpen_48_4.TabStop = True
		_LoadDeadfaceOpen_48_4.Text = "Deadface Open"
		_LoadDeadfaceClose_48_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadDeadfaceClose_48_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadDeadfaceClose_48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadDeadfaceClose_48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceClose_48.SetIndex(_LoadDeadfaceClose_48_4, CType(4, Short))
		_LoadDeadfaceClose_48_4.Location = New System.Drawing.Point(16, 16)
		_LoadDeadfaceClose_48_4.Name = "_LoadDeadfaceClose_48_4"
		_LoadDeadfaceClose_48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadDeadfaceClose_48_4.Size = New System.Drawing.Size(80, 32)
		_LoadDeadfaceClose_48_4.TabIndex = 364
		_LoadDeadfaceClose_48_4.TabStop = True
		_LoadDeadfaceClose_48_4.Text = "Deadface Close"
		_LoadID48_4.AcceptsReturn = True
		_LoadID48_4.AutoSize = False
		_LoadID48_4.BackColor = System.Drawing.SystemColors.Window
		_LoadID48_4.Cursor = System.Windows.Forms.Cursors.IBeam
		_LoadID48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadID48_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID48.SetIndex(_LoadID48_4, CType(4, Short))
		_LoadID48_4.Location = New System.Drawing.Point(216, 88)
		_LoadID48_4.MaxLength = 0
		_LoadID48_4.Name = "_LoadID48_4"
		_LoadID48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadID48_4.Size = New System.Drawing.Size(289, 25)
		_LoadID48_4.TabIndex = 362
		_LoadID48_4.Text = "Text1"
		_LoadID48_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_A1_4.BackColor = System.Drawing.Color.Transparent
		_A1_4.Cursor = System.Windows.Forms.Cursors.Default
		_A1_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_A1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.A1.SetIndex(_A1_4, CType(4, Short))
		_A1_4.Location = New System.Drawing.Point(216, 152)
		_A1_4.Name = "_A1_4"
		_A1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_A1_4.Size = New System.Drawing.Size(25, 25)
		_A1_4.TabIndex = 392
		_A1_4.Text = "A"
		_I_limit1_4.BackColor = System.Drawing.Color.Transparent
		_I_limit1_4.Cursor = System.Windows.Forms.Cursors.Default
		_I_limit1_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_I_limit1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I_limit1.SetIndex(_I_limit1_4, CType(4, Short))
		_I_limit1_4.Location = New System.Drawing.Point(56, 224)
		_I_limit1_4.Name = "_I_limit1_4"
		_I_limit1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_I_limit1_4.Size = New System.Drawing.Size(80, 25)
		_I_limit1_4.TabIndex = 391
		_I_limit1_4.Text = "Current limit"
		_I_limit_4.BackColor = System.Drawing.Color.Transparent
		_I_limit_4.Cursor = System.Windows.Forms.Cursors.Default
		_I_limit_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_I_limit_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I_limit.SetIndex(_I_limit_4, CType(4, Short))
		_I_limit_4.Location = New System.Drawing.Point(56, 152)
		_I_limit_4.Name = "_I_limit_4"
		_I_limit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_I_limit_4.Size = New System.Drawing.Size(80, 25)
		_I_limit_4.TabIndex = 390
		_I_limit_4.Text = "Current limit"
		_Load_48_4.BackColor = System.Drawing.Color.Transparent
		_Load_48_4.Cursor = System.Windows.Forms.Cursors.Default
		_Load_48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Load_48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Load_48.SetIndex(_Load_48_4, CType(4, Short))
		_Load_48_4.Location = New System.Drawing.Point(16, 224)
		_Load_48_4.Name = "_Load_48_4"
		_Load_48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Load_48_4.Size = New System.Drawing.Size(33, 33)
		_Load_48_4.TabIndex = 389
		_Load_48_4.Text = "48V"
		_Load_400_4.BackColor = System.Drawing.Color.Transparent
		_Load_400_4.Cursor = System.Windows.Forms.Cursors.Default
		_Load_400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Load_400_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Load_400.SetIndex(_Load_400_4, CType(4, Short))
		_Load_400_4.Location = New System.Drawing.Point(16, 152)
		_Load_400_4.Name = "_Load_400_4"
		_Load_400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Load_400_4.Size = New System.Drawing.Size(40, 25)
		_Load_400_4.TabIndex = 388
		_Load_400_4.Text = "400V"
		_A11_4.BackColor = System.Drawing.Color.Transparent
		_A11_4.Cursor = System.Windows.Forms.Cursors.Default
		_A11_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_A11_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.A11.SetIndex(_A11_4, CType(4, Short))
		_A11_4.Location = New System.Drawing.Point(216, 224)
		_A11_4.Name = "_A11_4"
		_A11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_A11_4.Size = New System.Drawing.Size(25, 25)
		_A11_4.TabIndex = 387
		_A11_4.Text = "A"
		_LoadPrior_4.BackColor = System.Drawing.Color.Transparent
		_LoadPrior_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadPrior_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadPrior_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadPrior.SetIndex(_LoadPrior_4, CType(4, Short))
		_LoadPrior_4.Location = New System.Drawing.Point(88, 296)
		_LoadPrior_4.Name = "_LoadPrior_4"
		_LoadPrior_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadPrior_4.Size = New System.Drawing.Size(73, 25)
		_LoadPrior_4.TabIndex = 386
		_LoadPrior_4.Text = "Priority"
		_LoadIDLabel400_4.BackColor = System.Drawing.Color.Transparent
		_LoadIDLabel400_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadIDLabel400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadIDLabel400_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel400.SetIndex(_LoadIDLabel400_4, CType(4, Short))
		_LoadIDLabel400_4.Location = New System.Drawing.Point(16, 48)
		_LoadIDLabel400_4.Name = "_LoadIDLabel400_4"
		_LoadIDLabel400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadIDLabel400_4.Size = New System.Drawing.Size(185, 25)
		_LoadIDLabel400_4.TabIndex = 385
		_LoadIDLabel400_4.Text = "400V Load Desciption/ID"
		_LoadIDLabel48_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadIDLabel48_4.Cursor = System.Windows.Forms.Cursors.Default
		_LoadIDLabel48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadIDLabel48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel48.SetIndex(_LoadIDLabel48_4, CType(4, Short))
		_LoadIDLabel48_4.Location = New System.Drawing.Point(16, 88)
		_LoadIDLabel48_4.Name = "_LoadIDLabel48_4"
		_LoadIDLabel48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadIDLabel48_4.Size = New System.Drawing.Size(201, 25)
		_LoadIDLabel48_4.TabIndex = 384
		_LoadIDLabel48_4.Text = "48V Load Description/ID"
		_LoadConfig_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadConfig_3.Controls.Add(_LoadILimit48_3)
		_LoadConfig_3.Controls.Add(_LoadILimit400_3)
		_LoadConfig_3.Controls.Add(_LoadSwitch_400_3)
		_LoadConfig_3.Controls.Add(_LoadSwitch_48_3)
		_LoadConfig_3.Controls.Add(_LoadPriority_3)
		_LoadConfig_3.Controls.Add(_LoadSend_3)
		_LoadConfig_3.Controls.Add(_LoadClose_3)
		_LoadConfig_3.Controls.Add(_LoadID400_3)
		_LoadConfig_3.Controls.Add(_LoadDeadface_400_3)
		_LoadConfig_3.Controls.Add(_LoadDeadface_48_3)
		_LoadConfig_3.Controls.Add(_LoadID48_3)
		_LoadConfig_3.Controls.Add(_A1_3)
		_LoadConfig_3.Controls.Add(_I_limit1_3)
		_LoadConfig_3.Controls.Add(_I_limit_3)
		_LoadConfig_3.Controls.Add(_Load_48_3)
		_LoadConfig_3.Controls.Add(_Load_400_3)
		_LoadConfig_3.Controls.Add(_A11_3)
		_LoadConfig_3.Controls.Add(_LoadPrior_3)
		_LoadConfig_3.Controls.Add(_LoadIDLabel400_3)
		_LoadConfig_3.Controls.Add(_LoadIDLabel48_3)
		_LoadConfig_3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadConfig_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadConfig.SetIndex(_LoadConfig_3, CType(3, Short))
		_LoadConfig_3.Location = New System.Drawing.Point(16, 576)
		_LoadConfig_3.Name = "_LoadConfig_3"
		_LoadConfig_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadConfig_3.Size = New System.Drawing.Size(672, 392)
		_LoadConfig_3.TabIndex = 329
		_LoadConfig_3.TabStop = False
		_LoadConfig_3.Text = "Ext Load 4 Configuration"
		_LoadConfig_3.Visible = False
		_LoadILimit48_3.AcceptsReturn = True
		_LoadILimit48_3.AutoSize = False
		_LoadILimit48_3.BackColor = System.Drawing.SystemColors.Window
		_LoadILimit48_3.Cursor = System.Windows.Forms.Cursors.IBeam
		_LoadILimit48_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadILimit48_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit48.SetIndex(_LoadILimit48_3, CType(3, Short))
		_LoadILimit48_3.Location = New System.Drawing.Point(128, 216)
		_LoadILimit48_3.MaxLength = 0
		_LoadILimit48_3.Name = "_LoadILimit48_3"
		_LoadILimit48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadILimit48_3.Size = New System.Drawing.Size(73, 25)
		_LoadILimit48_3.TabIndex = 351
		_LoadILimit48_3.Text = ""
		_LoadILimit48_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_LoadILimit400_3.AcceptsReturn = True
		_LoadILimit400_3.AutoSize = False
		_LoadILimit400_3.BackColor = System.Drawing.SystemColors.Window
		_LoadILimit400_3.Cursor = System.Windows.Forms.Cursors.IBeam
		_LoadILimit400_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadILimit400_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit400.SetIndex(_LoadILimit400_3, CType(3, Short))
		_LoadILimit400_3.Location = New System.Drawing.Point(128, 144)
		_LoadILimit400_3.MaxLength = 0
		_LoadILimit400_3.Name = "_LoadILimit400_3"
		_LoadILimit400_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadILimit400_3.Size = New System.Drawing.Size(73, 25)
		_LoadILimit400_3.TabIndex = 350
		_LoadILimit400_3.Text = ""
		_LoadILimit400_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		_LoadSwitch_400_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadSwitch_400_3.Controls.Add(_LoadSwitchClose_400_3)
		_LoadSwitch_400_3.Controls.Add(_LoadSwitchOpen_400_3)
		_LoadSwitch_400_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadSwitch_400_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadSwitch_400.SetIndex(_LoadSwitch_400_3, CType(3, Short))
		_LoadSwitch_400_3.Location = New System.Drawing.Point(224, 128)
		_LoadSwitch_400_3.Name = "_LoadSwitch_400_3"
		_LoadSwitch_400_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_LoadSwitch_400_3.Size = New System.Drawing.Size(185, 56)
		_LoadSwitch_400_3.TabIndex = 347
		_LoadSwitch_400_3.TabStop = False
		_LoadSwitchClose_400_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_LoadSwitchClose_400_3.Cursor = System.Windows.Forms.Cursors.Default
		_LoadSwitchClose_400_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_LoadSwitchClose_400_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchClose_400.SetIndex(_LoadSwitchClose_400_3, CType(3, Short))
		_LoadSwitchClose_400_3.Location = New System.Drawing.Point(16, 16)
		_LoadSwitchClose_400_3.Name = "_LoadSwitchClose_400_3"
		_LoadSwitchClose_400_3.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
#End Region
End Class
