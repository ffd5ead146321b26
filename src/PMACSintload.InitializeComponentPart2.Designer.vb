Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports System.Math
Imports System.Web.Mail
Imports System.Configuration
Imports System.Runtime.Serialization.Formatters.Binary
Partial Friend Class PMACSintload
    Inherits System.Windows.Forms.Form
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me._IntLoad5SwitchClose_0.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad5SwitchClose_0.TabIndex = 181
        Me._IntLoad5SwitchClose_0.TabStop = True
        Me._IntLoad5SwitchClose_0.Text = "Switch Close"
        Me._IntLoad5SwitchOpen_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad5SwitchOpen_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5SwitchOpen_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5SwitchOpen_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5SwitchOpen.SetIndex(Me._IntLoad5SwitchOpen_0, CType(0, Short))
        Me._IntLoad5SwitchOpen_0.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad5SwitchOpen_0.Name = "_IntLoad5SwitchOpen_0"
        Me._IntLoad5SwitchOpen_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5SwitchOpen_0.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad5SwitchOpen_0.TabIndex = 180
        Me._IntLoad5SwitchOpen_0.TabStop = True
        Me._IntLoad5SwitchOpen_0.Text = "Switch Open"
        Me._Label1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
        Me._Label1_13.Location = New System.Drawing.Point(64, 32)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.Size = New System.Drawing.Size(161, 17)
        Me._Label1_13.TabIndex = 188
        Me._Label1_13.Text = "Load ID/Description"
        Me._I5_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._I5_0.Font = New System.Drawing.Font("Arial", 9.75!, CType(CType(0, System.Drawing.FontStyle), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I5.SetIndex(Me._I5_0, CType(0, Short))
        Me._I5_0.Location = New System.Drawing.Point(328, 64)
        Me._I5_0.Name = "_I5_0"
        Me._I5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I5_0.Size = New System.Drawing.Size(25, 25)
        Me._I5_0.TabIndex = 187
        Me._I5_0.Text = "A"
        Me._IntLoad5ILimit_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad5ILimit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5ILimit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5ILimit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5ILimit.SetIndex(Me._IntLoad5ILimit_0, CType(0, Short))
        Me._IntLoad5ILimit_0.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad5ILimit_0.Name = "_IntLoad5ILimit_0"
        Me._IntLoad5ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5ILimit_0.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad5ILimit_0.TabIndex = 186
        Me._IntLoad5ILimit_0.Text = "Current Limit"
        Me._Load_48IntI_2.AcceptsReturn = True
        Me._Load_48IntI_2.AutoSize = False
        Me._Load_48IntI_2.BackColor = System.Drawing.SystemColors.Window
        Me._Load_48IntI_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48IntI_2.Font = New System.Drawing.Font("Arial", 13.5!, CType(CType(0, System.Drawing.FontStyle), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48IntI_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_48IntI.SetIndex(Me._Load_48IntI_2, CType(2, Short))
        Me._Load_48IntI_2.Location = New System.Drawing.Point(96, 104)
        Me._Load_48IntI_2.MaxLength = 0
        Me._Load_48IntI_2.Name = "_Load_48IntI_2"
        Me._Load_48IntI_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48IntI_2.Size = New System.Drawing.Size(73, 33)
        Me._Load_48IntI_2.TabIndex = 219
        Me._Load_48IntI_2.Text = "I"
        Me._Load_48IntI_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._IntLoad48_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._IntLoad48_2.Controls.Add(Me._LabelIntLoad48_2)
        Me._IntLoad48_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48_2.Font = New System.Drawing.Font("Arial", 8.0!, CType(CType(0, System.Drawing.FontStyle), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48.SetIndex(Me._IntLoad48_2, CType(2, Short))
        Me._IntLoad48_2.Location = New System.Drawing.Point(347, 96)
        Me._IntLoad48_2.Name = "_IntLoad48_2"
        Me._IntLoad48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48_2.Size = New System.Drawing.Size(209, 49)
        Me._IntLoad48_2.TabIndex = 217
        Me._IntLoad48_2.Text = "Load 3"
        Me._LabelIntLoad48_2.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad48_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad48_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad48_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_2, CType(2, Short))
        Me._LabelIntLoad48_2.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad48_2.Name = "_LabelIntLoad48_2"
        Me._LabelIntLoad48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad48_2.Size = New System.Drawing.Size(209, 49)
        Me._LabelIntLoad48_2.TabIndex = 218
        Me._LabelIntLoad48_2.Text = "Load 12"
        Me._LabelIntLoad48_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad5_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._IntLoad5_0.Controls.Add(Me._LabelIntLoad5_0)
        Me._IntLoad5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5_0.Font = New System.Drawing.Font("Arial", 8.0!, CType(CType(0, System.Drawing.FontStyle), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5.SetIndex(Me._IntLoad5_0, CType(0, Short))
        Me._IntLoad5_0.Location = New System.Drawing.Point(347, 40)
        Me._IntLoad5_0.Name = "_IntLoad5_0"
        Me._IntLoad5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5_0.Size = New System.Drawing.Size(209, 49)
        Me._IntLoad5_0.TabIndex = 175
        Me._IntLoad5_0.Text = "Load 11"
        Me._LabelIntLoad5_0.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad5_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad5_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad5.SetIndex(Me._LabelIntLoad5_0, CType(0, Short))
        Me._LabelIntLoad5_0.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad5_0.Name = "_LabelIntLoad5_0"
        Me._LabelIntLoad5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad5_0.Size = New System.Drawing.Size(209, 49)
        Me._LabelIntLoad5_0.TabIndex = 176
        Me._LabelIntLoad5_0.Text = "Load 1"
        Me._LabelIntLoad5_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Load_5IntI_0.AcceptsReturn = True
        Me._Load_5IntI_0.AutoSize = False
        Me._Load_5IntI_0.BackColor = System.Drawing.SystemColors.Window
        Me._Load_5IntI_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_5IntI_0.Font = New System.Drawing.Font("Arial", 13.5!, CType(CType(0, System.Drawing.FontStyle), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_5IntI_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_5IntI.SetIndex(Me._Load_5IntI_0, CType(0, Short))
        Me._Load_5IntI_0.Location = New System.Drawing.Point(96, 48)
        Me._Load_5IntI_0.MaxLength = 0
        Me._Load_5IntI_0.Name = "_Load_5IntI_0"
        Me._Load_5IntI_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_5IntI_0.Size = New System.Drawing.Size(73, 35)
        Me._Load_5IntI_0.TabIndex = 174
        Me._Load_5IntI_0.Text = "I"
        Me._Load_5IntI_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._vBus_4.BackColor = System.Drawing.Color.MediumBlue
        Me._vBus_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._vBus_4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._vBus_4.ForeColor = System.Drawing.Color.Red
        Me.vBus.SetIndex(Me._vBus_4, CType(4, Short))
        Me._vBus_4.Location = New System.Drawing.Point(16, 88)
        Me._vBus_4.Name = "_vBus_4"
        Me._vBus_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._vBus_4.Size = New System.Drawing.Size(57, 25)
        Me._vBus_4.TabIndex = 221
        Me._vBus_4.Text = "48 V"
        Me._Line6_1.BackColor = System.Drawing.Color.Red
        Me.Line6.SetIndex(Me._Line6_1, CType(1, Short))
        Me._Line6_1.Location = New System.Drawing.Point(168, 120)
        Me._Line6_1.Name = "_Line6_1"
        Me._Line6_1.Size = New System.Drawing.Size(80, 1)
        Me._Line6_1.TabIndex = 223
        Me._Line12_1.BackColor = System.Drawing.Color.Red
        Me.Line12.SetIndex(Me._Line12_1, CType(1, Short))
        Me._Line12_1.Location = New System.Drawing.Point(56, 120)
        Me._Line12_1.Name = "_Line12_1"
        Me._Line12_1.Size = New System.Drawing.Size(40, 1)
        Me._Line12_1.TabIndex = 224
        Me._Line19_1.BackColor = System.Drawing.Color.Red
        Me.Line19.SetIndex(Me._Line19_1, CType(1, Short))
        Me._Line19_1.Location = New System.Drawing.Point(264, 120)
        Me._Line19_1.Name = "_Line19_1"
        Me._Line19_1.Size = New System.Drawing.Size(88, 1)
        Me._Line19_1.TabIndex = 225
        Me._IntLoad48Switch_2.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_2.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad48Switch.SetIndex(Me._IntLoad48Switch_2, CType(2, Short))
        Me._IntLoad48Switch_2.Location = New System.Drawing.Point(160, 80)
        Me._IntLoad48Switch_2.Name = "_IntLoad48Switch_2"
        Me._IntLoad48Switch_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_2.Size = New System.Drawing.Size(192, 25)
        Me._IntLoad48Switch_2.TabIndex = 220
        Me._IntLoad48Switch_2.Text = "Load 12  48V Switch"
        Me._Switch48_2.BackColor = System.Drawing.Color.Red
        Me._Switch48_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(Me._Switch48_2, CType(2, Short))
        Me._Switch48_2.Location = New System.Drawing.Point(248, 112)
        Me._Switch48_2.Name = "_Switch48_2"
        Me._Switch48_2.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_2.TabIndex = 226
        Me._vBus_3.BackColor = System.Drawing.Color.MediumBlue
        Me._vBus_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._vBus_3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._vBus_3.ForeColor = System.Drawing.Color.Red
        Me.vBus.SetIndex(Me._vBus_3, CType(3, Short))
        Me._vBus_3.Location = New System.Drawing.Point(24, 32)
        Me._vBus_3.Name = "_vBus_3"
        Me._vBus_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._vBus_3.Size = New System.Drawing.Size(56, 25)
        Me._vBus_3.TabIndex = 178
        Me._vBus_3.Text = "5 V"
        Me.Line13.BackColor = System.Drawing.Color.Red
        Me.Line13.Location = New System.Drawing.Point(56, 64)
        Me.Line13.Name = "Line13"
        Me.Line13.Size = New System.Drawing.Size(40, 1)
        Me.Line13.TabIndex = 227
        Me._Line17_2.BackColor = System.Drawing.Color.Red
        Me.Line17.SetIndex(Me._Line17_2, CType(2, Short))
        Me._Line17_2.Location = New System.Drawing.Point(264, 64)
        Me._Line17_2.Name = "_Line17_2"
        Me._Line17_2.Size = New System.Drawing.Size(88, 1)
        Me._Line17_2.TabIndex = 228
        Me._Line4_2.BackColor = System.Drawing.Color.Red
        Me.Line4.SetIndex(Me._Line4_2, CType(2, Short))
        Me._Line4_2.Location = New System.Drawing.Point(168, 64)
        Me._Line4_2.Name = "_Line4_2"
        Me._Line4_2.Size = New System.Drawing.Size(80, 1)
        Me._Line4_2.TabIndex = 229
        Me._IntLoad5Switch_0.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad5Switch_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5Switch_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5Switch_0.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad5Switch.SetIndex(Me._IntLoad5Switch_0, CType(0, Short))
        Me._IntLoad5Switch_0.Location = New System.Drawing.Point(168, 24)
        Me._IntLoad5Switch_0.Name = "_IntLoad5Switch_0"
        Me._IntLoad5Switch_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5Switch_0.Size = New System.Drawing.Size(185, 25)
        Me._IntLoad5Switch_0.TabIndex = 177
        Me._IntLoad5Switch_0.Text = "Load 1  5V Switch"
        Me._Switch5_0.BackColor = System.Drawing.Color.Red
        Me._Switch5_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch5_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch5.SetIndex(Me._Switch5_0, CType(0, Short))
        Me._Switch5_0.Location = New System.Drawing.Point(248, 56)
        Me._Switch5_0.Name = "_Switch5_0"
        Me._Switch5_0.Size = New System.Drawing.Size(17, 17)
        Me._Switch5_0.TabIndex = 230
        Me.ObservControlSubsys.BackColor = System.Drawing.Color.MediumBlue
        Me.ObservControlSubsys.Controls.Add(Me._IntLoad5Config_1)
        Me.ObservControlSubsys.Controls.Add(Me._IntLoad5_1)
        Me.ObservControlSubsys.Controls.Add(Me._Load_5IntI_1)
        Me.ObservControlSubsys.Controls.Add(Me._vBus_2)
        Me.ObservControlSubsys.Controls.Add(Me._Line18_2)
        Me.ObservControlSubsys.Controls.Add(Me._Line11_2)
        Me.ObservControlSubsys.Controls.Add(Me._Line5_2)
        Me.ObservControlSubsys.Controls.Add(Me._IntLoad5Switch_1)
        Me.ObservControlSubsys.Controls.Add(Me._Switch5_1)
        Me.ObservControlSubsys.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObservControlSubsys.ForeColor = System.Drawing.Color.Yellow
        Me.ObservControlSubsys.Location = New System.Drawing.Point(8, 664)
        Me.ObservControlSubsys.Name = "ObservControlSubsys"
        Me.ObservControlSubsys.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ObservControlSubsys.Size = New System.Drawing.Size(609, 297)
        Me.ObservControlSubsys.TabIndex = 157
        Me.ObservControlSubsys.TabStop = False
        Me.ObservControlSubsys.Text = "Observatory Control Subsystem"
        Me._IntLoad5Config_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5SwitchOpen_1)
        Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5SwitchClose_1)
        Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5Send_1)
        Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5Close_1)
        Me._IntLoad5Config_1.Controls.Add(Me._Int5ILimit_1)
        Me._IntLoad5Config_1.Controls.Add(Me._LoadID5Int_1)
        Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5ILimit_1)
        Me._IntLoad5Config_1.Controls.Add(Me._I5_1)
        Me._IntLoad5Config_1.Controls.Add(Me._Label1_12)
        Me._IntLoad5Config_1.Font = New System.Drawing.Font("Arial", 13.5!, CType(CType(0, System.Drawing.FontStyle), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5Config_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5Config.SetIndex(Me._IntLoad5Config_1, CType(1, Short))
        Me._IntLoad5Config_1.Location = New System.Drawing.Point(40, 112)
        Me._IntLoad5Config_1.Name = "_IntLoad5Config_1"
        Me._IntLoad5Config_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5Config_1.Size = New System.Drawing.Size(505, 169)
        Me._IntLoad5Config_1.TabIndex = 163
        Me._IntLoad5Config_1.TabStop = False
        Me._IntLoad5Config_1.Text = "Internal Load 2 Configuration"
        Me._IntLoad5Config_1.Visible = False
        Me._IntLoad5SwitchOpen_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad5SwitchOpen_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5SwitchOpen_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5SwitchOpen_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5SwitchOpen.SetIndex(Me._IntLoad5SwitchOpen_1, CType(1, Short))
        Me._IntLoad5SwitchOpen_1.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad5SwitchOpen_1.Name = "_IntLoad5SwitchOpen_1"
        Me._IntLoad5SwitchOpen_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5SwitchOpen_1.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad5SwitchOpen_1.TabIndex = 169
        Me._IntLoad5SwitchOpen_1.TabStop = True
        Me._IntLoad5SwitchOpen_1.Text = "Switch Open"
        Me._IntLoad5SwitchClose_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad5SwitchClose_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5SwitchClose_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5SwitchClose_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5SwitchClose.SetIndex(Me._IntLoad5SwitchClose_1, CType(1, Short))
        Me._IntLoad5SwitchClose_1.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad5SwitchClose_1.Name = "_IntLoad5SwitchClose_1"
        Me._IntLoad5SwitchClose_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5SwitchClose_1.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad5SwitchClose_1.TabIndex = 168
        Me._IntLoad5SwitchClose_1.TabStop = True
        Me._IntLoad5SwitchClose_1.Text = "Switch Close"
        Me._IntLoad5Send_1.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad5Send_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5Send_1.Font = New System.Drawing.Font("Arial", 8.0!, CType(CType(0, System.Drawing.FontStyle), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5Send_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5Send.SetIndex(Me._IntLoad5Send_1, CType(1, Short))
        Me._IntLoad5Send_1.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad5Send_1.Name = "_IntLoad5Send_1"
        Me._IntLoad5Send_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5Send_1.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad5Send_1.TabIndex = 167
        Me._IntLoad5Send_1.Text = "Send"
        Me._IntLoad5Close_1.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad5Close_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5Close_1.Font = New System.Drawing.Font("Arial", 8.0!, CType(CType(0, System.Drawing.FontStyle), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5Close_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5Close.SetIndex(Me._IntLoad5Close_1, CType(1, Short))
        Me._IntLoad5Close_1.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad5Close_1.Name = "_IntLoad5Close_1"
        Me._IntLoad5Close_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5Close_1.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad5Close_1.TabIndex = 166
        Me._IntLoad5Close_1.Text = "Cancel"
        Me._Int5ILimit_1.AcceptsReturn = True
        Me._Int5ILimit_1.AutoSize = False
        Me._Int5ILimit_1.BackColor = System.Drawing.SystemColors.Window
        Me._Int5ILimit_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int5ILimit_1.Font = New System.Drawing.Font("Arial", 9.75!, CType(CType(0, System.Drawing.FontStyle), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int5ILimit_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int5ILimit.SetIndex(Me._Int5ILimit_1, CType(1, Short))
        Me._Int5ILimit_1.Location = New System.Drawing.Point(232, 56)
        Me._Int5ILimit_1.MaxLength = 0
        Me._Int5ILimit_1.Name = "_Int5ILimit_1"
        Me._Int5ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int5ILimit_1.Size = New System.Drawing.Size(89, 28)
        Me._Int5ILimit_1.TabIndex = 165
        Me._Int5ILimit_1.Text = ""
        Me._LoadID5Int_1.AcceptsReturn = True
        Me._LoadID5Int_1.AutoSize = False
        Me._LoadID5Int_1.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID5Int_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID5Int_1.Font = New System.Drawing.Font("Arial", 9.75!, CType(CType(0, System.Drawing.FontStyle), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID5Int_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID5Int.SetIndex(Me._LoadID5Int_1, CType(1, Short))
        Me._LoadID5Int_1.Location = New System.Drawing.Point(232, 24)
        Me._LoadID5Int_1.MaxLength = 0
        Me._LoadID5Int_1.Name = "_LoadID5Int_1"
        Me._LoadID5Int_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID5Int_1.Size = New System.Drawing.Size(209, 28)
        Me._LoadID5Int_1.TabIndex = 164
        Me._LoadID5Int_1.Text = "Text1"
        Me._IntLoad5ILimit_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad5ILimit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5ILimit_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5ILimit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5ILimit.SetIndex(Me._IntLoad5ILimit_1, CType(1, Short))
        Me._IntLoad5ILimit_1.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad5ILimit_1.Name = "_IntLoad5ILimit_1"
        Me._IntLoad5ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5ILimit_1.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad5ILimit_1.TabIndex = 172
        Me._IntLoad5ILimit_1.Text = "Current Limit"
        Me._I5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._I5_1.Font = New System.Drawing.Font("Arial", 9.75!, CType(CType(0, System.Drawing.FontStyle), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I5.SetIndex(Me._I5_1, CType(1, Short))
        Me._I5_1.Location = New System.Drawing.Point(328, 64)
        Me._I5_1.Name = "_I5_1"
        Me._I5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I5_1.Size = New System.Drawing.Size(25, 25)
        Me._I5_1.TabIndex = 171
        Me._I5_1.Text = "A"
        Me._Label1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
        Me._Label1_12.Location = New System.Drawing.Point(64, 32)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_12.Size = New System.Drawing.Size(161, 17)
        Me._Label1_12.TabIndex = 170
        Me._Label1_12.Text = "Load ID/Description"
        Me._IntLoad5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._IntLoad5_1.Controls.Add(Me._LabelIntLoad5_1)
        Me._IntLoad5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5_1.Font = New System.Drawing.Font("Arial", 8.0!, CType(CType(0, System.Drawing.FontStyle), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5.SetIndex(Me._IntLoad5_1, CType(1, Short))
        Me._IntLoad5_1.Location = New System.Drawing.Point(334, 48)
        Me._IntLoad5_1.Name = "_IntLoad5_1"
        Me._IntLoad5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5_1.Size = New System.Drawing.Size(209, 49)
        Me._IntLoad5_1.TabIndex = 159
        Me._IntLoad5_1.Text = "Load 12"
        Me._LabelIntLoad5_1.BackColor = System.Drawing.Color.Transparent
        Me._LabelIntLoad5_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad5_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad5.SetIndex(Me._LabelIntLoad5_1, CType(1, Short))
        Me._LabelIntLoad5_1.Location = New System.Drawing.Point(0, 0)
        Me._LabelIntLoad5_1.Name = "_LabelIntLoad5_1"
        Me._LabelIntLoad5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad5_1.Size = New System.Drawing.Size(209, 49)
        Me._LabelIntLoad5_1.TabIndex = 160
        Me._LabelIntLoad5_1.Text = "Load 2"
        Me._LabelIntLoad5_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Load_5IntI_1.AcceptsReturn = True
        Me._Load_5IntI_1.AutoSize = False
        Me._Load_5IntI_1.BackColor = System.Drawing.SystemColors.Window
        Me._Load_5IntI_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_5IntI_1.Font = New System.Drawing.Font("Arial", 13.5!, CType(CType(0, System.Drawing.FontStyle), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_5IntI_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Load_5IntI.SetIndex(Me._Load_5IntI_1, CType(1, Short))
        Me._Load_5IntI_1.Location = New System.Drawing.Point(72, 56)
        Me._Load_5IntI_1.MaxLength = 0
        Me._Load_5IntI_1.Name = "_Load_5IntI_1"
        Me._Load_5IntI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_5IntI_1.Size = New System.Drawing.Size(73, 35)
        Me._Load_5IntI_1.TabIndex = 158
        Me._Load_5IntI_1.Text = "I"
        Me._Load_5IntI_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._vBus_2.BackColor = System.Drawing.Color.MediumBlue
        Me._vBus_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._vBus_2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._vBus_2.ForeColor = System.Drawing.Color.Red
        Me.vBus.SetIndex(Me._vBus_2, CType(2, Short))
        Me._vBus_2.Location = New System.Drawing.Point(16, 40)
        Me._vBus_2.Name = "_vBus_2"
        Me._vBus_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._vBus_2.Size = New System.Drawing.Size(89, 25)
        Me._vBus_2.TabIndex = 162
        Me._vBus_2.Text = "5 V"
        Me._Line18_2.BackColor = System.Drawing.Color.Red
        Me.Line18.SetIndex(Me._Line18_2, CType(2, Short))
        Me._Line18_2.Location = New System.Drawing.Point(240, 72)
        Me._Line18_2.Name = "_Line18_2"
        Me._Line18_2.Size = New System.Drawing.Size(96, 1)
        Me._Line18_2.TabIndex = 164
        Me._Line11_2.BackColor = System.Drawing.Color.Red
        Me.Line11.SetIndex(Me._Line11_2, CType(2, Short))
        Me._Line11_2.Location = New System.Drawing.Point(40, 72)
        Me._Line11_2.Name = "_Line11_2"
        Me._Line11_2.Size = New System.Drawing.Size(32, 1)
        Me._Line11_2.TabIndex = 165
        Me._Line5_2.BackColor = System.Drawing.Color.Red
        Me.Line5.SetIndex(Me._Line5_2, CType(2, Short))
        Me._Line5_2.Location = New System.Drawing.Point(144, 72)
        Me._Line5_2.Name = "_Line5_2"
        Me._Line5_2.Size = New System.Drawing.Size(80, 1)
        Me._Line5_2.TabIndex = 166
        Me._IntLoad5Switch_1.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad5Switch_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5Switch_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5Switch_1.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad5Switch.SetIndex(Me._IntLoad5Switch_1, CType(1, Short))
        Me._IntLoad5Switch_1.Location = New System.Drawing.Point(152, 32)
        Me._IntLoad5Switch_1.Name = "_IntLoad5Switch_1"
        Me._IntLoad5Switch_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5Switch_1.Size = New System.Drawing.Size(201, 25)
        Me._IntLoad5Switch_1.TabIndex = 161
        Me._IntLoad5Switch_1.Text = "Load 2  5V Switch"
        Me._Switch5_1.BackColor = System.Drawing.Color.Red
        Me._Switch5_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch5_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch5.SetIndex(Me._Switch5_1, CType(1, Short))
        Me._Switch5_1.Location = New System.Drawing.Point(224, 64)
        Me._Switch5_1.Name = "_Switch5_1"
        Me._Switch5_1.Size = New System.Drawing.Size(17, 17)
        Me._Switch5_1.TabIndex = 167
        Me.DataCommSubsys.BackColor = System.Drawing.Color.MediumBlue
        Me.DataCommSubsys.Controls.Add(Me._Load_12IntI_6)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad12_6)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad12Config_6)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48Config_6)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48_6)
        Me.DataCommSubsys.Controls.Add(Me._Load_48IntI_6)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48Config_5)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48Config_4)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48Config_3)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48Config_1)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad12Config_5)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad12Config_4)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad12Config_3)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad12Config_2)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad12Config_1)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48Config_0)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad12Config_0)
        Me.DataCommSubsys.Controls.Add(Me._Load_48IntI_0)
        Me.DataCommSubsys.Controls.Add(Me._Load_48IntI_1)
        Me.DataCommSubsys.Controls.Add(Me._Load_48IntI_3)
        Me.DataCommSubsys.Controls.Add(Me._Load_48IntI_4)
        Me.DataCommSubsys.Controls.Add(Me._Load_48IntI_5)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48_0)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48_1)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48_3)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48_4)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48_5)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad12_3)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad12_2)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad12_1)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad12_0)
        Me.DataCommSubsys.Controls.Add(Me._Load_12IntI_3)
        Me.DataCommSubsys.Controls.Add(Me._Load_12IntI_2)
        Me.DataCommSubsys.Controls.Add(Me._Load_12IntI_1)
        Me.DataCommSubsys.Controls.Add(Me._Load_12IntI_0)
        Me.DataCommSubsys.Controls.Add(Me._Load_12IntI_4)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad12_4)
        Me.DataCommSubsys.Controls.Add(Me._Load_12IntI_5)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad12_5)
        Me.DataCommSubsys.Controls.Add(Me._Switch12_6)
        Me.DataCommSubsys.Controls.Add(Me._Line7_5)
        Me.DataCommSubsys.Controls.Add(Me._Line14_5)
        Me.DataCommSubsys.Controls.Add(Me._Line20_5)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad12Switch_6)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48Switch_6)
        Me.DataCommSubsys.Controls.Add(Me.Line26)
        Me.DataCommSubsys.Controls.Add(Me.Line25)
        Me.DataCommSubsys.Controls.Add(Me.Line24)
        Me.DataCommSubsys.Controls.Add(Me._Switch48_6)
        Me.DataCommSubsys.Controls.Add(Me._vBus_1)
        Me.DataCommSubsys.Controls.Add(Me._vBus_0)
        Me.DataCommSubsys.Controls.Add(Me._Line3_1)
        Me.DataCommSubsys.Controls.Add(Me._Line4_1)
        Me.DataCommSubsys.Controls.Add(Me._Line5_1)
        Me.DataCommSubsys.Controls.Add(Me._Line7_4)
        Me.DataCommSubsys.Controls.Add(Me.Line8)
        Me.DataCommSubsys.Controls.Add(Me.Line9)
        Me.DataCommSubsys.Controls.Add(Me._Line10_0)
        Me.DataCommSubsys.Controls.Add(Me._Line11_1)
        Me.DataCommSubsys.Controls.Add(Me._Line14_4)
        Me.DataCommSubsys.Controls.Add(Me.Line15)
        Me.DataCommSubsys.Controls.Add(Me.Line16)
        Me.DataCommSubsys.Controls.Add(Me._Line17_1)
        Me.DataCommSubsys.Controls.Add(Me._Line18_1)
        Me.DataCommSubsys.Controls.Add(Me._Line20_4)
        Me.DataCommSubsys.Controls.Add(Me.Line21)
        Me.DataCommSubsys.Controls.Add(Me.Line22)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48Switch_0)
        Me.DataCommSubsys.Controls.Add(Me._Switch48_0)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48Switch_1)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48Switch_3)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48Switch_4)
        Me.DataCommSubsys.Controls.Add(Me._IntLoad48Switch_5)
        Me.DataCommSubsys.Controls.Add(Me._Switch48_1)
        Me.DataCommSubsys.Controls.Add(Me._Switch48_3)
        Me.DataCommSubsys.Controls.Add(Me._Switch48_4)
        Me.DataCommSubsys.Controls.Add(Me._Switch48_5)
        Me.DataCommSubsys.Controls.Add(Me.Line1)
        Me.DataCommSubsys.Controls.Add(Me._Line3_0)
        Me.DataCommSubsys.Controls.Add(Me._Line20_0)
    End Sub
End Class
