Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class PMACSextload
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me._LoadSwitch_48_7.Controls.Add(_LoadSwitchClose_48_7)
        Me._LoadSwitch_48_7.Controls.Add(_LoadSwitchOpen_48_7)
        Me._LoadSwitch_48_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitch_48_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadSwitch_48.SetIndex(_LoadSwitch_48_7, CType(7, Short))
        Me._LoadSwitch_48_7.Location = New System.Drawing.Point(224, 192)
        Me._LoadSwitch_48_7.Name = "_LoadSwitch_48_7"
        Me._LoadSwitch_48_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitch_48_7.Size = New System.Drawing.Size(185, 56)
        Me._LoadSwitch_48_7.TabIndex = 472
        Me._LoadSwitch_48_7.TabStop = False
        Me._LoadSwitchClose_48_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadSwitchClose_48_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchClose_48_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchClose_48_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchClose_48.SetIndex(_LoadSwitchClose_48_7, CType(7, Short))
        Me._LoadSwitchClose_48_7.Location = New System.Drawing.Point(16, 16)
        Me._LoadSwitchClose_48_7.Name = "_LoadSwitchClose_48_7"
        Me._LoadSwitchClose_48_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchClose_48_7.Size = New System.Drawing.Size(64, 32)
        Me._LoadSwitchClose_48_7.TabIndex = 474
        Me._LoadSwitchClose_48_7.TabStop = True
        Me._LoadSwitchClose_48_7.Text = "Switch Close"
        Me._LoadSwitchOpen_48_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadSwitchOpen_48_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchOpen_48_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchOpen_48_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchOpen_48.SetIndex(_LoadSwitchOpen_48_7, CType(7, Short))
        Me._LoadSwitchOpen_48_7.Location = New System.Drawing.Point(96, 16)
        Me._LoadSwitchOpen_48_7.Name = "_LoadSwitchOpen_48_7"
        Me._LoadSwitchOpen_48_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchOpen_48_7.Size = New System.Drawing.Size(65, 32)
        Me._LoadSwitchOpen_48_7.TabIndex = 473
        Me._LoadSwitchOpen_48_7.TabStop = True
        Me._LoadSwitchOpen_48_7.Text = "Switch Open"
        Me._LoadPriority_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadPriority_7.Controls.Add(_LoadHigh_7)
        Me._LoadPriority_7.Controls.Add(_LoadMedium_7)
        Me._LoadPriority_7.Controls.Add(_LoadLow_7)
        Me._LoadPriority_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadPriority_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadPriority.SetIndex(_LoadPriority_7, CType(7, Short))
        Me._LoadPriority_7.Location = New System.Drawing.Point(176, 272)
        Me._LoadPriority_7.Name = "_LoadPriority_7"
        Me._LoadPriority_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadPriority_7.Size = New System.Drawing.Size(377, 49)
        Me._LoadPriority_7.TabIndex = 468
        Me._LoadPriority_7.TabStop = False
        Me._LoadHigh_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadHigh_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadHigh_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadHigh_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadHigh.SetIndex(_LoadHigh_7, CType(7, Short))
        Me._LoadHigh_7.Location = New System.Drawing.Point(16, 16)
        Me._LoadHigh_7.Name = "_LoadHigh_7"
        Me._LoadHigh_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadHigh_7.Size = New System.Drawing.Size(57, 25)
        Me._LoadHigh_7.TabIndex = 471
        Me._LoadHigh_7.TabStop = True
        Me._LoadHigh_7.Text = "High"
        Me._LoadMedium_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadMedium_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadMedium_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadMedium_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadMedium.SetIndex(_LoadMedium_7, CType(7, Short))
        Me._LoadMedium_7.Location = New System.Drawing.Point(128, 16)
        Me._LoadMedium_7.Name = "_LoadMedium_7"
        Me._LoadMedium_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadMedium_7.Size = New System.Drawing.Size(89, 25)
        Me._LoadMedium_7.TabIndex = 470
        Me._LoadMedium_7.TabStop = True
        Me._LoadMedium_7.Text = "Medium"
        Me._LoadLow_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadLow_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadLow_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadLow_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLow.SetIndex(_LoadLow_7, CType(7, Short))
        Me._LoadLow_7.Location = New System.Drawing.Point(256, 16)
        Me._LoadLow_7.Name = "_LoadLow_7"
        Me._LoadLow_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadLow_7.Size = New System.Drawing.Size(65, 25)
        Me._LoadLow_7.TabIndex = 469
        Me._LoadLow_7.TabStop = True
        Me._LoadLow_7.Text = "Low"
        Me._LoadSend_7.BackColor = System.Drawing.SystemColors.Control
        Me._LoadSend_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSend_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSend_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSend.SetIndex(_LoadSend_7, CType(7, Short))
        Me._LoadSend_7.Location = New System.Drawing.Point(136, 344)
        Me._LoadSend_7.Name = "_LoadSend_7"
        Me._LoadSend_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSend_7.Size = New System.Drawing.Size(97, 33)
        Me._LoadSend_7.TabIndex = 467
        Me._LoadSend_7.Text = "Send"
        Me._LoadClose_7.BackColor = System.Drawing.SystemColors.Control
        Me._LoadClose_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadClose_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadClose_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadClose.SetIndex(_LoadClose_7, CType(7, Short))
        Me._LoadClose_7.Location = New System.Drawing.Point(384, 344)
        Me._LoadClose_7.Name = "_LoadClose_7"
        Me._LoadClose_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadClose_7.Size = New System.Drawing.Size(105, 33)
        Me._LoadClose_7.TabIndex = 466
        Me._LoadClose_7.Text = "Cancel"
        Me._LoadID400_7.AcceptsReturn = True
        Me._LoadID400_7.AutoSize = False
        Me._LoadID400_7.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID400_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID400_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID400_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID400.SetIndex(_LoadID400_7, CType(7, Short))
        Me._LoadID400_7.Location = New System.Drawing.Point(208, 40)
        Me._LoadID400_7.MaxLength = 0
        Me._LoadID400_7.Name = "_LoadID400_7"
        Me._LoadID400_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID400_7.Size = New System.Drawing.Size(289, 25)
        Me._LoadID400_7.TabIndex = 465
        Me._LoadID400_7.Text = "Text1"
        Me._LoadID400_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._LoadDeadface_400_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadDeadface_400_7.Controls.Add(_LoadDeadfaceOpen_400_7)
        Me._LoadDeadface_400_7.Controls.Add(_LoadDeadfaceClose_400_7)
        Me._LoadDeadface_400_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadface_400_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadDeadface_400.SetIndex(_LoadDeadface_400_7, CType(7, Short))
        Me._LoadDeadface_400_7.Location = New System.Drawing.Point(424, 120)
        Me._LoadDeadface_400_7.Name = "_LoadDeadface_400_7"
        Me._LoadDeadface_400_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadface_400_7.Size = New System.Drawing.Size(224, 56)
        Me._LoadDeadface_400_7.TabIndex = 462
        Me._LoadDeadface_400_7.TabStop = False
        Me._LoadDeadfaceOpen_400_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadDeadfaceOpen_400_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadDeadfaceOpen_400_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadfaceOpen_400_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadDeadfaceOpen_400.SetIndex(_LoadDeadfaceOpen_400_7, CType(7, Short))
        Me._LoadDeadfaceOpen_400_7.Location = New System.Drawing.Point(112, 16)
        Me._LoadDeadfaceOpen_400_7.Name = "_LoadDeadfaceOpen_400_7"
        Me._LoadDeadfaceOpen_400_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadfaceOpen_400_7.Size = New System.Drawing.Size(80, 32)
        Me._LoadDeadfaceOpen_400_7.TabIndex = 464
        Me._LoadDeadfaceOpen_400_7.TabStop = True
        Me._LoadDeadfaceOpen_400_7.Text = "Deadface Open"
        Me._LoadDeadfaceClose_400_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadDeadfaceClose_400_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadDeadfaceClose_400_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadfaceClose_400_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadDeadfaceClose_400.SetIndex(_LoadDeadfaceClose_400_7, CType(7, Short))
        Me._LoadDeadfaceClose_400_7.Location = New System.Drawing.Point(16, 16)
        Me._LoadDeadfaceClose_400_7.Name = "_LoadDeadfaceClose_400_7"
        Me._LoadDeadfaceClose_400_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadfaceClose_400_7.Size = New System.Drawing.Size(80, 32)
        Me._LoadDeadfaceClose_400_7.TabIndex = 463
        Me._LoadDeadfaceClose_400_7.TabStop = True
        Me._LoadDeadfaceClose_400_7.Text = "Deadface Close"
        Me._LoadDeadface_48_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadDeadface_48_7.Controls.Add(_LoadDeadfaceOpen_48_7)
        Me._LoadDeadface_48_7.Controls.Add(_LoadDeadfaceClose_48_7)
        Me._LoadDeadface_48_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadface_48_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadDeadface_48.SetIndex(_LoadDeadface_48_7, CType(7, Short))
        Me._LoadDeadface_48_7.Location = New System.Drawing.Point(424, 192)
        Me._LoadDeadface_48_7.Name = "_LoadDeadface_48_7"
        Me._LoadDeadface_48_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadface_48_7.Size = New System.Drawing.Size(224, 56)
        Me._LoadDeadface_48_7.TabIndex = 459
        Me._LoadDeadface_48_7.TabStop = False
        Me._LoadDeadfaceOpen_48_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadDeadfaceOpen_48_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadDeadfaceOpen_48_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadfaceOpen_48_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadDeadfaceOpen_48.SetIndex(_LoadDeadfaceOpen_48_7, CType(7, Short))
        Me._LoadDeadfaceOpen_48_7.Location = New System.Drawing.Point(120, 16)
        Me._LoadDeadfaceOpen_48_7.Name = "_LoadDeadfaceOpen_48_7"
        Me._LoadDeadfaceOpen_48_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadfaceOpen_48_7.Size = New System.Drawing.Size(80, 32)
        Me._LoadDeadfaceOpen_48_7.TabIndex = 461
        Me._LoadDeadfaceOpen_48_7.TabStop = True
        Me._LoadDeadfaceOpen_48_7.Text = "Deadface Open"
        Me._LoadDeadfaceClose_48_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadDeadfaceClose_48_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadDeadfaceClose_48_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadfaceClose_48_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadDeadfaceClose_48.SetIndex(_LoadDeadfaceClose_48_7, CType(7, Short))
        Me._LoadDeadfaceClose_48_7.Location = New System.Drawing.Point(16, 16)
        Me._LoadDeadfaceClose_48_7.Name = "_LoadDeadfaceClose_48_7"
        Me._LoadDeadfaceClose_48_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadfaceClose_48_7.Size = New System.Drawing.Size(80, 32)
        Me._LoadDeadfaceClose_48_7.TabIndex = 460
        Me._LoadDeadfaceClose_48_7.TabStop = True
        Me._LoadDeadfaceClose_48_7.Text = "Deadface Close"
        Me._LoadID48_7.AcceptsReturn = True
        Me._LoadID48_7.AutoSize = False
        Me._LoadID48_7.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID48_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID48_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID48_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID48.SetIndex(_LoadID48_7, CType(7, Short))
        Me._LoadID48_7.Location = New System.Drawing.Point(208, 80)
        Me._LoadID48_7.MaxLength = 0
        Me._LoadID48_7.Name = "_LoadID48_7"
        Me._LoadID48_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID48_7.Size = New System.Drawing.Size(289, 25)
        Me._LoadID48_7.TabIndex = 458
        Me._LoadID48_7.Text = "Text1"
        Me._LoadID48_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._A1_7.BackColor = System.Drawing.Color.Transparent
        Me._A1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._A1_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._A1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A1.SetIndex(_A1_7, CType(7, Short))
        Me._A1_7.Location = New System.Drawing.Point(208, 144)
        Me._A1_7.Name = "_A1_7"
        Me._A1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._A1_7.Size = New System.Drawing.Size(25, 25)
        Me._A1_7.TabIndex = 488
        Me._A1_7.Text = "A"
        Me._I_limit1_7.BackColor = System.Drawing.Color.Transparent
        Me._I_limit1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._I_limit1_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I_limit1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I_limit1.SetIndex(_I_limit1_7, CType(7, Short))
        Me._I_limit1_7.Location = New System.Drawing.Point(48, 216)
        Me._I_limit1_7.Name = "_I_limit1_7"
        Me._I_limit1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I_limit1_7.Size = New System.Drawing.Size(80, 25)
        Me._I_limit1_7.TabIndex = 487
        Me._I_limit1_7.Text = "Current limit"
        Me._I_limit_7.BackColor = System.Drawing.Color.Transparent
        Me._I_limit_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._I_limit_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I_limit_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I_limit.SetIndex(_I_limit_7, CType(7, Short))
        Me._I_limit_7.Location = New System.Drawing.Point(48, 144)
        Me._I_limit_7.Name = "_I_limit_7"
        Me._I_limit_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I_limit_7.Size = New System.Drawing.Size(80, 25)
        Me._I_limit_7.TabIndex = 486
        Me._I_limit_7.Text = "Current limit"
        Me._Load_48_7.BackColor = System.Drawing.Color.Transparent
        Me._Load_48_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_48_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Load_48.SetIndex(_Load_48_7, CType(7, Short))
        Me._Load_48_7.Location = New System.Drawing.Point(8, 216)
        Me._Load_48_7.Name = "_Load_48_7"
        Me._Load_48_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48_7.Size = New System.Drawing.Size(33, 33)
        Me._Load_48_7.TabIndex = 485
        Me._Load_48_7.Text = "48V"
        Me._Load_400_7.BackColor = System.Drawing.Color.Transparent
        Me._Load_400_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_400_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_400_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Load_400.SetIndex(_Load_400_7, CType(7, Short))
        Me._Load_400_7.Location = New System.Drawing.Point(8, 144)
        Me._Load_400_7.Name = "_Load_400_7"
        Me._Load_400_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_400_7.Size = New System.Drawing.Size(40, 25)
        Me._Load_400_7.TabIndex = 484
        Me._Load_400_7.Text = "400V"
        Me._A11_7.BackColor = System.Drawing.Color.Transparent
        Me._A11_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._A11_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._A11_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A11.SetIndex(_A11_7, CType(7, Short))
        Me._A11_7.Location = New System.Drawing.Point(208, 216)
        Me._A11_7.Name = "_A11_7"
        Me._A11_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._A11_7.Size = New System.Drawing.Size(25, 25)
        Me._A11_7.TabIndex = 483
        Me._A11_7.Text = "A"
        Me._LoadPrior_7.BackColor = System.Drawing.Color.Transparent
        Me._LoadPrior_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadPrior_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadPrior_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadPrior.SetIndex(_LoadPrior_7, CType(7, Short))
        Me._LoadPrior_7.Location = New System.Drawing.Point(88, 288)
        Me._LoadPrior_7.Name = "_LoadPrior_7"
        Me._LoadPrior_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadPrior_7.Size = New System.Drawing.Size(73, 25)
        Me._LoadPrior_7.TabIndex = 482
        Me._LoadPrior_7.Text = "Priority"
        Me._LoadIDLabel400_7.BackColor = System.Drawing.Color.Transparent
        Me._LoadIDLabel400_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadIDLabel400_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadIDLabel400_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadIDLabel400.SetIndex(_LoadIDLabel400_7, CType(7, Short))
        Me._LoadIDLabel400_7.Location = New System.Drawing.Point(8, 43)
        Me._LoadIDLabel400_7.Name = "_LoadIDLabel400_7"
        Me._LoadIDLabel400_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadIDLabel400_7.Size = New System.Drawing.Size(185, 25)
        Me._LoadIDLabel400_7.TabIndex = 481
        Me._LoadIDLabel400_7.Text = "400V Load Desciption/ID"
        Me._LoadIDLabel48_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadIDLabel48_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadIDLabel48_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadIDLabel48_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadIDLabel48.SetIndex(_LoadIDLabel48_7, CType(7, Short))
        Me._LoadIDLabel48_7.Location = New System.Drawing.Point(8, 84)
        Me._LoadIDLabel48_7.Name = "_LoadIDLabel48_7"
        Me._LoadIDLabel48_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadIDLabel48_7.Size = New System.Drawing.Size(201, 25)
        Me._LoadIDLabel48_7.TabIndex = 480
        Me._LoadIDLabel48_7.Text = "48V Load Description/ID"
        Me._LoadConfig_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadConfig_6.Controls.Add(_LoadILimit48_6)
        Me._LoadConfig_6.Controls.Add(_LoadILimit400_6)
        Me._LoadConfig_6.Controls.Add(_LoadSwitch_400_6)
        Me._LoadConfig_6.Controls.Add(_LoadSwitch_48_6)
        Me._LoadConfig_6.Controls.Add(_LoadPriority_6)
        Me._LoadConfig_6.Controls.Add(_LoadSend_6)
        Me._LoadConfig_6.Controls.Add(_LoadClose_6)
        Me._LoadConfig_6.Controls.Add(_LoadID400_6)
        Me._LoadConfig_6.Controls.Add(_LoadDeadface_400_6)
        Me._LoadConfig_6.Controls.Add(_LoadDeadface_48_6)
        Me._LoadConfig_6.Controls.Add(_LoadID48_6)
        Me._LoadConfig_6.Controls.Add(_A1_6)
        Me._LoadConfig_6.Controls.Add(_I_limit1_6)
        Me._LoadConfig_6.Controls.Add(_I_limit_6)
        Me._LoadConfig_6.Controls.Add(_Load_48_6)
        Me._LoadConfig_6.Controls.Add(_Load_400_6)
        Me._LoadConfig_6.Controls.Add(_A11_6)
        Me._LoadConfig_6.Controls.Add(_LoadPrior_6)
        Me._LoadConfig_6.Controls.Add(_LoadIDLabel400_6)
        Me._LoadConfig_6.Controls.Add(_LoadIDLabel48_6)
        Me._LoadConfig_6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadConfig_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadConfig.SetIndex(_LoadConfig_6, CType(6, Short))
        Me._LoadConfig_6.Location = New System.Drawing.Point(16, 576)
        Me._LoadConfig_6.Name = "_LoadConfig_6"
        Me._LoadConfig_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadConfig_6.Size = New System.Drawing.Size(672, 392)
        Me._LoadConfig_6.TabIndex = 425
        Me._LoadConfig_6.TabStop = False
        Me._LoadConfig_6.Text = "Ext Load 7 Configuration"
        Me._LoadConfig_6.Visible = False
        Me._LoadILimit48_6.AcceptsReturn = True
        Me._LoadILimit48_6.AutoSize = False
        Me._LoadILimit48_6.BackColor = System.Drawing.SystemColors.Window
        Me._LoadILimit48_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadILimit48_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadILimit48_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadILimit48.SetIndex(_LoadILimit48_6, CType(6, Short))
        Me._LoadILimit48_6.Location = New System.Drawing.Point(128, 224)
        Me._LoadILimit48_6.MaxLength = 0
        Me._LoadILimit48_6.Name = "_LoadILimit48_6"
        Me._LoadILimit48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadILimit48_6.Size = New System.Drawing.Size(73, 25)
        Me._LoadILimit48_6.TabIndex = 447
        Me._LoadILimit48_6.Text = ""
        Me._LoadILimit48_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._LoadILimit400_6.AcceptsReturn = True
        Me._LoadILimit400_6.AutoSize = False
        Me._LoadILimit400_6.BackColor = System.Drawing.SystemColors.Window
        Me._LoadILimit400_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadILimit400_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadILimit400_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadILimit400.SetIndex(_LoadILimit400_6, CType(6, Short))
        Me._LoadILimit400_6.Location = New System.Drawing.Point(128, 152)
        Me._LoadILimit400_6.MaxLength = 0
        Me._LoadILimit400_6.Name = "_LoadILimit400_6"
        Me._LoadILimit400_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadILimit400_6.Size = New System.Drawing.Size(73, 25)
        Me._LoadILimit400_6.TabIndex = 446
        Me._LoadILimit400_6.Text = ""
        Me._LoadILimit400_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._LoadSwitch_400_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadSwitch_400_6.Controls.Add(_LoadSwitchClose_400_6)
        Me._LoadSwitch_400_6.Controls.Add(_LoadSwitchOpen_400_6)
        Me._LoadSwitch_400_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitch_400_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadSwitch_400.SetIndex(_LoadSwitch_400_6, CType(6, Short))
        Me._LoadSwitch_400_6.Location = New System.Drawing.Point(224, 136)
        Me._LoadSwitch_400_6.Name = "_LoadSwitch_400_6"
        Me._LoadSwitch_400_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitch_400_6.Size = New System.Drawing.Size(185, 56)
        Me._LoadSwitch_400_6.TabIndex = 443
        Me._LoadSwitch_400_6.TabStop = False
        Me._LoadSwitchClose_400_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadSwitchClose_400_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchClose_400_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchClose_400_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchClose_400.SetIndex(_LoadSwitchClose_400_6, CType(6, Short))
        Me._LoadSwitchClose_400_6.Location = New System.Drawing.Point(16, 16)
        Me._LoadSwitchClose_400_6.Name = "_LoadSwitchClose_400_6"
        Me._LoadSwitchClose_400_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchClose_400_6.Size = New System.Drawing.Size(64, 32)
        Me._LoadSwitchClose_400_6.TabIndex = 445
        Me._LoadSwitchClose_400_6.TabStop = True
        Me._LoadSwitchClose_400_6.Text = "Switch Close"
        Me._LoadSwitchOpen_400_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadSwitchOpen_400_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchOpen_400_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchOpen_400_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchOpen_400.SetIndex(_LoadSwitchOpen_400_6, CType(6, Short))
        Me._LoadSwitchOpen_400_6.Location = New System.Drawing.Point(96, 16)
        Me._LoadSwitchOpen_400_6.Name = "_LoadSwitchOpen_400_6"
        Me._LoadSwitchOpen_400_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchOpen_400_6.Size = New System.Drawing.Size(65, 32)
        Me._LoadSwitchOpen_400_6.TabIndex = 444
        Me._LoadSwitchOpen_400_6.TabStop = True
        Me._LoadSwitchOpen_400_6.Text = "Switch Open"
        Me._LoadSwitch_48_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadSwitch_48_6.Controls.Add(_LoadSwitchClose_48_6)
        Me._LoadSwitch_48_6.Controls.Add(_LoadSwitchOpen_48_6)
        Me._LoadSwitch_48_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitch_48_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadSwitch_48.SetIndex(_LoadSwitch_48_6, CType(6, Short))
        Me._LoadSwitch_48_6.Location = New System.Drawing.Point(224, 208)
        Me._LoadSwitch_48_6.Name = "_LoadSwitch_48_6"
        Me._LoadSwitch_48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitch_48_6.Size = New System.Drawing.Size(185, 56)
        Me._LoadSwitch_48_6.TabIndex = 440
        Me._LoadSwitch_48_6.TabStop = False
        Me._LoadSwitchClose_48_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadSwitchClose_48_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchClose_48_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchClose_48_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchClose_48.SetIndex(_LoadSwitchClose_48_6, CType(6, Short))
        Me._LoadSwitchClose_48_6.Location = New System.Drawing.Point(16, 16)
        Me._LoadSwitchClose_48_6.Name = "_LoadSwitchClose_48_6"
        Me._LoadSwitchClose_48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchClose_48_6.Size = New System.Drawing.Size(64, 32)
        Me._LoadSwitchClose_48_6.TabIndex = 442
        Me._LoadSwitchClose_48_6.TabStop = True
        Me._LoadSwitchClose_48_6.Text = "Switch Close"
        Me._LoadSwitchOpen_48_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadSwitchOpen_48_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchOpen_48_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchOpen_48_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchOpen_48.SetIndex(_LoadSwitchOpen_48_6, CType(6, Short))
        Me._LoadSwitchOpen_48_6.Location = New System.Drawing.Point(96, 16)
        Me._LoadSwitchOpen_48_6.Name = "_LoadSwitchOpen_48_6"
        Me._LoadSwitchOpen_48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchOpen_48_6.Size = New System.Drawing.Size(65, 32)
        Me._LoadSwitchOpen_48_6.TabIndex = 441
        Me._LoadSwitchOpen_48_6.TabStop = True
        Me._LoadSwitchOpen_48_6.Text = "Switch Open"
        Me._LoadPriority_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadPriority_6.Controls.Add(_LoadHigh_6)
        Me._LoadPriority_6.Controls.Add(_LoadMedium_6)
        Me._LoadPriority_6.Controls.Add(_LoadLow_6)
        Me._LoadPriority_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadPriority_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadPriority.SetIndex(_LoadPriority_6, CType(6, Short))
        Me._LoadPriority_6.Location = New System.Drawing.Point(168, 280)
        Me._LoadPriority_6.Name = "_LoadPriority_6"
        Me._LoadPriority_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadPriority_6.Size = New System.Drawing.Size(377, 49)
        Me._LoadPriority_6.TabIndex = 436
        Me._LoadPriority_6.TabStop = False
        Me._LoadHigh_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadHigh_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadHigh_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadHigh_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadHigh.SetIndex(_LoadHigh_6, CType(6, Short))
        Me._LoadHigh_6.Location = New System.Drawing.Point(16, 16)
        Me._LoadHigh_6.Name = "_LoadHigh_6"
        Me._LoadHigh_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadHigh_6.Size = New System.Drawing.Size(57, 25)
        Me._LoadHigh_6.TabIndex = 439
        Me._LoadHigh_6.TabStop = True
        Me._LoadHigh_6.Text = "High"
        Me._LoadMedium_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadMedium_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadMedium_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadMedium_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadMedium.SetIndex(_LoadMedium_6, CType(6, Short))
        Me._LoadMedium_6.Location = New System.Drawing.Point(128, 16)
        Me._LoadMedium_6.Name = "_LoadMedium_6"
        Me._LoadMedium_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadMedium_6.Size = New System.Drawing.Size(89, 25)
        Me._LoadMedium_6.TabIndex = 438
        Me._LoadMedium_6.TabStop = True
        Me._LoadMedium_6.Text = "Medium"
        Me._LoadLow_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadLow_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadLow_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadLow_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLow.SetIndex(_LoadLow_6, CType(6, Short))
        Me._LoadLow_6.Location = New System.Drawing.Point(256, 16)
        Me._LoadLow_6.Name = "_LoadLow_6"
        Me._LoadLow_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadLow_6.Size = New System.Drawing.Size(65, 25)
        Me._LoadLow_6.TabIndex = 437
        Me._LoadLow_6.TabStop = True
        Me._LoadLow_6.Text = "Low"
        Me._LoadSend_6.BackColor = System.Drawing.SystemColors.Control
        Me._LoadSend_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSend_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSend_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSend.SetIndex(_LoadSend_6, CType(6, Short))
        Me._LoadSend_6.Location = New System.Drawing.Point(144, 344)
        Me._LoadSend_6.Name = "_LoadSend_6"
        Me._LoadSend_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSend_6.Size = New System.Drawing.Size(97, 33)
        Me._LoadSend_6.TabIndex = 435
        Me._LoadSend_6.Text = "Send"
        Me._LoadClose_6.BackColor = System.Drawing.SystemColors.Control
        Me._LoadClose_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadClose_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadClose_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadClose.SetIndex(_LoadClose_6, CType(6, Short))
        Me._LoadClose_6.Location = New System.Drawing.Point(392, 344)
        Me._LoadClose_6.Name = "_LoadClose_6"
        Me._LoadClose_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadClose_6.Size = New System.Drawing.Size(105, 33)
        Me._LoadClose_6.TabIndex = 434
        Me._LoadClose_6.Text = "Cancel"
        Me._LoadID400_6.AcceptsReturn = True
        Me._LoadID400_6.AutoSize = False
        Me._LoadID400_6.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID400_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID400_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID400_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID400.SetIndex(_LoadID400_6, CType(6, Short))
        Me._LoadID400_6.Location = New System.Drawing.Point(208, 48)
        Me._LoadID400_6.MaxLength = 0
        Me._LoadID400_6.Name = "_LoadID400_6"
        Me._LoadID400_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID400_6.Size = New System.Drawing.Size(289, 25)
        Me._LoadID400_6.TabIndex = 433
        Me._LoadID400_6.Text = "Text1"
        Me._LoadID400_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._LoadDeadface_400_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadDeadface_400_6.Controls.Add(_LoadDeadfaceOpen_400_6)
        Me._LoadDeadface_400_6.Controls.Add(_LoadDeadfaceClose_400_6)
        Me._LoadDeadface_400_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadface_400_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadDeadface_400.SetIndex(_LoadDeadface_400_6, CType(6, Short))
        Me._LoadDeadface_400_6.Location = New System.Drawing.Point(424, 136)
        Me._LoadDeadface_400_6.Name = "_LoadDeadface_400_6"
        Me._LoadDeadface_400_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
#End Region
End Class
