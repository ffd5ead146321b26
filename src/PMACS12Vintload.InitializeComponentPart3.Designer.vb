Partial Friend Class PMACS12Vintload
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me._V48_2.Size = New System.Drawing.Size(33, 33)
        Me._V48_2.TabIndex = 42
        Me._V48_2.Text = "V"
        Me._IntLoad12V_2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._IntLoad12V_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12V_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12V_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12V.SetIndex(Me._IntLoad12V_2, CType(2, Short))
        Me._IntLoad12V_2.Location = New System.Drawing.Point(104, 128)
        Me._IntLoad12V_2.Name = "_IntLoad12V_2"
        Me._IntLoad12V_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12V_2.Size = New System.Drawing.Size(65, 33)
        Me._IntLoad12V_2.TabIndex = 41
        Me._IntLoad12V_2.Text = "Voltage"
        Me._IntLoad12Config_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._IntLoad12Config_1.Controls.Add(Me._LoadID12Int_1)
        Me._IntLoad12Config_1.Controls.Add(Me._Int12ILimit_1)
        Me._IntLoad12Config_1.Controls.Add(Me._IntLoad12Close_1)
        Me._IntLoad12Config_1.Controls.Add(Me._IntLoad12Send_1)
        Me._IntLoad12Config_1.Controls.Add(Me._IntLoad12SwitchClose_1)
        Me._IntLoad12Config_1.Controls.Add(Me._IntLoad12SwitchOpen_1)
        Me._IntLoad12Config_1.Controls.Add(Me._Int12V_1)
        Me._IntLoad12Config_1.Controls.Add(Me._Label1_1)
        Me._IntLoad12Config_1.Controls.Add(Me._I12_1)
        Me._IntLoad12Config_1.Controls.Add(Me._IntLoad12ILimit_1)
        Me._IntLoad12Config_1.Controls.Add(Me._V48_1)
        Me._IntLoad12Config_1.Controls.Add(Me._IntLoad12V_1)
        Me._IntLoad12Config_1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Config_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_1, CType(1, Short))
        Me._IntLoad12Config_1.Location = New System.Drawing.Point(64, 608)
        Me._IntLoad12Config_1.Name = "_IntLoad12Config_1"
        Me._IntLoad12Config_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Config_1.Size = New System.Drawing.Size(505, 361)
        Me._IntLoad12Config_1.TabIndex = 27
        Me._IntLoad12Config_1.TabStop = False
        Me._IntLoad12Config_1.Text = "Internal Load 4 Configuration"
        Me._IntLoad12Config_1.Visible = False
        Me._LoadID12Int_1.AcceptsReturn = True
        Me._LoadID12Int_1.AutoSize = False
        Me._LoadID12Int_1.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID12Int_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID12Int_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID12Int_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID12Int.SetIndex(Me._LoadID12Int_1, CType(1, Short))
        Me._LoadID12Int_1.Location = New System.Drawing.Point(240, 64)
        Me._LoadID12Int_1.MaxLength = 0
        Me._LoadID12Int_1.Name = "_LoadID12Int_1"
        Me._LoadID12Int_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID12Int_1.Size = New System.Drawing.Size(209, 33)
        Me._LoadID12Int_1.TabIndex = 67
        Me._LoadID12Int_1.Text = "Text1"
        Me._Int12ILimit_1.AcceptsReturn = True
        Me._Int12ILimit_1.AutoSize = False
        Me._Int12ILimit_1.BackColor = System.Drawing.SystemColors.Window
        Me._Int12ILimit_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int12ILimit_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int12ILimit_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int12ILimit.SetIndex(Me._Int12ILimit_1, CType(1, Short))
        Me._Int12ILimit_1.Location = New System.Drawing.Point(240, 168)
        Me._Int12ILimit_1.MaxLength = 0
        Me._Int12ILimit_1.Name = "_Int12ILimit_1"
        Me._Int12ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int12ILimit_1.Size = New System.Drawing.Size(89, 33)
        Me._Int12ILimit_1.TabIndex = 51
        Me._Int12ILimit_1.Text = ""
        Me._IntLoad12Close_1.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Close_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Close_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Close_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_1, CType(1, Short))
        Me._IntLoad12Close_1.Location = New System.Drawing.Point(288, 272)
        Me._IntLoad12Close_1.Name = "_IntLoad12Close_1"
        Me._IntLoad12Close_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Close_1.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Close_1.TabIndex = 32
        Me._IntLoad12Close_1.Text = "Close"
        Me._IntLoad12Send_1.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Send_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Send_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Send_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_1, CType(1, Short))
        Me._IntLoad12Send_1.Location = New System.Drawing.Point(96, 272)
        Me._IntLoad12Send_1.Name = "_IntLoad12Send_1"
        Me._IntLoad12Send_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Send_1.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Send_1.TabIndex = 31
        Me._IntLoad12Send_1.Text = "Send"
        Me._IntLoad12SwitchClose_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._IntLoad12SwitchClose_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchClose_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchClose_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_1, CType(1, Short))
        Me._IntLoad12SwitchClose_1.Location = New System.Drawing.Point(272, 224)
        Me._IntLoad12SwitchClose_1.Name = "_IntLoad12SwitchClose_1"
        Me._IntLoad12SwitchClose_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchClose_1.Size = New System.Drawing.Size(113, 25)
        Me._IntLoad12SwitchClose_1.TabIndex = 30
        Me._IntLoad12SwitchClose_1.TabStop = True
        Me._IntLoad12SwitchClose_1.Text = "Switch Close"
        Me._IntLoad12SwitchOpen_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._IntLoad12SwitchOpen_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchOpen_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchOpen_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_1, CType(1, Short))
        Me._IntLoad12SwitchOpen_1.Location = New System.Drawing.Point(104, 224)
        Me._IntLoad12SwitchOpen_1.Name = "_IntLoad12SwitchOpen_1"
        Me._IntLoad12SwitchOpen_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchOpen_1.Size = New System.Drawing.Size(113, 25)
        Me._IntLoad12SwitchOpen_1.TabIndex = 29
        Me._IntLoad12SwitchOpen_1.TabStop = True
        Me._IntLoad12SwitchOpen_1.Text = "Switch Open"
        Me._Int12V_1.AcceptsReturn = True
        Me._Int12V_1.AutoSize = False
        Me._Int12V_1.BackColor = System.Drawing.SystemColors.Window
        Me._Int12V_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int12V_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int12V_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int12V.SetIndex(Me._Int12V_1, CType(1, Short))
        Me._Int12V_1.Location = New System.Drawing.Point(240, 120)
        Me._Int12V_1.MaxLength = 0
        Me._Int12V_1.Name = "_Int12V_1"
        Me._Int12V_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int12V_1.Size = New System.Drawing.Size(89, 33)
        Me._Int12V_1.TabIndex = 28
        Me._Int12V_1.Text = ""
        Me._Label1_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(88, 72)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(152, 33)
        Me._Label1_1.TabIndex = 66
        Me._Label1_1.Text = "Load ID/Description"
        Me._I12_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._I12_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._I12_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I12_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I12.SetIndex(Me._I12_1, CType(1, Short))
        Me._I12_1.Location = New System.Drawing.Point(352, 176)
        Me._I12_1.Name = "_I12_1"
        Me._I12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I12_1.Size = New System.Drawing.Size(25, 25)
        Me._I12_1.TabIndex = 52
        Me._I12_1.Text = "A"
        Me._IntLoad12ILimit_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._IntLoad12ILimit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12ILimit_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12ILimit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_1, CType(1, Short))
        Me._IntLoad12ILimit_1.Location = New System.Drawing.Point(96, 176)
        Me._IntLoad12ILimit_1.Name = "_IntLoad12ILimit_1"
        Me._IntLoad12ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12ILimit_1.Size = New System.Drawing.Size(104, 33)
        Me._IntLoad12ILimit_1.TabIndex = 50
        Me._IntLoad12ILimit_1.Text = "Current Limit"
        Me._V48_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._V48_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._V48_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._V48_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.V48.SetIndex(Me._V48_1, CType(1, Short))
        Me._V48_1.Location = New System.Drawing.Point(352, 128)
        Me._V48_1.Name = "_V48_1"
        Me._V48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._V48_1.Size = New System.Drawing.Size(33, 33)
        Me._V48_1.TabIndex = 34
        Me._V48_1.Text = "V"
        Me._IntLoad12V_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._IntLoad12V_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12V_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12V_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12V.SetIndex(Me._IntLoad12V_1, CType(1, Short))
        Me._IntLoad12V_1.Location = New System.Drawing.Point(96, 128)
        Me._IntLoad12V_1.Name = "_IntLoad12V_1"
        Me._IntLoad12V_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12V_1.Size = New System.Drawing.Size(65, 33)
        Me._IntLoad12V_1.TabIndex = 33
        Me._IntLoad12V_1.Text = "Voltage"
        Me._IntLoad12Config_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._IntLoad12Config_0.Controls.Add(Me._LoadID12Int_0)
        Me._IntLoad12Config_0.Controls.Add(Me._Int12ILimit_0)
        Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12Close_0)
        Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12Send_0)
        Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12SwitchClose_0)
        Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12SwitchOpen_0)
        Me._IntLoad12Config_0.Controls.Add(Me._Int12V_0)
        Me._IntLoad12Config_0.Controls.Add(Me._Label1_0)
        Me._IntLoad12Config_0.Controls.Add(Me._I12_0)
        Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12ILimit_0)
        Me._IntLoad12Config_0.Controls.Add(Me._V48_0)
        Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12V_0)
        Me._IntLoad12Config_0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Config_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_0, CType(0, Short))
        Me._IntLoad12Config_0.Location = New System.Drawing.Point(64, 608)
        Me._IntLoad12Config_0.Name = "_IntLoad12Config_0"
        Me._IntLoad12Config_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Config_0.Size = New System.Drawing.Size(505, 361)
        Me._IntLoad12Config_0.TabIndex = 19
        Me._IntLoad12Config_0.TabStop = False
        Me._IntLoad12Config_0.Text = "Internal Load 3 Configuration"
        Me._IntLoad12Config_0.Visible = False
        Me._LoadID12Int_0.AcceptsReturn = True
        Me._LoadID12Int_0.AutoSize = False
        Me._LoadID12Int_0.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID12Int_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID12Int_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID12Int_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID12Int.SetIndex(Me._LoadID12Int_0, CType(0, Short))
        Me._LoadID12Int_0.Location = New System.Drawing.Point(248, 48)
        Me._LoadID12Int_0.MaxLength = 0
        Me._LoadID12Int_0.Name = "_LoadID12Int_0"
        Me._LoadID12Int_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID12Int_0.Size = New System.Drawing.Size(209, 33)
        Me._LoadID12Int_0.TabIndex = 65
        Me._LoadID12Int_0.Text = "Text1"
        Me._Int12ILimit_0.AcceptsReturn = True
        Me._Int12ILimit_0.AutoSize = False
        Me._Int12ILimit_0.BackColor = System.Drawing.SystemColors.Window
        Me._Int12ILimit_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int12ILimit_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int12ILimit_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int12ILimit.SetIndex(Me._Int12ILimit_0, CType(0, Short))
        Me._Int12ILimit_0.Location = New System.Drawing.Point(248, 152)
        Me._Int12ILimit_0.MaxLength = 0
        Me._Int12ILimit_0.Name = "_Int12ILimit_0"
        Me._Int12ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int12ILimit_0.Size = New System.Drawing.Size(89, 33)
        Me._Int12ILimit_0.TabIndex = 48
        Me._Int12ILimit_0.Text = ""
        Me._IntLoad12Close_0.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Close_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Close_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Close_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_0, CType(0, Short))
        Me._IntLoad12Close_0.Location = New System.Drawing.Point(312, 264)
        Me._IntLoad12Close_0.Name = "_IntLoad12Close_0"
        Me._IntLoad12Close_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Close_0.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Close_0.TabIndex = 24
        Me._IntLoad12Close_0.Text = "Close"
        Me._IntLoad12Send_0.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Send_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Send_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Send_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_0, CType(0, Short))
        Me._IntLoad12Send_0.Location = New System.Drawing.Point(96, 264)
        Me._IntLoad12Send_0.Name = "_IntLoad12Send_0"
        Me._IntLoad12Send_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Send_0.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Send_0.TabIndex = 23
        Me._IntLoad12Send_0.Text = "Send"
        Me._IntLoad12SwitchClose_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._IntLoad12SwitchClose_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchClose_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchClose_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_0, CType(0, Short))
        Me._IntLoad12SwitchClose_0.Location = New System.Drawing.Point(272, 208)
        Me._IntLoad12SwitchClose_0.Name = "_IntLoad12SwitchClose_0"
        Me._IntLoad12SwitchClose_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchClose_0.Size = New System.Drawing.Size(113, 25)
        Me._IntLoad12SwitchClose_0.TabIndex = 22
        Me._IntLoad12SwitchClose_0.TabStop = True
        Me._IntLoad12SwitchClose_0.Text = "Switch Close"
        Me._IntLoad12SwitchOpen_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._IntLoad12SwitchOpen_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchOpen_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchOpen_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_0, CType(0, Short))
        Me._IntLoad12SwitchOpen_0.Location = New System.Drawing.Point(104, 208)
        Me._IntLoad12SwitchOpen_0.Name = "_IntLoad12SwitchOpen_0"
        Me._IntLoad12SwitchOpen_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchOpen_0.Size = New System.Drawing.Size(113, 25)
        Me._IntLoad12SwitchOpen_0.TabIndex = 21
        Me._IntLoad12SwitchOpen_0.TabStop = True
        Me._IntLoad12SwitchOpen_0.Text = "Switch Open"
        Me._Int12V_0.AcceptsReturn = True
        Me._Int12V_0.AutoSize = False
        Me._Int12V_0.BackColor = System.Drawing.SystemColors.Window
        Me._Int12V_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int12V_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int12V_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int12V.SetIndex(Me._Int12V_0, CType(0, Short))
        Me._Int12V_0.Location = New System.Drawing.Point(248, 104)
        Me._Int12V_0.MaxLength = 0
        Me._Int12V_0.Name = "_Int12V_0"
        Me._Int12V_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int12V_0.Size = New System.Drawing.Size(89, 35)
        Me._Int12V_0.TabIndex = 20
        Me._Int12V_0.Text = ""
        Me._Label1_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(96, 56)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(152, 33)
        Me._Label1_0.TabIndex = 64
        Me._Label1_0.Text = "Load ID/Description"
        Me._I12_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._I12_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._I12_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I12_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I12.SetIndex(Me._I12_0, CType(0, Short))
        Me._I12_0.Location = New System.Drawing.Point(360, 160)
        Me._I12_0.Name = "_I12_0"
        Me._I12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I12_0.Size = New System.Drawing.Size(25, 25)
        Me._I12_0.TabIndex = 49
        Me._I12_0.Text = "A"
        Me._IntLoad12ILimit_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._IntLoad12ILimit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12ILimit_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12ILimit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_0, CType(0, Short))
        Me._IntLoad12ILimit_0.Location = New System.Drawing.Point(96, 160)
        Me._IntLoad12ILimit_0.Name = "_IntLoad12ILimit_0"
        Me._IntLoad12ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12ILimit_0.Size = New System.Drawing.Size(104, 33)
        Me._IntLoad12ILimit_0.TabIndex = 47
        Me._IntLoad12ILimit_0.Text = "Current Limit"
        Me._V48_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._V48_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._V48_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._V48_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.V48.SetIndex(Me._V48_0, CType(0, Short))
        Me._V48_0.Location = New System.Drawing.Point(360, 112)
        Me._V48_0.Name = "_V48_0"
        Me._V48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._V48_0.Size = New System.Drawing.Size(33, 25)
        Me._V48_0.TabIndex = 26
        Me._V48_0.Text = "V"
        Me._IntLoad12V_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me._IntLoad12V_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12V_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12V_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12V.SetIndex(Me._IntLoad12V_0, CType(0, Short))
        Me._IntLoad12V_0.Location = New System.Drawing.Point(96, 112)
        Me._IntLoad12V_0.Name = "_IntLoad12V_0"
        Me._IntLoad12V_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12V_0.Size = New System.Drawing.Size(65, 25)
        Me._IntLoad12V_0.TabIndex = 25
        Me._IntLoad12V_0.Text = "Voltage"
        Me._Load_12IntI_0.AcceptsReturn = True
        Me._Load_12IntI_0.AutoSize = False
        Me._Load_12IntI_0.BackColor = System.Drawing.SystemColors.Window
        Me._Load_12IntI_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_12IntI.SetIndex(Me._Load_12IntI_0, CType(0, Short))
        Me._Load_12IntI_0.Location = New System.Drawing.Point(448, 136)
        Me._Load_12IntI_0.MaxLength = 0
        Me._Load_12IntI_0.Name = "_Load_12IntI_0"
        Me._Load_12IntI_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_0.Size = New System.Drawing.Size(72, 32)
        Me._Load_12IntI_0.TabIndex = 10
        Me._Load_12IntI_0.Text = "I"
        Me._Load_12IntI_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_12IntI_1.AcceptsReturn = True
        Me._Load_12IntI_1.AutoSize = False
        Me._Load_12IntI_1.BackColor = System.Drawing.SystemColors.Window
        Me._Load_12IntI_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_12IntI.SetIndex(Me._Load_12IntI_1, CType(1, Short))
        Me._Load_12IntI_1.Location = New System.Drawing.Point(448, 192)
        Me._Load_12IntI_1.MaxLength = 0
        Me._Load_12IntI_1.Name = "_Load_12IntI_1"
        Me._Load_12IntI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_1.Size = New System.Drawing.Size(72, 32)
        Me._Load_12IntI_1.TabIndex = 9
        Me._Load_12IntI_1.Text = "I"
        Me._Load_12IntI_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_12IntI_2.AcceptsReturn = True
        Me._Load_12IntI_2.AutoSize = False
        Me._Load_12IntI_2.BackColor = System.Drawing.SystemColors.Window
        Me._Load_12IntI_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_12IntI.SetIndex(Me._Load_12IntI_2, CType(2, Short))
        Me._Load_12IntI_2.Location = New System.Drawing.Point(448, 248)
        Me._Load_12IntI_2.MaxLength = 0
        Me._Load_12IntI_2.Name = "_Load_12IntI_2"
        Me._Load_12IntI_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_2.Size = New System.Drawing.Size(72, 32)
        Me._Load_12IntI_2.TabIndex = 8
        Me._Load_12IntI_2.Text = "I"
        Me._Load_12IntI_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_12IntI_3.AcceptsReturn = True
        Me._Load_12IntI_3.AutoSize = False
        Me._Load_12IntI_3.BackColor = System.Drawing.SystemColors.Window
        Me._Load_12IntI_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_12IntI.SetIndex(Me._Load_12IntI_3, CType(3, Short))
        Me._Load_12IntI_3.Location = New System.Drawing.Point(448, 304)
        Me._Load_12IntI_3.MaxLength = 0
        Me._Load_12IntI_3.Name = "_Load_12IntI_3"
        Me._Load_12IntI_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_3.Size = New System.Drawing.Size(72, 32)
        Me._Load_12IntI_3.TabIndex = 7
        Me._Load_12IntI_3.Text = "I"
        Me._Load_12IntI_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._IntLoad12_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me._IntLoad12_0.Controls.Add(Me._LabelIntLoad12_0)
        Me._IntLoad12_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(Me._IntLoad12_0, CType(0, Short))
        Me._IntLoad12_0.Location = New System.Drawing.Point(752, 128)
        Me._IntLoad12_0.Name = "_IntLoad12_0"
        Me._IntLoad12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_0.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad12_0.TabIndex = 6
        Me._IntLoad12_0.Text = "Load 7"
        Me._LabelIntLoad12_0.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad12_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_0, CType(0, Short))
        Me._LabelIntLoad12_0.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad12_0.Name = "_LabelIntLoad12_0"
        Me._LabelIntLoad12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_0.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad12_0.TabIndex = 59
        Me._LabelIntLoad12_0.Text = "Load 3"
        Me._LabelIntLoad12_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad12_1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(128, Byte), CType(128, Byte))
        Me._IntLoad12_1.Controls.Add(Me._LabelIntLoad12_1)
        Me._IntLoad12_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(Me._IntLoad12_1, CType(1, Short))
        Me._IntLoad12_1.Location = New System.Drawing.Point(752, 184)
        Me._IntLoad12_1.Name = "_IntLoad12_1"
        Me._IntLoad12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_1.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad12_1.TabIndex = 5
        Me._IntLoad12_1.Text = "Load 8"
        Me._LabelIntLoad12_1.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad12_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_1, CType(1, Short))
        Me._LabelIntLoad12_1.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad12_1.Name = "_LabelIntLoad12_1"
        Me._LabelIntLoad12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_1.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad12_1.TabIndex = 60
        Me._LabelIntLoad12_1.Text = "Load 4"
        Me._LabelIntLoad12_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad12_2.BackColor = System.Drawing.Color.Yellow
        Me._IntLoad12_2.Controls.Add(Me._LabelIntLoad12_2)
        Me._IntLoad12_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(Me._IntLoad12_2, CType(2, Short))
        Me._IntLoad12_2.Location = New System.Drawing.Point(752, 240)
        Me._IntLoad12_2.Name = "_IntLoad12_2"
        Me._IntLoad12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_2.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad12_2.TabIndex = 4
        Me._IntLoad12_2.Text = "Load 9"
        Me._LabelIntLoad12_2.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad12_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_2, CType(2, Short))
        Me._LabelIntLoad12_2.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad12_2.Name = "_LabelIntLoad12_2"
        Me._LabelIntLoad12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_2.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad12_2.TabIndex = 61
        Me._LabelIntLoad12_2.Text = "Load 5"
        Me._LabelIntLoad12_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad12_3.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(192, Byte))
        Me._IntLoad12_3.Controls.Add(Me._LabelIntLoad12_3)
        Me._IntLoad12_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(Me._IntLoad12_3, CType(3, Short))
        Me._IntLoad12_3.Location = New System.Drawing.Point(752, 296)
        Me._IntLoad12_3.Name = "_IntLoad12_3"
        Me._IntLoad12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_3.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad12_3.TabIndex = 3
        Me._IntLoad12_3.Text = "Load 10"
        Me._LabelIntLoad12_3.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad12_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_3, CType(3, Short))
        Me._LabelIntLoad12_3.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad12_3.Name = "_LabelIntLoad12_3"
        Me._LabelIntLoad12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_3.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad12_3.TabIndex = 62
        Me._LabelIntLoad12_3.Text = "Load 6"
        Me._LabelIntLoad12_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.V_12Int.AcceptsReturn = True
        Me.V_12Int.AutoSize = False
        Me.V_12Int.BackColor = System.Drawing.SystemColors.Window
        Me.V_12Int.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.V_12Int.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V_12Int.ForeColor = System.Drawing.SystemColors.WindowText
        Me.V_12Int.Location = New System.Drawing.Point(164, 104)
        Me.V_12Int.MaxLength = 0
        Me.V_12Int.Name = "V_12Int"
        Me.V_12Int.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.V_12Int.Size = New System.Drawing.Size(72, 25)
        Me.V_12Int.TabIndex = 2
        Me.V_12Int.Text = "V"
        Me.V_12Int.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.I_12Int.AcceptsReturn = True
        Me.I_12Int.AutoSize = False
        Me.I_12Int.BackColor = System.Drawing.SystemColors.Window
        Me.I_12Int.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.I_12Int.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_12Int.ForeColor = System.Drawing.SystemColors.WindowText
        Me.I_12Int.Location = New System.Drawing.Point(264, 136)
        Me.I_12Int.MaxLength = 0
        Me.I_12Int.Name = "I_12Int"
        Me.I_12Int.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I_12Int.Size = New System.Drawing.Size(80, 32)
        Me.I_12Int.TabIndex = 1
        Me.I_12Int.Text = "I"
        Me.I_12Int.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.IntConverterB.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(192, Byte), CType(128, Byte))
        Me.IntConverterB.Controls.Add(Me.Shape1)
        Me.IntConverterB.Cursor = System.Windows.Forms.Cursors.Default
        Me.IntConverterB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntConverterB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntConverterB.Location = New System.Drawing.Point(56, 120)
        Me.IntConverterB.Name = "IntConverterB"
        Me.IntConverterB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IntConverterB.Size = New System.Drawing.Size(73, 65)
        Me.IntConverterB.TabIndex = 0
        Me.Shape1.BackColor = System.Drawing.Color.Transparent
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.Location = New System.Drawing.Point(16, 16)
    End Sub
#End Region
End Class
