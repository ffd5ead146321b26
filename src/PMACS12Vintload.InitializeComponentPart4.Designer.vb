Partial Class PMACS12Vintload
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me.Shape1.Name = "Shape1"
		Me.Shape1.Size = New System.Drawing.Size(41, 33)
		Me.Shape1.TabIndex = 0
		Me.Label2.BackColor = System.Drawing.Color.Black
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.Yellow
		Me.Label2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label2.Location = New System.Drawing.Point(576, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(392, 56)
		Me.Label2.TabIndex = 123
		Me.Label2.Text = "12V Internal Loads"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._IntLoad12Switch_6.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12Switch_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Switch_6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Switch_6.ForeColor = System.Drawing.Color.Yellow
		Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_6, CType(6, Short))
		Me._IntLoad12Switch_6.Location = New System.Drawing.Point(528, 448)
		Me._IntLoad12Switch_6.Name = "_IntLoad12Switch_6"
		Me._IntLoad12Switch_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Switch_6.Size = New System.Drawing.Size(184, 24)
		Me._IntLoad12Switch_6.TabIndex = 83
		Me._IntLoad12Switch_6.Text = "Load 9  12V Switch"
		Me._IntLoad12Switch_5.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12Switch_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Switch_5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Switch_5.ForeColor = System.Drawing.Color.Yellow
		Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_5, CType(5, Short))
		Me._IntLoad12Switch_5.Location = New System.Drawing.Point(528, 392)
		Me._IntLoad12Switch_5.Name = "_IntLoad12Switch_5"
		Me._IntLoad12Switch_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Switch_5.Size = New System.Drawing.Size(184, 24)
		Me._IntLoad12Switch_5.TabIndex = 82
		Me._IntLoad12Switch_5.Text = "Load 8  12V Switch"
		Me._IntLoad12Switch_4.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12Switch_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Switch_4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Switch_4.ForeColor = System.Drawing.Color.Yellow
		Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_4, CType(4, Short))
		Me._IntLoad12Switch_4.Location = New System.Drawing.Point(528, 336)
		Me._IntLoad12Switch_4.Name = "_IntLoad12Switch_4"
		Me._IntLoad12Switch_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Switch_4.Size = New System.Drawing.Size(184, 24)
		Me._IntLoad12Switch_4.TabIndex = 81
		Me._IntLoad12Switch_4.Text = "Load 7  12V Switch"
		Me._Line20_3.BackColor = System.Drawing.Color.Red
		Me.Line20.SetIndex(Me._Line20_3, CType(3, Short))
		Me._Line20_3.Location = New System.Drawing.Point(608, 488)
		Me._Line20_3.Name = "_Line20_3"
		Me._Line20_3.Size = New System.Drawing.Size(144, 1)
		Me._Line20_3.TabIndex = 124
		Me._Line14_3.BackColor = System.Drawing.Color.Red
		Me.Line14.SetIndex(Me._Line14_3, CType(3, Short))
		Me._Line14_3.Location = New System.Drawing.Point(400, 488)
		Me._Line14_3.Name = "_Line14_3"
		Me._Line14_3.Size = New System.Drawing.Size(48, 1)
		Me._Line14_3.TabIndex = 125
		Me._Line7_3.BackColor = System.Drawing.Color.Red
		Me.Line7.SetIndex(Me._Line7_3, CType(3, Short))
		Me._Line7_3.Location = New System.Drawing.Point(528, 488)
		Me._Line7_3.Name = "_Line7_3"
		Me._Line7_3.Size = New System.Drawing.Size(64, 1)
		Me._Line7_3.TabIndex = 126
		Me._Switch12_6.BackColor = System.Drawing.Color.Red
		Me._Switch12_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch12_6.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch12.SetIndex(Me._Switch12_6, CType(6, Short))
		Me._Switch12_6.Location = New System.Drawing.Point(592, 480)
		Me._Switch12_6.Name = "_Switch12_6"
		Me._Switch12_6.Size = New System.Drawing.Size(17, 17)
		Me._Switch12_6.TabIndex = 127
		Me._Line20_2.BackColor = System.Drawing.Color.Red
		Me.Line20.SetIndex(Me._Line20_2, CType(2, Short))
		Me._Line20_2.Location = New System.Drawing.Point(608, 432)
		Me._Line20_2.Name = "_Line20_2"
		Me._Line20_2.Size = New System.Drawing.Size(144, 1)
		Me._Line20_2.TabIndex = 128
		Me._Line14_2.BackColor = System.Drawing.Color.Red
		Me.Line14.SetIndex(Me._Line14_2, CType(2, Short))
		Me._Line14_2.Location = New System.Drawing.Point(400, 432)
		Me._Line14_2.Name = "_Line14_2"
		Me._Line14_2.Size = New System.Drawing.Size(48, 1)
		Me._Line14_2.TabIndex = 129
		Me._Line7_2.BackColor = System.Drawing.Color.Red
		Me.Line7.SetIndex(Me._Line7_2, CType(2, Short))
		Me._Line7_2.Location = New System.Drawing.Point(528, 432)
		Me._Line7_2.Name = "_Line7_2"
		Me._Line7_2.Size = New System.Drawing.Size(64, 1)
		Me._Line7_2.TabIndex = 130
		Me._Switch12_5.BackColor = System.Drawing.Color.Red
		Me._Switch12_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch12_5.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch12.SetIndex(Me._Switch12_5, CType(5, Short))
		Me._Switch12_5.Location = New System.Drawing.Point(592, 424)
		Me._Switch12_5.Name = "_Switch12_5"
		Me._Switch12_5.Size = New System.Drawing.Size(17, 17)
		Me._Switch12_5.TabIndex = 131
		Me._Line20_1.BackColor = System.Drawing.Color.Red
		Me.Line20.SetIndex(Me._Line20_1, CType(1, Short))
		Me._Line20_1.Location = New System.Drawing.Point(608, 376)
		Me._Line20_1.Name = "_Line20_1"
		Me._Line20_1.Size = New System.Drawing.Size(144, 1)
		Me._Line20_1.TabIndex = 132
		Me._Line14_1.BackColor = System.Drawing.Color.Red
		Me.Line14.SetIndex(Me._Line14_1, CType(1, Short))
		Me._Line14_1.Location = New System.Drawing.Point(400, 376)
		Me._Line14_1.Name = "_Line14_1"
		Me._Line14_1.Size = New System.Drawing.Size(48, 1)
		Me._Line14_1.TabIndex = 133
		Me._Line7_1.BackColor = System.Drawing.Color.Red
		Me.Line7.SetIndex(Me._Line7_1, CType(1, Short))
		Me._Line7_1.Location = New System.Drawing.Point(528, 376)
		Me._Line7_1.Name = "_Line7_1"
		Me._Line7_1.Size = New System.Drawing.Size(64, 1)
		Me._Line7_1.TabIndex = 134
		Me._Switch12_4.BackColor = System.Drawing.Color.Red
		Me._Switch12_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch12_4.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch12.SetIndex(Me._Switch12_4, CType(4, Short))
		Me._Switch12_4.Location = New System.Drawing.Point(592, 368)
		Me._Switch12_4.Name = "_Switch12_4"
		Me._Switch12_4.Size = New System.Drawing.Size(17, 17)
		Me._Switch12_4.TabIndex = 135
		Me.ConE.BackColor = System.Drawing.Color.Transparent
		Me.ConE.Cursor = System.Windows.Forms.Cursors.Default
		Me.ConE.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ConE.ForeColor = System.Drawing.Color.White
		Me.ConE.Location = New System.Drawing.Point(8, 200)
		Me.ConE.Name = "ConE"
		Me.ConE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ConE.Size = New System.Drawing.Size(272, 24)
		Me.ConE.TabIndex = 63
		Me.ConE.Text = "400-12V Converter (Internal)"
		Me._Switch12_3.BackColor = System.Drawing.Color.Red
		Me._Switch12_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch12_3.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch12.SetIndex(Me._Switch12_3, CType(3, Short))
		Me._Switch12_3.Location = New System.Drawing.Point(592, 312)
		Me._Switch12_3.Name = "_Switch12_3"
		Me._Switch12_3.Size = New System.Drawing.Size(17, 17)
		Me._Switch12_3.TabIndex = 136
		Me._Switch12_2.BackColor = System.Drawing.Color.Red
		Me._Switch12_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch12_2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch12.SetIndex(Me._Switch12_2, CType(2, Short))
		Me._Switch12_2.Location = New System.Drawing.Point(592, 256)
		Me._Switch12_2.Name = "_Switch12_2"
		Me._Switch12_2.Size = New System.Drawing.Size(17, 17)
		Me._Switch12_2.TabIndex = 137
		Me._Switch12_1.BackColor = System.Drawing.Color.Red
		Me._Switch12_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch12_1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch12.SetIndex(Me._Switch12_1, CType(1, Short))
		Me._Switch12_1.Location = New System.Drawing.Point(592, 200)
		Me._Switch12_1.Name = "_Switch12_1"
		Me._Switch12_1.Size = New System.Drawing.Size(17, 17)
		Me._Switch12_1.TabIndex = 138
		Me._Switch12_0.BackColor = System.Drawing.Color.Red
		Me._Switch12_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch12_0.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch12.SetIndex(Me._Switch12_0, CType(0, Short))
		Me._Switch12_0.Location = New System.Drawing.Point(592, 144)
		Me._Switch12_0.Name = "_Switch12_0"
		Me._Switch12_0.Size = New System.Drawing.Size(17, 17)
		Me._Switch12_0.TabIndex = 139
		Me._IntLoad12Switch_3.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12Switch_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Switch_3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Switch_3.ForeColor = System.Drawing.Color.Yellow
		Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_3, CType(3, Short))
		Me._IntLoad12Switch_3.Location = New System.Drawing.Point(528, 280)
		Me._IntLoad12Switch_3.Name = "_IntLoad12Switch_3"
		Me._IntLoad12Switch_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Switch_3.Size = New System.Drawing.Size(184, 24)
		Me._IntLoad12Switch_3.TabIndex = 46
		Me._IntLoad12Switch_3.Text = "Load 6  12V Switch"
		Me._IntLoad12Switch_2.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12Switch_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Switch_2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Switch_2.ForeColor = System.Drawing.Color.Yellow
		Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_2, CType(2, Short))
		Me._IntLoad12Switch_2.Location = New System.Drawing.Point(528, 224)
		Me._IntLoad12Switch_2.Name = "_IntLoad12Switch_2"
		Me._IntLoad12Switch_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Switch_2.Size = New System.Drawing.Size(184, 24)
		Me._IntLoad12Switch_2.TabIndex = 45
		Me._IntLoad12Switch_2.Text = "Load 5  12V Switch"
		Me._IntLoad12Switch_1.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12Switch_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Switch_1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Switch_1.ForeColor = System.Drawing.Color.Yellow
		Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_1, CType(1, Short))
		Me._IntLoad12Switch_1.Location = New System.Drawing.Point(528, 168)
		Me._IntLoad12Switch_1.Name = "_IntLoad12Switch_1"
		Me._IntLoad12Switch_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Switch_1.Size = New System.Drawing.Size(184, 24)
		Me._IntLoad12Switch_1.TabIndex = 44
		Me._IntLoad12Switch_1.Text = "Load 4  12V Switch"
		Me._IntLoad12Switch_0.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12Switch_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Switch_0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Switch_0.ForeColor = System.Drawing.Color.Yellow
		Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_0, CType(0, Short))
		Me._IntLoad12Switch_0.Location = New System.Drawing.Point(528, 112)
		Me._IntLoad12Switch_0.Name = "_IntLoad12Switch_0"
		Me._IntLoad12Switch_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Switch_0.Size = New System.Drawing.Size(184, 24)
		Me._IntLoad12Switch_0.TabIndex = 43
		Me._IntLoad12Switch_0.Text = "Load 3  12V Switch"
		Me.Line4.BackColor = System.Drawing.Color.Red
		Me.Line4.Location = New System.Drawing.Point(528, 152)
		Me.Line4.Name = "Line4"
		Me.Line4.Size = New System.Drawing.Size(64, 1)
		Me.Line4.TabIndex = 140
		Me.Line5.BackColor = System.Drawing.Color.Red
		Me.Line5.Location = New System.Drawing.Point(528, 208)
		Me.Line5.Name = "Line5"
		Me.Line5.Size = New System.Drawing.Size(64, 1)
		Me.Line5.TabIndex = 141
		Me.Line6.BackColor = System.Drawing.Color.Red
		Me.Line6.Location = New System.Drawing.Point(528, 264)
		Me.Line6.Name = "Line6"
		Me.Line6.Size = New System.Drawing.Size(64, 1)
		Me.Line6.TabIndex = 142
		Me._Line7_0.BackColor = System.Drawing.Color.Red
		Me.Line7.SetIndex(Me._Line7_0, CType(0, Short))
		Me._Line7_0.Location = New System.Drawing.Point(528, 320)
		Me._Line7_0.Name = "_Line7_0"
		Me._Line7_0.Size = New System.Drawing.Size(64, 1)
		Me._Line7_0.TabIndex = 143
		Me.Line10.BackColor = System.Drawing.Color.Red
		Me.Line10.Location = New System.Drawing.Point(400, 152)
		Me.Line10.Name = "Line10"
		Me.Line10.Size = New System.Drawing.Size(1, 336)
		Me.Line10.TabIndex = 144
		Me.Line11.BackColor = System.Drawing.Color.Red
		Me.Line11.Location = New System.Drawing.Point(400, 208)
		Me.Line11.Name = "Line11"
		Me.Line11.Size = New System.Drawing.Size(48, 1)
		Me.Line11.TabIndex = 145
		Me.Line12.BackColor = System.Drawing.Color.Red
		Me.Line12.Location = New System.Drawing.Point(400, 264)
		Me.Line12.Name = "Line12"
		Me.Line12.Size = New System.Drawing.Size(48, 1)
		Me.Line12.TabIndex = 146
		Me._Line14_0.BackColor = System.Drawing.Color.Red
		Me.Line14.SetIndex(Me._Line14_0, CType(0, Short))
		Me._Line14_0.Location = New System.Drawing.Point(400, 320)
		Me._Line14_0.Name = "_Line14_0"
		Me._Line14_0.Size = New System.Drawing.Size(48, 1)
		Me._Line14_0.TabIndex = 147
		Me.Line17.BackColor = System.Drawing.Color.Red
		Me.Line17.Location = New System.Drawing.Point(608, 152)
		Me.Line17.Name = "Line17"
		Me.Line17.Size = New System.Drawing.Size(144, 1)
		Me.Line17.TabIndex = 148
		Me.Line18.BackColor = System.Drawing.Color.Red
		Me.Line18.Location = New System.Drawing.Point(608, 208)
		Me.Line18.Name = "Line18"
		Me.Line18.Size = New System.Drawing.Size(144, 1)
		Me.Line18.TabIndex = 149
		Me.Line19.BackColor = System.Drawing.Color.Red
		Me.Line19.Location = New System.Drawing.Point(608, 264)
		Me.Line19.Name = "Line19"
		Me.Line19.Size = New System.Drawing.Size(144, 1)
		Me.Line19.TabIndex = 150
		Me._Line20_0.BackColor = System.Drawing.Color.Red
		Me.Line20.SetIndex(Me._Line20_0, CType(0, Short))
		Me._Line20_0.Location = New System.Drawing.Point(608, 320)
		Me._Line20_0.Name = "_Line20_0"
		Me._Line20_0.Size = New System.Drawing.Size(144, 1)
		Me._Line20_0.TabIndex = 151
		Me.Line1.BackColor = System.Drawing.Color.Red
		Me.Line1.Location = New System.Drawing.Point(128, 152)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(136, 1)
		Me.Line1.TabIndex = 152
		Me.Line2.BackColor = System.Drawing.Color.Red
		Me.Line2.Location = New System.Drawing.Point(200, 128)
		Me.Line2.Name = "Line2"
		Me.Line2.Size = New System.Drawing.Size(1, 24)
		Me.Line2.TabIndex = 153
		Me.Line3.BackColor = System.Drawing.Color.Red
		Me.Line3.Location = New System.Drawing.Point(344, 152)
		Me.Line3.Name = "Line3"
		Me.Line3.Size = New System.Drawing.Size(104, 1)
		Me.Line3.TabIndex = 154
		Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuReload, Me.mnuDefault})
		Me.mnuReload.Index = 0
		Me.mnuReload.Text = "Reload"
		Me.mnuDefault.Index = 1
		Me.mnuDefault.Text = "Default"
		Me.Int12VBusPower.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Int12VBusPower.ForeColor = System.Drawing.Color.Red
		Me.Int12VBusPower.Location = New System.Drawing.Point(464, 80)
		Me.Int12VBusPower.Name = "Int12VBusPower"
		Me.Int12VBusPower.Size = New System.Drawing.Size(104, 32)
		Me.Int12VBusPower.TabIndex = 590
		Me.Int12VBusPower.Text = "Power"
		Me.Int12VBusPower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.Color.Red
		Me.Label15.Location = New System.Drawing.Point(264, 80)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(200, 32)
		Me.Label15.TabIndex = 589
		Me.Label15.Text = "12V Bus Power:"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.DateTime.BackColor = System.Drawing.Color.Transparent
		Me.DateTime.Cursor = System.Windows.Forms.Cursors.Default
		Me.DateTime.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DateTime.ForeColor = System.Drawing.Color.Yellow
		Me.DateTime.Location = New System.Drawing.Point(8, 8)
		Me.DateTime.Name = "DateTime"
		Me.DateTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DateTime.Size = New System.Drawing.Size(464, 33)
		Me.DateTime.TabIndex = 591
		Me.DateTime.Text = "Date"
		Me.DateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label21.Location = New System.Drawing.Point(0, 0)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(480, 48)
		Me.Label21.TabIndex = 598
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.Black
		Me.ClientSize = New System.Drawing.Size(1272, 981)
		Me.Controls.Add(Me._IntLoad12Config_6)
		Me.Controls.Add(Me._IntLoad12Config_5)
		Me.Controls.Add(Me._IntLoad12Config_4)
		Me.Controls.Add(Me._IntLoad12Config_3)
		Me.Controls.Add(Me._IntLoad12Config_2)
		Me.Controls.Add(Me._IntLoad12Config_1)
		Me.Controls.Add(Me._IntLoad12Config_0)
		Me.Controls.Add(Me.DateTime)
		Me.Controls.Add(Me.Label21)
		Me.Controls.Add(Me.Int12VBusPower)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me._IntLoad12_6)
		Me.Controls.Add(Me._Load_12IntI_6)
		Me.Controls.Add(Me._IntLoad12_5)
		Me.Controls.Add(Me._Load_12IntI_5)
		Me.Controls.Add(Me._IntLoad12_4)
		Me.Controls.Add(Me._Load_12IntI_4)
		Me.Controls.Add(Me._Load_12IntI_0)
		Me.Controls.Add(Me._Load_12IntI_1)
		Me.Controls.Add(Me._Load_12IntI_2)
		Me.Controls.Add(Me._Load_12IntI_3)
		Me.Controls.Add(Me._IntLoad12_0)
		Me.Controls.Add(Me._IntLoad12_1)
		Me.Controls.Add(Me._IntLoad12_2)
		Me.Controls.Add(Me._IntLoad12_3)
		Me.Controls.Add(Me.V_12Int)
		Me.Controls.Add(Me.I_12Int)
		Me.Controls.Add(Me.IntConverterB)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me._IntLoad12Switch_6)
		Me.Controls.Add(Me._IntLoad12Switch_5)
		Me.Controls.Add(Me._IntLoad12Switch_4)
		Me.Controls.Add(Me._Line20_3)
		Me.Controls.Add(Me._Line14_3)
		Me.Controls.Add(Me._Line7_3)
		Me.Controls.Add(Me._Switch12_6)
		Me.Controls.Add(Me._Line20_2)
		Me.Controls.Add(Me._Line14_2)
		Me.Controls.Add(Me._Line7_2)
		Me.Controls.Add(Me._Switch12_5)
		Me.Controls.Add(Me._Line20_1)
		Me.Controls.Add(Me._Line14_1)
		Me.Controls.Add(Me._Line7_1)
		Me.Controls.Add(Me._Switch12_4)
		Me.Controls.Add(Me.ConE)
		Me.Controls.Add(Me._Switch12_3)
		Me.Controls.Add(Me._Switch12_2)
		Me.Controls.Add(Me._Switch12_1)
		Me.Controls.Add(Me._Switch12_0)
		Me.Controls.Add(Me._IntLoad12Switch_3)
		Me.Controls.Add(Me._IntLoad12Switch_2)
		Me.Controls.Add(Me._IntLoad12Switch_1)
		Me.Controls.Add(Me._IntLoad12Switch_0)
		Me.Controls.Add(Me.Line4)
		Me.Controls.Add(Me.Line5)
		Me.Controls.Add(Me.Line6)
		Me.Controls.Add(Me._Line7_0)
		Me.Controls.Add(Me.Line10)
		Me.Controls.Add(Me.Line11)
		Me.Controls.Add(Me.Line12)
		Me.Controls.Add(Me._Line14_0)
		Me.Controls.Add(Me.Line17)
		Me.Controls.Add(Me.Line18)
		Me.Controls.Add(Me.Line19)
		Me.Controls.Add(Me._Line20_0)
		Me.Controls.Add(Me.Line1)
		Me.Controls.Add(Me.Line2)
		Me.Controls.Add(Me.Line3)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Menu = Me.MainMenu1
		Me.Name = "PMACS12Vintload"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "PMACS 12V Internal Loads"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me._IntLoad12Config_6.ResumeLayout(False)
		Me._IntLoad12Config_5.ResumeLayout(False)
		Me._IntLoad12Config_4.ResumeLayout(False)
		Me._IntLoad12_6.ResumeLayout(False)
		Me._IntLoad12_5.ResumeLayout(False)
		Me._IntLoad12_4.ResumeLayout(False)
		Me._IntLoad12Config_3.ResumeLayout(False)
		Me._IntLoad12Config_2.ResumeLayout(False)
		Me._IntLoad12Config_1.ResumeLayout(False)
		Me._IntLoad12Config_0.ResumeLayout(False)
		Me._IntLoad12_0.ResumeLayout(False)
		Me._IntLoad12_1.ResumeLayout(False)
		Me._IntLoad12_2.ResumeLayout(False)
		Me._IntLoad12_3.ResumeLayout(False)
		Me.IntConverterB.ResumeLayout(False)
		CType(Me.I12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Int12ILimit, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Int12V, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12Close, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12Config, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12ILimit, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12Send, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12Switch, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12SwitchClose, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12SwitchOpen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12V, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LabelIntLoad12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Line14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Line20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Line7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LoadID12Int, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Load_12IntI, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Switch12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.V48, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
