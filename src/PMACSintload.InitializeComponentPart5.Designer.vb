Partial Class PMACSintload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.Int12ILimit.SetIndex(_Int12ILimit_4, CType(4, Short))
        Me._Int12ILimit_4.Location = New System.Drawing.Point(232, 56)
        Me._Int12ILimit_4.MaxLength = 0
        Me._Int12ILimit_4.Name = "_Int12ILimit_4"
        Me._Int12ILimit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int12ILimit_4.Size = New System.Drawing.Size(89, 28)
        Me._Int12ILimit_4.TabIndex = 102
        Me._Int12ILimit_4.Text = ""
        Me._IntLoad12Close_4.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Close_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Close_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Close_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Close.SetIndex(_IntLoad12Close_4, CType(4, Short))
        Me._IntLoad12Close_4.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad12Close_4.Name = "_IntLoad12Close_4"
        Me._IntLoad12Close_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Close_4.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Close_4.TabIndex = 101
        Me._IntLoad12Close_4.Text = "Cancel"
        Me._IntLoad12Send_4.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Send_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Send_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Send_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Send.SetIndex(_IntLoad12Send_4, CType(4, Short))
        Me._IntLoad12Send_4.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad12Send_4.Name = "_IntLoad12Send_4"
        Me._IntLoad12Send_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Send_4.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Send_4.TabIndex = 100
        Me._IntLoad12Send_4.Text = "Send"
        Me._IntLoad12SwitchClose_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchClose_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchClose_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchClose_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchClose.SetIndex(_IntLoad12SwitchClose_4, CType(4, Short))
        Me._IntLoad12SwitchClose_4.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad12SwitchClose_4.Name = "_IntLoad12SwitchClose_4"
        Me._IntLoad12SwitchClose_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchClose_4.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad12SwitchClose_4.TabIndex = 99
        Me._IntLoad12SwitchClose_4.TabStop = True
        Me._IntLoad12SwitchClose_4.Text = "Switch Close"
        Me._IntLoad12SwitchOpen_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchOpen_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchOpen_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchOpen_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchOpen.SetIndex(_IntLoad12SwitchOpen_4, CType(4, Short))
        Me._IntLoad12SwitchOpen_4.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad12SwitchOpen_4.Name = "_IntLoad12SwitchOpen_4"
        Me._IntLoad12SwitchOpen_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchOpen_4.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad12SwitchOpen_4.TabIndex = 98
        Me._IntLoad12SwitchOpen_4.TabStop = True
        Me._IntLoad12SwitchOpen_4.Text = "Switch Open"
        Me._Label1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(64, 32)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(161, 17)
        Me._Label1_5.TabIndex = 106
        Me._Label1_5.Text = "Load ID/Description"
        Me._I12_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I12_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._I12_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I12_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I12.SetIndex(_I12_4, CType(4, Short))
        Me._I12_4.Location = New System.Drawing.Point(328, 64)
        Me._I12_4.Name = "_I12_4"
        Me._I12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I12_4.Size = New System.Drawing.Size(25, 25)
        Me._I12_4.TabIndex = 105
        Me._I12_4.Text = "A"
        Me._IntLoad12ILimit_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12ILimit_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12ILimit_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12ILimit_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12ILimit.SetIndex(_IntLoad12ILimit_4, CType(4, Short))
        Me._IntLoad12ILimit_4.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad12ILimit_4.Name = "_IntLoad12ILimit_4"
        Me._IntLoad12ILimit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12ILimit_4.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad12ILimit_4.TabIndex = 104
        Me._IntLoad12ILimit_4.Text = "Current Limit"
        Me._IntLoad12Config_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12Config_3.Controls.Add(_LoadID12Int_3)
        Me._IntLoad12Config_3.Controls.Add(_Int12ILimit_3)
        Me._IntLoad12Config_3.Controls.Add(_IntLoad12Close_3)
        Me._IntLoad12Config_3.Controls.Add(_IntLoad12Send_3)
        Me._IntLoad12Config_3.Controls.Add(_IntLoad12SwitchClose_3)
        Me._IntLoad12Config_3.Controls.Add(_IntLoad12SwitchOpen_3)
        Me._IntLoad12Config_3.Controls.Add(_Label1_4)
        Me._IntLoad12Config_3.Controls.Add(_I12_3)
        Me._IntLoad12Config_3.Controls.Add(_IntLoad12ILimit_3)
        Me._IntLoad12Config_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Config_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Config.SetIndex(_IntLoad12Config_3, CType(3, Short))
        Me._IntLoad12Config_3.Location = New System.Drawing.Point(96, 440)
        Me._IntLoad12Config_3.Name = "_IntLoad12Config_3"
        Me._IntLoad12Config_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Config_3.Size = New System.Drawing.Size(505, 169)
        Me._IntLoad12Config_3.TabIndex = 87
        Me._IntLoad12Config_3.TabStop = False
        Me._IntLoad12Config_3.Text = "Internal Load 6 Configuration"
        Me._IntLoad12Config_3.Visible = False
        Me._LoadID12Int_3.AcceptsReturn = True
        Me._LoadID12Int_3.AutoSize = False
        Me._LoadID12Int_3.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID12Int_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID12Int_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID12Int_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID12Int.SetIndex(_LoadID12Int_3, CType(3, Short))
        Me._LoadID12Int_3.Location = New System.Drawing.Point(232, 24)
        Me._LoadID12Int_3.MaxLength = 0
        Me._LoadID12Int_3.Name = "_LoadID12Int_3"
        Me._LoadID12Int_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID12Int_3.Size = New System.Drawing.Size(209, 28)
        Me._LoadID12Int_3.TabIndex = 93
        Me._LoadID12Int_3.Text = "Text1"
        Me._Int12ILimit_3.AcceptsReturn = True
        Me._Int12ILimit_3.AutoSize = False
        Me._Int12ILimit_3.BackColor = System.Drawing.SystemColors.Window
        Me._Int12ILimit_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int12ILimit_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int12ILimit_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int12ILimit.SetIndex(_Int12ILimit_3, CType(3, Short))
        Me._Int12ILimit_3.Location = New System.Drawing.Point(232, 56)
        Me._Int12ILimit_3.MaxLength = 0
        Me._Int12ILimit_3.Name = "_Int12ILimit_3"
        Me._Int12ILimit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int12ILimit_3.Size = New System.Drawing.Size(89, 28)
        Me._Int12ILimit_3.TabIndex = 92
        Me._Int12ILimit_3.Text = ""
        Me._IntLoad12Close_3.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Close_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Close_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Close_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Close.SetIndex(_IntLoad12Close_3, CType(3, Short))
        Me._IntLoad12Close_3.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad12Close_3.Name = "_IntLoad12Close_3"
        Me._IntLoad12Close_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Close_3.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Close_3.TabIndex = 91
        Me._IntLoad12Close_3.Text = "Cancel"
        Me._IntLoad12Send_3.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Send_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Send_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Send_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Send.SetIndex(_IntLoad12Send_3, CType(3, Short))
        Me._IntLoad12Send_3.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad12Send_3.Name = "_IntLoad12Send_3"
        Me._IntLoad12Send_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Send_3.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Send_3.TabIndex = 90
        Me._IntLoad12Send_3.Text = "Send"
        Me._IntLoad12SwitchClose_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchClose_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchClose_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchClose_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchClose.SetIndex(_IntLoad12SwitchClose_3, CType(3, Short))
        Me._IntLoad12SwitchClose_3.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad12SwitchClose_3.Name = "_IntLoad12SwitchClose_3"
        Me._IntLoad12SwitchClose_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchClose_3.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad12SwitchClose_3.TabIndex = 89
        Me._IntLoad12SwitchClose_3.TabStop = True
        Me._IntLoad12SwitchClose_3.Text = "Switch Close"
        Me._IntLoad12SwitchOpen_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchOpen_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchOpen_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchOpen_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchOpen.SetIndex(_IntLoad12SwitchOpen_3, CType(3, Short))
        Me._IntLoad12SwitchOpen_3.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad12SwitchOpen_3.Name = "_IntLoad12SwitchOpen_3"
        Me._IntLoad12SwitchOpen_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchOpen_3.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad12SwitchOpen_3.TabIndex = 88
        Me._IntLoad12SwitchOpen_3.TabStop = True
        Me._IntLoad12SwitchOpen_3.Text = "Switch Open"
        Me._Label1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(64, 32)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(161, 17)
        Me._Label1_4.TabIndex = 96
        Me._Label1_4.Text = "Load ID/Description"
        Me._I12_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I12_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._I12_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I12_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I12.SetIndex(_I12_3, CType(3, Short))
        Me._I12_3.Location = New System.Drawing.Point(328, 64)
        Me._I12_3.Name = "_I12_3"
        Me._I12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I12_3.Size = New System.Drawing.Size(25, 25)
        Me._I12_3.TabIndex = 95
        Me._I12_3.Text = "A"
        Me._IntLoad12ILimit_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12ILimit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12ILimit_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12ILimit_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12ILimit.SetIndex(_IntLoad12ILimit_3, CType(3, Short))
        Me._IntLoad12ILimit_3.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad12ILimit_3.Name = "_IntLoad12ILimit_3"
        Me._IntLoad12ILimit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12ILimit_3.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad12ILimit_3.TabIndex = 94
        Me._IntLoad12ILimit_3.Text = "Current Limit"
        Me._IntLoad12Config_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12Config_2.Controls.Add(_LoadID12Int_2)
        Me._IntLoad12Config_2.Controls.Add(_Int12ILimit_2)
        Me._IntLoad12Config_2.Controls.Add(_IntLoad12Close_2)
        Me._IntLoad12Config_2.Controls.Add(_IntLoad12Send_2)
        Me._IntLoad12Config_2.Controls.Add(_IntLoad12SwitchClose_2)
        Me._IntLoad12Config_2.Controls.Add(_IntLoad12SwitchOpen_2)
        Me._IntLoad12Config_2.Controls.Add(_Label1_3)
        Me._IntLoad12Config_2.Controls.Add(_I12_2)
        Me._IntLoad12Config_2.Controls.Add(_IntLoad12ILimit_2)
        Me._IntLoad12Config_2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Config_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Config.SetIndex(_IntLoad12Config_2, CType(2, Short))
        Me._IntLoad12Config_2.Location = New System.Drawing.Point(96, 440)
        Me._IntLoad12Config_2.Name = "_IntLoad12Config_2"
        Me._IntLoad12Config_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Config_2.Size = New System.Drawing.Size(505, 168)
        Me._IntLoad12Config_2.TabIndex = 77
        Me._IntLoad12Config_2.TabStop = False
        Me._IntLoad12Config_2.Text = "Internal Load 5 Configuration"
        Me._IntLoad12Config_2.Visible = False
        Me._LoadID12Int_2.AcceptsReturn = True
        Me._LoadID12Int_2.AutoSize = False
        Me._LoadID12Int_2.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID12Int_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID12Int_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID12Int_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID12Int.SetIndex(_LoadID12Int_2, CType(2, Short))
        Me._LoadID12Int_2.Location = New System.Drawing.Point(232, 24)
        Me._LoadID12Int_2.MaxLength = 0
        Me._LoadID12Int_2.Name = "_LoadID12Int_2"
        Me._LoadID12Int_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID12Int_2.Size = New System.Drawing.Size(209, 28)
        Me._LoadID12Int_2.TabIndex = 83
        Me._LoadID12Int_2.Text = "Text1"
        Me._Int12ILimit_2.AcceptsReturn = True
        Me._Int12ILimit_2.AutoSize = False
        Me._Int12ILimit_2.BackColor = System.Drawing.SystemColors.Window
        Me._Int12ILimit_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int12ILimit_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int12ILimit_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int12ILimit.SetIndex(_Int12ILimit_2, CType(2, Short))
        Me._Int12ILimit_2.Location = New System.Drawing.Point(232, 56)
        Me._Int12ILimit_2.MaxLength = 0
        Me._Int12ILimit_2.Name = "_Int12ILimit_2"
        Me._Int12ILimit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int12ILimit_2.Size = New System.Drawing.Size(89, 28)
        Me._Int12ILimit_2.TabIndex = 82
        Me._Int12ILimit_2.Text = ""
        Me._IntLoad12Close_2.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Close_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Close_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Close_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Close.SetIndex(_IntLoad12Close_2, CType(2, Short))
        Me._IntLoad12Close_2.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad12Close_2.Name = "_IntLoad12Close_2"
        Me._IntLoad12Close_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Close_2.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Close_2.TabIndex = 81
        Me._IntLoad12Close_2.Text = "Cancel"
        Me._IntLoad12Send_2.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Send_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Send_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Send_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Send.SetIndex(_IntLoad12Send_2, CType(2, Short))
        Me._IntLoad12Send_2.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad12Send_2.Name = "_IntLoad12Send_2"
        Me._IntLoad12Send_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Send_2.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Send_2.TabIndex = 80
        Me._IntLoad12Send_2.Text = "Send"
        Me._IntLoad12SwitchClose_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchClose_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchClose_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchClose_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchClose.SetIndex(_IntLoad12SwitchClose_2, CType(2, Short))
        Me._IntLoad12SwitchClose_2.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad12SwitchClose_2.Name = "_IntLoad12SwitchClose_2"
        Me._IntLoad12SwitchClose_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchClose_2.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad12SwitchClose_2.TabIndex = 79
        Me._IntLoad12SwitchClose_2.TabStop = True
        Me._IntLoad12SwitchClose_2.Text = "Switch Close"
        Me._IntLoad12SwitchOpen_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchOpen_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchOpen_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchOpen_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchOpen.SetIndex(_IntLoad12SwitchOpen_2, CType(2, Short))
        Me._IntLoad12SwitchOpen_2.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad12SwitchOpen_2.Name = "_IntLoad12SwitchOpen_2"
        Me._IntLoad12SwitchOpen_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchOpen_2.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad12SwitchOpen_2.TabIndex = 78
        Me._IntLoad12SwitchOpen_2.TabStop = True
        Me._IntLoad12SwitchOpen_2.Text = "Switch Open"
        Me._Label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(64, 32)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(161, 17)
        Me._Label1_3.TabIndex = 86
        Me._Label1_3.Text = "Load ID/Description"
        Me._I12_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I12_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._I12_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I12_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I12.SetIndex(_I12_2, CType(2, Short))
        Me._I12_2.Location = New System.Drawing.Point(328, 64)
        Me._I12_2.Name = "_I12_2"
        Me._I12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I12_2.Size = New System.Drawing.Size(25, 25)
        Me._I12_2.TabIndex = 85
        Me._I12_2.Text = "A"
        Me._IntLoad12ILimit_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12ILimit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12ILimit_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12ILimit_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12ILimit.SetIndex(_IntLoad12ILimit_2, CType(2, Short))
        Me._IntLoad12ILimit_2.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad12ILimit_2.Name = "_IntLoad12ILimit_2"
        Me._IntLoad12ILimit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12ILimit_2.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad12ILimit_2.TabIndex = 84
        Me._IntLoad12ILimit_2.Text = "Current Limit"
        Me._IntLoad12Config_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12Config_1.Controls.Add(_LoadID12Int_1)
        Me._IntLoad12Config_1.Controls.Add(_Int12ILimit_1)
        Me._IntLoad12Config_1.Controls.Add(_IntLoad12Close_1)
        Me._IntLoad12Config_1.Controls.Add(_IntLoad12Send_1)
        Me._IntLoad12Config_1.Controls.Add(_IntLoad12SwitchClose_1)
        Me._IntLoad12Config_1.Controls.Add(_IntLoad12SwitchOpen_1)
        Me._IntLoad12Config_1.Controls.Add(_Label1_2)
        Me._IntLoad12Config_1.Controls.Add(_I12_1)
        Me._IntLoad12Config_1.Controls.Add(_IntLoad12ILimit_1)
        Me._IntLoad12Config_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Config_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Config.SetIndex(_IntLoad12Config_1, CType(1, Short))
        Me._IntLoad12Config_1.Location = New System.Drawing.Point(96, 440)
        Me._IntLoad12Config_1.Name = "_IntLoad12Config_1"
        Me._IntLoad12Config_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Config_1.Size = New System.Drawing.Size(505, 168)
        Me._IntLoad12Config_1.TabIndex = 67
        Me._IntLoad12Config_1.TabStop = False
        Me._IntLoad12Config_1.Text = "Internal Load 4 Configuration"
        Me._IntLoad12Config_1.Visible = False
        Me._LoadID12Int_1.AcceptsReturn = True
        Me._LoadID12Int_1.AutoSize = False
        Me._LoadID12Int_1.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID12Int_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID12Int_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID12Int_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID12Int.SetIndex(_LoadID12Int_1, CType(1, Short))
        Me._LoadID12Int_1.Location = New System.Drawing.Point(232, 24)
        Me._LoadID12Int_1.MaxLength = 0
        Me._LoadID12Int_1.Name = "_LoadID12Int_1"
        Me._LoadID12Int_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID12Int_1.Size = New System.Drawing.Size(209, 28)
        Me._LoadID12Int_1.TabIndex = 73
        Me._LoadID12Int_1.Text = "Text1"
        Me._Int12ILimit_1.AcceptsReturn = True
        Me._Int12ILimit_1.AutoSize = False
        Me._Int12ILimit_1.BackColor = System.Drawing.SystemColors.Window
        Me._Int12ILimit_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int12ILimit_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int12ILimit_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int12ILimit.SetIndex(_Int12ILimit_1, CType(1, Short))
        Me._Int12ILimit_1.Location = New System.Drawing.Point(232, 56)
        Me._Int12ILimit_1.MaxLength = 0
        Me._Int12ILimit_1.Name = "_Int12ILimit_1"
        Me._Int12ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int12ILimit_1.Size = New System.Drawing.Size(89, 28)
        Me._Int12ILimit_1.TabIndex = 72
        Me._Int12ILimit_1.Text = ""
        Me._IntLoad12Close_1.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Close_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Close_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Close_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Close.SetIndex(_IntLoad12Close_1, CType(1, Short))
        Me._IntLoad12Close_1.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad12Close_1.Name = "_IntLoad12Close_1"
        Me._IntLoad12Close_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Close_1.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Close_1.TabIndex = 71
        Me._IntLoad12Close_1.Text = "Cancel"
        Me._IntLoad12Send_1.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Send_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Send_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Send_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Send.SetIndex(_IntLoad12Send_1, CType(1, Short))
        Me._IntLoad12Send_1.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad12Send_1.Name = "_IntLoad12Send_1"
        Me._IntLoad12Send_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Send_1.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Send_1.TabIndex = 70
        Me._IntLoad12Send_1.Text = "Send"
        Me._IntLoad12SwitchClose_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchClose_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchClose_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchClose_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchClose.SetIndex(_IntLoad12SwitchClose_1, CType(1, Short))
        Me._IntLoad12SwitchClose_1.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad12SwitchClose_1.Name = "_IntLoad12SwitchClose_1"
        Me._IntLoad12SwitchClose_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchClose_1.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad12SwitchClose_1.TabIndex = 69
        Me._IntLoad12SwitchClose_1.TabStop = True
        Me._IntLoad12SwitchClose_1.Text = "Switch Close"
        Me._IntLoad12SwitchOpen_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchOpen_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchOpen_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchOpen_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchOpen.SetIndex(_IntLoad12SwitchOpen_1, CType(1, Short))
        Me._IntLoad12SwitchOpen_1.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad12SwitchOpen_1.Name = "_IntLoad12SwitchOpen_1"
        Me._IntLoad12SwitchOpen_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchOpen_1.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad12SwitchOpen_1.TabIndex = 68
        Me._IntLoad12SwitchOpen_1.TabStop = True
        Me._IntLoad12SwitchOpen_1.Text = "Switch Open"
        Me._Label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(_Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(64, 32)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(161, 17)
        Me._Label1_2.TabIndex = 76
        Me._Label1_2.Text = "Load ID/Description"
        Me._I12_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I12_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._I12_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I12_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I12.SetIndex(_I12_1, CType(1, Short))
        Me._I12_1.Location = New System.Drawing.Point(328, 64)
        Me._I12_1.Name = "_I12_1"
        Me._I12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I12_1.Size = New System.Drawing.Size(25, 25)
        Me._I12_1.TabIndex = 75
        Me._I12_1.Text = "A"
        Me._IntLoad12ILimit_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12ILimit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12ILimit_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12ILimit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12ILimit.SetIndex(_IntLoad12ILimit_1, CType(1, Short))
        Me._IntLoad12ILimit_1.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad12ILimit_1.Name = "_IntLoad12ILimit_1"
        Me._IntLoad12ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12ILimit_1.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad12ILimit_1.TabIndex = 74
        Me._IntLoad12ILimit_1.Text = "Current Limit"
        Me._IntLoad48Config_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48Config_0.Controls.Add(_LoadID48Int_0)
        Me._IntLoad48Config_0.Controls.Add(_Int48ILimit_0)
        Me._IntLoad48Config_0.Controls.Add(_IntLoad48Close_0)
        Me._IntLoad48Config_0.Controls.Add(_IntLoad48Send_0)
        Me._IntLoad48Config_0.Controls.Add(_IntLoad48SwitchClose_0)
        Me._IntLoad48Config_0.Controls.Add(_IntLoad48SwitchOpen_0)
        Me._IntLoad48Config_0.Controls.Add(_Label1_1)
        Me._IntLoad48Config_0.Controls.Add(_I48_0)
        Me._IntLoad48Config_0.Controls.Add(_IntLoad48ILimit_0)
        Me._IntLoad48Config_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Config_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Config.SetIndex(_IntLoad48Config_0, CType(0, Short))
        Me._IntLoad48Config_0.Location = New System.Drawing.Point(656, 400)
        Me._IntLoad48Config_0.Name = "_IntLoad48Config_0"
        Me._IntLoad48Config_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Config_0.Size = New System.Drawing.Size(505, 169)
        Me._IntLoad48Config_0.TabIndex = 57
        Me._IntLoad48Config_0.TabStop = False
        Me._IntLoad48Config_0.Text = "Internal Load 10 Configuration"
        Me._IntLoad48Config_0.Visible = False
        Me._LoadID48Int_0.AcceptsReturn = True
        Me._LoadID48Int_0.AutoSize = False
        Me._LoadID48Int_0.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID48Int_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID48Int_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID48Int_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID48Int.SetIndex(_LoadID48Int_0, CType(0, Short))
        Me._LoadID48Int_0.Location = New System.Drawing.Point(232, 24)
        Me._LoadID48Int_0.MaxLength = 0
        Me._LoadID48Int_0.Name = "_LoadID48Int_0"
        Me._LoadID48Int_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID48Int_0.Size = New System.Drawing.Size(209, 28)
        Me._LoadID48Int_0.TabIndex = 63
        Me._LoadID48Int_0.Text = "Text1"
        Me._Int48ILimit_0.AcceptsReturn = True
        Me._Int48ILimit_0.AutoSize = False
        Me._Int48ILimit_0.BackColor = System.Drawing.SystemColors.Window
        Me._Int48ILimit_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int48ILimit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int48ILimit_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int48ILimit.SetIndex(_Int48ILimit_0, CType(0, Short))
        Me._Int48ILimit_0.Location = New System.Drawing.Point(232, 56)
        Me._Int48ILimit_0.MaxLength = 0
        Me._Int48ILimit_0.Name = "_Int48ILimit_0"
        Me._Int48ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int48ILimit_0.Size = New System.Drawing.Size(89, 28)
        Me._Int48ILimit_0.TabIndex = 62
        Me._Int48ILimit_0.Text = ""
        Me._IntLoad48Close_0.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Close_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Close_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Close_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Close.SetIndex(_IntLoad48Close_0, CType(0, Short))
    End Sub
#End Region 
End Class
