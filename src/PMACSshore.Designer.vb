Option Strict Off
Option Explicit On

Partial Class PMACSshore
#Region "Windows Form Designer generated code "
    Inherits System.Windows.Forms.Form
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try 
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        PMACSstartup.DefInstance.Show
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents SetShoreLimits As System.Windows.Forms.Button
    Public WithEvents TurnShoreOnOff As System.Windows.Forms.Button
    Public WithEvents ShoreSetLimitCancel As System.Windows.Forms.Button
    Public WithEvents ShoreSetLimitConfirm As System.Windows.Forms.Button
    Public WithEvents ShoreILimit As System.Windows.Forms.TextBox
    Public WithEvents ShoreVLimit As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents ShoreTurnOff As System.Windows.Forms.RadioButton
    Public WithEvents ShoreTurnOn As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Check1 As System.Windows.Forms.CheckBox
    Public WithEvents ShoreI As System.Windows.Forms.TextBox
    Public WithEvents ShoreV As System.Windows.Forms.TextBox
    Public WithEvents ShoreStatus As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShoreOnOffConfirm As System.Windows.Forms.Button
    Friend WithEvents ShoreOnOffCancel As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.SetShoreLimits = New System.Windows.Forms.Button
		Me.TurnShoreOnOff = New System.Windows.Forms.Button
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.ShoreSetLimitCancel = New System.Windows.Forms.Button
		Me.ShoreSetLimitConfirm = New System.Windows.Forms.Button
		Me.ShoreILimit = New System.Windows.Forms.TextBox
		Me.ShoreVLimit = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.ShoreOnOffCancel = New System.Windows.Forms.Button
		Me.ShoreOnOffConfirm = New System.Windows.Forms.Button
		Me.ShoreTurnOff = New System.Windows.Forms.RadioButton
		Me.ShoreTurnOn = New System.Windows.Forms.RadioButton
		Me.Check1 = New System.Windows.Forms.CheckBox
		Me.ShoreI = New System.Windows.Forms.TextBox
		Me.ShoreV = New System.Windows.Forms.TextBox
		Me.ShoreStatus = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.ShoreVEst = New System.Windows.Forms.TextBox
		Me.Label8 = New System.Windows.Forms.Label
		Me.ShoreIEst = New System.Windows.Forms.TextBox
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'SetShoreLimits
		'
		Me.SetShoreLimits.BackColor = System.Drawing.SystemColors.Control
		Me.SetShoreLimits.Cursor = System.Windows.Forms.Cursors.Hand
		Me.SetShoreLimits.Enabled = False
		Me.SetShoreLimits.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SetShoreLimits.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SetShoreLimits.Location = New System.Drawing.Point(56, 312)
		Me.SetShoreLimits.Name = "SetShoreLimits"
		Me.SetShoreLimits.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SetShoreLimits.Size = New System.Drawing.Size(297, 49)
		Me.SetShoreLimits.TabIndex = 17
		Me.SetShoreLimits.Text = "Set Shore Voltage and Current Limits"
		Me.SetShoreLimits.Visible = False
		'
		'TurnShoreOnOff
		'
		Me.TurnShoreOnOff.BackColor = System.Drawing.SystemColors.Control
		Me.TurnShoreOnOff.Cursor = System.Windows.Forms.Cursors.Hand
		Me.TurnShoreOnOff.Enabled = False
		Me.TurnShoreOnOff.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TurnShoreOnOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TurnShoreOnOff.Location = New System.Drawing.Point(56, 248)
		Me.TurnShoreOnOff.Name = "TurnShoreOnOff"
		Me.TurnShoreOnOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TurnShoreOnOff.Size = New System.Drawing.Size(297, 49)
		Me.TurnShoreOnOff.TabIndex = 16
		Me.TurnShoreOnOff.Text = "Turn On/Off Shore Power Supply"
		Me.TurnShoreOnOff.Visible = False
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.Label6)
		Me.Frame2.Controls.Add(Me.Label5)
		Me.Frame2.Controls.Add(Me.ShoreSetLimitCancel)
		Me.Frame2.Controls.Add(Me.ShoreSetLimitConfirm)
		Me.Frame2.Controls.Add(Me.ShoreILimit)
		Me.Frame2.Controls.Add(Me.ShoreVLimit)
		Me.Frame2.Controls.Add(Me.Label4)
		Me.Frame2.Controls.Add(Me.Label3)
		Me.Frame2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(440, 208)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(297, 153)
		Me.Frame2.TabIndex = 9
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Voltage and Current Limits"
		Me.Frame2.Visible = False
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(264, 80)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(24, 24)
		Me.Label6.TabIndex = 17
		Me.Label6.Text = "A"
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(264, 32)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(24, 24)
		Me.Label5.TabIndex = 16
		Me.Label5.Text = "V"
		'
		'ShoreSetLimitCancel
		'
		Me.ShoreSetLimitCancel.BackColor = System.Drawing.SystemColors.Control
		Me.ShoreSetLimitCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.ShoreSetLimitCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShoreSetLimitCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ShoreSetLimitCancel.Location = New System.Drawing.Point(160, 120)
		Me.ShoreSetLimitCancel.Name = "ShoreSetLimitCancel"
		Me.ShoreSetLimitCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShoreSetLimitCancel.Size = New System.Drawing.Size(81, 25)
		Me.ShoreSetLimitCancel.TabIndex = 15
		Me.ShoreSetLimitCancel.Text = "Cancel"
		'
		'ShoreSetLimitConfirm
		'
		Me.ShoreSetLimitConfirm.BackColor = System.Drawing.SystemColors.Control
		Me.ShoreSetLimitConfirm.Cursor = System.Windows.Forms.Cursors.Default
		Me.ShoreSetLimitConfirm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShoreSetLimitConfirm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ShoreSetLimitConfirm.Location = New System.Drawing.Point(56, 120)
		Me.ShoreSetLimitConfirm.Name = "ShoreSetLimitConfirm"
		Me.ShoreSetLimitConfirm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShoreSetLimitConfirm.Size = New System.Drawing.Size(89, 25)
		Me.ShoreSetLimitConfirm.TabIndex = 14
		Me.ShoreSetLimitConfirm.Text = "Confirm"
		'
		'ShoreILimit
		'
		Me.ShoreILimit.AcceptsReturn = True
		Me.ShoreILimit.AutoSize = False
		Me.ShoreILimit.BackColor = System.Drawing.SystemColors.Window
		Me.ShoreILimit.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ShoreILimit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShoreILimit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ShoreILimit.Location = New System.Drawing.Point(152, 80)
		Me.ShoreILimit.MaxLength = 0
		Me.ShoreILimit.Name = "ShoreILimit"
		Me.ShoreILimit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShoreILimit.Size = New System.Drawing.Size(105, 24)
		Me.ShoreILimit.TabIndex = 13
		Me.ShoreILimit.Text = "Text1"
		Me.ShoreILimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ShoreVLimit
		'
		Me.ShoreVLimit.AcceptsReturn = True
		Me.ShoreVLimit.AutoSize = False
		Me.ShoreVLimit.BackColor = System.Drawing.SystemColors.Window
		Me.ShoreVLimit.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ShoreVLimit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShoreVLimit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ShoreVLimit.Location = New System.Drawing.Point(152, 32)
		Me.ShoreVLimit.MaxLength = 0
		Me.ShoreVLimit.Name = "ShoreVLimit"
		Me.ShoreVLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShoreVLimit.Size = New System.Drawing.Size(105, 24)
		Me.ShoreVLimit.TabIndex = 11
		Me.ShoreVLimit.Text = "Text1"
		Me.ShoreVLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(24, 80)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(129, 25)
		Me.Label4.TabIndex = 12
		Me.Label4.Text = "Current Limit"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(24, 32)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(129, 25)
		Me.Label3.TabIndex = 10
		Me.Label3.Text = "Voltage Limit"
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me.Frame1.Controls.Add(Me.ShoreOnOffCancel)
		Me.Frame1.Controls.Add(Me.ShoreOnOffConfirm)
		Me.Frame1.Controls.Add(Me.ShoreTurnOff)
		Me.Frame1.Controls.Add(Me.ShoreTurnOn)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(56, 400)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(400, 144)
		Me.Frame1.TabIndex = 5
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Shore Power Supply On/Off Control"
		Me.Frame1.Visible = False
		'
		'ShoreOnOffCancel
		'
		Me.ShoreOnOffCancel.Location = New System.Drawing.Point(232, 112)
		Me.ShoreOnOffCancel.Name = "ShoreOnOffCancel"
		Me.ShoreOnOffCancel.Size = New System.Drawing.Size(96, 24)
		Me.ShoreOnOffCancel.TabIndex = 9
		Me.ShoreOnOffCancel.Text = "Cancel"
		'
		'ShoreOnOffConfirm
		'
		Me.ShoreOnOffConfirm.Location = New System.Drawing.Point(80, 112)
		Me.ShoreOnOffConfirm.Name = "ShoreOnOffConfirm"
		Me.ShoreOnOffConfirm.Size = New System.Drawing.Size(96, 24)
		Me.ShoreOnOffConfirm.TabIndex = 8
		Me.ShoreOnOffConfirm.Text = "Confirm"
		'
		'ShoreTurnOff
		'
		Me.ShoreTurnOff.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me.ShoreTurnOff.Cursor = System.Windows.Forms.Cursors.Default
		Me.ShoreTurnOff.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShoreTurnOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ShoreTurnOff.Location = New System.Drawing.Point(200, 32)
		Me.ShoreTurnOff.Name = "ShoreTurnOff"
		Me.ShoreTurnOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShoreTurnOff.Size = New System.Drawing.Size(161, 57)
		Me.ShoreTurnOff.TabIndex = 7
		Me.ShoreTurnOff.TabStop = True
		Me.ShoreTurnOff.Text = "Turn Off Shore Power Supply"
		'
		'ShoreTurnOn
		'
		Me.ShoreTurnOn.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me.ShoreTurnOn.Cursor = System.Windows.Forms.Cursors.Default
		Me.ShoreTurnOn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShoreTurnOn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ShoreTurnOn.Location = New System.Drawing.Point(24, 32)
		Me.ShoreTurnOn.Name = "ShoreTurnOn"
		Me.ShoreTurnOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShoreTurnOn.Size = New System.Drawing.Size(161, 57)
		Me.ShoreTurnOn.TabIndex = 6
		Me.ShoreTurnOn.TabStop = True
		Me.ShoreTurnOn.Text = "Turn On Shore Power Supply"
		'
		'Check1
		'
		Me.Check1.BackColor = System.Drawing.Color.Black
		Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Check1.ForeColor = System.Drawing.Color.Yellow
		Me.Check1.Location = New System.Drawing.Point(56, 192)
		Me.Check1.Name = "Check1"
		Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1.Size = New System.Drawing.Size(273, 33)
		Me.Check1.TabIndex = 4
		Me.Check1.Text = "Inhibit the Shore Power Supply"
		'
		'ShoreI
		'
		Me.ShoreI.AcceptsReturn = True
		Me.ShoreI.AutoSize = False
		Me.ShoreI.BackColor = System.Drawing.SystemColors.Window
		Me.ShoreI.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ShoreI.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShoreI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ShoreI.Location = New System.Drawing.Point(632, 80)
		Me.ShoreI.MaxLength = 0
		Me.ShoreI.Name = "ShoreI"
		Me.ShoreI.ReadOnly = True
		Me.ShoreI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShoreI.Size = New System.Drawing.Size(113, 24)
		Me.ShoreI.TabIndex = 3
		Me.ShoreI.Text = "Text1"
		Me.ShoreI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ShoreV
		'
		Me.ShoreV.AcceptsReturn = True
		Me.ShoreV.AutoSize = False
		Me.ShoreV.BackColor = System.Drawing.SystemColors.Window
		Me.ShoreV.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ShoreV.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShoreV.ForeColor = System.Drawing.Color.Black
		Me.ShoreV.Location = New System.Drawing.Point(248, 80)
		Me.ShoreV.MaxLength = 0
		Me.ShoreV.Name = "ShoreV"
		Me.ShoreV.ReadOnly = True
		Me.ShoreV.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShoreV.Size = New System.Drawing.Size(113, 24)
		Me.ShoreV.TabIndex = 2
		Me.ShoreV.Text = "Text1"
		Me.ShoreV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ShoreStatus
		'
		Me.ShoreStatus.BackColor = System.Drawing.Color.Transparent
		Me.ShoreStatus.Cursor = System.Windows.Forms.Cursors.Default
		Me.ShoreStatus.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShoreStatus.ForeColor = System.Drawing.Color.Red
		Me.ShoreStatus.Location = New System.Drawing.Point(48, 16)
		Me.ShoreStatus.Name = "ShoreStatus"
		Me.ShoreStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShoreStatus.Size = New System.Drawing.Size(496, 56)
		Me.ShoreStatus.TabIndex = 8
		Me.ShoreStatus.Text = "Shore Power Supply Status"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.Yellow
		Me.Label2.Location = New System.Drawing.Point(432, 80)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(184, 33)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "Current (Measured)"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Yellow
		Me.Label1.Location = New System.Drawing.Point(48, 80)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(184, 25)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Voltage (Measured)"
		'
		'Label7
		'
		Me.Label7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.Color.Yellow
		Me.Label7.Location = New System.Drawing.Point(48, 132)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(192, 24)
		Me.Label7.TabIndex = 18
		Me.Label7.Text = "Voltage (Estimated)"
		'
		'ShoreVEst
		'
		Me.ShoreVEst.BackColor = System.Drawing.Color.White
		Me.ShoreVEst.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShoreVEst.Location = New System.Drawing.Point(248, 128)
		Me.ShoreVEst.Name = "ShoreVEst"
		Me.ShoreVEst.ReadOnly = True
		Me.ShoreVEst.Size = New System.Drawing.Size(112, 29)
		Me.ShoreVEst.TabIndex = 19
		Me.ShoreVEst.Text = "TextBox1"
		Me.ShoreVEst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label8
		'
		Me.Label8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.Color.Yellow
		Me.Label8.Location = New System.Drawing.Point(432, 132)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(192, 32)
		Me.Label8.TabIndex = 20
		Me.Label8.Text = "Current (Estimated)"
		'
		'ShoreIEst
		'
		Me.ShoreIEst.BackColor = System.Drawing.Color.White
		Me.ShoreIEst.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShoreIEst.Location = New System.Drawing.Point(632, 128)
		Me.ShoreIEst.Name = "ShoreIEst"
		Me.ShoreIEst.ReadOnly = True
		Me.ShoreIEst.Size = New System.Drawing.Size(112, 29)
		Me.ShoreIEst.TabIndex = 21
		Me.ShoreIEst.Text = "TextBox1"
		Me.ShoreIEst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'PMACSshore
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.Black
		Me.ClientSize = New System.Drawing.Size(1272, 918)
		Me.Controls.Add(Me.ShoreIEst)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.ShoreVEst)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.SetShoreLimits)
		Me.Controls.Add(Me.TurnShoreOnOff)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Check1)
		Me.Controls.Add(Me.ShoreI)
		Me.Controls.Add(Me.ShoreV)
		Me.Controls.Add(Me.ShoreStatus)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "PMACSshore"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "PMACS Shore Station"
		Me.Frame2.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents ShoreVEst As System.Windows.Forms.TextBox
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents ShoreIEst As System.Windows.Forms.TextBox
#End Region 
End Class
