Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class PMACSextload
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart9()
        '****************************
        'Runt time separated Form Code from InitializeComponent. This part contains
        'the code for part 9 of InitializeComponent
        '----------------------------
        '****************************

        Dim resources As New System.Resources.ResourceManager(GetType(PMACSextload))
        SciVoltMV.MaxLength = 0
        SciVoltMV.Name = "SciVoltMV"
        SciVoltMV.ReadOnly = True
        SciVoltMV.RightToLeft = System.Windows.Forms.RightToLeft.No
        SciVoltMV.Size = New System.Drawing.Size(80, 25)
        SciVoltMV.TabIndex = 0
        SciVoltMV.Text = "Voltage"
        SciVoltMV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        SciCurrMV.AcceptsReturn = True
        SciCurrMV.AutoSize = False
        SciCurrMV.BackColor = System.Drawing.SystemColors.Window
        SciCurrMV.Cursor = System.Windows.Forms.Cursors.IBeam
        SciCurrMV.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SciCurrMV.ForeColor = System.Drawing.Color.Black
        SciCurrMV.Location = New System.Drawing.Point(192, 160)
        SciCurrMV.MaxLength = 0
        SciCurrMV.Name = "SciCurrMV"
        SciCurrMV.ReadOnly = True
        SciCurrMV.RightToLeft = System.Windows.Forms.RightToLeft.No
        SciCurrMV.Size = New System.Drawing.Size(65, 32)
        SciCurrMV.TabIndex = 1
        SciCurrMV.Text = "Current"
        SciCurrMV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        MVConverterA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        MVConverterA.Controls.Add(Shape2)
        MVConverterA.Cursor = System.Windows.Forms.Cursors.Hand
        MVConverterA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MVConverterA.ForeColor = System.Drawing.SystemColors.ControlText
        MVConverterA.Location = New System.Drawing.Point(352, 80)
        MVConverterA.Name = "MVConverterA"
        MVConverterA.RightToLeft = System.Windows.Forms.RightToLeft.No
        MVConverterA.Size = New System.Drawing.Size(73, 65)
        MVConverterA.TabIndex = 2
        Shape2.BackColor = System.Drawing.Color.Transparent
        Shape2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Shape2.Location = New System.Drawing.Point(16, 16)
        Shape2.Name = "Shape2"
        Shape2.Size = New System.Drawing.Size(41, 33)
        Shape2.TabIndex = 0
        MVConverterB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        MVConverterB.Controls.Add(Shape3)
        MVConverterB.Cursor = System.Windows.Forms.Cursors.Hand
        MVConverterB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MVConverterB.ForeColor = System.Drawing.SystemColors.ControlText
        MVConverterB.Location = New System.Drawing.Point(352, 200)
        MVConverterB.Name = "MVConverterB"
        MVConverterB.RightToLeft = System.Windows.Forms.RightToLeft.No
        MVConverterB.Size = New System.Drawing.Size(72, 64)
        MVConverterB.TabIndex = 3
        Shape3.BackColor = System.Drawing.Color.Transparent
        Shape3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Shape3.Location = New System.Drawing.Point(16, 16)
        Shape3.Name = "Shape3"
        Shape3.Size = New System.Drawing.Size(41, 33)
        Shape3.TabIndex = 0
        cdl.Enabled = True
        cdl.Location = New System.Drawing.Point(152, 336)
        cdl.Name = "cdl"
        cdl.OcxState = CType(resources.GetObject("cdl.OcxState"), System.Windows.Forms.AxHost.State)
        cdl.Size = New System.Drawing.Size(32, 32)
        cdl.TabIndex = 458
        GFSetpoint400.BackColor = System.Drawing.SystemColors.Control
        GFSetpoint400.Controls.Add(Label11)
        GFSetpoint400.Controls.Add(GF400LowSetPoint)
        GFSetpoint400.Controls.Add(Label10)
        GFSetpoint400.Controls.Add(GF400HighSetpoint)
        GFSetpoint400.Controls.Add(GFSet400Send)
        GFSetpoint400.Controls.Add(GFSet400Close)
        GFSetpoint400.Controls.Add(_Label3_1)
        GFSetpoint400.Controls.Add(_Label4_1)
        GFSetpoint400.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GFSetpoint400.ForeColor = System.Drawing.SystemColors.ControlText
        GFSetpoint400.Location = New System.Drawing.Point(696, 800)
        GFSetpoint400.Name = "GFSetpoint400"
        GFSetpoint400.RightToLeft = System.Windows.Forms.RightToLeft.No
        GFSetpoint400.Size = New System.Drawing.Size(280, 168)
        GFSetpoint400.TabIndex = 75
        GFSetpoint400.TabStop = False
        GFSetpoint400.Text = "Ground Fault Set Point (400V)"
        GFSetpoint400.Visible = False
        Label11.BackColor = System.Drawing.SystemColors.Control
        Label11.Cursor = System.Windows.Forms.Cursors.Default
        Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Label11.Location = New System.Drawing.Point(240, 72)
        Label11.Name = "Label11"
        Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label11.Size = New System.Drawing.Size(24, 17)
        Label11.TabIndex = 83
        Label11.Text = "uA"
        GF400LowSetPoint.AcceptsReturn = True
        GF400LowSetPoint.AutoSize = False
        GF400LowSetPoint.BackColor = System.Drawing.SystemColors.Window
        GF400LowSetPoint.Cursor = System.Windows.Forms.Cursors.IBeam
        GF400LowSetPoint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GF400LowSetPoint.ForeColor = System.Drawing.SystemColors.WindowText
        GF400LowSetPoint.Location = New System.Drawing.Point(160, 68)
        GF400LowSetPoint.MaxLength = 0
        GF400LowSetPoint.Name = "GF400LowSetPoint"
        GF400LowSetPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        GF400LowSetPoint.Size = New System.Drawing.Size(72, 24)
        GF400LowSetPoint.TabIndex = 82
        GF400LowSetPoint.Text = ""
        Label10.BackColor = System.Drawing.SystemColors.Control
        Label10.Cursor = System.Windows.Forms.Cursors.Default
        Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Label10.Location = New System.Drawing.Point(16, 72)
        Label10.Name = "Label10"
        Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label10.Size = New System.Drawing.Size(120, 17)
        Label10.TabIndex = 81
        Label10.Text = "GF Setpoint (Low)"
        Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        GF400HighSetpoint.AcceptsReturn = True
        GF400HighSetpoint.AutoSize = False
        GF400HighSetpoint.BackColor = System.Drawing.SystemColors.Window
        GF400HighSetpoint.Cursor = System.Windows.Forms.Cursors.IBeam
        GF400HighSetpoint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GF400HighSetpoint.ForeColor = System.Drawing.SystemColors.WindowText
        GF400HighSetpoint.Location = New System.Drawing.Point(160, 27)
        GF400HighSetpoint.MaxLength = 0
        GF400HighSetpoint.Name = "GF400HighSetpoint"
        GF400HighSetpoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        GF400HighSetpoint.Size = New System.Drawing.Size(72, 24)
        GF400HighSetpoint.TabIndex = 78
        GF400HighSetpoint.Text = ""
        GFSet400Send.BackColor = System.Drawing.SystemColors.Control
        GFSet400Send.Cursor = System.Windows.Forms.Cursors.Default
        GFSet400Send.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GFSet400Send.ForeColor = System.Drawing.SystemColors.ControlText
        GFSet400Send.Location = New System.Drawing.Point(32, 120)
        GFSet400Send.Name = "GFSet400Send"
        GFSet400Send.RightToLeft = System.Windows.Forms.RightToLeft.No
        GFSet400Send.Size = New System.Drawing.Size(65, 25)
        GFSet400Send.TabIndex = 77
        GFSet400Send.Text = "Send"
        GFSet400Close.BackColor = System.Drawing.SystemColors.Control
        GFSet400Close.Cursor = System.Windows.Forms.Cursors.Default
        GFSet400Close.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GFSet400Close.ForeColor = System.Drawing.SystemColors.ControlText
        GFSet400Close.Location = New System.Drawing.Point(160, 120)
        GFSet400Close.Name = "GFSet400Close"
        GFSet400Close.RightToLeft = System.Windows.Forms.RightToLeft.No
        GFSet400Close.Size = New System.Drawing.Size(65, 25)
        GFSet400Close.TabIndex = 76
        GFSet400Close.Text = "Cancel"
        _Label3_1.BackColor = System.Drawing.SystemColors.Control
        _Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        _Label3_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Label3.SetIndex(_Label3_1, CType(1, Short))
        _Label3_1.Location = New System.Drawing.Point(16, 32)
        _Label3_1.Name = "_Label3_1"
        _Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label3_1.Size = New System.Drawing.Size(120, 17)
        _Label3_1.TabIndex = 80
        _Label3_1.Text = "GF Setpoint (High)"
        _Label3_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label4_1.BackColor = System.Drawing.SystemColors.Control
        _Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        _Label4_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Label4.SetIndex(_Label4_1, CType(1, Short))
        _Label4_1.Location = New System.Drawing.Point(240, 32)
        _Label4_1.Name = "_Label4_1"
        _Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label4_1.Size = New System.Drawing.Size(24, 17)
        _Label4_1.TabIndex = 79
        _Label4_1.Text = "uA"
        GFSetpoint48.BackColor = System.Drawing.SystemColors.Control
        GFSetpoint48.Controls.Add(Label13)
        GFSetpoint48.Controls.Add(GF48LowSetPoint)
        GFSetpoint48.Controls.Add(Label12)
        GFSetpoint48.Controls.Add(GFSet48Close)
        GFSetpoint48.Controls.Add(GFSet48Send)
        GFSetpoint48.Controls.Add(GF48HighSetpoint)
        GFSetpoint48.Controls.Add(_Label4_0)
        GFSetpoint48.Controls.Add(_Label3_0)
        GFSetpoint48.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GFSetpoint48.ForeColor = System.Drawing.SystemColors.ControlText
        GFSetpoint48.Location = New System.Drawing.Point(1000, 800)
        GFSetpoint48.Name = "GFSetpoint48"
        GFSetpoint48.RightToLeft = System.Windows.Forms.RightToLeft.No
        GFSetpoint48.Size = New System.Drawing.Size(272, 168)
        GFSetpoint48.TabIndex = 69
        GFSetpoint48.TabStop = False
        GFSetpoint48.Text = "Ground Fault Set Point (48V)"
        GFSetpoint48.Visible = False
        Label13.BackColor = System.Drawing.SystemColors.Control
        Label13.Cursor = System.Windows.Forms.Cursors.Default
        Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Label13.Location = New System.Drawing.Point(232, 72)
        Label13.Name = "Label13"
        Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label13.Size = New System.Drawing.Size(24, 17)
        Label13.TabIndex = 77
        Label13.Text = "uA"
        GF48LowSetPoint.AcceptsReturn = True
        GF48LowSetPoint.AutoSize = False
        GF48LowSetPoint.BackColor = System.Drawing.SystemColors.Window
        GF48LowSetPoint.Cursor = System.Windows.Forms.Cursors.IBeam
        GF48LowSetPoint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GF48LowSetPoint.ForeColor = System.Drawing.SystemColors.WindowText
        GF48LowSetPoint.Location = New System.Drawing.Point(151, 70)
        GF48LowSetPoint.MaxLength = 0
        GF48LowSetPoint.Name = "GF48LowSetPoint"
        GF48LowSetPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        GF48LowSetPoint.Size = New System.Drawing.Size(72, 24)
        GF48LowSetPoint.TabIndex = 76
        GF48LowSetPoint.Text = ""
        Label12.BackColor = System.Drawing.SystemColors.Control
        Label12.Cursor = System.Windows.Forms.Cursors.Default
        Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Label12.Location = New System.Drawing.Point(16, 72)
        Label12.Name = "Label12"
        Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label12.Size = New System.Drawing.Size(120, 17)
        Label12.TabIndex = 75
        Label12.Text = "GF Setpoint (Low)"
        Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        GFSet48Close.BackColor = System.Drawing.SystemColors.Control
        GFSet48Close.Cursor = System.Windows.Forms.Cursors.Default
        GFSet48Close.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GFSet48Close.ForeColor = System.Drawing.SystemColors.ControlText
        GFSet48Close.Location = New System.Drawing.Point(160, 120)
        GFSet48Close.Name = "GFSet48Close"
        GFSet48Close.RightToLeft = System.Windows.Forms.RightToLeft.No
        GFSet48Close.Size = New System.Drawing.Size(65, 25)
        GFSet48Close.TabIndex = 74
        GFSet48Close.Text = "Cancel"
        GFSet48Send.BackColor = System.Drawing.SystemColors.Control
        GFSet48Send.Cursor = System.Windows.Forms.Cursors.Default
        GFSet48Send.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GFSet48Send.ForeColor = System.Drawing.SystemColors.ControlText
        GFSet48Send.Location = New System.Drawing.Point(32, 120)
        GFSet48Send.Name = "GFSet48Send"
        GFSet48Send.RightToLeft = System.Windows.Forms.RightToLeft.No
        GFSet48Send.Size = New System.Drawing.Size(65, 25)
        GFSet48Send.TabIndex = 73
        GFSet48Send.Text = "Send"
        GF48HighSetpoint.AcceptsReturn = True
        GF48HighSetpoint.AutoSize = False
        GF48HighSetpoint.BackColor = System.Drawing.SystemColors.Window
        GF48HighSetpoint.Cursor = System.Windows.Forms.Cursors.IBeam
        GF48HighSetpoint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GF48HighSetpoint.ForeColor = System.Drawing.SystemColors.WindowText
        GF48HighSetpoint.Location = New System.Drawing.Point(151, 29)
        GF48HighSetpoint.MaxLength = 0
        GF48HighSetpoint.Name = "GF48HighSetpoint"
        GF48HighSetpoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        GF48HighSetpoint.Size = New System.Drawing.Size(72, 24)
        GF48HighSetpoint.TabIndex = 71
        GF48HighSetpoint.Text = ""
        _Label4_0.BackColor = System.Drawing.SystemColors.Control
        _Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        _Label4_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Label4.SetIndex(_Label4_0, CType(0, Short))
        _Label4_0.Location = New System.Drawing.Point(232, 32)
        _Label4_0.Name = "_Label4_0"
        _Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label4_0.Size = New System.Drawing.Size(24, 17)
        _Label4_0.TabIndex = 72
        _Label4_0.Text = "uA"
        _Label3_0.BackColor = System.Drawing.SystemColors.Control
        _Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        _Label3_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Label3.SetIndex(_Label3_0, CType(0, Short))
        _Label3_0.Location = New System.Drawing.Point(16, 32)
        _Label3_0.Name = "_Label3_0"
        _Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label3_0.Size = New System.Drawing.Size(120, 17)
        _Label3_0.TabIndex = 70
        _Label3_0.Text = "GF Setpoint (High)"
        _Label3_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ConC.BackColor = System.Drawing.Color.Transparent
        ConC.Cursor = System.Windows.Forms.Cursors.Default
        ConC.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ConC.ForeColor = System.Drawing.Color.White
        ConC.Location = New System.Drawing.Point(264, 400)
        ConC.Name = "ConC"
        ConC.RightToLeft = System.Windows.Forms.RightToLeft.No
        ConC.Size = New System.Drawing.Size(184, 24)
        ConC.TabIndex = 124
        ConC.Text = "400-48V Converter"
        ConB.BackColor = System.Drawing.Color.Transparent
        ConB.Cursor = System.Windows.Forms.Cursors.Default
        ConB.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ConB.ForeColor = System.Drawing.Color.White
        ConB.Location = New System.Drawing.Point(312, 272)
        ConB.Name = "ConB"
        ConB.RightToLeft = System.Windows.Forms.RightToLeft.No
        ConB.Size = New System.Drawing.Size(144, 24)
        ConB.TabIndex = 123
        ConB.Text = "MV Converter B"
        ConA.BackColor = System.Drawing.Color.Transparent
        ConA.Cursor = System.Windows.Forms.Cursors.Default
        ConA.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ConA.ForeColor = System.Drawing.Color.White
        ConA.Location = New System.Drawing.Point(304, 56)
        ConA.Name = "ConA"
        ConA.RightToLeft = System.Windows.Forms.RightToLeft.No
        ConA.Size = New System.Drawing.Size(136, 24)
        ConA.TabIndex = 122
        ConA.Text = "MV Converter A"
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Cursor = System.Windows.Forms.Cursors.Default
        Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.Cyan
        Label5.Location = New System.Drawing.Point(352, 152)
        Label5.Name = "Label5"
        Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label5.Size = New System.Drawing.Size(96, 40)
        Label5.TabIndex = 121
        Label5.Text = "Converter Switch"
        Line31.BackColor = System.Drawing.Color.Red
        Line31.Location = New System.Drawing.Point(744, 80)
        Line31.Name = "Line31"
        Line31.Size = New System.Drawing.Size(2, 616)
        Line31.TabIndex = 459
        _Load_48Deadface_7.BackColor = System.Drawing.Color.Red
        _Load_48Deadface_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Deadface_7.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Deadface.SetIndex(_Load_48Deadface_7, CType(7, Short))
        _Load_48Deadface_7.Location = New System.Drawing.Point(1016, 728)
        _Load_48Deadface_7.Name = "_Load_48Deadface_7"
        _Load_48Deadface_7.Size = New System.Drawing.Size(17, 17)
        _Load_48Deadface_7.TabIndex = 460
        _Load_48Deadface_6.BackColor = System.Drawing.Color.Red
        _Load_48Deadface_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Deadface_6.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Deadface.SetIndex(_Load_48Deadface_6, CType(6, Short))
        _Load_48Deadface_6.Location = New System.Drawing.Point(1016, 640)
        _Load_48Deadface_6.Name = "_Load_48Deadface_6"
        _Load_48Deadface_6.Size = New System.Drawing.Size(17, 17)
        _Load_48Deadface_6.TabIndex = 461
        _Load_48Deadface_5.BackColor = System.Drawing.Color.Red
        _Load_48Deadface_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Deadface_5.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Deadface.SetIndex(_Load_48Deadface_5, CType(5, Short))
        _Load_48Deadface_5.Location = New System.Drawing.Point(1016, 552)
        _Load_48Deadface_5.Name = "_Load_48Deadface_5"
        _Load_48Deadface_5.Size = New System.Drawing.Size(17, 17)
        _Load_48Deadface_5.TabIndex = 462
        _Load_48Deadface_4.BackColor = System.Drawing.Color.Red
        _Load_48Deadface_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Deadface_4.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Deadface.SetIndex(_Load_48Deadface_4, CType(4, Short))
        _Load_48Deadface_4.Location = New System.Drawing.Point(1016, 464)
        _Load_48Deadface_4.Name = "_Load_48Deadface_4"
        _Load_48Deadface_4.Size = New System.Drawing.Size(17, 17)
        _Load_48Deadface_4.TabIndex = 463
        _Load_48Deadface_3.BackColor = System.Drawing.Color.Red
        _Load_48Deadface_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Deadface_3.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Deadface.SetIndex(_Load_48Deadface_3, CType(3, Short))
        _Load_48Deadface_3.Location = New System.Drawing.Point(1016, 376)
        _Load_48Deadface_3.Name = "_Load_48Deadface_3"
        _Load_48Deadface_3.Size = New System.Drawing.Size(17, 17)
        _Load_48Deadface_3.TabIndex = 464
        _Load_48Deadface_2.BackColor = System.Drawing.Color.Red
        _Load_48Deadface_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Deadface_2.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Deadface.SetIndex(_Load_48Deadface_2, CType(2, Short))
        _Load_48Deadface_2.Location = New System.Drawing.Point(1016, 288)
        _Load_48Deadface_2.Name = "_Load_48Deadface_2"
        _Load_48Deadface_2.Size = New System.Drawing.Size(17, 17)
        _Load_48Deadface_2.TabIndex = 465
        _Load_48Deadface_1.BackColor = System.Drawing.Color.Red
        _Load_48Deadface_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Deadface_1.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Deadface.SetIndex(_Load_48Deadface_1, CType(1, Short))
        _Load_48Deadface_1.Location = New System.Drawing.Point(1016, 200)
        _Load_48Deadface_1.Name = "_Load_48Deadface_1"
        _Load_48Deadface_1.Size = New System.Drawing.Size(17, 17)
        _Load_48Deadface_1.TabIndex = 466
        _Load_48Deadface_0.BackColor = System.Drawing.Color.Red
        _Load_48Deadface_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Deadface_0.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Deadface.SetIndex(_Load_48Deadface_0, CType(0, Short))
        _Load_48Deadface_0.Location = New System.Drawing.Point(1016, 112)
        _Load_48Deadface_0.Name = "_Load_48Deadface_0"
        _Load_48Deadface_0.Size = New System.Drawing.Size(17, 17)
        _Load_48Deadface_0.TabIndex = 467
        _Load_400Deadface_7.BackColor = System.Drawing.Color.Red
        _Load_400Deadface_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_400Deadface_7.Cursor = System.Windows.Forms.Cursors.Hand
        Load_400Deadface.SetIndex(_Load_400Deadface_7, CType(7, Short))
        _Load_400Deadface_7.Location = New System.Drawing.Point(1016, 688)
        _Load_400Deadface_7.Name = "_Load_400Deadface_7"
        _Load_400Deadface_7.Size = New System.Drawing.Size(17, 17)
        _Load_400Deadface_7.TabIndex = 468
        _Load_400Deadface_6.BackColor = System.Drawing.Color.Red
        _Load_400Deadface_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_400Deadface_6.Cursor = System.Windows.Forms.Cursors.Hand
        Load_400Deadface.SetIndex(_Load_400Deadface_6, CType(6, Short))
        _Load_400Deadface_6.Location = New System.Drawing.Point(1016, 600)
        _Load_400Deadface_6.Name = "_Load_400Deadface_6"
        _Load_400Deadface_6.Size = New System.Drawing.Size(17, 17)
        _Load_400Deadface_6.TabIndex = 469
        _Load_400Deadface_5.BackColor = System.Drawing.Color.Red
        _Load_400Deadface_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_400Deadface_5.Cursor = System.Windows.Forms.Cursors.Hand
        Load_400Deadface.SetIndex(_Load_400Deadface_5, CType(5, Short))
        _Load_400Deadface_5.Location = New System.Drawing.Point(1016, 512)
        _Load_400Deadface_5.Name = "_Load_400Deadface_5"
        _Load_400Deadface_5.Size = New System.Drawing.Size(17, 17)
        _Load_400Deadface_5.TabIndex = 470
        _Load_400Deadface_4.BackColor = System.Drawing.Color.Red
        _Load_400Deadface_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_400Deadface_4.Cursor = System.Windows.Forms.Cursors.Hand
        Load_400Deadface.SetIndex(_Load_400Deadface_4, CType(4, Short))
        _Load_400Deadface_4.Location = New System.Drawing.Point(1016, 424)
        _Load_400Deadface_4.Name = "_Load_400Deadface_4"
        _Load_400Deadface_4.Size = New System.Drawing.Size(17, 17)
        _Load_400Deadface_4.TabIndex = 471
        _Load_400Deadface_3.BackColor = System.Drawing.Color.Red
        _Load_400Deadface_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_400Deadface_3.Cursor = System.Windows.Forms.Cursors.Hand
        Load_400Deadface.SetIndex(_Load_400Deadface_3, CType(3, Short))
        _Load_400Deadface_3.Location = New System.Drawing.Point(1016, 336)
        _Load_400Deadface_3.Name = "_Load_400Deadface_3"
        _Load_400Deadface_3.Size = New System.Drawing.Size(17, 17)
        _Load_400Deadface_3.TabIndex = 472
        _Load_400Deadface_2.BackColor = System.Drawing.Color.Red
        _Load_400Deadface_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_400Deadface_2.Cursor = System.Windows.Forms.Cursors.Hand
        Load_400Deadface.SetIndex(_Load_400Deadface_2, CType(2, Short))
        _Load_400Deadface_2.Location = New System.Drawing.Point(1016, 248)
        _Load_400Deadface_2.Name = "_Load_400Deadface_2"
        _Load_400Deadface_2.Size = New System.Drawing.Size(17, 17)
        _Load_400Deadface_2.TabIndex = 473
        _Load_400Deadface_1.BackColor = System.Drawing.Color.Red
        _Load_400Deadface_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_400Deadface_1.Cursor = System.Windows.Forms.Cursors.Hand
        Load_400Deadface.SetIndex(_Load_400Deadface_1, CType(1, Short))
        _Load_400Deadface_1.Location = New System.Drawing.Point(1016, 160)
        _Load_400Deadface_1.Name = "_Load_400Deadface_1"
        _Load_400Deadface_1.Size = New System.Drawing.Size(17, 17)
        _Load_400Deadface_1.TabIndex = 474
        _Load_400Deadface_0.BackColor = System.Drawing.Color.Red
        _Load_400Deadface_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_400Deadface_0.Cursor = System.Windows.Forms.Cursors.Hand
        Load_400Deadface.SetIndex(_Load_400Deadface_0, CType(0, Short))
        _Load_400Deadface_0.Location = New System.Drawing.Point(1016, 72)
        _Load_400Deadface_0.Name = "_Load_400Deadface_0"
        _Load_400Deadface_0.Size = New System.Drawing.Size(17, 17)
        _Load_400Deadface_0.TabIndex = 475
        _Load_48Switch_7.BackColor = System.Drawing.Color.Red
        _Load_48Switch_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Switch_7.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Switch.SetIndex(_Load_48Switch_7, CType(7, Short))
        _Load_48Switch_7.Location = New System.Drawing.Point(888, 728)
        _Load_48Switch_7.Name = "_Load_48Switch_7"
        _Load_48Switch_7.Size = New System.Drawing.Size(17, 17)
        _Load_48Switch_7.TabIndex = 476
        _Load_48Switch_6.BackColor = System.Drawing.Color.Red
        _Load_48Switch_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Switch_6.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Switch.SetIndex(_Load_48Switch_6, CType(6, Short))
        _Load_48Switch_6.Location = New System.Drawing.Point(888, 640)
        _Load_48Switch_6.Name = "_Load_48Switch_6"
        _Load_48Switch_6.Size = New System.Drawing.Size(17, 17)
        _Load_48Switch_6.TabIndex = 477
        _Load_48Switch_5.BackColor = System.Drawing.Color.Red
        _Load_48Switch_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Switch_5.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Switch.SetIndex(_Load_48Switch_5, CType(5, Short))
        _Load_48Switch_5.Location = New System.Drawing.Point(888, 552)
        _Load_48Switch_5.Name = "_Load_48Switch_5"
        _Load_48Switch_5.Size = New System.Drawing.Size(17, 17)
        _Load_48Switch_5.TabIndex = 478
        _Load_48Switch_4.BackColor = System.Drawing.Color.Red
        _Load_48Switch_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Switch_4.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Switch.SetIndex(_Load_48Switch_4, CType(4, Short))
        _Load_48Switch_4.Location = New System.Drawing.Point(888, 464)
        _Load_48Switch_4.Name = "_Load_48Switch_4"
        _Load_48Switch_4.Size = New System.Drawing.Size(17, 17)
        _Load_48Switch_4.TabIndex = 479
        _Load_48Switch_3.BackColor = System.Drawing.Color.Red
        _Load_48Switch_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Switch_3.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Switch.SetIndex(_Load_48Switch_3, CType(3, Short))
        _Load_48Switch_3.Location = New System.Drawing.Point(888, 376)
        _Load_48Switch_3.Name = "_Load_48Switch_3"
        _Load_48Switch_3.Size = New System.Drawing.Size(17, 17)
        _Load_48Switch_3.TabIndex = 480
        _Load_48Switch_2.BackColor = System.Drawing.Color.Red
        _Load_48Switch_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Switch_2.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Switch.SetIndex(_Load_48Switch_2, CType(2, Short))
        _Load_48Switch_2.Location = New System.Drawing.Point(888, 288)
        _Load_48Switch_2.Name = "_Load_48Switch_2"
        _Load_48Switch_2.Size = New System.Drawing.Size(17, 17)
        _Load_48Switch_2.TabIndex = 481
        _Load_48Switch_1.BackColor = System.Drawing.Color.Red
        _Load_48Switch_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Switch_1.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Switch.SetIndex(_Load_48Switch_1, CType(1, Short))
        _Load_48Switch_1.Location = New System.Drawing.Point(888, 200)
        _Load_48Switch_1.Name = "_Load_48Switch_1"
        _Load_48Switch_1.Size = New System.Drawing.Size(17, 17)
        _Load_48Switch_1.TabIndex = 482
        _Load_48Switch_0.BackColor = System.Drawing.Color.Red
        _Load_48Switch_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_48Switch_0.Cursor = System.Windows.Forms.Cursors.Hand
        Load_48Switch.SetIndex(_Load_48Switch_0, CType(0, Short))
        _Load_48Switch_0.Location = New System.Drawing.Point(888, 112)
        _Load_48Switch_0.Name = "_Load_48Switch_0"
        _Load_48Switch_0.Size = New System.Drawing.Size(17, 17)
        _Load_48Switch_0.TabIndex = 483
        _Load_400Switch_7.BackColor = System.Drawing.Color.Red
        _Load_400Switch_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_400Switch_7.Cursor = System.Windows.Forms.Cursors.Hand
        Load_400Switch.SetIndex(_Load_400Switch_7, CType(7, Short))
        _Load_400Switch_7.Location = New System.Drawing.Point(888, 688)
        _Load_400Switch_7.Name = "_Load_400Switch_7"
        _Load_400Switch_7.Size = New System.Drawing.Size(17, 17)
        _Load_400Switch_7.TabIndex = 484
        _Load_400Switch_6.BackColor = System.Drawing.Color.Red
        _Load_400Switch_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_400Switch_6.Cursor = System.Windows.Forms.Cursors.Hand
        Load_400Switch.SetIndex(_Load_400Switch_6, CType(6, Short))
        _Load_400Switch_6.Location = New System.Drawing.Point(888, 600)
        _Load_400Switch_6.Name = "_Load_400Switch_6"
        _Load_400Switch_6.Size = New System.Drawing.Size(17, 17)
        _Load_400Switch_6.TabIndex = 485
        _Load_400Switch_5.BackColor = System.Drawing.Color.Red
        _Load_400Switch_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_400Switch_5.Cursor = System.Windows.Forms.Cursors.Hand
        Load_400Switch.SetIndex(_Load_400Switch_5, CType(5, Short))
        _Load_400Switch_5.Location = New System.Drawing.Point(888, 512)
        _Load_400Switch_5.Name = "_Load_400Switch_5"
        _Load_400Switch_5.Size = New System.Drawing.Size(17, 17)
        _Load_400Switch_5.TabIndex = 486
        _Load_400Switch_4.BackColor = System.Drawing.Color.Red
        _Load_400Switch_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Load_400Switch_4.Cursor = System.Windows.Forms.Cursors.Hand
        Load_400Switch.SetIndex(_Load_400Switch_4, CType(4, Short))
        _Load_400Switch_4.Location = New System.Drawing.Point(888, 424)
        _Load_400Switch_4.Name = "_Load_400Switch_4"
        _Load_400Switch_4.Size = New System.Drawing.Size(17, 17)
        _Load_400Switch_4.TabIndex = 487
        _Load_400Switch_3.BackColor = System.Drawing.Color.Red
        _Load_400Switch_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub
End Class
