Partial Class PMACS12Vintload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._IntLoad12SwitchOpen_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchOpen_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_4, CType(4, Short))
		Me._IntLoad12SwitchOpen_4.Location = New System.Drawing.Point(96, 216)
		Me._IntLoad12SwitchOpen_4.Name = "_IntLoad12SwitchOpen_4"
		Me._IntLoad12SwitchOpen_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchOpen_4.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad12SwitchOpen_4.TabIndex = 88
		Me._IntLoad12SwitchOpen_4.TabStop = True
		Me._IntLoad12SwitchOpen_4.Text = "Switch Open"
		Me._Int12V_4.AcceptsReturn = True
		Me._Int12V_4.AutoSize = False
		Me._Int12V_4.BackColor = System.Drawing.SystemColors.Window
		Me._Int12V_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12V_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12V_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12V.SetIndex(Me._Int12V_4, CType(4, Short))
		Me._Int12V_4.Location = New System.Drawing.Point(240, 112)
		Me._Int12V_4.MaxLength = 0
		Me._Int12V_4.Name = "_Int12V_4"
		Me._Int12V_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12V_4.Size = New System.Drawing.Size(89, 33)
		Me._Int12V_4.TabIndex = 87
		Me._Int12V_4.Text = ""
		Me._Int12ILimit_4.AcceptsReturn = True
		Me._Int12ILimit_4.AutoSize = False
		Me._Int12ILimit_4.BackColor = System.Drawing.SystemColors.Window
		Me._Int12ILimit_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12ILimit_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12ILimit_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12ILimit.SetIndex(Me._Int12ILimit_4, CType(4, Short))
		Me._Int12ILimit_4.Location = New System.Drawing.Point(240, 160)
		Me._Int12ILimit_4.MaxLength = 0
		Me._Int12ILimit_4.Name = "_Int12ILimit_4"
		Me._Int12ILimit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12ILimit_4.Size = New System.Drawing.Size(89, 33)
		Me._Int12ILimit_4.TabIndex = 86
		Me._Int12ILimit_4.Text = ""
		Me._LoadID12Int_4.AcceptsReturn = True
		Me._LoadID12Int_4.AutoSize = False
		Me._LoadID12Int_4.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID12Int_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID12Int_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID12Int_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID12Int.SetIndex(Me._LoadID12Int_4, CType(4, Short))
		Me._LoadID12Int_4.Location = New System.Drawing.Point(240, 56)
		Me._LoadID12Int_4.MaxLength = 0
		Me._LoadID12Int_4.Name = "_LoadID12Int_4"
		Me._LoadID12Int_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID12Int_4.Size = New System.Drawing.Size(209, 33)
		Me._LoadID12Int_4.TabIndex = 85
		Me._LoadID12Int_4.Text = "Text1"
		Me._V48_3.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._V48_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._V48_3.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._V48_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.V48.SetIndex(Me._V48_3, CType(3, Short))
		Me._V48_3.Location = New System.Drawing.Point(352, 120)
		Me._V48_3.Name = "_V48_3"
		Me._V48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._V48_3.Size = New System.Drawing.Size(33, 33)
		Me._V48_3.TabIndex = 96
		Me._V48_3.Text = "V"
		Me._IntLoad12V_4.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._IntLoad12V_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12V_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12V_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12V.SetIndex(Me._IntLoad12V_4, CType(4, Short))
		Me._IntLoad12V_4.Location = New System.Drawing.Point(88, 120)
		Me._IntLoad12V_4.Name = "_IntLoad12V_4"
		Me._IntLoad12V_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12V_4.Size = New System.Drawing.Size(65, 33)
		Me._IntLoad12V_4.TabIndex = 95
		Me._IntLoad12V_4.Text = "Voltage"
		Me._IntLoad12ILimit_4.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._IntLoad12ILimit_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12ILimit_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12ILimit_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_4, CType(4, Short))
		Me._IntLoad12ILimit_4.Location = New System.Drawing.Point(88, 168)
		Me._IntLoad12ILimit_4.Name = "_IntLoad12ILimit_4"
		Me._IntLoad12ILimit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12ILimit_4.Size = New System.Drawing.Size(104, 33)
		Me._IntLoad12ILimit_4.TabIndex = 94
		Me._IntLoad12ILimit_4.Text = "Current Limit"
		Me._I12_4.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._I12_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._I12_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I12_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I12.SetIndex(Me._I12_4, CType(4, Short))
		Me._I12_4.Location = New System.Drawing.Point(352, 168)
		Me._I12_4.Name = "_I12_4"
		Me._I12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I12_4.Size = New System.Drawing.Size(25, 25)
		Me._I12_4.TabIndex = 93
		Me._I12_4.Text = "A"
		Me._Label1_4.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
		Me._Label1_4.Location = New System.Drawing.Point(88, 64)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.Size = New System.Drawing.Size(152, 40)
		Me._Label1_4.TabIndex = 92
		Me._Label1_4.Text = "Load ID/Description"
		Me._IntLoad12_6.BackColor = System.Drawing.Color.FromARGB(128, 255, 255)
		Me._IntLoad12_6.Controls.Add(Me._LabelIntLoad12_6)
		Me._IntLoad12_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12.SetIndex(Me._IntLoad12_6, CType(6, Short))
		Me._IntLoad12_6.Location = New System.Drawing.Point(752, 464)
		Me._IntLoad12_6.Name = "_IntLoad12_6"
		Me._IntLoad12_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12_6.Size = New System.Drawing.Size(201, 49)
		Me._IntLoad12_6.TabIndex = 79
		Me._IntLoad12_6.Text = "Load 10"
		Me._LabelIntLoad12_6.BackColor = System.Drawing.Color.Transparent
		Me._LabelIntLoad12_6.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad12_6.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad12_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_6, CType(6, Short))
		Me._LabelIntLoad12_6.Location = New System.Drawing.Point(0, 0)
		Me._LabelIntLoad12_6.Name = "_LabelIntLoad12_6"
		Me._LabelIntLoad12_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad12_6.Size = New System.Drawing.Size(201, 49)
		Me._LabelIntLoad12_6.TabIndex = 80
		Me._LabelIntLoad12_6.Text = "Load 9"
		Me._LabelIntLoad12_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Load_12IntI_6.AcceptsReturn = True
		Me._Load_12IntI_6.AutoSize = False
		Me._Load_12IntI_6.BackColor = System.Drawing.SystemColors.Window
		Me._Load_12IntI_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_12IntI_6.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_12IntI_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Load_12IntI.SetIndex(Me._Load_12IntI_6, CType(6, Short))
		Me._Load_12IntI_6.Location = New System.Drawing.Point(448, 472)
		Me._Load_12IntI_6.MaxLength = 0
		Me._Load_12IntI_6.Name = "_Load_12IntI_6"
		Me._Load_12IntI_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_12IntI_6.Size = New System.Drawing.Size(72, 32)
		Me._Load_12IntI_6.TabIndex = 78
		Me._Load_12IntI_6.Text = "I"
		Me._Load_12IntI_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._IntLoad12_5.BackColor = System.Drawing.Color.FromARGB(255, 128, 255)
		Me._IntLoad12_5.Controls.Add(Me._LabelIntLoad12_5)
		Me._IntLoad12_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12.SetIndex(Me._IntLoad12_5, CType(5, Short))
		Me._IntLoad12_5.Location = New System.Drawing.Point(752, 408)
		Me._IntLoad12_5.Name = "_IntLoad12_5"
		Me._IntLoad12_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12_5.Size = New System.Drawing.Size(201, 49)
		Me._IntLoad12_5.TabIndex = 76
		Me._IntLoad12_5.Text = "Load 10"
		Me._LabelIntLoad12_5.BackColor = System.Drawing.Color.Transparent
		Me._LabelIntLoad12_5.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad12_5.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad12_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_5, CType(5, Short))
		Me._LabelIntLoad12_5.Location = New System.Drawing.Point(0, 0)
		Me._LabelIntLoad12_5.Name = "_LabelIntLoad12_5"
		Me._LabelIntLoad12_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad12_5.Size = New System.Drawing.Size(201, 49)
		Me._LabelIntLoad12_5.TabIndex = 77
		Me._LabelIntLoad12_5.Text = "Load 8"
		Me._LabelIntLoad12_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Load_12IntI_5.AcceptsReturn = True
		Me._Load_12IntI_5.AutoSize = False
		Me._Load_12IntI_5.BackColor = System.Drawing.SystemColors.Window
		Me._Load_12IntI_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_12IntI_5.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_12IntI_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Load_12IntI.SetIndex(Me._Load_12IntI_5, CType(5, Short))
		Me._Load_12IntI_5.Location = New System.Drawing.Point(448, 416)
		Me._Load_12IntI_5.MaxLength = 0
		Me._Load_12IntI_5.Name = "_Load_12IntI_5"
		Me._Load_12IntI_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_12IntI_5.Size = New System.Drawing.Size(72, 32)
		Me._Load_12IntI_5.TabIndex = 75
		Me._Load_12IntI_5.Text = "I"
		Me._Load_12IntI_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._IntLoad12_4.BackColor = System.Drawing.Color.FromARGB(255, 192, 128)
		Me._IntLoad12_4.Controls.Add(Me._LabelIntLoad12_4)
		Me._IntLoad12_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12.SetIndex(Me._IntLoad12_4, CType(4, Short))
		Me._IntLoad12_4.Location = New System.Drawing.Point(752, 352)
		Me._IntLoad12_4.Name = "_IntLoad12_4"
		Me._IntLoad12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12_4.Size = New System.Drawing.Size(201, 49)
		Me._IntLoad12_4.TabIndex = 73
		Me._IntLoad12_4.Text = "Load 10"
		Me._LabelIntLoad12_4.BackColor = System.Drawing.Color.Transparent
		Me._LabelIntLoad12_4.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad12_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad12_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_4, CType(4, Short))
		Me._LabelIntLoad12_4.Location = New System.Drawing.Point(0, 0)
		Me._LabelIntLoad12_4.Name = "_LabelIntLoad12_4"
		Me._LabelIntLoad12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad12_4.Size = New System.Drawing.Size(201, 49)
		Me._LabelIntLoad12_4.TabIndex = 74
		Me._LabelIntLoad12_4.Text = "Load 7"
		Me._LabelIntLoad12_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Load_12IntI_4.AcceptsReturn = True
		Me._Load_12IntI_4.AutoSize = False
		Me._Load_12IntI_4.BackColor = System.Drawing.SystemColors.Window
		Me._Load_12IntI_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_12IntI_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_12IntI_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Load_12IntI.SetIndex(Me._Load_12IntI_4, CType(4, Short))
		Me._Load_12IntI_4.Location = New System.Drawing.Point(448, 360)
		Me._Load_12IntI_4.MaxLength = 0
		Me._Load_12IntI_4.Name = "_Load_12IntI_4"
		Me._Load_12IntI_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_12IntI_4.Size = New System.Drawing.Size(72, 32)
		Me._Load_12IntI_4.TabIndex = 72
		Me._Load_12IntI_4.Text = "I"
		Me._Load_12IntI_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._IntLoad12Config_3.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._IntLoad12Config_3.Controls.Add(Me._LoadID12Int_3)
		Me._IntLoad12Config_3.Controls.Add(Me._Int12ILimit_3)
		Me._IntLoad12Config_3.Controls.Add(Me._Int12V_3)
		Me._IntLoad12Config_3.Controls.Add(Me._IntLoad12SwitchOpen_3)
		Me._IntLoad12Config_3.Controls.Add(Me._IntLoad12SwitchClose_3)
		Me._IntLoad12Config_3.Controls.Add(Me._IntLoad12Send_3)
		Me._IntLoad12Config_3.Controls.Add(Me._IntLoad12Close_3)
		Me._IntLoad12Config_3.Controls.Add(Me._Label1_3)
		Me._IntLoad12Config_3.Controls.Add(Me._I12_3)
		Me._IntLoad12Config_3.Controls.Add(Me._IntLoad12ILimit_3)
		Me._IntLoad12Config_3.Controls.Add(Me._IntLoad12V_3)
		Me._IntLoad12Config_3.Controls.Add(Me._V48_5)
		Me._IntLoad12Config_3.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Config_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_3, CType(3, Short))
		Me._IntLoad12Config_3.Location = New System.Drawing.Point(64, 608)
		Me._IntLoad12Config_3.Name = "_IntLoad12Config_3"
		Me._IntLoad12Config_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Config_3.Size = New System.Drawing.Size(505, 361)
		Me._IntLoad12Config_3.TabIndex = 11
		Me._IntLoad12Config_3.TabStop = False
		Me._IntLoad12Config_3.Text = "Internal Load 6 Configuration"
		Me._IntLoad12Config_3.Visible = False
		Me._LoadID12Int_3.AcceptsReturn = True
		Me._LoadID12Int_3.AutoSize = False
		Me._LoadID12Int_3.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID12Int_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID12Int_3.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID12Int_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID12Int.SetIndex(Me._LoadID12Int_3, CType(3, Short))
		Me._LoadID12Int_3.Location = New System.Drawing.Point(240, 56)
		Me._LoadID12Int_3.MaxLength = 0
		Me._LoadID12Int_3.Name = "_LoadID12Int_3"
		Me._LoadID12Int_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID12Int_3.Size = New System.Drawing.Size(209, 33)
		Me._LoadID12Int_3.TabIndex = 71
		Me._LoadID12Int_3.Text = "Text1"
		Me._Int12ILimit_3.AcceptsReturn = True
		Me._Int12ILimit_3.AutoSize = False
		Me._Int12ILimit_3.BackColor = System.Drawing.SystemColors.Window
		Me._Int12ILimit_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12ILimit_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12ILimit_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12ILimit.SetIndex(Me._Int12ILimit_3, CType(3, Short))
		Me._Int12ILimit_3.Location = New System.Drawing.Point(240, 160)
		Me._Int12ILimit_3.MaxLength = 0
		Me._Int12ILimit_3.Name = "_Int12ILimit_3"
		Me._Int12ILimit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12ILimit_3.Size = New System.Drawing.Size(89, 33)
		Me._Int12ILimit_3.TabIndex = 57
		Me._Int12ILimit_3.Text = ""
		Me._Int12V_3.AcceptsReturn = True
		Me._Int12V_3.AutoSize = False
		Me._Int12V_3.BackColor = System.Drawing.SystemColors.Window
		Me._Int12V_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12V_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12V_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12V.SetIndex(Me._Int12V_3, CType(3, Short))
		Me._Int12V_3.Location = New System.Drawing.Point(240, 112)
		Me._Int12V_3.MaxLength = 0
		Me._Int12V_3.Name = "_Int12V_3"
		Me._Int12V_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12V_3.Size = New System.Drawing.Size(89, 33)
		Me._Int12V_3.TabIndex = 16
		Me._Int12V_3.Text = ""
		Me._IntLoad12SwitchOpen_3.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._IntLoad12SwitchOpen_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchOpen_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchOpen_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_3, CType(3, Short))
		Me._IntLoad12SwitchOpen_3.Location = New System.Drawing.Point(96, 216)
		Me._IntLoad12SwitchOpen_3.Name = "_IntLoad12SwitchOpen_3"
		Me._IntLoad12SwitchOpen_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchOpen_3.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad12SwitchOpen_3.TabIndex = 15
		Me._IntLoad12SwitchOpen_3.TabStop = True
		Me._IntLoad12SwitchOpen_3.Text = "Switch Open"
		Me._IntLoad12SwitchClose_3.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._IntLoad12SwitchClose_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchClose_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchClose_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_3, CType(3, Short))
		Me._IntLoad12SwitchClose_3.Location = New System.Drawing.Point(264, 216)
		Me._IntLoad12SwitchClose_3.Name = "_IntLoad12SwitchClose_3"
		Me._IntLoad12SwitchClose_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchClose_3.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad12SwitchClose_3.TabIndex = 14
		Me._IntLoad12SwitchClose_3.TabStop = True
		Me._IntLoad12SwitchClose_3.Text = "Switch Close"
		Me._IntLoad12Send_3.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Send_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Send_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Send_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_3, CType(3, Short))
		Me._IntLoad12Send_3.Location = New System.Drawing.Point(88, 272)
		Me._IntLoad12Send_3.Name = "_IntLoad12Send_3"
		Me._IntLoad12Send_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Send_3.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Send_3.TabIndex = 13
		Me._IntLoad12Send_3.Text = "Send"
		Me._IntLoad12Close_3.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Close_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Close_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Close_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_3, CType(3, Short))
		Me._IntLoad12Close_3.Location = New System.Drawing.Point(304, 272)
		Me._IntLoad12Close_3.Name = "_IntLoad12Close_3"
		Me._IntLoad12Close_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Close_3.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Close_3.TabIndex = 12
		Me._IntLoad12Close_3.Text = "Close"
		Me._Label1_3.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
		Me._Label1_3.Location = New System.Drawing.Point(88, 64)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(152, 40)
		Me._Label1_3.TabIndex = 70
		Me._Label1_3.Text = "Load ID/Description"
		Me._I12_3.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._I12_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._I12_3.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I12_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I12.SetIndex(Me._I12_3, CType(3, Short))
		Me._I12_3.Location = New System.Drawing.Point(352, 168)
		Me._I12_3.Name = "_I12_3"
		Me._I12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I12_3.Size = New System.Drawing.Size(25, 25)
		Me._I12_3.TabIndex = 58
		Me._I12_3.Text = "A"
		Me._IntLoad12ILimit_3.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._IntLoad12ILimit_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12ILimit_3.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12ILimit_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_3, CType(3, Short))
		Me._IntLoad12ILimit_3.Location = New System.Drawing.Point(88, 168)
		Me._IntLoad12ILimit_3.Name = "_IntLoad12ILimit_3"
		Me._IntLoad12ILimit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12ILimit_3.Size = New System.Drawing.Size(104, 33)
		Me._IntLoad12ILimit_3.TabIndex = 56
		Me._IntLoad12ILimit_3.Text = "Current Limit"
		Me._IntLoad12V_3.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._IntLoad12V_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12V_3.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12V_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12V.SetIndex(Me._IntLoad12V_3, CType(3, Short))
		Me._IntLoad12V_3.Location = New System.Drawing.Point(88, 120)
		Me._IntLoad12V_3.Name = "_IntLoad12V_3"
		Me._IntLoad12V_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12V_3.Size = New System.Drawing.Size(65, 33)
		Me._IntLoad12V_3.TabIndex = 18
		Me._IntLoad12V_3.Text = "Voltage"
		Me._V48_5.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._V48_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._V48_5.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._V48_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.V48.SetIndex(Me._V48_5, CType(5, Short))
		Me._V48_5.Location = New System.Drawing.Point(352, 120)
		Me._V48_5.Name = "_V48_5"
		Me._V48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._V48_5.Size = New System.Drawing.Size(33, 33)
		Me._V48_5.TabIndex = 17
		Me._V48_5.Text = "V"
		Me._IntLoad12Config_2.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._IntLoad12Config_2.Controls.Add(Me._LoadID12Int_2)
		Me._IntLoad12Config_2.Controls.Add(Me._Int12ILimit_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12Close_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12Send_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12SwitchClose_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12SwitchOpen_2)
		Me._IntLoad12Config_2.Controls.Add(Me._Int12V_2)
		Me._IntLoad12Config_2.Controls.Add(Me._Label1_2)
		Me._IntLoad12Config_2.Controls.Add(Me._I12_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12ILimit_2)
		Me._IntLoad12Config_2.Controls.Add(Me._V48_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12V_2)
		Me._IntLoad12Config_2.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Config_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_2, CType(2, Short))
		Me._IntLoad12Config_2.Location = New System.Drawing.Point(64, 608)
		Me._IntLoad12Config_2.Name = "_IntLoad12Config_2"
		Me._IntLoad12Config_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Config_2.Size = New System.Drawing.Size(505, 361)
		Me._IntLoad12Config_2.TabIndex = 35
		Me._IntLoad12Config_2.TabStop = False
		Me._IntLoad12Config_2.Text = "Internal Load 5 Configuration"
		Me._IntLoad12Config_2.Visible = False
		Me._LoadID12Int_2.AcceptsReturn = True
		Me._LoadID12Int_2.AutoSize = False
		Me._LoadID12Int_2.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID12Int_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID12Int_2.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID12Int_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID12Int.SetIndex(Me._LoadID12Int_2, CType(2, Short))
		Me._LoadID12Int_2.Location = New System.Drawing.Point(256, 64)
		Me._LoadID12Int_2.MaxLength = 0
		Me._LoadID12Int_2.Name = "_LoadID12Int_2"
		Me._LoadID12Int_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID12Int_2.Size = New System.Drawing.Size(209, 33)
		Me._LoadID12Int_2.TabIndex = 69
		Me._LoadID12Int_2.Text = "Text1"
		Me._Int12ILimit_2.AcceptsReturn = True
		Me._Int12ILimit_2.AutoSize = False
		Me._Int12ILimit_2.BackColor = System.Drawing.SystemColors.Window
		Me._Int12ILimit_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12ILimit_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12ILimit_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12ILimit.SetIndex(Me._Int12ILimit_2, CType(2, Short))
		Me._Int12ILimit_2.Location = New System.Drawing.Point(256, 168)
		Me._Int12ILimit_2.MaxLength = 0
		Me._Int12ILimit_2.Name = "_Int12ILimit_2"
		Me._Int12ILimit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12ILimit_2.Size = New System.Drawing.Size(89, 33)
		Me._Int12ILimit_2.TabIndex = 54
		Me._Int12ILimit_2.Text = ""
		Me._IntLoad12Close_2.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Close_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Close_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Close_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_2, CType(2, Short))
		Me._IntLoad12Close_2.Location = New System.Drawing.Point(312, 272)
		Me._IntLoad12Close_2.Name = "_IntLoad12Close_2"
		Me._IntLoad12Close_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Close_2.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Close_2.TabIndex = 40
		Me._IntLoad12Close_2.Text = "Close"
		Me._IntLoad12Send_2.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Send_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Send_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Send_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_2, CType(2, Short))
		Me._IntLoad12Send_2.Location = New System.Drawing.Point(104, 272)
		Me._IntLoad12Send_2.Name = "_IntLoad12Send_2"
		Me._IntLoad12Send_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Send_2.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Send_2.TabIndex = 39
		Me._IntLoad12Send_2.Text = "Send"
		Me._IntLoad12SwitchClose_2.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._IntLoad12SwitchClose_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchClose_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchClose_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_2, CType(2, Short))
		Me._IntLoad12SwitchClose_2.Location = New System.Drawing.Point(280, 224)
		Me._IntLoad12SwitchClose_2.Name = "_IntLoad12SwitchClose_2"
		Me._IntLoad12SwitchClose_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchClose_2.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad12SwitchClose_2.TabIndex = 38
		Me._IntLoad12SwitchClose_2.TabStop = True
		Me._IntLoad12SwitchClose_2.Text = "Switch Close"
		Me._IntLoad12SwitchOpen_2.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._IntLoad12SwitchOpen_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchOpen_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchOpen_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_2, CType(2, Short))
		Me._IntLoad12SwitchOpen_2.Location = New System.Drawing.Point(112, 224)
		Me._IntLoad12SwitchOpen_2.Name = "_IntLoad12SwitchOpen_2"
		Me._IntLoad12SwitchOpen_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchOpen_2.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad12SwitchOpen_2.TabIndex = 37
		Me._IntLoad12SwitchOpen_2.TabStop = True
		Me._IntLoad12SwitchOpen_2.Text = "Switch Open"
		Me._Int12V_2.AcceptsReturn = True
		Me._Int12V_2.AutoSize = False
		Me._Int12V_2.BackColor = System.Drawing.SystemColors.Window
		Me._Int12V_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12V_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12V_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12V.SetIndex(Me._Int12V_2, CType(2, Short))
		Me._Int12V_2.Location = New System.Drawing.Point(256, 120)
		Me._Int12V_2.MaxLength = 0
		Me._Int12V_2.Name = "_Int12V_2"
		Me._Int12V_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12V_2.Size = New System.Drawing.Size(89, 33)
		Me._Int12V_2.TabIndex = 36
		Me._Int12V_2.Text = ""
		Me._Label1_2.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
		Me._Label1_2.Location = New System.Drawing.Point(104, 72)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(160, 33)
		Me._Label1_2.TabIndex = 68
		Me._Label1_2.Text = "Load ID/Description"
		Me._I12_2.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._I12_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._I12_2.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I12_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I12.SetIndex(Me._I12_2, CType(2, Short))
		Me._I12_2.Location = New System.Drawing.Point(368, 176)
		Me._I12_2.Name = "_I12_2"
		Me._I12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I12_2.Size = New System.Drawing.Size(25, 25)
		Me._I12_2.TabIndex = 55
		Me._I12_2.Text = "A"
		Me._IntLoad12ILimit_2.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._IntLoad12ILimit_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12ILimit_2.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12ILimit_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_2, CType(2, Short))
		Me._IntLoad12ILimit_2.Location = New System.Drawing.Point(104, 176)
		Me._IntLoad12ILimit_2.Name = "_IntLoad12ILimit_2"
		Me._IntLoad12ILimit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12ILimit_2.Size = New System.Drawing.Size(104, 33)
		Me._IntLoad12ILimit_2.TabIndex = 53
		Me._IntLoad12ILimit_2.Text = "Current Limit"
		Me._V48_2.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		Me._V48_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._V48_2.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._V48_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.V48.SetIndex(Me._V48_2, CType(2, Short))
		Me._V48_2.Location = New System.Drawing.Point(368, 128)
		Me._V48_2.Name = "_V48_2"
		Me._V48_2.RightToLeft = System.Windows.Forms.RightToLeft.No

	End Sub
#End Region
End Class
