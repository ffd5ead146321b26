Partial Class PMACS48Vintload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me._LoadID48Int_6.AcceptsReturn = True
		Me._LoadID48Int_6.AutoSize = False
		Me._LoadID48Int_6.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID48Int_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID48Int_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID48Int_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID48Int.SetIndex(Me._LoadID48Int_6, CType(6, Short))
		Me._LoadID48Int_6.Location = New System.Drawing.Point(264, 40)
		Me._LoadID48Int_6.MaxLength = 0
		Me._LoadID48Int_6.Name = "_LoadID48Int_6"
		Me._LoadID48Int_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID48Int_6.Size = New System.Drawing.Size(193, 33)
		Me._LoadID48Int_6.TabIndex = 135
		Me._LoadID48Int_6.Text = "Text1"
		Me._IntLoad48V_6.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad48V_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48V_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48V_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48V.SetIndex(Me._IntLoad48V_6, CType(6, Short))
		Me._IntLoad48V_6.Location = New System.Drawing.Point(96, 96)
		Me._IntLoad48V_6.Name = "_IntLoad48V_6"
		Me._IntLoad48V_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48V_6.Size = New System.Drawing.Size(65, 33)
		Me._IntLoad48V_6.TabIndex = 146
		Me._IntLoad48V_6.Text = "Voltage"
		Me._V48_6.BackColor = System.Drawing.Color.Transparent
		Me._V48_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._V48_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._V48_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.V48.SetIndex(Me._V48_6, CType(6, Short))
		Me._V48_6.Location = New System.Drawing.Point(376, 96)
		Me._V48_6.Name = "_V48_6"
		Me._V48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._V48_6.Size = New System.Drawing.Size(33, 33)
		Me._V48_6.TabIndex = 145
		Me._V48_6.Text = "V"
		Me._IntLoad48ILimit_6.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad48ILimit_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48ILimit_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48ILimit_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48ILimit.SetIndex(Me._IntLoad48ILimit_6, CType(6, Short))
		Me._IntLoad48ILimit_6.Location = New System.Drawing.Point(96, 144)
		Me._IntLoad48ILimit_6.Name = "_IntLoad48ILimit_6"
		Me._IntLoad48ILimit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48ILimit_6.Size = New System.Drawing.Size(104, 33)
		Me._IntLoad48ILimit_6.TabIndex = 144
		Me._IntLoad48ILimit_6.Text = "Current Limit"
		Me._I48_6.BackColor = System.Drawing.Color.Transparent
		Me._I48_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._I48_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I48_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I48.SetIndex(Me._I48_6, CType(6, Short))
		Me._I48_6.Location = New System.Drawing.Point(376, 144)
		Me._I48_6.Name = "_I48_6"
		Me._I48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I48_6.Size = New System.Drawing.Size(25, 25)
		Me._I48_6.TabIndex = 143
		Me._I48_6.Text = "A"
		Me._Label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
		Me._Label1_6.Location = New System.Drawing.Point(96, 48)
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_6.Size = New System.Drawing.Size(152, 25)
		Me._Label1_6.TabIndex = 142
		Me._Label1_6.Text = "Load ID/Description"
		Me._IntLoad48_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._IntLoad48_6.Controls.Add(Me._LabelIntLoad48_6)
		Me._IntLoad48_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48.SetIndex(Me._IntLoad48_6, CType(6, Short))
		Me._IntLoad48_6.Location = New System.Drawing.Point(776, 480)
		Me._IntLoad48_6.Name = "_IntLoad48_6"
		Me._IntLoad48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48_6.Size = New System.Drawing.Size(201, 49)
		Me._IntLoad48_6.TabIndex = 131
		Me._IntLoad48_6.Text = "Load 6"
		Me._LabelIntLoad48_6.BackColor = System.Drawing.Color.Transparent
		Me._LabelIntLoad48_6.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad48_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad48_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_6, CType(6, Short))
		Me._LabelIntLoad48_6.Location = New System.Drawing.Point(0, 0)
		Me._LabelIntLoad48_6.Name = "_LabelIntLoad48_6"
		Me._LabelIntLoad48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad48_6.Size = New System.Drawing.Size(201, 49)
		Me._LabelIntLoad48_6.TabIndex = 132
		Me._LabelIntLoad48_6.Text = "Load 16"
		Me._LabelIntLoad48_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Load_48IntI_6.AcceptsReturn = True
		Me._Load_48IntI_6.AutoSize = False
		Me._Load_48IntI_6.BackColor = System.Drawing.SystemColors.Window
		Me._Load_48IntI_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_48IntI_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_48IntI_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Load_48IntI.SetIndex(Me._Load_48IntI_6, CType(6, Short))
		Me._Load_48IntI_6.Location = New System.Drawing.Point(424, 496)
		Me._Load_48IntI_6.MaxLength = 0
		Me._Load_48IntI_6.Name = "_Load_48IntI_6"
		Me._Load_48IntI_6.ReadOnly = True
		Me._Load_48IntI_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_48IntI_6.Size = New System.Drawing.Size(72, 25)
		Me._Load_48IntI_6.TabIndex = 130
		Me._Load_48IntI_6.Text = "I"
		Me._Load_48IntI_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._IntLoad48Config_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48Config_2.Controls.Add(Me._LoadID48Int_2)
		Me._IntLoad48Config_2.Controls.Add(Me._Int48ILimit_2)
		Me._IntLoad48Config_2.Controls.Add(Me._IntLoad48Close_2)
		Me._IntLoad48Config_2.Controls.Add(Me._IntLoad48Send_2)
		Me._IntLoad48Config_2.Controls.Add(Me._IntLoad48SwitchClose_2)
		Me._IntLoad48Config_2.Controls.Add(Me._IntLoad48SwitchOpen_2)
		Me._IntLoad48Config_2.Controls.Add(Me._Int48V_2)
		Me._IntLoad48Config_2.Controls.Add(Me._Label1_2)
		Me._IntLoad48Config_2.Controls.Add(Me._I48_2)
		Me._IntLoad48Config_2.Controls.Add(Me._IntLoad48ILimit_2)
		Me._IntLoad48Config_2.Controls.Add(Me._V48_2)
		Me._IntLoad48Config_2.Controls.Add(Me._IntLoad48V_2)
		Me._IntLoad48Config_2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Config_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Config.SetIndex(Me._IntLoad48Config_2, CType(2, Short))
		Me._IntLoad48Config_2.Location = New System.Drawing.Point(16, 536)
		Me._IntLoad48Config_2.Name = "_IntLoad48Config_2"
		Me._IntLoad48Config_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Config_2.Size = New System.Drawing.Size(481, 321)
		Me._IntLoad48Config_2.TabIndex = 31
		Me._IntLoad48Config_2.TabStop = False
		Me._IntLoad48Config_2.Text = "Internal Load 12 Configuration"
		Me._IntLoad48Config_2.Visible = False
		Me._LoadID48Int_2.AcceptsReturn = True
		Me._LoadID48Int_2.AutoSize = False
		Me._LoadID48Int_2.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID48Int_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID48Int_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID48Int_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID48Int.SetIndex(Me._LoadID48Int_2, CType(2, Short))
		Me._LoadID48Int_2.Location = New System.Drawing.Point(256, 40)
		Me._LoadID48Int_2.MaxLength = 0
		Me._LoadID48Int_2.Name = "_LoadID48Int_2"
		Me._LoadID48Int_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID48Int_2.Size = New System.Drawing.Size(193, 33)
		Me._LoadID48Int_2.TabIndex = 123
		Me._LoadID48Int_2.Text = "Text1"
		Me._Int48ILimit_2.AcceptsReturn = True
		Me._Int48ILimit_2.AutoSize = False
		Me._Int48ILimit_2.BackColor = System.Drawing.SystemColors.Window
		Me._Int48ILimit_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int48ILimit_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int48ILimit_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int48ILimit.SetIndex(Me._Int48ILimit_2, CType(2, Short))
		Me._Int48ILimit_2.Location = New System.Drawing.Point(256, 136)
		Me._Int48ILimit_2.MaxLength = 0
		Me._Int48ILimit_2.Name = "_Int48ILimit_2"
		Me._Int48ILimit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int48ILimit_2.Size = New System.Drawing.Size(89, 33)
		Me._Int48ILimit_2.TabIndex = 76
		Me._Int48ILimit_2.Text = ""
		Me._IntLoad48Close_2.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad48Close_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48Close_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Close_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Close.SetIndex(Me._IntLoad48Close_2, CType(2, Short))
		Me._IntLoad48Close_2.Location = New System.Drawing.Point(296, 240)
		Me._IntLoad48Close_2.Name = "_IntLoad48Close_2"
		Me._IntLoad48Close_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Close_2.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad48Close_2.TabIndex = 36
		Me._IntLoad48Close_2.Text = "Cancel"
		Me._IntLoad48Send_2.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad48Send_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48Send_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Send_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Send.SetIndex(Me._IntLoad48Send_2, CType(2, Short))
		Me._IntLoad48Send_2.Location = New System.Drawing.Point(96, 240)
		Me._IntLoad48Send_2.Name = "_IntLoad48Send_2"
		Me._IntLoad48Send_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Send_2.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad48Send_2.TabIndex = 35
		Me._IntLoad48Send_2.Text = "Send"
		Me._IntLoad48SwitchClose_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48SwitchClose_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48SwitchClose_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48SwitchClose_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48SwitchClose.SetIndex(Me._IntLoad48SwitchClose_2, CType(2, Short))
		Me._IntLoad48SwitchClose_2.Location = New System.Drawing.Point(264, 192)
		Me._IntLoad48SwitchClose_2.Name = "_IntLoad48SwitchClose_2"
		Me._IntLoad48SwitchClose_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48SwitchClose_2.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad48SwitchClose_2.TabIndex = 34
		Me._IntLoad48SwitchClose_2.TabStop = True
		Me._IntLoad48SwitchClose_2.Text = "Switch Close"
		Me._IntLoad48SwitchOpen_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48SwitchOpen_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48SwitchOpen_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48SwitchOpen_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48SwitchOpen.SetIndex(Me._IntLoad48SwitchOpen_2, CType(2, Short))
		Me._IntLoad48SwitchOpen_2.Location = New System.Drawing.Point(96, 192)
		Me._IntLoad48SwitchOpen_2.Name = "_IntLoad48SwitchOpen_2"
		Me._IntLoad48SwitchOpen_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48SwitchOpen_2.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad48SwitchOpen_2.TabIndex = 33
		Me._IntLoad48SwitchOpen_2.TabStop = True
		Me._IntLoad48SwitchOpen_2.Text = "Switch Open"
		Me._Int48V_2.AcceptsReturn = True
		Me._Int48V_2.AutoSize = False
		Me._Int48V_2.BackColor = System.Drawing.SystemColors.Window
		Me._Int48V_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int48V_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int48V_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int48V.SetIndex(Me._Int48V_2, CType(2, Short))
		Me._Int48V_2.Location = New System.Drawing.Point(256, 88)
		Me._Int48V_2.MaxLength = 0
		Me._Int48V_2.Name = "_Int48V_2"
		Me._Int48V_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int48V_2.Size = New System.Drawing.Size(89, 33)
		Me._Int48V_2.TabIndex = 32
		Me._Int48V_2.Text = ""
		Me._Label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
		Me._Label1_2.Location = New System.Drawing.Point(88, 48)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(152, 25)
		Me._Label1_2.TabIndex = 122
		Me._Label1_2.Text = "Load ID/Description"
		Me._I48_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._I48_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._I48_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I48_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I48.SetIndex(Me._I48_2, CType(2, Short))
		Me._I48_2.Location = New System.Drawing.Point(368, 144)
		Me._I48_2.Name = "_I48_2"
		Me._I48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I48_2.Size = New System.Drawing.Size(25, 25)
		Me._I48_2.TabIndex = 77
		Me._I48_2.Text = "A"
		Me._IntLoad48ILimit_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48ILimit_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48ILimit_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48ILimit_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48ILimit.SetIndex(Me._IntLoad48ILimit_2, CType(2, Short))
		Me._IntLoad48ILimit_2.Location = New System.Drawing.Point(88, 144)
		Me._IntLoad48ILimit_2.Name = "_IntLoad48ILimit_2"
		Me._IntLoad48ILimit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48ILimit_2.Size = New System.Drawing.Size(112, 33)
		Me._IntLoad48ILimit_2.TabIndex = 75
		Me._IntLoad48ILimit_2.Text = "Current Limit"
		Me._V48_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._V48_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._V48_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._V48_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.V48.SetIndex(Me._V48_2, CType(2, Short))
		Me._V48_2.Location = New System.Drawing.Point(368, 96)
		Me._V48_2.Name = "_V48_2"
		Me._V48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._V48_2.Size = New System.Drawing.Size(33, 33)
		Me._V48_2.TabIndex = 38
		Me._V48_2.Text = "V"
		Me._IntLoad48V_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48V_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48V_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48V_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48V.SetIndex(Me._IntLoad48V_2, CType(2, Short))
		Me._IntLoad48V_2.Location = New System.Drawing.Point(88, 96)
		Me._IntLoad48V_2.Name = "_IntLoad48V_2"
		Me._IntLoad48V_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48V_2.Size = New System.Drawing.Size(65, 33)
		Me._IntLoad48V_2.TabIndex = 37
		Me._IntLoad48V_2.Text = "Voltage"
		Me._IntLoad48_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48_5.Controls.Add(Me._LabelIntLoad48_5)
		Me._IntLoad48_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48.SetIndex(Me._IntLoad48_5, CType(5, Short))
		Me._IntLoad48_5.Location = New System.Drawing.Point(776, 424)
		Me._IntLoad48_5.Name = "_IntLoad48_5"
		Me._IntLoad48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48_5.Size = New System.Drawing.Size(201, 49)
		Me._IntLoad48_5.TabIndex = 14
		Me._IntLoad48_5.Text = "Load 6"
		Me._LabelIntLoad48_5.BackColor = System.Drawing.Color.Transparent
		Me._LabelIntLoad48_5.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad48_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad48_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_5, CType(5, Short))
		Me._LabelIntLoad48_5.Location = New System.Drawing.Point(0, 0)
		Me._LabelIntLoad48_5.Name = "_LabelIntLoad48_5"
		Me._LabelIntLoad48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad48_5.Size = New System.Drawing.Size(201, 49)
		Me._LabelIntLoad48_5.TabIndex = 92
		Me._LabelIntLoad48_5.Text = "Load 15"
		Me._LabelIntLoad48_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._IntLoad48_4.BackColor = System.Drawing.Color.Green
		Me._IntLoad48_4.Controls.Add(Me._LabelIntLoad48_4)
		Me._IntLoad48_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48.SetIndex(Me._IntLoad48_4, CType(4, Short))
		Me._IntLoad48_4.Location = New System.Drawing.Point(776, 368)
		Me._IntLoad48_4.Name = "_IntLoad48_4"
		Me._IntLoad48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48_4.Size = New System.Drawing.Size(201, 49)
		Me._IntLoad48_4.TabIndex = 13
		Me._IntLoad48_4.Text = "Load 5"
		Me._LabelIntLoad48_4.BackColor = System.Drawing.Color.Transparent
		Me._LabelIntLoad48_4.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_4, CType(4, Short))
		Me._LabelIntLoad48_4.Location = New System.Drawing.Point(0, 0)
		Me._LabelIntLoad48_4.Name = "_LabelIntLoad48_4"
		Me._LabelIntLoad48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad48_4.Size = New System.Drawing.Size(201, 49)
		Me._LabelIntLoad48_4.TabIndex = 91
		Me._LabelIntLoad48_4.Text = "Load 14"
		Me._LabelIntLoad48_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._IntLoad48_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._IntLoad48_3.Controls.Add(Me._LabelIntLoad48_3)
		Me._IntLoad48_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48.SetIndex(Me._IntLoad48_3, CType(3, Short))
		Me._IntLoad48_3.Location = New System.Drawing.Point(776, 312)
		Me._IntLoad48_3.Name = "_IntLoad48_3"
		Me._IntLoad48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48_3.Size = New System.Drawing.Size(201, 49)
		Me._IntLoad48_3.TabIndex = 12
		Me._IntLoad48_3.Text = "Load 4"
		Me._LabelIntLoad48_3.BackColor = System.Drawing.Color.Transparent
		Me._LabelIntLoad48_3.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad48_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad48_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_3, CType(3, Short))
		Me._LabelIntLoad48_3.Location = New System.Drawing.Point(0, 0)
		Me._LabelIntLoad48_3.Name = "_LabelIntLoad48_3"
		Me._LabelIntLoad48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad48_3.Size = New System.Drawing.Size(201, 49)
		Me._LabelIntLoad48_3.TabIndex = 90
		Me._LabelIntLoad48_3.Text = "Load 13"
		Me._LabelIntLoad48_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._IntLoad48_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._IntLoad48_2.Controls.Add(Me._LabelIntLoad48_2)
		Me._IntLoad48_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48.SetIndex(Me._IntLoad48_2, CType(2, Short))
		Me._IntLoad48_2.Location = New System.Drawing.Point(776, 256)
		Me._IntLoad48_2.Name = "_IntLoad48_2"
		Me._IntLoad48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48_2.Size = New System.Drawing.Size(201, 49)
		Me._IntLoad48_2.TabIndex = 11
		Me._IntLoad48_2.Text = "Load 3"
		Me._LabelIntLoad48_2.BackColor = System.Drawing.Color.Transparent
		Me._LabelIntLoad48_2.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad48_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad48_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_2, CType(2, Short))
		Me._LabelIntLoad48_2.Location = New System.Drawing.Point(0, 0)
		Me._LabelIntLoad48_2.Name = "_LabelIntLoad48_2"
		Me._LabelIntLoad48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad48_2.Size = New System.Drawing.Size(201, 49)
		Me._LabelIntLoad48_2.TabIndex = 89
		Me._LabelIntLoad48_2.Text = "Load 12"
		Me._LabelIntLoad48_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._IntLoad48_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48_1.Controls.Add(Me._LabelIntLoad48_1)
		Me._IntLoad48_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48.SetIndex(Me._IntLoad48_1, CType(1, Short))
		Me._IntLoad48_1.Location = New System.Drawing.Point(776, 200)
		Me._IntLoad48_1.Name = "_IntLoad48_1"
		Me._IntLoad48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48_1.Size = New System.Drawing.Size(201, 49)
		Me._IntLoad48_1.TabIndex = 10
		Me._IntLoad48_1.Text = "Load 2"
		Me._LabelIntLoad48_1.BackColor = System.Drawing.Color.Transparent
		Me._LabelIntLoad48_1.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad48_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad48_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_1, CType(1, Short))
		Me._LabelIntLoad48_1.Location = New System.Drawing.Point(0, 0)
		Me._LabelIntLoad48_1.Name = "_LabelIntLoad48_1"
		Me._LabelIntLoad48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad48_1.Size = New System.Drawing.Size(201, 49)
		Me._LabelIntLoad48_1.TabIndex = 88
		Me._LabelIntLoad48_1.Text = "Load 11"
		Me._LabelIntLoad48_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._IntLoad48_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._IntLoad48_0.Controls.Add(Me._LabelIntLoad48_0)
		Me._IntLoad48_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48.SetIndex(Me._IntLoad48_0, CType(0, Short))
		Me._IntLoad48_0.Location = New System.Drawing.Point(776, 144)
		Me._IntLoad48_0.Name = "_IntLoad48_0"
		Me._IntLoad48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48_0.Size = New System.Drawing.Size(201, 49)
		Me._IntLoad48_0.TabIndex = 9
		Me._IntLoad48_0.Text = "Load 1"
		Me._LabelIntLoad48_0.BackColor = System.Drawing.Color.Transparent
		Me._LabelIntLoad48_0.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad48_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_0, CType(0, Short))
		Me._LabelIntLoad48_0.Location = New System.Drawing.Point(0, 0)
		Me._LabelIntLoad48_0.Name = "_LabelIntLoad48_0"
		Me._LabelIntLoad48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad48_0.Size = New System.Drawing.Size(201, 49)
		Me._LabelIntLoad48_0.TabIndex = 87
		Me._LabelIntLoad48_0.Text = "Load 10"
		Me._LabelIntLoad48_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Load_48IntI_5.AcceptsReturn = True
		Me._Load_48IntI_5.AutoSize = False
		Me._Load_48IntI_5.BackColor = System.Drawing.SystemColors.Window
		Me._Load_48IntI_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_48IntI_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_48IntI_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Load_48IntI.SetIndex(Me._Load_48IntI_5, CType(5, Short))
		Me._Load_48IntI_5.Location = New System.Drawing.Point(424, 440)
		Me._Load_48IntI_5.MaxLength = 0
		Me._Load_48IntI_5.Name = "_Load_48IntI_5"
		Me._Load_48IntI_5.ReadOnly = True
		Me._Load_48IntI_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_48IntI_5.Size = New System.Drawing.Size(72, 25)
		Me._Load_48IntI_5.TabIndex = 8
		Me._Load_48IntI_5.Text = "I"
		Me._Load_48IntI_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._Load_48IntI_4.AcceptsReturn = True
		Me._Load_48IntI_4.AutoSize = False
		Me._Load_48IntI_4.BackColor = System.Drawing.SystemColors.Window
		Me._Load_48IntI_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_48IntI_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_48IntI_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Load_48IntI.SetIndex(Me._Load_48IntI_4, CType(4, Short))
		Me._Load_48IntI_4.Location = New System.Drawing.Point(424, 384)
		Me._Load_48IntI_4.MaxLength = 0
		Me._Load_48IntI_4.Name = "_Load_48IntI_4"
		Me._Load_48IntI_4.ReadOnly = True
		Me._Load_48IntI_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_48IntI_4.Size = New System.Drawing.Size(72, 25)
		Me._Load_48IntI_4.TabIndex = 7
		Me._Load_48IntI_4.Text = "I"
		Me._Load_48IntI_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._Load_48IntI_3.AcceptsReturn = True
		Me._Load_48IntI_3.AutoSize = False
		Me._Load_48IntI_3.BackColor = System.Drawing.SystemColors.Window
		Me._Load_48IntI_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_48IntI_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_48IntI_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Load_48IntI.SetIndex(Me._Load_48IntI_3, CType(3, Short))
		Me._Load_48IntI_3.Location = New System.Drawing.Point(424, 328)
		Me._Load_48IntI_3.MaxLength = 0
		Me._Load_48IntI_3.Name = "_Load_48IntI_3"
		Me._Load_48IntI_3.ReadOnly = True
		Me._Load_48IntI_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_48IntI_3.Size = New System.Drawing.Size(72, 25)
		Me._Load_48IntI_3.TabIndex = 6
		Me._Load_48IntI_3.Text = "I"
		Me._Load_48IntI_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._Load_48IntI_2.AcceptsReturn = True
		Me._Load_48IntI_2.AutoSize = False
		Me._Load_48IntI_2.BackColor = System.Drawing.SystemColors.Window
		Me._Load_48IntI_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_48IntI_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_48IntI_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Load_48IntI.SetIndex(Me._Load_48IntI_2, CType(2, Short))
		Me._Load_48IntI_2.Location = New System.Drawing.Point(424, 272)
		Me._Load_48IntI_2.MaxLength = 0
		Me._Load_48IntI_2.Name = "_Load_48IntI_2"
		Me._Load_48IntI_2.ReadOnly = True
		Me._Load_48IntI_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_48IntI_2.Size = New System.Drawing.Size(72, 25)
		Me._Load_48IntI_2.TabIndex = 5
		Me._Load_48IntI_2.Text = "I"
		Me._Load_48IntI_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._Load_48IntI_1.AcceptsReturn = True
		Me._Load_48IntI_1.AutoSize = False
		Me._Load_48IntI_1.BackColor = System.Drawing.SystemColors.Window
		Me._Load_48IntI_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_48IntI_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_48IntI_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Load_48IntI.SetIndex(Me._Load_48IntI_1, CType(1, Short))
		Me._Load_48IntI_1.Location = New System.Drawing.Point(424, 216)
		Me._Load_48IntI_1.MaxLength = 0
		Me._Load_48IntI_1.Name = "_Load_48IntI_1"
		Me._Load_48IntI_1.ReadOnly = True
		Me._Load_48IntI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_48IntI_1.Size = New System.Drawing.Size(72, 25)
		Me._Load_48IntI_1.TabIndex = 4
		Me._Load_48IntI_1.Text = "I"
		Me._Load_48IntI_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._Load_48IntI_0.AcceptsReturn = True
		Me._Load_48IntI_0.AutoSize = False
		Me._Load_48IntI_0.BackColor = System.Drawing.SystemColors.Window
		Me._Load_48IntI_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_48IntI_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_48IntI_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Load_48IntI.SetIndex(Me._Load_48IntI_0, CType(0, Short))
		Me._Load_48IntI_0.Location = New System.Drawing.Point(424, 160)
		Me._Load_48IntI_0.MaxLength = 0
		Me._Load_48IntI_0.Name = "_Load_48IntI_0"
		Me._Load_48IntI_0.ReadOnly = True
		Me._Load_48IntI_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_48IntI_0.Size = New System.Drawing.Size(72, 25)
		Me._Load_48IntI_0.TabIndex = 3
		Me._Load_48IntI_0.Text = "I"
		Me._Load_48IntI_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.I_48Int.AcceptsReturn = True
		Me.I_48Int.AutoSize = False
		Me.I_48Int.BackColor = System.Drawing.SystemColors.Window
		Me.I_48Int.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.I_48Int.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.I_48Int.ForeColor = System.Drawing.SystemColors.WindowText
		Me.I_48Int.Location = New System.Drawing.Point(240, 160)
		Me.I_48Int.MaxLength = 0
		Me.I_48Int.Name = "I_48Int"
		Me.I_48Int.ReadOnly = True
		Me.I_48Int.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.I_48Int.Size = New System.Drawing.Size(72, 25)
		Me.I_48Int.TabIndex = 2
		Me.I_48Int.Text = "I"
		Me.I_48Int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.V_48Int.AcceptsReturn = True
		Me.V_48Int.AutoSize = False
		Me.V_48Int.BackColor = System.Drawing.SystemColors.Window
		Me.V_48Int.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.V_48Int.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.V_48Int.ForeColor = System.Drawing.SystemColors.WindowText
		Me.V_48Int.Location = New System.Drawing.Point(144, 120)
		Me.V_48Int.MaxLength = 0
		Me.V_48Int.Name = "V_48Int"
		Me.V_48Int.ReadOnly = True
		Me.V_48Int.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.V_48Int.Size = New System.Drawing.Size(80, 25)
		Me.V_48Int.TabIndex = 1
		Me.V_48Int.Text = "V"
		Me.V_48Int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.IntConverterA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.IntConverterA.Controls.Add(Me.Shape1)
		Me.IntConverterA.Cursor = System.Windows.Forms.Cursors.Default
		Me.IntConverterA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IntConverterA.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntConverterA.Location = New System.Drawing.Point(48, 136)
		Me.IntConverterA.Name = "IntConverterA"
		Me.IntConverterA.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
#End Region
End Class
