Partial Class PMACSintload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me._Load_12IntI_0.AutoSize = False
        Me._Load_12IntI_0.BackColor = System.Drawing.SystemColors.Window
        Me._Load_12IntI_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_12IntI.SetIndex(Me._Load_12IntI_0, CType(0, Short))
        Me._Load_12IntI_0.Location = New System.Drawing.Point(152, 56)
        Me._Load_12IntI_0.MaxLength = 0
        Me._Load_12IntI_0.Name = "_Load_12IntI_0"
        Me._Load_12IntI_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_0.Size = New System.Drawing.Size(73, 33)
        Me._Load_12IntI_0.TabIndex = 7
        Me._Load_12IntI_0.Text = "I"
        Me._Load_12IntI_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_12IntI_4.AcceptsReturn = True
        Me._Load_12IntI_4.AutoSize = False
        Me._Load_12IntI_4.BackColor = System.Drawing.SystemColors.Window
        Me._Load_12IntI_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_12IntI.SetIndex(Me._Load_12IntI_4, CType(4, Short))
        Me._Load_12IntI_4.Location = New System.Drawing.Point(152, 280)
        Me._Load_12IntI_4.MaxLength = 0
        Me._Load_12IntI_4.Name = "_Load_12IntI_4"
        Me._Load_12IntI_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_4.Size = New System.Drawing.Size(73, 33)
        Me._Load_12IntI_4.TabIndex = 6
        Me._Load_12IntI_4.Text = "I"
        Me._Load_12IntI_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._IntLoad12_4.BackColor = System.Drawing.Color.FromARGB(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._IntLoad12_4.Controls.Add(Me._LabelIntLoad12_4)
        Me._IntLoad12_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(Me._IntLoad12_4, CType(4, Short))
        Me._IntLoad12_4.Location = New System.Drawing.Point(400, 272)
        Me._IntLoad12_4.Name = "_IntLoad12_4"
        Me._IntLoad12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_4.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad12_4.TabIndex = 4
        Me._IntLoad12_4.Text = "Load 10"
        Me._LabelIntLoad12_4.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad12_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_4, CType(4, Short))
        Me._LabelIntLoad12_4.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad12_4.Name = "_LabelIntLoad12_4"
        Me._LabelIntLoad12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_4.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad12_4.TabIndex = 5
        Me._LabelIntLoad12_4.Text = "Load 7"
        Me._LabelIntLoad12_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Load_12IntI_5.AcceptsReturn = True
        Me._Load_12IntI_5.AutoSize = False
        Me._Load_12IntI_5.BackColor = System.Drawing.SystemColors.Window
        Me._Load_12IntI_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_12IntI.SetIndex(Me._Load_12IntI_5, CType(5, Short))
        Me._Load_12IntI_5.Location = New System.Drawing.Point(152, 336)
        Me._Load_12IntI_5.MaxLength = 0
        Me._Load_12IntI_5.Name = "_Load_12IntI_5"
        Me._Load_12IntI_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_5.Size = New System.Drawing.Size(73, 33)
        Me._Load_12IntI_5.TabIndex = 3
        Me._Load_12IntI_5.Text = "I"
        Me._Load_12IntI_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._IntLoad12_5.BackColor = System.Drawing.Color.FromARGB(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12_5.Controls.Add(Me._LabelIntLoad12_5)
        Me._IntLoad12_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(Me._IntLoad12_5, CType(5, Short))
        Me._IntLoad12_5.Location = New System.Drawing.Point(400, 328)
        Me._IntLoad12_5.Name = "_IntLoad12_5"
        Me._IntLoad12_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_5.Size = New System.Drawing.Size(201, 49)
        Me._IntLoad12_5.TabIndex = 1
        Me._IntLoad12_5.Text = "Load 10"
        Me._LabelIntLoad12_5.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad12_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_5, CType(5, Short))
        Me._LabelIntLoad12_5.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad12_5.Name = "_LabelIntLoad12_5"
        Me._LabelIntLoad12_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_5.Size = New System.Drawing.Size(201, 49)
        Me._LabelIntLoad12_5.TabIndex = 2
        Me._LabelIntLoad12_5.Text = "Load 8"
        Me._LabelIntLoad12_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Switch12_6.BackColor = System.Drawing.Color.Red
        Me._Switch12_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch12_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch12.SetIndex(Me._Switch12_6, CType(6, Short))
        Me._Switch12_6.Location = New System.Drawing.Point(304, 400)
        Me._Switch12_6.Name = "_Switch12_6"
        Me._Switch12_6.Size = New System.Drawing.Size(17, 17)
        Me._Switch12_6.TabIndex = 216
        Me._Line7_5.BackColor = System.Drawing.Color.Red
        Me.Line7.SetIndex(Me._Line7_5, CType(5, Short))
        Me._Line7_5.Location = New System.Drawing.Point(224, 408)
        Me._Line7_5.Name = "_Line7_5"
        Me._Line7_5.Size = New System.Drawing.Size(80, 1)
        Me._Line7_5.TabIndex = 217
        Me._Line14_5.BackColor = System.Drawing.Color.Red
        Me.Line14.SetIndex(Me._Line14_5, CType(5, Short))
        Me._Line14_5.Location = New System.Drawing.Point(120, 408)
        Me._Line14_5.Name = "_Line14_5"
        Me._Line14_5.Size = New System.Drawing.Size(32, 1)
        Me._Line14_5.TabIndex = 218
        Me._Line20_5.BackColor = System.Drawing.Color.Red
        Me.Line20.SetIndex(Me._Line20_5, CType(5, Short))
        Me._Line20_5.Location = New System.Drawing.Point(320, 408)
        Me._Line20_5.Name = "_Line20_5"
        Me._Line20_5.Size = New System.Drawing.Size(80, 1)
        Me._Line20_5.TabIndex = 219
        Me._IntLoad12Switch_6.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad12Switch_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Switch_6.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Switch_6.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_6, CType(6, Short))
        Me._IntLoad12Switch_6.Location = New System.Drawing.Point(208, 368)
        Me._IntLoad12Switch_6.Name = "_IntLoad12Switch_6"
        Me._IntLoad12Switch_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Switch_6.Size = New System.Drawing.Size(193, 20)
        Me._IntLoad12Switch_6.TabIndex = 216
        Me._IntLoad12Switch_6.Text = "Load 9  12V Switch"
        Me._IntLoad48Switch_6.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_6.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_6.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad48Switch.SetIndex(Me._IntLoad48Switch_6, CType(6, Short))
        Me._IntLoad48Switch_6.Location = New System.Drawing.Point(800, 320)
        Me._IntLoad48Switch_6.Name = "_IntLoad48Switch_6"
        Me._IntLoad48Switch_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_6.Size = New System.Drawing.Size(193, 20)
        Me._IntLoad48Switch_6.TabIndex = 190
        Me._IntLoad48Switch_6.Text = "Load 16  48V Switch"
        Me.Line26.BackColor = System.Drawing.Color.Red
        Me.Line26.Location = New System.Drawing.Point(912, 360)
        Me.Line26.Name = "Line26"
        Me.Line26.Size = New System.Drawing.Size(88, 1)
        Me.Line26.TabIndex = 220
        Me.Line25.BackColor = System.Drawing.Color.Red
        Me.Line25.Location = New System.Drawing.Point(800, 360)
        Me.Line25.Name = "Line25"
        Me.Line25.Size = New System.Drawing.Size(96, 1)
        Me.Line25.TabIndex = 221
        Me.Line24.BackColor = System.Drawing.Color.Red
        Me.Line24.Location = New System.Drawing.Point(696, 360)
        Me.Line24.Name = "Line24"
        Me.Line24.Size = New System.Drawing.Size(32, 1)
        Me.Line24.TabIndex = 222
        Me._Switch48_6.BackColor = System.Drawing.Color.Red
        Me._Switch48_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(Me._Switch48_6, CType(6, Short))
        Me._Switch48_6.Location = New System.Drawing.Point(896, 352)
        Me._Switch48_6.Name = "_Switch48_6"
        Me._Switch48_6.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_6.TabIndex = 223
        Me._vBus_1.BackColor = System.Drawing.Color.MediumBlue
        Me._vBus_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._vBus_1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._vBus_1.ForeColor = System.Drawing.Color.Red
        Me.vBus.SetIndex(Me._vBus_1, CType(1, Short))
        Me._vBus_1.Location = New System.Drawing.Point(632, 48)
        Me._vBus_1.Name = "_vBus_1"
        Me._vBus_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._vBus_1.Size = New System.Drawing.Size(121, 25)
        Me._vBus_1.TabIndex = 46
        Me._vBus_1.Text = "48 V"
        Me._vBus_0.BackColor = System.Drawing.Color.MediumBlue
        Me._vBus_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._vBus_0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._vBus_0.ForeColor = System.Drawing.Color.Red
        Me.vBus.SetIndex(Me._vBus_0, CType(0, Short))
        Me._vBus_0.Location = New System.Drawing.Point(24, 40)
        Me._vBus_0.Name = "_vBus_0"
        Me._vBus_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._vBus_0.Size = New System.Drawing.Size(121, 25)
        Me._vBus_0.TabIndex = 45
        Me._vBus_0.Text = "12 V"
        Me._Line3_1.BackColor = System.Drawing.Color.Red
        Me.Line3.SetIndex(Me._Line3_1, CType(1, Short))
        Me._Line3_1.Location = New System.Drawing.Point(648, 80)
        Me._Line3_1.Name = "_Line3_1"
        Me._Line3_1.Size = New System.Drawing.Size(80, 1)
        Me._Line3_1.TabIndex = 224
        Me._Line4_1.BackColor = System.Drawing.Color.Red
        Me.Line4.SetIndex(Me._Line4_1, CType(1, Short))
        Me._Line4_1.Location = New System.Drawing.Point(800, 80)
        Me._Line4_1.Name = "_Line4_1"
        Me._Line4_1.Size = New System.Drawing.Size(96, 1)
        Me._Line4_1.TabIndex = 225
        Me._Line5_1.BackColor = System.Drawing.Color.Red
        Me.Line5.SetIndex(Me._Line5_1, CType(1, Short))
        Me._Line5_1.Location = New System.Drawing.Point(800, 136)
        Me._Line5_1.Name = "_Line5_1"
        Me._Line5_1.Size = New System.Drawing.Size(96, 1)
        Me._Line5_1.TabIndex = 226
        Me._Line7_4.BackColor = System.Drawing.Color.Red
        Me.Line7.SetIndex(Me._Line7_4, CType(4, Short))
        Me._Line7_4.Location = New System.Drawing.Point(800, 192)
        Me._Line7_4.Name = "_Line7_4"
        Me._Line7_4.Size = New System.Drawing.Size(96, 1)
        Me._Line7_4.TabIndex = 227
        Me.Line8.BackColor = System.Drawing.Color.Red
        Me.Line8.Location = New System.Drawing.Point(800, 248)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(96, 1)
        Me.Line8.TabIndex = 228
        Me.Line9.BackColor = System.Drawing.Color.Red
        Me.Line9.Location = New System.Drawing.Point(800, 304)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(96, 1)
        Me.Line9.TabIndex = 229
        Me._Line10_0.BackColor = System.Drawing.Color.Red
        Me.Line10.SetIndex(Me._Line10_0, CType(0, Short))
        Me._Line10_0.Location = New System.Drawing.Point(696, 80)
        Me._Line10_0.Name = "_Line10_0"
        Me._Line10_0.Size = New System.Drawing.Size(1, 280)
        Me._Line10_0.TabIndex = 230
        Me._Line11_1.BackColor = System.Drawing.Color.Red
        Me.Line11.SetIndex(Me._Line11_1, CType(1, Short))
        Me._Line11_1.Location = New System.Drawing.Point(696, 136)
        Me._Line11_1.Name = "_Line11_1"
        Me._Line11_1.Size = New System.Drawing.Size(32, 1)
        Me._Line11_1.TabIndex = 231
        Me._Line14_4.BackColor = System.Drawing.Color.Red
        Me.Line14.SetIndex(Me._Line14_4, CType(4, Short))
        Me._Line14_4.Location = New System.Drawing.Point(696, 192)
        Me._Line14_4.Name = "_Line14_4"
        Me._Line14_4.Size = New System.Drawing.Size(32, 1)
        Me._Line14_4.TabIndex = 232
        Me.Line15.BackColor = System.Drawing.Color.Red
        Me.Line15.Location = New System.Drawing.Point(696, 248)
        Me.Line15.Name = "Line15"
        Me.Line15.Size = New System.Drawing.Size(32, 1)
        Me.Line15.TabIndex = 233
        Me.Line16.BackColor = System.Drawing.Color.Red
        Me.Line16.Location = New System.Drawing.Point(696, 304)
        Me.Line16.Name = "Line16"
        Me.Line16.Size = New System.Drawing.Size(32, 1)
        Me.Line16.TabIndex = 234
        Me._Line17_1.BackColor = System.Drawing.Color.Red
        Me.Line17.SetIndex(Me._Line17_1, CType(1, Short))
        Me._Line17_1.Location = New System.Drawing.Point(912, 80)
        Me._Line17_1.Name = "_Line17_1"
        Me._Line17_1.Size = New System.Drawing.Size(88, 1)
        Me._Line17_1.TabIndex = 235
        Me._Line18_1.BackColor = System.Drawing.Color.Red
        Me.Line18.SetIndex(Me._Line18_1, CType(1, Short))
        Me._Line18_1.Location = New System.Drawing.Point(912, 136)
        Me._Line18_1.Name = "_Line18_1"
        Me._Line18_1.Size = New System.Drawing.Size(88, 1)
        Me._Line18_1.TabIndex = 236
        Me._Line20_4.BackColor = System.Drawing.Color.Red
        Me.Line20.SetIndex(Me._Line20_4, CType(4, Short))
        Me._Line20_4.Location = New System.Drawing.Point(912, 192)
        Me._Line20_4.Name = "_Line20_4"
        Me._Line20_4.Size = New System.Drawing.Size(88, 1)
        Me._Line20_4.TabIndex = 237
        Me.Line21.BackColor = System.Drawing.Color.Red
        Me.Line21.Location = New System.Drawing.Point(912, 248)
        Me.Line21.Name = "Line21"
        Me.Line21.Size = New System.Drawing.Size(88, 1)
        Me.Line21.TabIndex = 238
        Me.Line22.BackColor = System.Drawing.Color.Red
        Me.Line22.Location = New System.Drawing.Point(912, 304)
        Me.Line22.Name = "Line22"
        Me.Line22.Size = New System.Drawing.Size(88, 1)
        Me.Line22.TabIndex = 239
        Me._IntLoad48Switch_0.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_0.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad48Switch.SetIndex(Me._IntLoad48Switch_0, CType(0, Short))
        Me._IntLoad48Switch_0.Location = New System.Drawing.Point(800, 40)
        Me._IntLoad48Switch_0.Name = "_IntLoad48Switch_0"
        Me._IntLoad48Switch_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_0.Size = New System.Drawing.Size(193, 20)
        Me._IntLoad48Switch_0.TabIndex = 44
        Me._IntLoad48Switch_0.Text = "Load 10  48V Switch"
        Me._Switch48_0.BackColor = System.Drawing.Color.Red
        Me._Switch48_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(Me._Switch48_0, CType(0, Short))
        Me._Switch48_0.Location = New System.Drawing.Point(896, 72)
        Me._Switch48_0.Name = "_Switch48_0"
        Me._Switch48_0.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_0.TabIndex = 240
        Me._IntLoad48Switch_1.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_1.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad48Switch.SetIndex(Me._IntLoad48Switch_1, CType(1, Short))
        Me._IntLoad48Switch_1.Location = New System.Drawing.Point(800, 96)
        Me._IntLoad48Switch_1.Name = "_IntLoad48Switch_1"
        Me._IntLoad48Switch_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_1.Size = New System.Drawing.Size(201, 20)
        Me._IntLoad48Switch_1.TabIndex = 43
        Me._IntLoad48Switch_1.Text = "Load 11  48V Switch"
        Me._IntLoad48Switch_3.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_3.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad48Switch.SetIndex(Me._IntLoad48Switch_3, CType(3, Short))
        Me._IntLoad48Switch_3.Location = New System.Drawing.Point(800, 152)
        Me._IntLoad48Switch_3.Name = "_IntLoad48Switch_3"
        Me._IntLoad48Switch_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_3.Size = New System.Drawing.Size(209, 20)
        Me._IntLoad48Switch_3.TabIndex = 42
        Me._IntLoad48Switch_3.Text = "Load 13  48V Switch"
        Me._IntLoad48Switch_4.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_4.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad48Switch.SetIndex(Me._IntLoad48Switch_4, CType(4, Short))
        Me._IntLoad48Switch_4.Location = New System.Drawing.Point(800, 208)
        Me._IntLoad48Switch_4.Name = "_IntLoad48Switch_4"
        Me._IntLoad48Switch_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_4.Size = New System.Drawing.Size(225, 20)
        Me._IntLoad48Switch_4.TabIndex = 41
        Me._IntLoad48Switch_4.Text = "Load 14  48V Switch"
        Me._IntLoad48Switch_5.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_5.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad48Switch.SetIndex(Me._IntLoad48Switch_5, CType(5, Short))
        Me._IntLoad48Switch_5.Location = New System.Drawing.Point(800, 264)
        Me._IntLoad48Switch_5.Name = "_IntLoad48Switch_5"
        Me._IntLoad48Switch_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_5.Size = New System.Drawing.Size(193, 20)
        Me._IntLoad48Switch_5.TabIndex = 40
        Me._IntLoad48Switch_5.Text = "Load 15  48V Switch"
        Me._Switch48_1.BackColor = System.Drawing.Color.Red
        Me._Switch48_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(Me._Switch48_1, CType(1, Short))
        Me._Switch48_1.Location = New System.Drawing.Point(896, 128)
        Me._Switch48_1.Name = "_Switch48_1"
        Me._Switch48_1.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_1.TabIndex = 241
        Me._Switch48_3.BackColor = System.Drawing.Color.Red
        Me._Switch48_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(Me._Switch48_3, CType(3, Short))
        Me._Switch48_3.Location = New System.Drawing.Point(896, 184)
        Me._Switch48_3.Name = "_Switch48_3"
        Me._Switch48_3.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_3.TabIndex = 242
        Me._Switch48_4.BackColor = System.Drawing.Color.Red
        Me._Switch48_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(Me._Switch48_4, CType(4, Short))
        Me._Switch48_4.Location = New System.Drawing.Point(896, 240)
        Me._Switch48_4.Name = "_Switch48_4"
        Me._Switch48_4.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_4.TabIndex = 243
        Me._Switch48_5.BackColor = System.Drawing.Color.Red
        Me._Switch48_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(Me._Switch48_5, CType(5, Short))
        Me._Switch48_5.Location = New System.Drawing.Point(896, 296)
        Me._Switch48_5.Name = "_Switch48_5"
        Me._Switch48_5.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_5.TabIndex = 244
        Me.Line1.BackColor = System.Drawing.Color.Red
        Me.Line1.Location = New System.Drawing.Point(120, 72)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(1, 336)
        Me.Line1.TabIndex = 245
        Me._Line3_0.BackColor = System.Drawing.Color.Red
        Me.Line3.SetIndex(Me._Line3_0, CType(0, Short))
        Me._Line3_0.Location = New System.Drawing.Point(40, 72)
        Me._Line3_0.Name = "_Line3_0"
        Me._Line3_0.Size = New System.Drawing.Size(112, 1)
        Me._Line3_0.TabIndex = 246
        Me._Line20_0.BackColor = System.Drawing.Color.Red
        Me.Line20.SetIndex(Me._Line20_0, CType(0, Short))
        Me._Line20_0.Location = New System.Drawing.Point(320, 240)
        Me._Line20_0.Name = "_Line20_0"
        Me._Line20_0.Size = New System.Drawing.Size(80, 1)
        Me._Line20_0.TabIndex = 247
        Me._Line19_0.BackColor = System.Drawing.Color.Red
        Me.Line19.SetIndex(Me._Line19_0, CType(0, Short))
        Me._Line19_0.Location = New System.Drawing.Point(320, 184)
        Me._Line19_0.Name = "_Line19_0"
        Me._Line19_0.Size = New System.Drawing.Size(80, 1)
        Me._Line19_0.TabIndex = 248
        Me._Line18_0.BackColor = System.Drawing.Color.Red
        Me.Line18.SetIndex(Me._Line18_0, CType(0, Short))
        Me._Line18_0.Location = New System.Drawing.Point(320, 128)
        Me._Line18_0.Name = "_Line18_0"
        Me._Line18_0.Size = New System.Drawing.Size(80, 1)
        Me._Line18_0.TabIndex = 249
        Me._Line17_0.BackColor = System.Drawing.Color.Red
        Me.Line17.SetIndex(Me._Line17_0, CType(0, Short))
        Me._Line17_0.Location = New System.Drawing.Point(320, 72)
        Me._Line17_0.Name = "_Line17_0"
        Me._Line17_0.Size = New System.Drawing.Size(80, 1)
        Me._Line17_0.TabIndex = 250
        Me._Line14_0.BackColor = System.Drawing.Color.Red
        Me.Line14.SetIndex(Me._Line14_0, CType(0, Short))
        Me._Line14_0.Location = New System.Drawing.Point(120, 240)
        Me._Line14_0.Name = "_Line14_0"
        Me._Line14_0.Size = New System.Drawing.Size(32, 1)
        Me._Line14_0.TabIndex = 251
        Me._Line12_0.BackColor = System.Drawing.Color.Red
        Me.Line12.SetIndex(Me._Line12_0, CType(0, Short))
        Me._Line12_0.Location = New System.Drawing.Point(120, 184)
        Me._Line12_0.Name = "_Line12_0"
        Me._Line12_0.Size = New System.Drawing.Size(32, 1)
        Me._Line12_0.TabIndex = 252
        Me._Line11_0.BackColor = System.Drawing.Color.Red
        Me.Line11.SetIndex(Me._Line11_0, CType(0, Short))
        Me._Line11_0.Location = New System.Drawing.Point(120, 128)
        Me._Line11_0.Name = "_Line11_0"
        Me._Line11_0.Size = New System.Drawing.Size(32, 1)
        Me._Line11_0.TabIndex = 253
        Me._Line7_0.BackColor = System.Drawing.Color.Red
        Me.Line7.SetIndex(Me._Line7_0, CType(0, Short))
        Me._Line7_0.Location = New System.Drawing.Point(224, 240)
        Me._Line7_0.Name = "_Line7_0"
        Me._Line7_0.Size = New System.Drawing.Size(80, 1)
        Me._Line7_0.TabIndex = 254
        Me._Line6_0.BackColor = System.Drawing.Color.Red
        Me.Line6.SetIndex(Me._Line6_0, CType(0, Short))
        Me._Line6_0.Location = New System.Drawing.Point(224, 184)
        Me._Line6_0.Name = "_Line6_0"
        Me._Line6_0.Size = New System.Drawing.Size(80, 1)
        Me._Line6_0.TabIndex = 255
        Me._Line5_0.BackColor = System.Drawing.Color.Red
        Me.Line5.SetIndex(Me._Line5_0, CType(0, Short))
        Me._Line5_0.Location = New System.Drawing.Point(224, 128)
        Me._Line5_0.Name = "_Line5_0"
        Me._Line5_0.Size = New System.Drawing.Size(80, 1)
        Me._Line5_0.TabIndex = 256
        Me._Line4_0.BackColor = System.Drawing.Color.Red
        Me.Line4.SetIndex(Me._Line4_0, CType(0, Short))
        Me._Line4_0.Location = New System.Drawing.Point(224, 72)
        Me._Line4_0.Name = "_Line4_0"
        Me._Line4_0.Size = New System.Drawing.Size(80, 1)
        Me._Line4_0.TabIndex = 257
        Me._IntLoad12Switch_0.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad12Switch_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Switch_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Switch_0.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_0, CType(0, Short))
        Me._IntLoad12Switch_0.Location = New System.Drawing.Point(208, 32)
        Me._IntLoad12Switch_0.Name = "_IntLoad12Switch_0"
        Me._IntLoad12Switch_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Switch_0.Size = New System.Drawing.Size(193, 20)
        Me._IntLoad12Switch_0.TabIndex = 24
        Me._IntLoad12Switch_0.Text = "Load 3  12V Switch"
        Me._IntLoad12Switch_1.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad12Switch_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Switch_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Switch_1.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_1, CType(1, Short))
        Me._IntLoad12Switch_1.Location = New System.Drawing.Point(208, 88)
        Me._IntLoad12Switch_1.Name = "_IntLoad12Switch_1"
        Me._IntLoad12Switch_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Switch_1.Size = New System.Drawing.Size(193, 20)
        Me._IntLoad12Switch_1.TabIndex = 23
        Me._IntLoad12Switch_1.Text = "Load 4  12V Switch"
        Me._IntLoad12Switch_2.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad12Switch_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Switch_2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Switch_2.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_2, CType(2, Short))
        Me._IntLoad12Switch_2.Location = New System.Drawing.Point(208, 144)
        Me._IntLoad12Switch_2.Name = "_IntLoad12Switch_2"
        Me._IntLoad12Switch_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Switch_2.Size = New System.Drawing.Size(193, 20)
        Me._IntLoad12Switch_2.TabIndex = 22
        Me._IntLoad12Switch_2.Text = "Load 5  12V Switch"
        Me._IntLoad12Switch_3.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad12Switch_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Switch_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Switch_3.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_3, CType(3, Short))
        Me._IntLoad12Switch_3.Location = New System.Drawing.Point(208, 200)
        Me._IntLoad12Switch_3.Name = "_IntLoad12Switch_3"
        Me._IntLoad12Switch_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Switch_3.Size = New System.Drawing.Size(193, 20)
        Me._IntLoad12Switch_3.TabIndex = 21
        Me._IntLoad12Switch_3.Text = "Load 6  12V Switch"
        Me._Switch12_0.BackColor = System.Drawing.Color.Red
        Me._Switch12_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch12_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch12.SetIndex(Me._Switch12_0, CType(0, Short))
        Me._Switch12_0.Location = New System.Drawing.Point(304, 64)
        Me._Switch12_0.Name = "_Switch12_0"
        Me._Switch12_0.Size = New System.Drawing.Size(17, 17)
        Me._Switch12_0.TabIndex = 258
        Me._Switch12_1.BackColor = System.Drawing.Color.Red
        Me._Switch12_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch12_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch12.SetIndex(Me._Switch12_1, CType(1, Short))
        Me._Switch12_1.Location = New System.Drawing.Point(304, 120)
        Me._Switch12_1.Name = "_Switch12_1"
        Me._Switch12_1.Size = New System.Drawing.Size(17, 17)
        Me._Switch12_1.TabIndex = 259
        Me._Switch12_2.BackColor = System.Drawing.Color.Red
        Me._Switch12_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch12_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch12.SetIndex(Me._Switch12_2, CType(2, Short))
        Me._Switch12_2.Location = New System.Drawing.Point(304, 176)
        Me._Switch12_2.Name = "_Switch12_2"
        Me._Switch12_2.Size = New System.Drawing.Size(17, 17)
        Me._Switch12_2.TabIndex = 260
        Me._Switch12_3.BackColor = System.Drawing.Color.Red
        Me._Switch12_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch12_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch12.SetIndex(Me._Switch12_3, CType(3, Short))
        Me._Switch12_3.Location = New System.Drawing.Point(304, 232)
        Me._Switch12_3.Name = "_Switch12_3"
        Me._Switch12_3.Size = New System.Drawing.Size(17, 17)
        Me._Switch12_3.TabIndex = 261
        Me._Switch12_4.BackColor = System.Drawing.Color.Red
        Me._Switch12_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch12_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch12.SetIndex(Me._Switch12_4, CType(4, Short))
        Me._Switch12_4.Location = New System.Drawing.Point(304, 288)
        Me._Switch12_4.Name = "_Switch12_4"
        Me._Switch12_4.Size = New System.Drawing.Size(17, 17)
        Me._Switch12_4.TabIndex = 262
        Me._Line7_1.BackColor = System.Drawing.Color.Red
        Me.Line7.SetIndex(Me._Line7_1, CType(1, Short))
        Me._Line7_1.Location = New System.Drawing.Point(224, 296)
        Me._Line7_1.Name = "_Line7_1"
        Me._Line7_1.Size = New System.Drawing.Size(80, 1)
        Me._Line7_1.TabIndex = 263
        Me._Line14_1.BackColor = System.Drawing.Color.Red
        Me.Line14.SetIndex(Me._Line14_1, CType(1, Short))
        Me._Line14_1.Location = New System.Drawing.Point(120, 296)
        Me._Line14_1.Name = "_Line14_1"
        Me._Line14_1.Size = New System.Drawing.Size(32, 1)
        Me._Line14_1.TabIndex = 264
        Me._Line20_1.BackColor = System.Drawing.Color.Red
        Me.Line20.SetIndex(Me._Line20_1, CType(1, Short))
        Me._Line20_1.Location = New System.Drawing.Point(320, 296)
        Me._Line20_1.Name = "_Line20_1"
        Me._Line20_1.Size = New System.Drawing.Size(80, 1)
        Me._Line20_1.TabIndex = 265
        Me._Switch12_5.BackColor = System.Drawing.Color.Red
        Me._Switch12_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch12_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch12.SetIndex(Me._Switch12_5, CType(5, Short))
        Me._Switch12_5.Location = New System.Drawing.Point(304, 344)
    End Sub
#End Region
End Class
