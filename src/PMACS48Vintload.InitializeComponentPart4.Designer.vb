Partial Class PMACS48Vintload
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'IntConverterA
        '
        Me.IntConverterA.Size = New System.Drawing.Size(73, 65)
        Me.IntConverterA.TabIndex = 0
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Transparent
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.Location = New System.Drawing.Point(16, 16)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(41, 33)
        Me.Shape1.TabIndex = 0
        '
        '_IntLoad48Switch_6
        '
        Me._IntLoad48Switch_6.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_6.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad48Switch.SetIndex(Me._IntLoad48Switch_6, CType(6, Short))
        Me._IntLoad48Switch_6.Location = New System.Drawing.Point(544, 472)
        Me._IntLoad48Switch_6.Name = "_IntLoad48Switch_6"
        Me._IntLoad48Switch_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_6.Size = New System.Drawing.Size(193, 17)
        Me._IntLoad48Switch_6.TabIndex = 133
        Me._IntLoad48Switch_6.Text = "Load 16 48V Switch"
        '
        'Line26
        '
        Me.Line26.BackColor = System.Drawing.Color.Red
        Me.Line26.Location = New System.Drawing.Point(608, 504)
        Me.Line26.Name = "Line26"
        Me.Line26.Size = New System.Drawing.Size(168, 1)
        Me.Line26.TabIndex = 148
        '
        'Line25
        '
        Me.Line25.BackColor = System.Drawing.Color.Red
        Me.Line25.Location = New System.Drawing.Point(496, 504)
        Me.Line25.Name = "Line25"
        Me.Line25.Size = New System.Drawing.Size(96, 1)
        Me.Line25.TabIndex = 149
        '
        'Line24
        '
        Me.Line24.BackColor = System.Drawing.Color.Red
        Me.Line24.Location = New System.Drawing.Point(392, 504)
        Me.Line24.Name = "Line24"
        Me.Line24.Size = New System.Drawing.Size(48, 1)
        Me.Line24.TabIndex = 150
        '
        '_Switch48_6
        '
        Me._Switch48_6.BackColor = System.Drawing.Color.Red
        Me._Switch48_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(Me._Switch48_6, CType(6, Short))
        Me._Switch48_6.Location = New System.Drawing.Point(592, 496)
        Me._Switch48_6.Name = "_Switch48_6"
        Me._Switch48_6.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_6.TabIndex = 151
        '
        'Line23
        '
        Me.Line23.BackColor = System.Drawing.Color.Red
        Me.Line23.Location = New System.Drawing.Point(0, 0)
        Me.Line23.Name = "Line23"
        Me.Line23.Size = New System.Drawing.Size(48, 1)
        Me.Line23.TabIndex = 152
        '
        'ConD
        '
        Me.ConD.BackColor = System.Drawing.Color.Transparent
        Me.ConD.Cursor = System.Windows.Forms.Cursors.Default
        Me.ConD.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConD.ForeColor = System.Drawing.Color.White
        Me.ConD.Location = New System.Drawing.Point(8, 208)
        Me.ConD.Name = "ConD"
        Me.ConD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ConD.Size = New System.Drawing.Size(272, 25)
        Me.ConD.TabIndex = 93
        Me.ConD.Text = "400-48V Converter (Internal)"
        '
        '_Switch48_5
        '
        Me._Switch48_5.BackColor = System.Drawing.Color.Red
        Me._Switch48_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(Me._Switch48_5, CType(5, Short))
        Me._Switch48_5.Location = New System.Drawing.Point(592, 440)
        Me._Switch48_5.Name = "_Switch48_5"
        Me._Switch48_5.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_5.TabIndex = 153
        '
        '_Switch48_4
        '
        Me._Switch48_4.BackColor = System.Drawing.Color.Red
        Me._Switch48_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(Me._Switch48_4, CType(4, Short))
        Me._Switch48_4.Location = New System.Drawing.Point(592, 384)
        Me._Switch48_4.Name = "_Switch48_4"
        Me._Switch48_4.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_4.TabIndex = 154
        '
        '_Switch48_3
        '
        Me._Switch48_3.BackColor = System.Drawing.Color.Red
        Me._Switch48_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(Me._Switch48_3, CType(3, Short))
        Me._Switch48_3.Location = New System.Drawing.Point(592, 328)
        Me._Switch48_3.Name = "_Switch48_3"
        Me._Switch48_3.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_3.TabIndex = 155
        '
        '_Switch48_2
        '
        Me._Switch48_2.BackColor = System.Drawing.Color.Red
        Me._Switch48_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(Me._Switch48_2, CType(2, Short))
        Me._Switch48_2.Location = New System.Drawing.Point(592, 272)
        Me._Switch48_2.Name = "_Switch48_2"
        Me._Switch48_2.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_2.TabIndex = 156
        '
        '_Switch48_1
        '
        Me._Switch48_1.BackColor = System.Drawing.Color.Red
        Me._Switch48_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(Me._Switch48_1, CType(1, Short))
        Me._Switch48_1.Location = New System.Drawing.Point(592, 216)
        Me._Switch48_1.Name = "_Switch48_1"
        Me._Switch48_1.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_1.TabIndex = 157
        '
        '_IntLoad48Switch_5
        '
        Me._IntLoad48Switch_5.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_5.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad48Switch.SetIndex(Me._IntLoad48Switch_5, CType(5, Short))
        Me._IntLoad48Switch_5.Location = New System.Drawing.Point(544, 416)
        Me._IntLoad48Switch_5.Name = "_IntLoad48Switch_5"
        Me._IntLoad48Switch_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_5.Size = New System.Drawing.Size(193, 17)
        Me._IntLoad48Switch_5.TabIndex = 68
        Me._IntLoad48Switch_5.Text = "Load 15 48V Switch"
        '
        '_IntLoad48Switch_4
        '
        Me._IntLoad48Switch_4.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_4.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad48Switch.SetIndex(Me._IntLoad48Switch_4, CType(4, Short))
        Me._IntLoad48Switch_4.Location = New System.Drawing.Point(544, 360)
        Me._IntLoad48Switch_4.Name = "_IntLoad48Switch_4"
        Me._IntLoad48Switch_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_4.Size = New System.Drawing.Size(201, 17)
        Me._IntLoad48Switch_4.TabIndex = 67
        Me._IntLoad48Switch_4.Text = "Load 14 48V Switch"
        '
        '_IntLoad48Switch_3
        '
        Me._IntLoad48Switch_3.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_3.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad48Switch.SetIndex(Me._IntLoad48Switch_3, CType(3, Short))
        Me._IntLoad48Switch_3.Location = New System.Drawing.Point(544, 304)
        Me._IntLoad48Switch_3.Name = "_IntLoad48Switch_3"
        Me._IntLoad48Switch_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_3.Size = New System.Drawing.Size(185, 17)
        Me._IntLoad48Switch_3.TabIndex = 66
        Me._IntLoad48Switch_3.Text = "Load 13 48V Switch"
        '
        '_IntLoad48Switch_2
        '
        Me._IntLoad48Switch_2.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_2.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad48Switch.SetIndex(Me._IntLoad48Switch_2, CType(2, Short))
        Me._IntLoad48Switch_2.Location = New System.Drawing.Point(544, 248)
        Me._IntLoad48Switch_2.Name = "_IntLoad48Switch_2"
        Me._IntLoad48Switch_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_2.Size = New System.Drawing.Size(193, 17)
        Me._IntLoad48Switch_2.TabIndex = 65
        Me._IntLoad48Switch_2.Text = "Load 12 48V Switch"
        '
        '_IntLoad48Switch_1
        '
        Me._IntLoad48Switch_1.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_1.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad48Switch.SetIndex(Me._IntLoad48Switch_1, CType(1, Short))
        Me._IntLoad48Switch_1.Location = New System.Drawing.Point(544, 192)
        Me._IntLoad48Switch_1.Name = "_IntLoad48Switch_1"
        Me._IntLoad48Switch_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_1.Size = New System.Drawing.Size(201, 17)
        Me._IntLoad48Switch_1.TabIndex = 64
        Me._IntLoad48Switch_1.Text = "Load 11 48V Switch"
        '
        '_Switch48_0
        '
        Me._Switch48_0.BackColor = System.Drawing.Color.Red
        Me._Switch48_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(Me._Switch48_0, CType(0, Short))
        Me._Switch48_0.Location = New System.Drawing.Point(592, 160)
        Me._Switch48_0.Name = "_Switch48_0"
        Me._Switch48_0.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_0.TabIndex = 158
        '
        '_IntLoad48Switch_0
        '
        Me._IntLoad48Switch_0.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_0.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad48Switch.SetIndex(Me._IntLoad48Switch_0, CType(0, Short))
        Me._IntLoad48Switch_0.Location = New System.Drawing.Point(544, 136)
        Me._IntLoad48Switch_0.Name = "_IntLoad48Switch_0"
        Me._IntLoad48Switch_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_0.Size = New System.Drawing.Size(193, 17)
        Me._IntLoad48Switch_0.TabIndex = 63
        Me._IntLoad48Switch_0.Text = "Load 10 48V Switch"
        '
        'Line22
        '
        Me.Line22.BackColor = System.Drawing.Color.Red
        Me.Line22.Location = New System.Drawing.Point(608, 448)
        Me.Line22.Name = "Line22"
        Me.Line22.Size = New System.Drawing.Size(168, 1)
        Me.Line22.TabIndex = 159
        '
        'Line21
        '
        Me.Line21.BackColor = System.Drawing.Color.Red
        Me.Line21.Location = New System.Drawing.Point(608, 392)
        Me.Line21.Name = "Line21"
        Me.Line21.Size = New System.Drawing.Size(168, 1)
        Me.Line21.TabIndex = 160
        '
        'Line20
        '
        Me.Line20.BackColor = System.Drawing.Color.Red
        Me.Line20.Location = New System.Drawing.Point(608, 336)
        Me.Line20.Name = "Line20"
        Me.Line20.Size = New System.Drawing.Size(168, 1)
        Me.Line20.TabIndex = 161
        '
        'Line19
        '
        Me.Line19.BackColor = System.Drawing.Color.Red
        Me.Line19.Location = New System.Drawing.Point(608, 280)
        Me.Line19.Name = "Line19"
        Me.Line19.Size = New System.Drawing.Size(168, 1)
        Me.Line19.TabIndex = 162
        '
        'Line18
        '
        Me.Line18.BackColor = System.Drawing.Color.Red
        Me.Line18.Location = New System.Drawing.Point(608, 224)
        Me.Line18.Name = "Line18"
        Me.Line18.Size = New System.Drawing.Size(168, 1)
        Me.Line18.TabIndex = 163
        '
        'Line17
        '
        Me.Line17.BackColor = System.Drawing.Color.Red
        Me.Line17.Location = New System.Drawing.Point(608, 168)
        Me.Line17.Name = "Line17"
        Me.Line17.Size = New System.Drawing.Size(168, 1)
        Me.Line17.TabIndex = 164
        '
        'Line16
        '
        Me.Line16.BackColor = System.Drawing.Color.Red
        Me.Line16.Location = New System.Drawing.Point(392, 448)
        Me.Line16.Name = "Line16"
        Me.Line16.Size = New System.Drawing.Size(48, 1)
        Me.Line16.TabIndex = 165
        '
        'Line15
        '
        Me.Line15.BackColor = System.Drawing.Color.Red
        Me.Line15.Location = New System.Drawing.Point(392, 392)
        Me.Line15.Name = "Line15"
        Me.Line15.Size = New System.Drawing.Size(48, 1)
        Me.Line15.TabIndex = 166
        '
        'Line14
        '
        Me.Line14.BackColor = System.Drawing.Color.Red
        Me.Line14.Location = New System.Drawing.Point(392, 336)
        Me.Line14.Name = "Line14"
        Me.Line14.Size = New System.Drawing.Size(48, 1)
        Me.Line14.TabIndex = 167
        '
        'Line13
        '
        Me.Line13.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line13.Location = New System.Drawing.Point(0, 0)
        Me.Line13.Name = "Line13"
        Me.Line13.Size = New System.Drawing.Size(48, 1)
        Me.Line13.TabIndex = 168
        '
        'Line12
        '
        Me.Line12.BackColor = System.Drawing.Color.Red
        Me.Line12.Location = New System.Drawing.Point(392, 280)
        Me.Line12.Name = "Line12"
        Me.Line12.Size = New System.Drawing.Size(48, 1)
        Me.Line12.TabIndex = 169
        '
        'Line11
        '
        Me.Line11.BackColor = System.Drawing.Color.Red
        Me.Line11.Location = New System.Drawing.Point(392, 224)
        Me.Line11.Name = "Line11"
        Me.Line11.Size = New System.Drawing.Size(48, 1)
        Me.Line11.TabIndex = 170
        '
        'Line10
        '
        Me.Line10.BackColor = System.Drawing.Color.Red
        Me.Line10.Location = New System.Drawing.Point(392, 168)
        Me.Line10.Name = "Line10"
        Me.Line10.Size = New System.Drawing.Size(1, 336)
        Me.Line10.TabIndex = 171
        '
        'Line9
        '
        Me.Line9.BackColor = System.Drawing.Color.Red
        Me.Line9.Location = New System.Drawing.Point(496, 448)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(96, 1)
        Me.Line9.TabIndex = 172
        '
        'Line8
        '
        Me.Line8.BackColor = System.Drawing.Color.Red
        Me.Line8.Location = New System.Drawing.Point(496, 392)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(96, 1)
        Me.Line8.TabIndex = 173
        '
        'Line7
        '
        Me.Line7.BackColor = System.Drawing.Color.Red
        Me.Line7.Location = New System.Drawing.Point(496, 336)
        Me.Line7.Name = "Line7"
        Me.Line7.Size = New System.Drawing.Size(96, 1)
        Me.Line7.TabIndex = 174
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.Color.Red
        Me.Line6.Location = New System.Drawing.Point(496, 280)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(96, 1)
        Me.Line6.TabIndex = 175
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.Color.Red
        Me.Line5.Location = New System.Drawing.Point(496, 224)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(96, 1)
        Me.Line5.TabIndex = 176
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.Color.Red
        Me.Line4.Location = New System.Drawing.Point(496, 168)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(96, 1)
        Me.Line4.TabIndex = 177
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.Color.Red
        Me.Line3.Location = New System.Drawing.Point(312, 168)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(128, 1)
        Me.Line3.TabIndex = 178
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.Red
        Me.Line2.Location = New System.Drawing.Point(192, 144)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 24)
        Me.Line2.TabIndex = 179
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.Red
        Me.Line1.Location = New System.Drawing.Point(120, 168)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(136, 1)
        Me.Line1.TabIndex = 180
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelp, Me.mnuReload, Me.mnuDefault})
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 0
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAbout})
        Me.mnuHelp.Text = "Help"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 0
        Me.mnuAbout.Text = "About"
        '
        'mnuReload
        '
        Me.mnuReload.Index = 1
        Me.mnuReload.Text = "Reload"
        '
        'mnuDefault
        '
        Me.mnuDefault.Index = 2
        Me.mnuDefault.Text = "Default"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(552, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(392, 64)
        Me.Label2.TabIndex = 181
        Me.Label2.Text = "48V Internal Loads"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(256, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(200, 32)
        Me.Label15.TabIndex = 587
        Me.Label15.Text = "48V Bus Power:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Int48VBusPower
        '
        Me.Int48VBusPower.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int48VBusPower.ForeColor = System.Drawing.Color.Red
        Me.Int48VBusPower.Location = New System.Drawing.Point(456, 96)
        Me.Int48VBusPower.Name = "Int48VBusPower"
        Me.Int48VBusPower.Size = New System.Drawing.Size(104, 32)
        Me.Int48VBusPower.TabIndex = 588
        Me.Int48VBusPower.Text = "Power"
        Me.Int48VBusPower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTime
        '
        Me.DateTime.BackColor = System.Drawing.Color.Transparent
        Me.DateTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.DateTime.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime.ForeColor = System.Drawing.Color.Yellow
        Me.DateTime.Location = New System.Drawing.Point(8, 8)
        Me.DateTime.Name = "DateTime"
        Me.DateTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTime.Size = New System.Drawing.Size(464, 32)
        Me.DateTime.TabIndex = 589
        Me.DateTime.Text = "Date"
        Me.DateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(480, 48)
        Me.Label21.TabIndex = 598
        '
        'PMACS48Vintload
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1284, 981)
        Me.Controls.Add(Me._IntLoad48Config_5)
        Me.Controls.Add(Me._IntLoad48Config_6)
        Me.Controls.Add(Me._IntLoad48Config_4)
        Me.Controls.Add(Me._IntLoad48Config_3)
        Me.Controls.Add(Me._IntLoad48Config_2)
        Me.Controls.Add(Me._IntLoad48Config_1)
        Me.Controls.Add(Me._IntLoad48Config_0)
        Me.Controls.Add(Me.DateTime)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Int48VBusPower)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me._IntLoad48_6)
        Me.Controls.Add(Me._Load_48IntI_6)
        Me.Controls.Add(Me._Load_48IntI_5)
        Me.Controls.Add(Me._Load_48IntI_4)
        Me.Controls.Add(Me._Load_48IntI_3)
        Me.Controls.Add(Me._Load_48IntI_2)
        Me.Controls.Add(Me._Load_48IntI_1)
        Me.Controls.Add(Me._Load_48IntI_0)
        Me.Controls.Add(Me.I_48Int)
        Me.Controls.Add(Me.V_48Int)
        Me.Controls.Add(Me._IntLoad48_5)
        Me.Controls.Add(Me._IntLoad48_4)
        Me.Controls.Add(Me._IntLoad48_3)
        Me.Controls.Add(Me._IntLoad48_2)
        Me.Controls.Add(Me._IntLoad48_1)
        Me.Controls.Add(Me._IntLoad48_0)
        Me.Controls.Add(Me.IntConverterA)
        Me.Controls.Add(Me._IntLoad48Switch_6)
        Me.Controls.Add(Me.Line26)
        Me.Controls.Add(Me.Line25)
        Me.Controls.Add(Me.Line24)
        Me.Controls.Add(Me._Switch48_6)
        Me.Controls.Add(Me.Line23)
        Me.Controls.Add(Me.ConD)
        Me.Controls.Add(Me._Switch48_5)
        Me.Controls.Add(Me._Switch48_4)
        Me.Controls.Add(Me._Switch48_3)
        Me.Controls.Add(Me._Switch48_2)
        Me.Controls.Add(Me._Switch48_1)
        Me.Controls.Add(Me._IntLoad48Switch_5)
        Me.Controls.Add(Me._IntLoad48Switch_4)
        Me.Controls.Add(Me._IntLoad48Switch_3)
        Me.Controls.Add(Me._IntLoad48Switch_2)
        Me.Controls.Add(Me._IntLoad48Switch_1)
        Me.Controls.Add(Me._Switch48_0)
        Me.Controls.Add(Me._IntLoad48Switch_0)
        Me.Controls.Add(Me.Line22)
        Me.Controls.Add(Me.Line21)
        Me.Controls.Add(Me.Line20)
        Me.Controls.Add(Me.Line19)
        Me.Controls.Add(Me.Line18)
        Me.Controls.Add(Me.Line17)
        Me.Controls.Add(Me.Line16)
        Me.Controls.Add(Me.Line15)
        Me.Controls.Add(Me.Line14)
        Me.Controls.Add(Me.Line13)
        Me.Controls.Add(Me.Line12)
        Me.Controls.Add(Me.Line11)
        Me.Controls.Add(Me.Line10)
        Me.Controls.Add(Me.Line9)
        Me.Controls.Add(Me.Line8)
        Me.Controls.Add(Me.Line7)
        Me.Controls.Add(Me.Line6)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Line1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Menu = Me.MainMenu1
        Me.Name = "PMACS48Vintload"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "PMACS 48V Internal Loads"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me._IntLoad48Config_0.ResumeLayout(False)
        Me._IntLoad48Config_1.ResumeLayout(False)
        Me._IntLoad48Config_3.ResumeLayout(False)
        Me._IntLoad48Config_4.ResumeLayout(False)
        Me._IntLoad48Config_5.ResumeLayout(False)
        Me._IntLoad48Config_6.ResumeLayout(False)
        Me._IntLoad48_6.ResumeLayout(False)
        Me._IntLoad48Config_2.ResumeLayout(False)
        Me._IntLoad48_5.ResumeLayout(False)
        Me._IntLoad48_4.ResumeLayout(False)
        Me._IntLoad48_3.ResumeLayout(False)
        Me._IntLoad48_2.ResumeLayout(False)
        Me._IntLoad48_1.ResumeLayout(False)
        Me._IntLoad48_0.ResumeLayout(False)
        Me.IntConverterA.ResumeLayout(False)
        CType(Me.I48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Int48ILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Int48V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Int48VSwitchConfirm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48Close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48Config, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48ILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48Send, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48Switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48SwitchClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48SwitchOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48VSwitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelIntLoad48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadID48Int, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Load_48IntI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Switch48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SwitchClose48Int, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SwitchOpen48Int, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
