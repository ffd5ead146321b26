Partial Friend Class PMACSintload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me._IntLoad48SwitchOpen_4.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad48SwitchOpen_4.Name = "_IntLoad48SwitchOpen_4"
        Me._IntLoad48SwitchOpen_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchOpen_4.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad48SwitchOpen_4.TabIndex = 143
        Me._IntLoad48SwitchOpen_4.TabStop = True
        Me._IntLoad48SwitchOpen_4.Text = "Switch Open"
        Me._IntLoad48SwitchClose_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchClose_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchClose_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchClose_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchClose.SetIndex(_IntLoad48SwitchClose_4, CType(4, Short))
        Me._IntLoad48SwitchClose_4.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad48SwitchClose_4.Name = "_IntLoad48SwitchClose_4"
        Me._IntLoad48SwitchClose_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchClose_4.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad48SwitchClose_4.TabIndex = 142
        Me._IntLoad48SwitchClose_4.TabStop = True
        Me._IntLoad48SwitchClose_4.Text = "Switch Close"
        Me._IntLoad48Send_4.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Send_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Send_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Send_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Send.SetIndex(_IntLoad48Send_4, CType(4, Short))
        Me._IntLoad48Send_4.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad48Send_4.Name = "_IntLoad48Send_4"
        Me._IntLoad48Send_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Send_4.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Send_4.TabIndex = 141
        Me._IntLoad48Send_4.Text = "Send"
        Me._IntLoad48Close_4.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Close_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Close_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Close_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Close.SetIndex(_IntLoad48Close_4, CType(4, Short))
        Me._IntLoad48Close_4.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad48Close_4.Name = "_IntLoad48Close_4"
        Me._IntLoad48Close_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Close_4.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Close_4.TabIndex = 140
        Me._IntLoad48Close_4.Text = "Cancel"
        Me._Int48ILimit_4.AcceptsReturn = True
        Me._Int48ILimit_4.AutoSize = False
        Me._Int48ILimit_4.BackColor = System.Drawing.SystemColors.Window
        Me._Int48ILimit_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int48ILimit_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int48ILimit_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int48ILimit.SetIndex(_Int48ILimit_4, CType(4, Short))
        Me._Int48ILimit_4.Location = New System.Drawing.Point(232, 56)
        Me._Int48ILimit_4.MaxLength = 0
        Me._Int48ILimit_4.Name = "_Int48ILimit_4"
        Me._Int48ILimit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int48ILimit_4.Size = New System.Drawing.Size(89, 28)
        Me._Int48ILimit_4.TabIndex = 139
        Me._Int48ILimit_4.Text = ""
        Me._LoadID48Int_4.AcceptsReturn = True
        Me._LoadID48Int_4.AutoSize = False
        Me._LoadID48Int_4.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID48Int_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID48Int_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID48Int_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID48Int.SetIndex(_LoadID48Int_4, CType(4, Short))
        Me._LoadID48Int_4.Location = New System.Drawing.Point(232, 24)
        Me._LoadID48Int_4.MaxLength = 0
        Me._LoadID48Int_4.Name = "_LoadID48Int_4"
        Me._LoadID48Int_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID48Int_4.Size = New System.Drawing.Size(209, 28)
        Me._LoadID48Int_4.TabIndex = 138
        Me._LoadID48Int_4.Text = "Text1"
        Me._IntLoad48ILimit_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48ILimit_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48ILimit_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48ILimit_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48ILimit.SetIndex(_IntLoad48ILimit_4, CType(4, Short))
        Me._IntLoad48ILimit_4.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad48ILimit_4.Name = "_IntLoad48ILimit_4"
        Me._IntLoad48ILimit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48ILimit_4.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad48ILimit_4.TabIndex = 146
        Me._IntLoad48ILimit_4.Text = "Current Limit"
        Me._I48_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I48_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._I48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I48_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I48.SetIndex(_I48_4, CType(4, Short))
        Me._I48_4.Location = New System.Drawing.Point(328, 64)
        Me._I48_4.Name = "_I48_4"
        Me._I48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I48_4.Size = New System.Drawing.Size(25, 25)
        Me._I48_4.TabIndex = 145
        Me._I48_4.Text = "A"
        Me._Label1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(64, 32)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(161, 17)
        Me._Label1_10.TabIndex = 144
        Me._Label1_10.Text = "Load ID/Description"
        Me._IntLoad48Config_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48Config_3.Controls.Add(_IntLoad48SwitchOpen_3)
        Me._IntLoad48Config_3.Controls.Add(_IntLoad48SwitchClose_3)
        Me._IntLoad48Config_3.Controls.Add(_IntLoad48Send_3)
        Me._IntLoad48Config_3.Controls.Add(_IntLoad48Close_3)
        Me._IntLoad48Config_3.Controls.Add(_Int48ILimit_3)
        Me._IntLoad48Config_3.Controls.Add(_LoadID48Int_3)
        Me._IntLoad48Config_3.Controls.Add(_IntLoad48ILimit_3)
        Me._IntLoad48Config_3.Controls.Add(_I48_3)
        Me._IntLoad48Config_3.Controls.Add(_Label1_9)
        Me._IntLoad48Config_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Config_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Config.SetIndex(_IntLoad48Config_3, CType(3, Short))
        Me._IntLoad48Config_3.Location = New System.Drawing.Point(656, 400)
        Me._IntLoad48Config_3.Name = "_IntLoad48Config_3"
        Me._IntLoad48Config_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Config_3.Size = New System.Drawing.Size(505, 169)
        Me._IntLoad48Config_3.TabIndex = 127
        Me._IntLoad48Config_3.TabStop = False
        Me._IntLoad48Config_3.Text = "Internal Load 13 Configuration"
        Me._IntLoad48Config_3.Visible = False
        Me._IntLoad48SwitchOpen_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchOpen_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchOpen_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchOpen_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchOpen.SetIndex(_IntLoad48SwitchOpen_3, CType(3, Short))
        Me._IntLoad48SwitchOpen_3.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad48SwitchOpen_3.Name = "_IntLoad48SwitchOpen_3"
        Me._IntLoad48SwitchOpen_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchOpen_3.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad48SwitchOpen_3.TabIndex = 133
        Me._IntLoad48SwitchOpen_3.TabStop = True
        Me._IntLoad48SwitchOpen_3.Text = "Switch Open"
        Me._IntLoad48SwitchClose_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchClose_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchClose_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchClose_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchClose.SetIndex(_IntLoad48SwitchClose_3, CType(3, Short))
        Me._IntLoad48SwitchClose_3.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad48SwitchClose_3.Name = "_IntLoad48SwitchClose_3"
        Me._IntLoad48SwitchClose_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchClose_3.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad48SwitchClose_3.TabIndex = 132
        Me._IntLoad48SwitchClose_3.TabStop = True
        Me._IntLoad48SwitchClose_3.Text = "Switch Close"
        Me._IntLoad48Send_3.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Send_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Send_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Send_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Send.SetIndex(_IntLoad48Send_3, CType(3, Short))
        Me._IntLoad48Send_3.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad48Send_3.Name = "_IntLoad48Send_3"
        Me._IntLoad48Send_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Send_3.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Send_3.TabIndex = 131
        Me._IntLoad48Send_3.Text = "Send"
        Me._IntLoad48Close_3.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Close_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Close_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Close_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Close.SetIndex(_IntLoad48Close_3, CType(3, Short))
        Me._IntLoad48Close_3.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad48Close_3.Name = "_IntLoad48Close_3"
        Me._IntLoad48Close_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Close_3.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Close_3.TabIndex = 130
        Me._IntLoad48Close_3.Text = "Cancel"
        Me._Int48ILimit_3.AcceptsReturn = True
        Me._Int48ILimit_3.AutoSize = False
        Me._Int48ILimit_3.BackColor = System.Drawing.SystemColors.Window
        Me._Int48ILimit_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int48ILimit_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int48ILimit_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int48ILimit.SetIndex(_Int48ILimit_3, CType(3, Short))
        Me._Int48ILimit_3.Location = New System.Drawing.Point(232, 56)
        Me._Int48ILimit_3.MaxLength = 0
        Me._Int48ILimit_3.Name = "_Int48ILimit_3"
        Me._Int48ILimit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int48ILimit_3.Size = New System.Drawing.Size(89, 28)
        Me._Int48ILimit_3.TabIndex = 129
        Me._Int48ILimit_3.Text = ""
        Me._LoadID48Int_3.AcceptsReturn = True
        Me._LoadID48Int_3.AutoSize = False
        Me._LoadID48Int_3.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID48Int_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID48Int_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID48Int_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID48Int.SetIndex(_LoadID48Int_3, CType(3, Short))
        Me._LoadID48Int_3.Location = New System.Drawing.Point(232, 24)
        Me._LoadID48Int_3.MaxLength = 0
        Me._LoadID48Int_3.Name = "_LoadID48Int_3"
        Me._LoadID48Int_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID48Int_3.Size = New System.Drawing.Size(209, 28)
        Me._LoadID48Int_3.TabIndex = 128
        Me._LoadID48Int_3.Text = "Text1"
        Me._IntLoad48ILimit_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48ILimit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48ILimit_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48ILimit_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48ILimit.SetIndex(_IntLoad48ILimit_3, CType(3, Short))
        Me._IntLoad48ILimit_3.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad48ILimit_3.Name = "_IntLoad48ILimit_3"
        Me._IntLoad48ILimit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48ILimit_3.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad48ILimit_3.TabIndex = 136
        Me._IntLoad48ILimit_3.Text = "Current Limit"
        Me._I48_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I48_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._I48_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I48_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I48.SetIndex(_I48_3, CType(3, Short))
        Me._I48_3.Location = New System.Drawing.Point(328, 64)
        Me._I48_3.Name = "_I48_3"
        Me._I48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I48_3.Size = New System.Drawing.Size(25, 25)
        Me._I48_3.TabIndex = 135
        Me._I48_3.Text = "A"
        Me._Label1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(64, 32)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(161, 17)
        Me._Label1_9.TabIndex = 134
        Me._Label1_9.Text = "Load ID/Description"
        Me._IntLoad48Config_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48Config_1.Controls.Add(_IntLoad48SwitchOpen_1)
        Me._IntLoad48Config_1.Controls.Add(_IntLoad48SwitchClose_1)
        Me._IntLoad48Config_1.Controls.Add(_IntLoad48Send_1)
        Me._IntLoad48Config_1.Controls.Add(_IntLoad48Close_1)
        Me._IntLoad48Config_1.Controls.Add(_Int48ILimit_1)
        Me._IntLoad48Config_1.Controls.Add(_LoadID48Int_1)
        Me._IntLoad48Config_1.Controls.Add(_IntLoad48ILimit_1)
        Me._IntLoad48Config_1.Controls.Add(_I48_1)
        Me._IntLoad48Config_1.Controls.Add(_Label1_7)
        Me._IntLoad48Config_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Config_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Config.SetIndex(_IntLoad48Config_1, CType(1, Short))
        Me._IntLoad48Config_1.Location = New System.Drawing.Point(656, 400)
        Me._IntLoad48Config_1.Name = "_IntLoad48Config_1"
        Me._IntLoad48Config_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Config_1.Size = New System.Drawing.Size(505, 169)
        Me._IntLoad48Config_1.TabIndex = 117
        Me._IntLoad48Config_1.TabStop = False
        Me._IntLoad48Config_1.Text = "Internal Load 11 Configuration"
        Me._IntLoad48Config_1.Visible = False
        Me._IntLoad48SwitchOpen_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchOpen_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchOpen_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchOpen_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchOpen.SetIndex(_IntLoad48SwitchOpen_1, CType(1, Short))
        Me._IntLoad48SwitchOpen_1.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad48SwitchOpen_1.Name = "_IntLoad48SwitchOpen_1"
        Me._IntLoad48SwitchOpen_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchOpen_1.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad48SwitchOpen_1.TabIndex = 123
        Me._IntLoad48SwitchOpen_1.TabStop = True
        Me._IntLoad48SwitchOpen_1.Text = "Switch Open"
        Me._IntLoad48SwitchClose_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchClose_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchClose_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchClose_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchClose.SetIndex(_IntLoad48SwitchClose_1, CType(1, Short))
        Me._IntLoad48SwitchClose_1.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad48SwitchClose_1.Name = "_IntLoad48SwitchClose_1"
        Me._IntLoad48SwitchClose_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchClose_1.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad48SwitchClose_1.TabIndex = 122
        Me._IntLoad48SwitchClose_1.TabStop = True
        Me._IntLoad48SwitchClose_1.Text = "Switch Close"
        Me._IntLoad48Send_1.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Send_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Send_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Send_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Send.SetIndex(_IntLoad48Send_1, CType(1, Short))
        Me._IntLoad48Send_1.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad48Send_1.Name = "_IntLoad48Send_1"
        Me._IntLoad48Send_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Send_1.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Send_1.TabIndex = 121
        Me._IntLoad48Send_1.Text = "Send"
        Me._IntLoad48Close_1.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Close_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Close_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Close_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Close.SetIndex(_IntLoad48Close_1, CType(1, Short))
        Me._IntLoad48Close_1.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad48Close_1.Name = "_IntLoad48Close_1"
        Me._IntLoad48Close_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Close_1.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Close_1.TabIndex = 120
        Me._IntLoad48Close_1.Text = "Cancel"
        Me._Int48ILimit_1.AcceptsReturn = True
        Me._Int48ILimit_1.AutoSize = False
        Me._Int48ILimit_1.BackColor = System.Drawing.SystemColors.Window
        Me._Int48ILimit_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int48ILimit_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int48ILimit_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int48ILimit.SetIndex(_Int48ILimit_1, CType(1, Short))
        Me._Int48ILimit_1.Location = New System.Drawing.Point(232, 56)
        Me._Int48ILimit_1.MaxLength = 0
        Me._Int48ILimit_1.Name = "_Int48ILimit_1"
        Me._Int48ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int48ILimit_1.Size = New System.Drawing.Size(89, 28)
        Me._Int48ILimit_1.TabIndex = 119
        Me._Int48ILimit_1.Text = ""
        Me._LoadID48Int_1.AcceptsReturn = True
        Me._LoadID48Int_1.AutoSize = False
        Me._LoadID48Int_1.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID48Int_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID48Int_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID48Int_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID48Int.SetIndex(_LoadID48Int_1, CType(1, Short))
        Me._LoadID48Int_1.Location = New System.Drawing.Point(232, 24)
        Me._LoadID48Int_1.MaxLength = 0
        Me._LoadID48Int_1.Name = "_LoadID48Int_1"
        Me._LoadID48Int_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID48Int_1.Size = New System.Drawing.Size(209, 28)
        Me._LoadID48Int_1.TabIndex = 118
        Me._LoadID48Int_1.Text = "Text1"
        Me._IntLoad48ILimit_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48ILimit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48ILimit_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48ILimit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48ILimit.SetIndex(_IntLoad48ILimit_1, CType(1, Short))
        Me._IntLoad48ILimit_1.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad48ILimit_1.Name = "_IntLoad48ILimit_1"
        Me._IntLoad48ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48ILimit_1.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad48ILimit_1.TabIndex = 126
        Me._IntLoad48ILimit_1.Text = "Current Limit"
        Me._I48_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I48_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._I48_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I48_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I48.SetIndex(_I48_1, CType(1, Short))
        Me._I48_1.Location = New System.Drawing.Point(328, 64)
        Me._I48_1.Name = "_I48_1"
        Me._I48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I48_1.Size = New System.Drawing.Size(25, 25)
        Me._I48_1.TabIndex = 125
        Me._I48_1.Text = "A"
        Me._Label1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(64, 32)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(161, 17)
        Me._Label1_7.TabIndex = 124
        Me._Label1_7.Text = "Load ID/Description"
        Me._IntLoad12Config_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12Config_5.Controls.Add(_LoadID12Int_5)
        Me._IntLoad12Config_5.Controls.Add(_Int12ILimit_5)
        Me._IntLoad12Config_5.Controls.Add(_IntLoad12Close_5)
        Me._IntLoad12Config_5.Controls.Add(_IntLoad12Send_5)
        Me._IntLoad12Config_5.Controls.Add(_IntLoad12SwitchClose_5)
        Me._IntLoad12Config_5.Controls.Add(_IntLoad12SwitchOpen_5)
        Me._IntLoad12Config_5.Controls.Add(_Label1_6)
        Me._IntLoad12Config_5.Controls.Add(_I12_5)
        Me._IntLoad12Config_5.Controls.Add(_IntLoad12ILimit_5)
        Me._IntLoad12Config_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Config_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Config.SetIndex(_IntLoad12Config_5, CType(5, Short))
        Me._IntLoad12Config_5.Location = New System.Drawing.Point(96, 440)
        Me._IntLoad12Config_5.Name = "_IntLoad12Config_5"
        Me._IntLoad12Config_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Config_5.Size = New System.Drawing.Size(505, 168)
        Me._IntLoad12Config_5.TabIndex = 107
        Me._IntLoad12Config_5.TabStop = False
        Me._IntLoad12Config_5.Text = "Internal Load 8 Configuration"
        Me._IntLoad12Config_5.Visible = False
        Me._LoadID12Int_5.AcceptsReturn = True
        Me._LoadID12Int_5.AutoSize = False
        Me._LoadID12Int_5.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID12Int_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID12Int_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID12Int_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID12Int.SetIndex(_LoadID12Int_5, CType(5, Short))
        Me._LoadID12Int_5.Location = New System.Drawing.Point(232, 24)
        Me._LoadID12Int_5.MaxLength = 0
        Me._LoadID12Int_5.Name = "_LoadID12Int_5"
        Me._LoadID12Int_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID12Int_5.Size = New System.Drawing.Size(209, 28)
        Me._LoadID12Int_5.TabIndex = 113
        Me._LoadID12Int_5.Text = "Text1"
        Me._Int12ILimit_5.AcceptsReturn = True
        Me._Int12ILimit_5.AutoSize = False
        Me._Int12ILimit_5.BackColor = System.Drawing.SystemColors.Window
        Me._Int12ILimit_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int12ILimit_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int12ILimit_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int12ILimit.SetIndex(_Int12ILimit_5, CType(5, Short))
        Me._Int12ILimit_5.Location = New System.Drawing.Point(232, 56)
        Me._Int12ILimit_5.MaxLength = 0
        Me._Int12ILimit_5.Name = "_Int12ILimit_5"
        Me._Int12ILimit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int12ILimit_5.Size = New System.Drawing.Size(89, 28)
        Me._Int12ILimit_5.TabIndex = 112
        Me._Int12ILimit_5.Text = ""
        Me._IntLoad12Close_5.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Close_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Close_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Close_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Close.SetIndex(_IntLoad12Close_5, CType(5, Short))
        Me._IntLoad12Close_5.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad12Close_5.Name = "_IntLoad12Close_5"
        Me._IntLoad12Close_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Close_5.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Close_5.TabIndex = 111
        Me._IntLoad12Close_5.Text = "Cancel"
        Me._IntLoad12Send_5.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Send_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Send_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Send_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Send.SetIndex(_IntLoad12Send_5, CType(5, Short))
        Me._IntLoad12Send_5.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad12Send_5.Name = "_IntLoad12Send_5"
        Me._IntLoad12Send_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Send_5.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Send_5.TabIndex = 110
        Me._IntLoad12Send_5.Text = "Send"
        Me._IntLoad12SwitchClose_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchClose_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchClose_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchClose_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchClose.SetIndex(_IntLoad12SwitchClose_5, CType(5, Short))
        Me._IntLoad12SwitchClose_5.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad12SwitchClose_5.Name = "_IntLoad12SwitchClose_5"
        Me._IntLoad12SwitchClose_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchClose_5.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad12SwitchClose_5.TabIndex = 109
        Me._IntLoad12SwitchClose_5.TabStop = True
        Me._IntLoad12SwitchClose_5.Text = "Switch Close"
        Me._IntLoad12SwitchOpen_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchOpen_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchOpen_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchOpen_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchOpen.SetIndex(_IntLoad12SwitchOpen_5, CType(5, Short))
        Me._IntLoad12SwitchOpen_5.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad12SwitchOpen_5.Name = "_IntLoad12SwitchOpen_5"
        Me._IntLoad12SwitchOpen_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchOpen_5.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad12SwitchOpen_5.TabIndex = 108
        Me._IntLoad12SwitchOpen_5.TabStop = True
        Me._IntLoad12SwitchOpen_5.Text = "Switch Open"
        Me._Label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(64, 32)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(161, 17)
        Me._Label1_6.TabIndex = 116
        Me._Label1_6.Text = "Load ID/Description"
        Me._I12_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I12_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._I12_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I12_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I12.SetIndex(_I12_5, CType(5, Short))
        Me._I12_5.Location = New System.Drawing.Point(328, 64)
        Me._I12_5.Name = "_I12_5"
        Me._I12_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I12_5.Size = New System.Drawing.Size(25, 25)
        Me._I12_5.TabIndex = 115
        Me._I12_5.Text = "A"
        Me._IntLoad12ILimit_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12ILimit_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12ILimit_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12ILimit_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12ILimit.SetIndex(_IntLoad12ILimit_5, CType(5, Short))
        Me._IntLoad12ILimit_5.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad12ILimit_5.Name = "_IntLoad12ILimit_5"
        Me._IntLoad12ILimit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12ILimit_5.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad12ILimit_5.TabIndex = 114
        Me._IntLoad12ILimit_5.Text = "Current Limit"
        Me._IntLoad12Config_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12Config_4.Controls.Add(_LoadID12Int_4)
        Me._IntLoad12Config_4.Controls.Add(_Int12ILimit_4)
        Me._IntLoad12Config_4.Controls.Add(_IntLoad12Close_4)
        Me._IntLoad12Config_4.Controls.Add(_IntLoad12Send_4)
        Me._IntLoad12Config_4.Controls.Add(_IntLoad12SwitchClose_4)
        Me._IntLoad12Config_4.Controls.Add(_IntLoad12SwitchOpen_4)
        Me._IntLoad12Config_4.Controls.Add(_Label1_5)
        Me._IntLoad12Config_4.Controls.Add(_I12_4)
        Me._IntLoad12Config_4.Controls.Add(_IntLoad12ILimit_4)
        Me._IntLoad12Config_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Config_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Config.SetIndex(_IntLoad12Config_4, CType(4, Short))
        Me._IntLoad12Config_4.Location = New System.Drawing.Point(96, 440)
        Me._IntLoad12Config_4.Name = "_IntLoad12Config_4"
        Me._IntLoad12Config_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Config_4.Size = New System.Drawing.Size(505, 168)
        Me._IntLoad12Config_4.TabIndex = 97
        Me._IntLoad12Config_4.TabStop = False
        Me._IntLoad12Config_4.Text = "Internal Load 7 Configuration"
        Me._IntLoad12Config_4.Visible = False
        Me._LoadID12Int_4.AcceptsReturn = True
        Me._LoadID12Int_4.AutoSize = False
        Me._LoadID12Int_4.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID12Int_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID12Int_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID12Int_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID12Int.SetIndex(_LoadID12Int_4, CType(4, Short))
        Me._LoadID12Int_4.Location = New System.Drawing.Point(232, 24)
        Me._LoadID12Int_4.MaxLength = 0
        Me._LoadID12Int_4.Name = "_LoadID12Int_4"
        Me._LoadID12Int_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID12Int_4.Size = New System.Drawing.Size(209, 28)
        Me._LoadID12Int_4.TabIndex = 103
        Me._LoadID12Int_4.Text = "Text1"
        Me._Int12ILimit_4.AcceptsReturn = True
        Me._Int12ILimit_4.AutoSize = False
        Me._Int12ILimit_4.BackColor = System.Drawing.SystemColors.Window
        Me._Int12ILimit_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int12ILimit_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int12ILimit_4.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub
#End Region 
End Class
