Option Strict Off
Option Explicit On
Partial Friend Class PMACS48Vintload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._IntLoad48Close_3.Text = "Cancel"
		Me._IntLoad48Send_3.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad48Send_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48Send_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Send_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Send.SetIndex(_IntLoad48Send_3, CType(3, Short))
		Me._IntLoad48Send_3.Location = New System.Drawing.Point(96, 240)
		Me._IntLoad48Send_3.Name = "_IntLoad48Send_3"
		Me._IntLoad48Send_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Send_3.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad48Send_3.TabIndex = 43
		Me._IntLoad48Send_3.Text = "Send"
		Me._IntLoad48SwitchClose_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48SwitchClose_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48SwitchClose_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48SwitchClose_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48SwitchClose.SetIndex(_IntLoad48SwitchClose_3, CType(3, Short))
		Me._IntLoad48SwitchClose_3.Location = New System.Drawing.Point(264, 192)
		Me._IntLoad48SwitchClose_3.Name = "_IntLoad48SwitchClose_3"
		Me._IntLoad48SwitchClose_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48SwitchClose_3.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad48SwitchClose_3.TabIndex = 42
		Me._IntLoad48SwitchClose_3.TabStop = True
		Me._IntLoad48SwitchClose_3.Text = "Switch Close"
		Me._IntLoad48SwitchOpen_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48SwitchOpen_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48SwitchOpen_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48SwitchOpen_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48SwitchOpen.SetIndex(_IntLoad48SwitchOpen_3, CType(3, Short))
		Me._IntLoad48SwitchOpen_3.Location = New System.Drawing.Point(96, 192)
		Me._IntLoad48SwitchOpen_3.Name = "_IntLoad48SwitchOpen_3"
		Me._IntLoad48SwitchOpen_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48SwitchOpen_3.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad48SwitchOpen_3.TabIndex = 41
		Me._IntLoad48SwitchOpen_3.TabStop = True
		Me._IntLoad48SwitchOpen_3.Text = "Switch Open"
		Me._Int48V_3.AcceptsReturn = True
		Me._Int48V_3.AutoSize = False
		Me._Int48V_3.BackColor = System.Drawing.SystemColors.Window
		Me._Int48V_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int48V_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int48V_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int48V.SetIndex(_Int48V_3, CType(3, Short))
		Me._Int48V_3.Location = New System.Drawing.Point(256, 88)
		Me._Int48V_3.MaxLength = 0
		Me._Int48V_3.Name = "_Int48V_3"
		Me._Int48V_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int48V_3.Size = New System.Drawing.Size(89, 33)
		Me._Int48V_3.TabIndex = 40
		Me._Int48V_3.Text = ""
		Me._Label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_3, CType(3, Short))
		Me._Label1_3.Location = New System.Drawing.Point(88, 48)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(152, 25)
		Me._Label1_3.TabIndex = 124
		Me._Label1_3.Text = "Load ID/Description"
		Me._I48_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._I48_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._I48_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I48_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I48.SetIndex(_I48_3, CType(3, Short))
		Me._I48_3.Location = New System.Drawing.Point(368, 144)
		Me._I48_3.Name = "_I48_3"
		Me._I48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I48_3.Size = New System.Drawing.Size(25, 25)
		Me._I48_3.TabIndex = 80
		Me._I48_3.Text = "A"
		Me._IntLoad48ILimit_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48ILimit_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48ILimit_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48ILimit_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48ILimit.SetIndex(_IntLoad48ILimit_3, CType(3, Short))
		Me._IntLoad48ILimit_3.Location = New System.Drawing.Point(88, 144)
		Me._IntLoad48ILimit_3.Name = "_IntLoad48ILimit_3"
		Me._IntLoad48ILimit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48ILimit_3.Size = New System.Drawing.Size(112, 33)
		Me._IntLoad48ILimit_3.TabIndex = 78
		Me._IntLoad48ILimit_3.Text = "Current Limit"
		Me._V48_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._V48_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._V48_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._V48_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.V48.SetIndex(_V48_3, CType(3, Short))
		Me._V48_3.Location = New System.Drawing.Point(368, 96)
		Me._V48_3.Name = "_V48_3"
		Me._V48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._V48_3.Size = New System.Drawing.Size(33, 33)
		Me._V48_3.TabIndex = 46
		Me._V48_3.Text = "V"
		Me._IntLoad48V_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48V_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48V_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48V_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48V.SetIndex(_IntLoad48V_3, CType(3, Short))
		Me._IntLoad48V_3.Location = New System.Drawing.Point(88, 96)
		Me._IntLoad48V_3.Name = "_IntLoad48V_3"
		Me._IntLoad48V_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48V_3.Size = New System.Drawing.Size(65, 33)
		Me._IntLoad48V_3.TabIndex = 45
		Me._IntLoad48V_3.Text = "Voltage"
		Me._IntLoad48Config_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48Config_4.Controls.Add(_LoadID48Int_4)
		Me._IntLoad48Config_4.Controls.Add(_Int48ILimit_4)
		Me._IntLoad48Config_4.Controls.Add(_IntLoad48Close_4)
		Me._IntLoad48Config_4.Controls.Add(_IntLoad48Send_4)
		Me._IntLoad48Config_4.Controls.Add(_IntLoad48SwitchClose_4)
		Me._IntLoad48Config_4.Controls.Add(_IntLoad48SwitchOpen_4)
		Me._IntLoad48Config_4.Controls.Add(_Int48V_4)
		Me._IntLoad48Config_4.Controls.Add(_Label1_4)
		Me._IntLoad48Config_4.Controls.Add(_I48_4)
		Me._IntLoad48Config_4.Controls.Add(_IntLoad48ILimit_4)
		Me._IntLoad48Config_4.Controls.Add(_V48_4)
		Me._IntLoad48Config_4.Controls.Add(_IntLoad48V_4)
		Me._IntLoad48Config_4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Config_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Config.SetIndex(_IntLoad48Config_4, CType(4, Short))
		Me._IntLoad48Config_4.Location = New System.Drawing.Point(16, 536)
		Me._IntLoad48Config_4.Name = "_IntLoad48Config_4"
		Me._IntLoad48Config_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Config_4.Size = New System.Drawing.Size(481, 321)
		Me._IntLoad48Config_4.TabIndex = 47
		Me._IntLoad48Config_4.TabStop = False
		Me._IntLoad48Config_4.Text = "Internal Load 14 Configuration"
		Me._IntLoad48Config_4.Visible = False
		Me._LoadID48Int_4.AcceptsReturn = True
		Me._LoadID48Int_4.AutoSize = False
		Me._LoadID48Int_4.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID48Int_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID48Int_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID48Int_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID48Int.SetIndex(_LoadID48Int_4, CType(4, Short))
		Me._LoadID48Int_4.Location = New System.Drawing.Point(264, 40)
		Me._LoadID48Int_4.MaxLength = 0
		Me._LoadID48Int_4.Name = "_LoadID48Int_4"
		Me._LoadID48Int_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID48Int_4.Size = New System.Drawing.Size(193, 33)
		Me._LoadID48Int_4.TabIndex = 127
		Me._LoadID48Int_4.Text = "Text1"
		Me._Int48ILimit_4.AcceptsReturn = True
		Me._Int48ILimit_4.AutoSize = False
		Me._Int48ILimit_4.BackColor = System.Drawing.SystemColors.Window
		Me._Int48ILimit_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int48ILimit_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int48ILimit_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int48ILimit.SetIndex(_Int48ILimit_4, CType(4, Short))
		Me._Int48ILimit_4.Location = New System.Drawing.Point(264, 136)
		Me._Int48ILimit_4.MaxLength = 0
		Me._Int48ILimit_4.Name = "_Int48ILimit_4"
		Me._Int48ILimit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int48ILimit_4.Size = New System.Drawing.Size(89, 33)
		Me._Int48ILimit_4.TabIndex = 82
		Me._Int48ILimit_4.Text = ""
		Me._IntLoad48Close_4.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad48Close_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48Close_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Close_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Close.SetIndex(_IntLoad48Close_4, CType(4, Short))
		Me._IntLoad48Close_4.Location = New System.Drawing.Point(288, 240)
		Me._IntLoad48Close_4.Name = "_IntLoad48Close_4"
		Me._IntLoad48Close_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Close_4.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad48Close_4.TabIndex = 52
		Me._IntLoad48Close_4.Text = "Cancel"
		Me._IntLoad48Send_4.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad48Send_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48Send_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Send_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Send.SetIndex(_IntLoad48Send_4, CType(4, Short))
		Me._IntLoad48Send_4.Location = New System.Drawing.Point(96, 240)
		Me._IntLoad48Send_4.Name = "_IntLoad48Send_4"
		Me._IntLoad48Send_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Send_4.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad48Send_4.TabIndex = 51
		Me._IntLoad48Send_4.Text = "Send"
		Me._IntLoad48SwitchClose_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48SwitchClose_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48SwitchClose_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48SwitchClose_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48SwitchClose.SetIndex(_IntLoad48SwitchClose_4, CType(4, Short))
		Me._IntLoad48SwitchClose_4.Location = New System.Drawing.Point(272, 192)
		Me._IntLoad48SwitchClose_4.Name = "_IntLoad48SwitchClose_4"
		Me._IntLoad48SwitchClose_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48SwitchClose_4.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad48SwitchClose_4.TabIndex = 50
		Me._IntLoad48SwitchClose_4.TabStop = True
		Me._IntLoad48SwitchClose_4.Text = "Switch Close"
		Me._IntLoad48SwitchOpen_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48SwitchOpen_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48SwitchOpen_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48SwitchOpen_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48SwitchOpen.SetIndex(_IntLoad48SwitchOpen_4, CType(4, Short))
		Me._IntLoad48SwitchOpen_4.Location = New System.Drawing.Point(104, 192)
		Me._IntLoad48SwitchOpen_4.Name = "_IntLoad48SwitchOpen_4"
		Me._IntLoad48SwitchOpen_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48SwitchOpen_4.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad48SwitchOpen_4.TabIndex = 49
		Me._IntLoad48SwitchOpen_4.TabStop = True
		Me._IntLoad48SwitchOpen_4.Text = "Switch Open"
		Me._Int48V_4.AcceptsReturn = True
		Me._Int48V_4.AutoSize = False
		Me._Int48V_4.BackColor = System.Drawing.SystemColors.Window
		Me._Int48V_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int48V_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int48V_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int48V.SetIndex(_Int48V_4, CType(4, Short))
		Me._Int48V_4.Location = New System.Drawing.Point(264, 88)
		Me._Int48V_4.MaxLength = 0
		Me._Int48V_4.Name = "_Int48V_4"
		Me._Int48V_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int48V_4.Size = New System.Drawing.Size(89, 33)
		Me._Int48V_4.TabIndex = 48
		Me._Int48V_4.Text = ""
		Me._Label1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_4, CType(4, Short))
		Me._Label1_4.Location = New System.Drawing.Point(96, 48)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.Size = New System.Drawing.Size(160, 25)
		Me._Label1_4.TabIndex = 126
		Me._Label1_4.Text = "Load ID/Description"
		Me._I48_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._I48_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._I48_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I48.SetIndex(_I48_4, CType(4, Short))
		Me._I48_4.Location = New System.Drawing.Point(376, 144)
		Me._I48_4.Name = "_I48_4"
		Me._I48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I48_4.Size = New System.Drawing.Size(25, 25)
		Me._I48_4.TabIndex = 83
		Me._I48_4.Text = "A"
		Me._IntLoad48ILimit_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48ILimit_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48ILimit_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48ILimit_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48ILimit.SetIndex(_IntLoad48ILimit_4, CType(4, Short))
		Me._IntLoad48ILimit_4.Location = New System.Drawing.Point(96, 144)
		Me._IntLoad48ILimit_4.Name = "_IntLoad48ILimit_4"
		Me._IntLoad48ILimit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48ILimit_4.Size = New System.Drawing.Size(104, 33)
		Me._IntLoad48ILimit_4.TabIndex = 81
		Me._IntLoad48ILimit_4.Text = "Current Limit"
		Me._V48_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._V48_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._V48_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._V48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.V48.SetIndex(_V48_4, CType(4, Short))
		Me._V48_4.Location = New System.Drawing.Point(376, 96)
		Me._V48_4.Name = "_V48_4"
		Me._V48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._V48_4.Size = New System.Drawing.Size(33, 33)
		Me._V48_4.TabIndex = 54
		Me._V48_4.Text = "V"
		Me._IntLoad48V_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48V_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48V_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48V_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48V.SetIndex(_IntLoad48V_4, CType(4, Short))
		Me._IntLoad48V_4.Location = New System.Drawing.Point(96, 96)
		Me._IntLoad48V_4.Name = "_IntLoad48V_4"
		Me._IntLoad48V_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48V_4.Size = New System.Drawing.Size(65, 33)
		Me._IntLoad48V_4.TabIndex = 53
		Me._IntLoad48V_4.Text = "Voltage"
		Me._IntLoad48Config_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48Config_5.Controls.Add(_LoadID48Int_5)
		Me._IntLoad48Config_5.Controls.Add(_Int48ILimit_5)
		Me._IntLoad48Config_5.Controls.Add(_IntLoad48Close_5)
		Me._IntLoad48Config_5.Controls.Add(_IntLoad48Send_5)
		Me._IntLoad48Config_5.Controls.Add(_IntLoad48SwitchClose_5)
		Me._IntLoad48Config_5.Controls.Add(_IntLoad48SwitchOpen_5)
		Me._IntLoad48Config_5.Controls.Add(_Int48V_5)
		Me._IntLoad48Config_5.Controls.Add(_Label1_5)
		Me._IntLoad48Config_5.Controls.Add(_I48_5)
		Me._IntLoad48Config_5.Controls.Add(_IntLoad48ILimit_5)
		Me._IntLoad48Config_5.Controls.Add(_V48_5)
		Me._IntLoad48Config_5.Controls.Add(_IntLoad48V_5)
		Me._IntLoad48Config_5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Config_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Config.SetIndex(_IntLoad48Config_5, CType(5, Short))
		Me._IntLoad48Config_5.Location = New System.Drawing.Point(16, 536)
		Me._IntLoad48Config_5.Name = "_IntLoad48Config_5"
		Me._IntLoad48Config_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Config_5.Size = New System.Drawing.Size(481, 321)
		Me._IntLoad48Config_5.TabIndex = 55
		Me._IntLoad48Config_5.TabStop = False
		Me._IntLoad48Config_5.Text = "Internal Load 15 Configuration"
		Me._IntLoad48Config_5.Visible = False
		Me._LoadID48Int_5.AcceptsReturn = True
		Me._LoadID48Int_5.AutoSize = False
		Me._LoadID48Int_5.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID48Int_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID48Int_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID48Int_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID48Int.SetIndex(_LoadID48Int_5, CType(5, Short))
		Me._LoadID48Int_5.Location = New System.Drawing.Point(264, 40)
		Me._LoadID48Int_5.MaxLength = 0
		Me._LoadID48Int_5.Name = "_LoadID48Int_5"
		Me._LoadID48Int_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID48Int_5.Size = New System.Drawing.Size(193, 33)
		Me._LoadID48Int_5.TabIndex = 129
		Me._LoadID48Int_5.Text = "Text1"
		Me._Int48ILimit_5.AcceptsReturn = True
		Me._Int48ILimit_5.AutoSize = False
		Me._Int48ILimit_5.BackColor = System.Drawing.SystemColors.Window
		Me._Int48ILimit_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int48ILimit_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int48ILimit_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int48ILimit.SetIndex(_Int48ILimit_5, CType(5, Short))
		Me._Int48ILimit_5.Location = New System.Drawing.Point(264, 136)
		Me._Int48ILimit_5.MaxLength = 0
		Me._Int48ILimit_5.Name = "_Int48ILimit_5"
		Me._Int48ILimit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int48ILimit_5.Size = New System.Drawing.Size(89, 33)
		Me._Int48ILimit_5.TabIndex = 85
		Me._Int48ILimit_5.Text = ""
		Me._IntLoad48Close_5.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad48Close_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48Close_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Close_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Close.SetIndex(_IntLoad48Close_5, CType(5, Short))
		Me._IntLoad48Close_5.Location = New System.Drawing.Point(288, 240)
		Me._IntLoad48Close_5.Name = "_IntLoad48Close_5"
		Me._IntLoad48Close_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Close_5.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad48Close_5.TabIndex = 60
		Me._IntLoad48Close_5.Text = "Cancel"
		Me._IntLoad48Send_5.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad48Send_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48Send_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Send_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Send.SetIndex(_IntLoad48Send_5, CType(5, Short))
		Me._IntLoad48Send_5.Location = New System.Drawing.Point(96, 240)
		Me._IntLoad48Send_5.Name = "_IntLoad48Send_5"
		Me._IntLoad48Send_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Send_5.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad48Send_5.TabIndex = 59
		Me._IntLoad48Send_5.Text = "Send"
		Me._IntLoad48SwitchClose_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48SwitchClose_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48SwitchClose_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48SwitchClose_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48SwitchClose.SetIndex(_IntLoad48SwitchClose_5, CType(5, Short))
		Me._IntLoad48SwitchClose_5.Location = New System.Drawing.Point(272, 192)
		Me._IntLoad48SwitchClose_5.Name = "_IntLoad48SwitchClose_5"
		Me._IntLoad48SwitchClose_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48SwitchClose_5.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad48SwitchClose_5.TabIndex = 58
		Me._IntLoad48SwitchClose_5.TabStop = True
		Me._IntLoad48SwitchClose_5.Text = "Switch Close"
		Me._IntLoad48SwitchOpen_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48SwitchOpen_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48SwitchOpen_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48SwitchOpen_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48SwitchOpen.SetIndex(_IntLoad48SwitchOpen_5, CType(5, Short))
		Me._IntLoad48SwitchOpen_5.Location = New System.Drawing.Point(104, 192)
		Me._IntLoad48SwitchOpen_5.Name = "_IntLoad48SwitchOpen_5"
		Me._IntLoad48SwitchOpen_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48SwitchOpen_5.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad48SwitchOpen_5.TabIndex = 57
		Me._IntLoad48SwitchOpen_5.TabStop = True
		Me._IntLoad48SwitchOpen_5.Text = "Switch Open"
		Me._Int48V_5.AcceptsReturn = True
		Me._Int48V_5.AutoSize = False
		Me._Int48V_5.BackColor = System.Drawing.SystemColors.Window
		Me._Int48V_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int48V_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int48V_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int48V.SetIndex(_Int48V_5, CType(5, Short))
		Me._Int48V_5.Location = New System.Drawing.Point(264, 88)
		Me._Int48V_5.MaxLength = 0
		Me._Int48V_5.Name = "_Int48V_5"
		Me._Int48V_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int48V_5.Size = New System.Drawing.Size(89, 33)
		Me._Int48V_5.TabIndex = 56
		Me._Int48V_5.Text = ""
		Me._Label1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_5, CType(5, Short))
		Me._Label1_5.Location = New System.Drawing.Point(96, 48)
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_5.Size = New System.Drawing.Size(160, 25)
		Me._Label1_5.TabIndex = 128
		Me._Label1_5.Text = "Load ID/Description"
		Me._I48_5.BackColor = System.Drawing.Color.Transparent
		Me._I48_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._I48_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I48_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I48.SetIndex(_I48_5, CType(5, Short))
		Me._I48_5.Location = New System.Drawing.Point(376, 144)
		Me._I48_5.Name = "_I48_5"
		Me._I48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I48_5.Size = New System.Drawing.Size(25, 25)
		Me._I48_5.TabIndex = 86
		Me._I48_5.Text = "A"
		Me._IntLoad48ILimit_5.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad48ILimit_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48ILimit_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48ILimit_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48ILimit.SetIndex(_IntLoad48ILimit_5, CType(5, Short))
		Me._IntLoad48ILimit_5.Location = New System.Drawing.Point(96, 144)
		Me._IntLoad48ILimit_5.Name = "_IntLoad48ILimit_5"
		Me._IntLoad48ILimit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48ILimit_5.Size = New System.Drawing.Size(104, 33)
		Me._IntLoad48ILimit_5.TabIndex = 84
		Me._IntLoad48ILimit_5.Text = "Current Limit"
		Me._V48_5.BackColor = System.Drawing.Color.Transparent
		Me._V48_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._V48_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._V48_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.V48.SetIndex(_V48_5, CType(5, Short))
		Me._V48_5.Location = New System.Drawing.Point(376, 96)
		Me._V48_5.Name = "_V48_5"
		Me._V48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._V48_5.Size = New System.Drawing.Size(33, 33)
		Me._V48_5.TabIndex = 62
		Me._V48_5.Text = "V"
		Me._IntLoad48V_5.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad48V_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48V_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48V_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48V.SetIndex(_IntLoad48V_5, CType(5, Short))
		Me._IntLoad48V_5.Location = New System.Drawing.Point(96, 96)
		Me._IntLoad48V_5.Name = "_IntLoad48V_5"
		Me._IntLoad48V_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48V_5.Size = New System.Drawing.Size(65, 33)
		Me._IntLoad48V_5.TabIndex = 61
		Me._IntLoad48V_5.Text = "Voltage"
		Me._IntLoad48Config_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48Config_6.Controls.Add(_Int48V_6)
		Me._IntLoad48Config_6.Controls.Add(_IntLoad48SwitchOpen_6)
		Me._IntLoad48Config_6.Controls.Add(_IntLoad48SwitchClose_6)
		Me._IntLoad48Config_6.Controls.Add(_IntLoad48Send_6)
		Me._IntLoad48Config_6.Controls.Add(_IntLoad48Close_6)
		Me._IntLoad48Config_6.Controls.Add(_Int48ILimit_6)
		Me._IntLoad48Config_6.Controls.Add(_LoadID48Int_6)
		Me._IntLoad48Config_6.Controls.Add(_IntLoad48V_6)
		Me._IntLoad48Config_6.Controls.Add(_V48_6)
		Me._IntLoad48Config_6.Controls.Add(_IntLoad48ILimit_6)
		Me._IntLoad48Config_6.Controls.Add(_I48_6)
		Me._IntLoad48Config_6.Controls.Add(_Label1_6)
		Me._IntLoad48Config_6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Config_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Config.SetIndex(_IntLoad48Config_6, CType(6, Short))
		Me._IntLoad48Config_6.Location = New System.Drawing.Point(16, 536)
		Me._IntLoad48Config_6.Name = "_IntLoad48Config_6"
		Me._IntLoad48Config_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Config_6.Size = New System.Drawing.Size(481, 321)
		Me._IntLoad48Config_6.TabIndex = 134
		Me._IntLoad48Config_6.TabStop = False
		Me._IntLoad48Config_6.Text = "Internal Load 16 Configuration"
		Me._IntLoad48Config_6.Visible = False
		Me._Int48V_6.AcceptsReturn = True
		Me._Int48V_6.AutoSize = False
		Me._Int48V_6.BackColor = System.Drawing.SystemColors.Window
		Me._Int48V_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int48V_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int48V_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int48V.SetIndex(_Int48V_6, CType(6, Short))
		Me._Int48V_6.Location = New System.Drawing.Point(264, 88)
		Me._Int48V_6.MaxLength = 0
		Me._Int48V_6.Name = "_Int48V_6"
		Me._Int48V_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int48V_6.Size = New System.Drawing.Size(89, 33)
		Me._Int48V_6.TabIndex = 141
		Me._Int48V_6.Text = ""
		Me._IntLoad48SwitchOpen_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48SwitchOpen_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48SwitchOpen_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48SwitchOpen_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48SwitchOpen.SetIndex(_IntLoad48SwitchOpen_6, CType(6, Short))
		Me._IntLoad48SwitchOpen_6.Location = New System.Drawing.Point(104, 192)
		Me._IntLoad48SwitchOpen_6.Name = "_IntLoad48SwitchOpen_6"
		Me._IntLoad48SwitchOpen_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48SwitchOpen_6.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad48SwitchOpen_6.TabIndex = 140
		Me._IntLoad48SwitchOpen_6.TabStop = True
		Me._IntLoad48SwitchOpen_6.Text = "Switch Open"
		Me._IntLoad48SwitchClose_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48SwitchClose_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48SwitchClose_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48SwitchClose_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48SwitchClose.SetIndex(_IntLoad48SwitchClose_6, CType(6, Short))
		Me._IntLoad48SwitchClose_6.Location = New System.Drawing.Point(272, 192)
		Me._IntLoad48SwitchClose_6.Name = "_IntLoad48SwitchClose_6"
		Me._IntLoad48SwitchClose_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48SwitchClose_6.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad48SwitchClose_6.TabIndex = 139
		Me._IntLoad48SwitchClose_6.TabStop = True
		Me._IntLoad48SwitchClose_6.Text = "Switch Close"
		Me._IntLoad48Send_6.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad48Send_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48Send_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Send_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Send.SetIndex(_IntLoad48Send_6, CType(6, Short))
		Me._IntLoad48Send_6.Location = New System.Drawing.Point(96, 240)
		Me._IntLoad48Send_6.Name = "_IntLoad48Send_6"
		Me._IntLoad48Send_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Send_6.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad48Send_6.TabIndex = 138
		Me._IntLoad48Send_6.Text = "Send"
		Me._IntLoad48Close_6.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad48Close_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48Close_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Close_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Close.SetIndex(_IntLoad48Close_6, CType(6, Short))
		Me._IntLoad48Close_6.Location = New System.Drawing.Point(288, 240)
		Me._IntLoad48Close_6.Name = "_IntLoad48Close_6"
		Me._IntLoad48Close_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Close_6.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad48Close_6.TabIndex = 137
		Me._IntLoad48Close_6.Text = "Cancel"
		Me._Int48ILimit_6.AcceptsReturn = True
		Me._Int48ILimit_6.AutoSize = False
		Me._Int48ILimit_6.BackColor = System.Drawing.SystemColors.Window
		Me._Int48ILimit_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int48ILimit_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int48ILimit_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int48ILimit.SetIndex(_Int48ILimit_6, CType(6, Short))
		Me._Int48ILimit_6.Location = New System.Drawing.Point(264, 136)
		Me._Int48ILimit_6.MaxLength = 0
		Me._Int48ILimit_6.Name = "_Int48ILimit_6"
		Me._Int48ILimit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int48ILimit_6.Size = New System.Drawing.Size(89, 33)
		Me._Int48ILimit_6.TabIndex = 136
		Me._Int48ILimit_6.Text = ""
	End Sub
#End Region 
End Class
