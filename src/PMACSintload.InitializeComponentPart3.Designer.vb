Partial Class PMACSintload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.DataCommSubsys.Controls.Add(_Line19_0)
        Me.DataCommSubsys.Controls.Add(_Line18_0)
        Me.DataCommSubsys.Controls.Add(_Line17_0)
        Me.DataCommSubsys.Controls.Add(_Line14_0)
        Me.DataCommSubsys.Controls.Add(_Line12_0)
        Me.DataCommSubsys.Controls.Add(_Line11_0)
        Me.DataCommSubsys.Controls.Add(_Line7_0)
        Me.DataCommSubsys.Controls.Add(_Line6_0)
        Me.DataCommSubsys.Controls.Add(_Line5_0)
        Me.DataCommSubsys.Controls.Add(_Line4_0)
        Me.DataCommSubsys.Controls.Add(_IntLoad12Switch_0)
        Me.DataCommSubsys.Controls.Add(_IntLoad12Switch_1)
        Me.DataCommSubsys.Controls.Add(_IntLoad12Switch_2)
        Me.DataCommSubsys.Controls.Add(_IntLoad12Switch_3)
        Me.DataCommSubsys.Controls.Add(_Switch12_0)
        Me.DataCommSubsys.Controls.Add(_Switch12_1)
        Me.DataCommSubsys.Controls.Add(_Switch12_2)
        Me.DataCommSubsys.Controls.Add(_Switch12_3)
        Me.DataCommSubsys.Controls.Add(_Switch12_4)
        Me.DataCommSubsys.Controls.Add(_Line7_1)
        Me.DataCommSubsys.Controls.Add(_Line14_1)
        Me.DataCommSubsys.Controls.Add(_Line20_1)
        Me.DataCommSubsys.Controls.Add(_Switch12_5)
        Me.DataCommSubsys.Controls.Add(_Line7_2)
        Me.DataCommSubsys.Controls.Add(_Line14_2)
        Me.DataCommSubsys.Controls.Add(_Line20_2)
        Me.DataCommSubsys.Controls.Add(_IntLoad12Switch_4)
        Me.DataCommSubsys.Controls.Add(_IntLoad12Switch_5)
        Me.DataCommSubsys.Font = New System.Drawing.Font("Arial", 18, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataCommSubsys.ForeColor = System.Drawing.Color.Yellow
        Me.DataCommSubsys.Location = New System.Drawing.Point(8, 40)
        Me.DataCommSubsys.Name = "DataCommSubsys"
        Me.DataCommSubsys.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DataCommSubsys.Size = New System.Drawing.Size(1241, 616)
        Me.DataCommSubsys.TabIndex = 0
        Me.DataCommSubsys.TabStop = False
        Me.DataCommSubsys.Text = "Data Communication Subsystem"
        Me._Load_12IntI_6.AcceptsReturn = True
        Me._Load_12IntI_6.AutoSize = False
        Me._Load_12IntI_6.BackColor = System.Drawing.SystemColors.Window
        Me._Load_12IntI_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_6.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_12IntI.SetIndex(Me._Load_12IntI_6, CType(6, Short))
        Me._Load_12IntI_6.Location = New System.Drawing.Point(152, 392)
        Me._Load_12IntI_6.MaxLength = 0
        Me._Load_12IntI_6.Name = "_Load_12IntI_6"
        Me._Load_12IntI_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_6.Size = New System.Drawing.Size(73, 33)
        Me._Load_12IntI_6.TabIndex = 215
        Me._Load_12IntI_6.Text = "I"
        Me._Load_12IntI_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._IntLoad12_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12_6.Controls.Add(_LabelIntLoad12_6)
        Me._IntLoad12_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12_6.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(Me._IntLoad12_6, CType(6, Short))
        Me._IntLoad12_6.Location = New System.Drawing.Point(400, 384)
        Me._IntLoad12_6.Name = "_IntLoad12_6"
        Me._IntLoad12_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_6.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad12_6.TabIndex = 213
        Me._IntLoad12_6.Text = "Load 10"
        Me._LabelIntLoad12_6.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad12_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_6.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_6, CType(6, Short))
        Me._LabelIntLoad12_6.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad12_6.Name = "_LabelIntLoad12_6"
        Me._LabelIntLoad12_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_6.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad12_6.TabIndex = 214
        Me._LabelIntLoad12_6.Text = "Load 9"
        Me._LabelIntLoad12_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad12Config_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12Config_6.Controls.Add(_LoadID12Int_6)
        Me._IntLoad12Config_6.Controls.Add(_Int12ILimit_6)
        Me._IntLoad12Config_6.Controls.Add(_IntLoad12Close_6)
        Me._IntLoad12Config_6.Controls.Add(_IntLoad12Send_6)
        Me._IntLoad12Config_6.Controls.Add(_IntLoad12SwitchClose_6)
        Me._IntLoad12Config_6.Controls.Add(_IntLoad12SwitchOpen_6)
        Me._IntLoad12Config_6.Controls.Add(_Label1_14)
        Me._IntLoad12Config_6.Controls.Add(_I12_6)
        Me._IntLoad12Config_6.Controls.Add(_IntLoad12ILimit_6)
        Me._IntLoad12Config_6.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Config_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_6, CType(6, Short))
        Me._IntLoad12Config_6.Location = New System.Drawing.Point(96, 440)
        Me._IntLoad12Config_6.Name = "_IntLoad12Config_6"
        Me._IntLoad12Config_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Config_6.Size = New System.Drawing.Size(505, 168)
        Me._IntLoad12Config_6.TabIndex = 203
        Me._IntLoad12Config_6.TabStop = False
        Me._IntLoad12Config_6.Text = "Internal Load 9 Configuration"
        Me._IntLoad12Config_6.Visible = False
        Me._LoadID12Int_6.AcceptsReturn = True
        Me._LoadID12Int_6.AutoSize = False
        Me._LoadID12Int_6.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID12Int_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID12Int_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID12Int_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID12Int.SetIndex(Me._LoadID12Int_6, CType(6, Short))
        Me._LoadID12Int_6.Location = New System.Drawing.Point(232, 24)
        Me._LoadID12Int_6.MaxLength = 0
        Me._LoadID12Int_6.Name = "_LoadID12Int_6"
        Me._LoadID12Int_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID12Int_6.Size = New System.Drawing.Size(209, 28)
        Me._LoadID12Int_6.TabIndex = 209
        Me._LoadID12Int_6.Text = "Text1"
        Me._Int12ILimit_6.AcceptsReturn = True
        Me._Int12ILimit_6.AutoSize = False
        Me._Int12ILimit_6.BackColor = System.Drawing.SystemColors.Window
        Me._Int12ILimit_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int12ILimit_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int12ILimit_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int12ILimit.SetIndex(Me._Int12ILimit_6, CType(6, Short))
        Me._Int12ILimit_6.Location = New System.Drawing.Point(232, 56)
        Me._Int12ILimit_6.MaxLength = 0
        Me._Int12ILimit_6.Name = "_Int12ILimit_6"
        Me._Int12ILimit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int12ILimit_6.Size = New System.Drawing.Size(89, 28)
        Me._Int12ILimit_6.TabIndex = 208
        Me._Int12ILimit_6.Text = ""
        Me._IntLoad12Close_6.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Close_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Close_6.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Close_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_6, CType(6, Short))
        Me._IntLoad12Close_6.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad12Close_6.Name = "_IntLoad12Close_6"
        Me._IntLoad12Close_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Close_6.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Close_6.TabIndex = 207
        Me._IntLoad12Close_6.Text = "Cancel"
        Me._IntLoad12Send_6.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Send_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Send_6.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Send_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_6, CType(6, Short))
        Me._IntLoad12Send_6.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad12Send_6.Name = "_IntLoad12Send_6"
        Me._IntLoad12Send_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Send_6.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Send_6.TabIndex = 206
        Me._IntLoad12Send_6.Text = "Send"
        Me._IntLoad12SwitchClose_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchClose_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchClose_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchClose_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_6, CType(6, Short))
        Me._IntLoad12SwitchClose_6.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad12SwitchClose_6.Name = "_IntLoad12SwitchClose_6"
        Me._IntLoad12SwitchClose_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchClose_6.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad12SwitchClose_6.TabIndex = 205
        Me._IntLoad12SwitchClose_6.TabStop = True
        Me._IntLoad12SwitchClose_6.Text = "Switch Close"
        Me._IntLoad12SwitchOpen_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchOpen_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchOpen_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchOpen_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_6, CType(6, Short))
        Me._IntLoad12SwitchOpen_6.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad12SwitchOpen_6.Name = "_IntLoad12SwitchOpen_6"
        Me._IntLoad12SwitchOpen_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchOpen_6.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad12SwitchOpen_6.TabIndex = 204
        Me._IntLoad12SwitchOpen_6.TabStop = True
        Me._IntLoad12SwitchOpen_6.Text = "Switch Open"
        Me._Label1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_14, CType(14, Short))
        Me._Label1_14.Location = New System.Drawing.Point(56, 32)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_14.Size = New System.Drawing.Size(209, 25)
        Me._Label1_14.TabIndex = 212
        Me._Label1_14.Text = "Load ID/Description"
        Me._I12_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I12_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._I12_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I12_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I12.SetIndex(Me._I12_6, CType(6, Short))
        Me._I12_6.Location = New System.Drawing.Point(328, 64)
        Me._I12_6.Name = "_I12_6"
        Me._I12_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I12_6.Size = New System.Drawing.Size(25, 25)
        Me._I12_6.TabIndex = 211
        Me._I12_6.Text = "A"
        Me._IntLoad12ILimit_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12ILimit_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12ILimit_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12ILimit_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_6, CType(6, Short))
        Me._IntLoad12ILimit_6.Location = New System.Drawing.Point(56, 64)
        Me._IntLoad12ILimit_6.Name = "_IntLoad12ILimit_6"
        Me._IntLoad12ILimit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12ILimit_6.Size = New System.Drawing.Size(169, 25)
        Me._IntLoad12ILimit_6.TabIndex = 210
        Me._IntLoad12ILimit_6.Text = "Current Limit"
        Me._IntLoad48Config_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48Config_6.Controls.Add(_IntLoad48SwitchOpen_6)
        Me._IntLoad48Config_6.Controls.Add(_IntLoad48SwitchClose_6)
        Me._IntLoad48Config_6.Controls.Add(_IntLoad48Send_6)
        Me._IntLoad48Config_6.Controls.Add(_IntLoad48Close_6)
        Me._IntLoad48Config_6.Controls.Add(_Int48ILimit_6)
        Me._IntLoad48Config_6.Controls.Add(_LoadID48Int_6)
        Me._IntLoad48Config_6.Controls.Add(_IntLoad48ILimit_6)
        Me._IntLoad48Config_6.Controls.Add(_I48_6)
        Me._IntLoad48Config_6.Controls.Add(_Label1_15)
        Me._IntLoad48Config_6.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Config_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Config.SetIndex(Me._IntLoad48Config_6, CType(6, Short))
        Me._IntLoad48Config_6.Location = New System.Drawing.Point(656, 400)
        Me._IntLoad48Config_6.Name = "_IntLoad48Config_6"
        Me._IntLoad48Config_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Config_6.Size = New System.Drawing.Size(505, 169)
        Me._IntLoad48Config_6.TabIndex = 193
        Me._IntLoad48Config_6.TabStop = False
        Me._IntLoad48Config_6.Text = "Internal Load 16 Configuration"
        Me._IntLoad48Config_6.Visible = False
        Me._IntLoad48SwitchOpen_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchOpen_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchOpen_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchOpen_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchOpen.SetIndex(Me._IntLoad48SwitchOpen_6, CType(6, Short))
        Me._IntLoad48SwitchOpen_6.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad48SwitchOpen_6.Name = "_IntLoad48SwitchOpen_6"
        Me._IntLoad48SwitchOpen_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchOpen_6.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad48SwitchOpen_6.TabIndex = 199
        Me._IntLoad48SwitchOpen_6.TabStop = True
        Me._IntLoad48SwitchOpen_6.Text = "Switch Open"
        Me._IntLoad48SwitchClose_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchClose_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchClose_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchClose_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchClose.SetIndex(Me._IntLoad48SwitchClose_6, CType(6, Short))
        Me._IntLoad48SwitchClose_6.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad48SwitchClose_6.Name = "_IntLoad48SwitchClose_6"
        Me._IntLoad48SwitchClose_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchClose_6.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad48SwitchClose_6.TabIndex = 198
        Me._IntLoad48SwitchClose_6.TabStop = True
        Me._IntLoad48SwitchClose_6.Text = "Switch Close"
        Me._IntLoad48Send_6.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Send_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Send_6.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Send_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Send.SetIndex(Me._IntLoad48Send_6, CType(6, Short))
        Me._IntLoad48Send_6.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad48Send_6.Name = "_IntLoad48Send_6"
        Me._IntLoad48Send_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Send_6.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Send_6.TabIndex = 197
        Me._IntLoad48Send_6.Text = "Send"
        Me._IntLoad48Close_6.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Close_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Close_6.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Close_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Close.SetIndex(Me._IntLoad48Close_6, CType(6, Short))
        Me._IntLoad48Close_6.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad48Close_6.Name = "_IntLoad48Close_6"
        Me._IntLoad48Close_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Close_6.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Close_6.TabIndex = 196
        Me._IntLoad48Close_6.Text = "Cancel"
        Me._Int48ILimit_6.AcceptsReturn = True
        Me._Int48ILimit_6.AutoSize = False
        Me._Int48ILimit_6.BackColor = System.Drawing.SystemColors.Window
        Me._Int48ILimit_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int48ILimit_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int48ILimit_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int48ILimit.SetIndex(Me._Int48ILimit_6, CType(6, Short))
        Me._Int48ILimit_6.Location = New System.Drawing.Point(232, 56)
        Me._Int48ILimit_6.MaxLength = 0
        Me._Int48ILimit_6.Name = "_Int48ILimit_6"
        Me._Int48ILimit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int48ILimit_6.Size = New System.Drawing.Size(89, 28)
        Me._Int48ILimit_6.TabIndex = 195
        Me._Int48ILimit_6.Text = ""
        Me._LoadID48Int_6.AcceptsReturn = True
        Me._LoadID48Int_6.AutoSize = False
        Me._LoadID48Int_6.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID48Int_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID48Int_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID48Int_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID48Int.SetIndex(Me._LoadID48Int_6, CType(6, Short))
        Me._LoadID48Int_6.Location = New System.Drawing.Point(232, 24)
        Me._LoadID48Int_6.MaxLength = 0
        Me._LoadID48Int_6.Name = "_LoadID48Int_6"
        Me._LoadID48Int_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID48Int_6.Size = New System.Drawing.Size(209, 28)
        Me._LoadID48Int_6.TabIndex = 194
        Me._LoadID48Int_6.Text = "Text1"
        Me._IntLoad48ILimit_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48ILimit_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48ILimit_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48ILimit_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48ILimit.SetIndex(Me._IntLoad48ILimit_6, CType(6, Short))
        Me._IntLoad48ILimit_6.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad48ILimit_6.Name = "_IntLoad48ILimit_6"
        Me._IntLoad48ILimit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48ILimit_6.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad48ILimit_6.TabIndex = 202
        Me._IntLoad48ILimit_6.Text = "Current Limit"
        Me._I48_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I48_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._I48_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I48_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I48.SetIndex(Me._I48_6, CType(6, Short))
        Me._I48_6.Location = New System.Drawing.Point(328, 64)
        Me._I48_6.Name = "_I48_6"
        Me._I48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I48_6.Size = New System.Drawing.Size(25, 25)
        Me._I48_6.TabIndex = 201
        Me._I48_6.Text = "A"
        Me._Label1_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_15, CType(15, Short))
        Me._Label1_15.Location = New System.Drawing.Point(64, 32)
        Me._Label1_15.Name = "_Label1_15"
        Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_15.Size = New System.Drawing.Size(161, 17)
        Me._Label1_15.TabIndex = 200
        Me._Label1_15.Text = "Load ID/Description"
        Me._IntLoad48_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._IntLoad48_6.Controls.Add(_LabelIntLoad48_6)
        Me._IntLoad48_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48_6.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48.SetIndex(Me._IntLoad48_6, CType(6, Short))
        Me._IntLoad48_6.Location = New System.Drawing.Point(1000, 336)
        Me._IntLoad48_6.Name = "_IntLoad48_6"
        Me._IntLoad48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48_6.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad48_6.TabIndex = 191
        Me._IntLoad48_6.Text = "Load 6"
        Me._LabelIntLoad48_6.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad48_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad48_6.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad48_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_6, CType(6, Short))
        Me._LabelIntLoad48_6.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad48_6.Name = "_LabelIntLoad48_6"
        Me._LabelIntLoad48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad48_6.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad48_6.TabIndex = 192
        Me._LabelIntLoad48_6.Text = "Load 16"
        Me._LabelIntLoad48_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Load_48IntI_6.AcceptsReturn = True
        Me._Load_48IntI_6.AutoSize = False
        Me._Load_48IntI_6.BackColor = System.Drawing.SystemColors.Window
        Me._Load_48IntI_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48IntI_6.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48IntI_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_48IntI.SetIndex(Me._Load_48IntI_6, CType(6, Short))
        Me._Load_48IntI_6.Location = New System.Drawing.Point(728, 344)
        Me._Load_48IntI_6.MaxLength = 0
        Me._Load_48IntI_6.Name = "_Load_48IntI_6"
        Me._Load_48IntI_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48IntI_6.Size = New System.Drawing.Size(73, 33)
        Me._Load_48IntI_6.TabIndex = 189
        Me._Load_48IntI_6.Text = "I"
        Me._Load_48IntI_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._IntLoad48Config_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48Config_5.Controls.Add(_IntLoad48SwitchOpen_5)
        Me._IntLoad48Config_5.Controls.Add(_IntLoad48SwitchClose_5)
        Me._IntLoad48Config_5.Controls.Add(_IntLoad48Send_5)
        Me._IntLoad48Config_5.Controls.Add(_IntLoad48Close_5)
        Me._IntLoad48Config_5.Controls.Add(_Int48ILimit_5)
        Me._IntLoad48Config_5.Controls.Add(_LoadID48Int_5)
        Me._IntLoad48Config_5.Controls.Add(_IntLoad48ILimit_5)
        Me._IntLoad48Config_5.Controls.Add(_I48_5)
        Me._IntLoad48Config_5.Controls.Add(_Label1_11)
        Me._IntLoad48Config_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Config_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Config.SetIndex(Me._IntLoad48Config_5, CType(5, Short))
        Me._IntLoad48Config_5.Location = New System.Drawing.Point(656, 400)
        Me._IntLoad48Config_5.Name = "_IntLoad48Config_5"
        Me._IntLoad48Config_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Config_5.Size = New System.Drawing.Size(505, 169)
        Me._IntLoad48Config_5.TabIndex = 147
        Me._IntLoad48Config_5.TabStop = False
        Me._IntLoad48Config_5.Text = "Internal Load 15 Configuration"
        Me._IntLoad48Config_5.Visible = False
        Me._IntLoad48SwitchOpen_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchOpen_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchOpen_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchOpen_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchOpen.SetIndex(Me._IntLoad48SwitchOpen_5, CType(5, Short))
        Me._IntLoad48SwitchOpen_5.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad48SwitchOpen_5.Name = "_IntLoad48SwitchOpen_5"
        Me._IntLoad48SwitchOpen_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchOpen_5.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad48SwitchOpen_5.TabIndex = 153
        Me._IntLoad48SwitchOpen_5.TabStop = True
        Me._IntLoad48SwitchOpen_5.Text = "Switch Open"
        Me._IntLoad48SwitchClose_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchClose_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchClose_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchClose_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchClose.SetIndex(Me._IntLoad48SwitchClose_5, CType(5, Short))
        Me._IntLoad48SwitchClose_5.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad48SwitchClose_5.Name = "_IntLoad48SwitchClose_5"
        Me._IntLoad48SwitchClose_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchClose_5.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad48SwitchClose_5.TabIndex = 152
        Me._IntLoad48SwitchClose_5.TabStop = True
        Me._IntLoad48SwitchClose_5.Text = "Switch Close"
        Me._IntLoad48Send_5.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Send_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Send_5.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Send_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Send.SetIndex(Me._IntLoad48Send_5, CType(5, Short))
        Me._IntLoad48Send_5.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad48Send_5.Name = "_IntLoad48Send_5"
        Me._IntLoad48Send_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Send_5.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Send_5.TabIndex = 151
        Me._IntLoad48Send_5.Text = "Send"
        Me._IntLoad48Close_5.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Close_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Close_5.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Close_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Close.SetIndex(Me._IntLoad48Close_5, CType(5, Short))
        Me._IntLoad48Close_5.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad48Close_5.Name = "_IntLoad48Close_5"
        Me._IntLoad48Close_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Close_5.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Close_5.TabIndex = 150
        Me._IntLoad48Close_5.Text = "Cancel"
        Me._Int48ILimit_5.AcceptsReturn = True
        Me._Int48ILimit_5.AutoSize = False
        Me._Int48ILimit_5.BackColor = System.Drawing.SystemColors.Window
        Me._Int48ILimit_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int48ILimit_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int48ILimit_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int48ILimit.SetIndex(Me._Int48ILimit_5, CType(5, Short))
        Me._Int48ILimit_5.Location = New System.Drawing.Point(232, 56)
        Me._Int48ILimit_5.MaxLength = 0
        Me._Int48ILimit_5.Name = "_Int48ILimit_5"
        Me._Int48ILimit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int48ILimit_5.Size = New System.Drawing.Size(89, 28)
        Me._Int48ILimit_5.TabIndex = 149
        Me._Int48ILimit_5.Text = ""
        Me._LoadID48Int_5.AcceptsReturn = True
        Me._LoadID48Int_5.AutoSize = False
        Me._LoadID48Int_5.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID48Int_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID48Int_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID48Int_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID48Int.SetIndex(Me._LoadID48Int_5, CType(5, Short))
        Me._LoadID48Int_5.Location = New System.Drawing.Point(232, 24)
        Me._LoadID48Int_5.MaxLength = 0
        Me._LoadID48Int_5.Name = "_LoadID48Int_5"
        Me._LoadID48Int_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID48Int_5.Size = New System.Drawing.Size(209, 28)
        Me._LoadID48Int_5.TabIndex = 148
        Me._LoadID48Int_5.Text = "Text1"
        Me._IntLoad48ILimit_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48ILimit_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48ILimit_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48ILimit_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48ILimit.SetIndex(Me._IntLoad48ILimit_5, CType(5, Short))
        Me._IntLoad48ILimit_5.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad48ILimit_5.Name = "_IntLoad48ILimit_5"
        Me._IntLoad48ILimit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48ILimit_5.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad48ILimit_5.TabIndex = 156
        Me._IntLoad48ILimit_5.Text = "Current Limit"
        Me._I48_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I48_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._I48_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I48_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I48.SetIndex(Me._I48_5, CType(5, Short))
        Me._I48_5.Location = New System.Drawing.Point(328, 64)
        Me._I48_5.Name = "_I48_5"
        Me._I48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I48_5.Size = New System.Drawing.Size(25, 25)
        Me._I48_5.TabIndex = 155
        Me._I48_5.Text = "A"
        Me._Label1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
        Me._Label1_11.Location = New System.Drawing.Point(64, 32)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(161, 17)
        Me._Label1_11.TabIndex = 154
        Me._Label1_11.Text = "Load ID/Description"
        Me._IntLoad48Config_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48Config_4.Controls.Add(_IntLoad48SwitchOpen_4)
        Me._IntLoad48Config_4.Controls.Add(_IntLoad48SwitchClose_4)
        Me._IntLoad48Config_4.Controls.Add(_IntLoad48Send_4)
        Me._IntLoad48Config_4.Controls.Add(_IntLoad48Close_4)
        Me._IntLoad48Config_4.Controls.Add(_Int48ILimit_4)
        Me._IntLoad48Config_4.Controls.Add(_LoadID48Int_4)
        Me._IntLoad48Config_4.Controls.Add(_IntLoad48ILimit_4)
        Me._IntLoad48Config_4.Controls.Add(_I48_4)
        Me._IntLoad48Config_4.Controls.Add(_Label1_10)
        Me._IntLoad48Config_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Config_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Config.SetIndex(Me._IntLoad48Config_4, CType(4, Short))
        Me._IntLoad48Config_4.Location = New System.Drawing.Point(656, 400)
        Me._IntLoad48Config_4.Name = "_IntLoad48Config_4"
        Me._IntLoad48Config_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Config_4.Size = New System.Drawing.Size(505, 169)
        Me._IntLoad48Config_4.TabIndex = 137
        Me._IntLoad48Config_4.TabStop = False
        Me._IntLoad48Config_4.Text = "Internal Load 14 Configuration"
        Me._IntLoad48Config_4.Visible = False
        Me._IntLoad48SwitchOpen_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchOpen_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchOpen_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchOpen_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchOpen.SetIndex(Me._IntLoad48SwitchOpen_4, CType(4, Short))
	End Sub
#End Region 
End Class
