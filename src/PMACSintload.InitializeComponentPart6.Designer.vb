Partial Friend Class PMACSintload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me._IntLoad48Close_0.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad48Close_0.Name = "_IntLoad48Close_0"
        Me._IntLoad48Close_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Close_0.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Close_0.TabIndex = 61
        Me._IntLoad48Close_0.Text = "Cancel"
        Me._IntLoad48Send_0.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Send_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Send_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Send_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Send.SetIndex(Me._IntLoad48Send_0, CType(0, Short))
        Me._IntLoad48Send_0.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad48Send_0.Name = "_IntLoad48Send_0"
        Me._IntLoad48Send_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Send_0.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Send_0.TabIndex = 60
        Me._IntLoad48Send_0.Text = "Send"
        Me._IntLoad48SwitchClose_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchClose_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchClose_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchClose_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchClose.SetIndex(Me._IntLoad48SwitchClose_0, CType(0, Short))
        Me._IntLoad48SwitchClose_0.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad48SwitchClose_0.Name = "_IntLoad48SwitchClose_0"
        Me._IntLoad48SwitchClose_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchClose_0.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad48SwitchClose_0.TabIndex = 59
        Me._IntLoad48SwitchClose_0.TabStop = True
        Me._IntLoad48SwitchClose_0.Text = "Switch Close"
        Me._IntLoad48SwitchOpen_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchOpen_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchOpen_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchOpen_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchOpen.SetIndex(Me._IntLoad48SwitchOpen_0, CType(0, Short))
        Me._IntLoad48SwitchOpen_0.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad48SwitchOpen_0.Name = "_IntLoad48SwitchOpen_0"
        Me._IntLoad48SwitchOpen_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchOpen_0.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad48SwitchOpen_0.TabIndex = 58
        Me._IntLoad48SwitchOpen_0.TabStop = True
        Me._IntLoad48SwitchOpen_0.Text = "Switch Open"
        Me._Label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(64, 32)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(161, 17)
        Me._Label1_1.TabIndex = 66
        Me._Label1_1.Text = "Load ID/Description"
        Me._I48_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I48_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._I48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I48_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I48.SetIndex(Me._I48_0, CType(0, Short))
        Me._I48_0.Location = New System.Drawing.Point(328, 64)
        Me._I48_0.Name = "_I48_0"
        Me._I48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I48_0.Size = New System.Drawing.Size(25, 25)
        Me._I48_0.TabIndex = 65
        Me._I48_0.Text = "A"
        Me._IntLoad48ILimit_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48ILimit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48ILimit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48ILimit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48ILimit.SetIndex(Me._IntLoad48ILimit_0, CType(0, Short))
        Me._IntLoad48ILimit_0.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad48ILimit_0.Name = "_IntLoad48ILimit_0"
        Me._IntLoad48ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48ILimit_0.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad48ILimit_0.TabIndex = 64
        Me._IntLoad48ILimit_0.Text = "Current Limit"
        Me._IntLoad12Config_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12SwitchOpen_0)
        Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12SwitchClose_0)
        Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12Send_0)
        Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12Close_0)
        Me._IntLoad12Config_0.Controls.Add(Me._Int12ILimit_0)
        Me._IntLoad12Config_0.Controls.Add(Me._LoadID12Int_0)
        Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12ILimit_0)
        Me._IntLoad12Config_0.Controls.Add(Me._I12_0)
        Me._IntLoad12Config_0.Controls.Add(Me._Label1_0)
        Me._IntLoad12Config_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Config_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_0, CType(0, Short))
        Me._IntLoad12Config_0.Location = New System.Drawing.Point(96, 440)
        Me._IntLoad12Config_0.Name = "_IntLoad12Config_0"
        Me._IntLoad12Config_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Config_0.Size = New System.Drawing.Size(505, 168)
        Me._IntLoad12Config_0.TabIndex = 47
        Me._IntLoad12Config_0.TabStop = False
        Me._IntLoad12Config_0.Text = "Internal Load 3 Configuration"
        Me._IntLoad12Config_0.Visible = False
        Me._IntLoad12SwitchOpen_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchOpen_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchOpen_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchOpen_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_0, CType(0, Short))
        Me._IntLoad12SwitchOpen_0.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad12SwitchOpen_0.Name = "_IntLoad12SwitchOpen_0"
        Me._IntLoad12SwitchOpen_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchOpen_0.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad12SwitchOpen_0.TabIndex = 53
        Me._IntLoad12SwitchOpen_0.TabStop = True
        Me._IntLoad12SwitchOpen_0.Text = "Switch Open"
        Me._IntLoad12SwitchClose_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchClose_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchClose_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchClose_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_0, CType(0, Short))
        Me._IntLoad12SwitchClose_0.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad12SwitchClose_0.Name = "_IntLoad12SwitchClose_0"
        Me._IntLoad12SwitchClose_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchClose_0.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad12SwitchClose_0.TabIndex = 52
        Me._IntLoad12SwitchClose_0.TabStop = True
        Me._IntLoad12SwitchClose_0.Text = "Switch Close"
        Me._IntLoad12Send_0.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Send_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Send_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Send_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_0, CType(0, Short))
        Me._IntLoad12Send_0.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad12Send_0.Name = "_IntLoad12Send_0"
        Me._IntLoad12Send_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Send_0.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Send_0.TabIndex = 51
        Me._IntLoad12Send_0.Text = "Send"
        Me._IntLoad12Close_0.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Close_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Close_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Close_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_0, CType(0, Short))
        Me._IntLoad12Close_0.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad12Close_0.Name = "_IntLoad12Close_0"
        Me._IntLoad12Close_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Close_0.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Close_0.TabIndex = 50
        Me._IntLoad12Close_0.Text = "Cancel"
        Me._Int12ILimit_0.AcceptsReturn = True
        Me._Int12ILimit_0.AutoSize = False
        Me._Int12ILimit_0.BackColor = System.Drawing.SystemColors.Window
        Me._Int12ILimit_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int12ILimit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int12ILimit_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int12ILimit.SetIndex(Me._Int12ILimit_0, CType(0, Short))
        Me._Int12ILimit_0.Location = New System.Drawing.Point(232, 56)
        Me._Int12ILimit_0.MaxLength = 0
        Me._Int12ILimit_0.Name = "_Int12ILimit_0"
        Me._Int12ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int12ILimit_0.Size = New System.Drawing.Size(89, 28)
        Me._Int12ILimit_0.TabIndex = 49
        Me._Int12ILimit_0.Text = ""
        Me._LoadID12Int_0.AcceptsReturn = True
        Me._LoadID12Int_0.AutoSize = False
        Me._LoadID12Int_0.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID12Int_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID12Int_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID12Int_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID12Int.SetIndex(Me._LoadID12Int_0, CType(0, Short))
        Me._LoadID12Int_0.Location = New System.Drawing.Point(232, 24)
        Me._LoadID12Int_0.MaxLength = 0
        Me._LoadID12Int_0.Name = "_LoadID12Int_0"
        Me._LoadID12Int_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID12Int_0.Size = New System.Drawing.Size(209, 28)
        Me._LoadID12Int_0.TabIndex = 48
        Me._LoadID12Int_0.Text = "Text1"
        Me._IntLoad12ILimit_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12ILimit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12ILimit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12ILimit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_0, CType(0, Short))
        Me._IntLoad12ILimit_0.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad12ILimit_0.Name = "_IntLoad12ILimit_0"
        Me._IntLoad12ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12ILimit_0.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad12ILimit_0.TabIndex = 56
        Me._IntLoad12ILimit_0.Text = "Current Limit"
        Me._I12_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I12_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._I12_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I12_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I12.SetIndex(Me._I12_0, CType(0, Short))
        Me._I12_0.Location = New System.Drawing.Point(328, 64)
        Me._I12_0.Name = "_I12_0"
        Me._I12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I12_0.Size = New System.Drawing.Size(25, 25)
        Me._I12_0.TabIndex = 55
        Me._I12_0.Text = "A"
        Me._Label1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(64, 32)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(161, 17)
        Me._Label1_0.TabIndex = 54
        Me._Label1_0.Text = "Load ID/Description"
        Me._Load_48IntI_0.AcceptsReturn = True
        Me._Load_48IntI_0.AutoSize = False
        Me._Load_48IntI_0.BackColor = System.Drawing.SystemColors.Window
        Me._Load_48IntI_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48IntI_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48IntI_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_48IntI.SetIndex(Me._Load_48IntI_0, CType(0, Short))
        Me._Load_48IntI_0.Location = New System.Drawing.Point(728, 64)
        Me._Load_48IntI_0.MaxLength = 0
        Me._Load_48IntI_0.Name = "_Load_48IntI_0"
        Me._Load_48IntI_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48IntI_0.Size = New System.Drawing.Size(73, 33)
        Me._Load_48IntI_0.TabIndex = 39
        Me._Load_48IntI_0.Text = "I"
        Me._Load_48IntI_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_48IntI_1.AcceptsReturn = True
        Me._Load_48IntI_1.AutoSize = False
        Me._Load_48IntI_1.BackColor = System.Drawing.SystemColors.Window
        Me._Load_48IntI_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48IntI_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48IntI_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_48IntI.SetIndex(Me._Load_48IntI_1, CType(1, Short))
        Me._Load_48IntI_1.Location = New System.Drawing.Point(728, 120)
        Me._Load_48IntI_1.MaxLength = 0
        Me._Load_48IntI_1.Name = "_Load_48IntI_1"
        Me._Load_48IntI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48IntI_1.Size = New System.Drawing.Size(73, 33)
        Me._Load_48IntI_1.TabIndex = 38
        Me._Load_48IntI_1.Text = "I"
        Me._Load_48IntI_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_48IntI_3.AcceptsReturn = True
        Me._Load_48IntI_3.AutoSize = False
        Me._Load_48IntI_3.BackColor = System.Drawing.SystemColors.Window
        Me._Load_48IntI_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48IntI_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48IntI_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_48IntI.SetIndex(Me._Load_48IntI_3, CType(3, Short))
        Me._Load_48IntI_3.Location = New System.Drawing.Point(728, 176)
        Me._Load_48IntI_3.MaxLength = 0
        Me._Load_48IntI_3.Name = "_Load_48IntI_3"
        Me._Load_48IntI_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48IntI_3.Size = New System.Drawing.Size(73, 33)
        Me._Load_48IntI_3.TabIndex = 37
        Me._Load_48IntI_3.Text = "I"
        Me._Load_48IntI_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_48IntI_4.AcceptsReturn = True
        Me._Load_48IntI_4.AutoSize = False
        Me._Load_48IntI_4.BackColor = System.Drawing.SystemColors.Window
        Me._Load_48IntI_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48IntI_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48IntI_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_48IntI.SetIndex(Me._Load_48IntI_4, CType(4, Short))
        Me._Load_48IntI_4.Location = New System.Drawing.Point(728, 232)
        Me._Load_48IntI_4.MaxLength = 0
        Me._Load_48IntI_4.Name = "_Load_48IntI_4"
        Me._Load_48IntI_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48IntI_4.Size = New System.Drawing.Size(73, 33)
        Me._Load_48IntI_4.TabIndex = 36
        Me._Load_48IntI_4.Text = "I"
        Me._Load_48IntI_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_48IntI_5.AcceptsReturn = True
        Me._Load_48IntI_5.AutoSize = False
        Me._Load_48IntI_5.BackColor = System.Drawing.SystemColors.Window
        Me._Load_48IntI_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48IntI_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48IntI_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_48IntI.SetIndex(Me._Load_48IntI_5, CType(5, Short))
        Me._Load_48IntI_5.Location = New System.Drawing.Point(728, 288)
        Me._Load_48IntI_5.MaxLength = 0
        Me._Load_48IntI_5.Name = "_Load_48IntI_5"
        Me._Load_48IntI_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48IntI_5.Size = New System.Drawing.Size(73, 33)
        Me._Load_48IntI_5.TabIndex = 35
        Me._Load_48IntI_5.Text = "I"
        Me._Load_48IntI_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._IntLoad48_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._IntLoad48_0.Controls.Add(Me._LabelIntLoad48_0)
        Me._IntLoad48_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48.SetIndex(Me._IntLoad48_0, CType(0, Short))
        Me._IntLoad48_0.Location = New System.Drawing.Point(1000, 56)
        Me._IntLoad48_0.Name = "_IntLoad48_0"
        Me._IntLoad48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48_0.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad48_0.TabIndex = 33
        Me._IntLoad48_0.Text = "Load 1"
        Me._LabelIntLoad48_0.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad48_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad48_0.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad48_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_0, CType(0, Short))
        Me._LabelIntLoad48_0.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad48_0.Name = "_LabelIntLoad48_0"
        Me._LabelIntLoad48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad48_0.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad48_0.TabIndex = 34
        Me._LabelIntLoad48_0.Text = "Load 10"
        Me._LabelIntLoad48_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad48_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48_1.Controls.Add(Me._LabelIntLoad48_1)
        Me._IntLoad48_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48.SetIndex(Me._IntLoad48_1, CType(1, Short))
        Me._IntLoad48_1.Location = New System.Drawing.Point(1000, 112)
        Me._IntLoad48_1.Name = "_IntLoad48_1"
        Me._IntLoad48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48_1.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad48_1.TabIndex = 31
        Me._IntLoad48_1.Text = "Load 2"
        Me._LabelIntLoad48_1.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad48_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad48_1.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad48_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_1, CType(1, Short))
        Me._LabelIntLoad48_1.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad48_1.Name = "_LabelIntLoad48_1"
        Me._LabelIntLoad48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad48_1.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad48_1.TabIndex = 32
        Me._LabelIntLoad48_1.Text = "Load 11"
        Me._LabelIntLoad48_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad48_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IntLoad48_3.Controls.Add(Me._LabelIntLoad48_3)
        Me._IntLoad48_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48.SetIndex(Me._IntLoad48_3, CType(3, Short))
        Me._IntLoad48_3.Location = New System.Drawing.Point(1000, 168)
        Me._IntLoad48_3.Name = "_IntLoad48_3"
        Me._IntLoad48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48_3.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad48_3.TabIndex = 29
        Me._IntLoad48_3.Text = "Load 4"
        Me._LabelIntLoad48_3.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad48_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad48_3.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad48_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_3, CType(3, Short))
        Me._LabelIntLoad48_3.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad48_3.Name = "_LabelIntLoad48_3"
        Me._LabelIntLoad48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad48_3.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad48_3.TabIndex = 30
        Me._LabelIntLoad48_3.Text = "Load 13"
        Me._LabelIntLoad48_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad48_4.BackColor = System.Drawing.Color.Green
        Me._IntLoad48_4.Controls.Add(Me._LabelIntLoad48_4)
        Me._IntLoad48_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48.SetIndex(Me._IntLoad48_4, CType(4, Short))
        Me._IntLoad48_4.Location = New System.Drawing.Point(1000, 224)
        Me._IntLoad48_4.Name = "_IntLoad48_4"
        Me._IntLoad48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48_4.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad48_4.TabIndex = 27
        Me._IntLoad48_4.Text = "Load 5"
        Me._LabelIntLoad48_4.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad48_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad48_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad48_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_4, CType(4, Short))
        Me._LabelIntLoad48_4.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad48_4.Name = "_LabelIntLoad48_4"
        Me._LabelIntLoad48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad48_4.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad48_4.TabIndex = 28
        Me._LabelIntLoad48_4.Text = "Load 14"
        Me._LabelIntLoad48_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad48_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48_5.Controls.Add(Me._LabelIntLoad48_5)
        Me._IntLoad48_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48.SetIndex(Me._IntLoad48_5, CType(5, Short))
        Me._IntLoad48_5.Location = New System.Drawing.Point(1000, 280)
        Me._IntLoad48_5.Name = "_IntLoad48_5"
        Me._IntLoad48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48_5.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad48_5.TabIndex = 25
        Me._IntLoad48_5.Text = "Load 6"
        Me._LabelIntLoad48_5.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad48_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad48_5.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad48_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_5, CType(5, Short))
        Me._LabelIntLoad48_5.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad48_5.Name = "_LabelIntLoad48_5"
        Me._LabelIntLoad48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad48_5.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad48_5.TabIndex = 26
        Me._LabelIntLoad48_5.Text = "Load 15"
        Me._LabelIntLoad48_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad12_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._IntLoad12_3.Controls.Add(Me._LabelIntLoad12_3)
        Me._IntLoad12_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(Me._IntLoad12_3, CType(3, Short))
        Me._IntLoad12_3.Location = New System.Drawing.Point(400, 216)
        Me._IntLoad12_3.Name = "_IntLoad12_3"
        Me._IntLoad12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_3.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad12_3.TabIndex = 17
        Me._IntLoad12_3.Text = "Load 10"
        Me._LabelIntLoad12_3.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad12_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_3.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_3, CType(3, Short))
        Me._LabelIntLoad12_3.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad12_3.Name = "_LabelIntLoad12_3"
        Me._LabelIntLoad12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_3.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad12_3.TabIndex = 18
        Me._LabelIntLoad12_3.Text = "Load 6"
        Me._LabelIntLoad12_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad12_2.BackColor = System.Drawing.Color.Yellow
        Me._IntLoad12_2.Controls.Add(Me._LabelIntLoad12_2)
        Me._IntLoad12_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(Me._IntLoad12_2, CType(2, Short))
        Me._IntLoad12_2.Location = New System.Drawing.Point(400, 160)
        Me._IntLoad12_2.Name = "_IntLoad12_2"
        Me._IntLoad12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_2.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad12_2.TabIndex = 15
        Me._IntLoad12_2.Text = "Load 9"
        Me._LabelIntLoad12_2.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad12_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_2.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_2, CType(2, Short))
        Me._LabelIntLoad12_2.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad12_2.Name = "_LabelIntLoad12_2"
        Me._LabelIntLoad12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_2.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad12_2.TabIndex = 16
        Me._LabelIntLoad12_2.Text = "Load 5"
        Me._LabelIntLoad12_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad12_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._IntLoad12_1.Controls.Add(Me._LabelIntLoad12_1)
        Me._IntLoad12_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(Me._IntLoad12_1, CType(1, Short))
        Me._IntLoad12_1.Location = New System.Drawing.Point(400, 104)
        Me._IntLoad12_1.Name = "_IntLoad12_1"
        Me._IntLoad12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_1.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad12_1.TabIndex = 13
        Me._IntLoad12_1.Text = "Load 8"
        Me._LabelIntLoad12_1.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad12_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_1.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_1, CType(1, Short))
        Me._LabelIntLoad12_1.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad12_1.Name = "_LabelIntLoad12_1"
        Me._LabelIntLoad12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_1.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad12_1.TabIndex = 14
        Me._LabelIntLoad12_1.Text = "Load 4"
        Me._LabelIntLoad12_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad12_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12_0.Controls.Add(Me._LabelIntLoad12_0)
        Me._IntLoad12_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(Me._IntLoad12_0, CType(0, Short))
        Me._IntLoad12_0.Location = New System.Drawing.Point(400, 48)
        Me._IntLoad12_0.Name = "_IntLoad12_0"
        Me._IntLoad12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_0.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad12_0.TabIndex = 11
        Me._IntLoad12_0.Text = "Load 7"
        Me._LabelIntLoad12_0.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad12_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_0.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_0, CType(0, Short))
        Me._LabelIntLoad12_0.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad12_0.Name = "_LabelIntLoad12_0"
        Me._LabelIntLoad12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_0.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad12_0.TabIndex = 12
        Me._LabelIntLoad12_0.Text = "Load 3"
        Me._LabelIntLoad12_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Load_12IntI_3.AcceptsReturn = True
        Me._Load_12IntI_3.AutoSize = False
        Me._Load_12IntI_3.BackColor = System.Drawing.SystemColors.Window
        Me._Load_12IntI_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_12IntI.SetIndex(Me._Load_12IntI_3, CType(3, Short))
        Me._Load_12IntI_3.Location = New System.Drawing.Point(152, 224)
        Me._Load_12IntI_3.MaxLength = 0
        Me._Load_12IntI_3.Name = "_Load_12IntI_3"
        Me._Load_12IntI_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_3.Size = New System.Drawing.Size(73, 33)
        Me._Load_12IntI_3.TabIndex = 10
        Me._Load_12IntI_3.Text = "I"
        Me._Load_12IntI_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_12IntI_2.AcceptsReturn = True
        Me._Load_12IntI_2.AutoSize = False
        Me._Load_12IntI_2.BackColor = System.Drawing.SystemColors.Window
        Me._Load_12IntI_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_12IntI.SetIndex(Me._Load_12IntI_2, CType(2, Short))
        Me._Load_12IntI_2.Location = New System.Drawing.Point(152, 168)
        Me._Load_12IntI_2.MaxLength = 0
        Me._Load_12IntI_2.Name = "_Load_12IntI_2"
        Me._Load_12IntI_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_2.Size = New System.Drawing.Size(73, 33)
        Me._Load_12IntI_2.TabIndex = 9
        Me._Load_12IntI_2.Text = "I"
        Me._Load_12IntI_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_12IntI_1.AcceptsReturn = True
        Me._Load_12IntI_1.AutoSize = False
        Me._Load_12IntI_1.BackColor = System.Drawing.SystemColors.Window
        Me._Load_12IntI_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_12IntI.SetIndex(Me._Load_12IntI_1, CType(1, Short))
        Me._Load_12IntI_1.Location = New System.Drawing.Point(152, 112)
        Me._Load_12IntI_1.MaxLength = 0
        Me._Load_12IntI_1.Name = "_Load_12IntI_1"
        Me._Load_12IntI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_1.Size = New System.Drawing.Size(73, 33)
        Me._Load_12IntI_1.TabIndex = 8
        Me._Load_12IntI_1.Text = "I"
        Me._Load_12IntI_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_12IntI_0.AcceptsReturn = True
	End Sub
#End Region 
End Class
