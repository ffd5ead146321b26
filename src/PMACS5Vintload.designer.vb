<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PMACS5Vintload
#Region "Windows Form Designer generated code "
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _IntLoad5Config_1 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadID5Int_1 As System.Windows.Forms.TextBox
	Public WithEvents _Int5ILimit_1 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad5Close_1 As System.Windows.Forms.Button
	Public WithEvents _IntLoad5Send_1 As System.Windows.Forms.Button
	Public WithEvents _IntLoad5SwitchClose_1 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad5SwitchOpen_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Int5V_1 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _I5_1 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5ILimit_1 As System.Windows.Forms.Label
	Public WithEvents _V5_1 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5V_1 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5Config_0 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadID5Int_0 As System.Windows.Forms.TextBox
	Public WithEvents _Int5ILimit_0 As System.Windows.Forms.TextBox
	Public WithEvents _Int5V_0 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad5SwitchOpen_0 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad5SwitchClose_0 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad5Send_0 As System.Windows.Forms.Button
	Public WithEvents _IntLoad5Close_0 As System.Windows.Forms.Button
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _I5_0 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5ILimit_0 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5V_0 As System.Windows.Forms.Label
	Public WithEvents _V5_0 As System.Windows.Forms.Label
	Public WithEvents Shape1 As System.Windows.Forms.Label
	Public WithEvents IntConverterC As System.Windows.Forms.Panel
	Public WithEvents V_5Int As System.Windows.Forms.TextBox
	Public WithEvents I_5Int As System.Windows.Forms.TextBox
	Public WithEvents _Load_5IntI_0 As System.Windows.Forms.TextBox
	Public WithEvents _Load_5IntI_1 As System.Windows.Forms.TextBox
	Public WithEvents _LabelIntLoad5_0 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5_0 As System.Windows.Forms.Panel
	Public WithEvents _LabelIntLoad5_1 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5_1 As System.Windows.Forms.Panel
	Public WithEvents ConF As System.Windows.Forms.Label
	Public WithEvents _Switch5_0 As System.Windows.Forms.Label
	Public WithEvents _Switch5_1 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5Switch_0 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5Switch_1 As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents Line4 As System.Windows.Forms.Label
	Public WithEvents Line5 As System.Windows.Forms.Label
	Public WithEvents Line10 As System.Windows.Forms.Label
	Public WithEvents Line11 As System.Windows.Forms.Label
	Public WithEvents Line17 As System.Windows.Forms.Label
	Public WithEvents Line18 As System.Windows.Forms.Label
	Public WithEvents I5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Int5ILimit As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Int5V As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Int5VSwitchConfirm As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents IntLoad5 As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
	Public WithEvents IntLoad5Close As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents IntLoad5Config As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents IntLoad5ILimit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents IntLoad5Send As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents IntLoad5Switch As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents IntLoad5SwitchClose As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents IntLoad5SwitchOpen As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents IntLoad5V As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents IntLoad5VSwitch As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LabelIntLoad5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LoadID5Int As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Load_5IntI As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Switch5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents SwitchClose5Int As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents SwitchOpen5Int As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents V5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuReload As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDefault As System.Windows.Forms.MenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Int5VBusPower As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents DateTime As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me._IntLoad5Config_1 = New System.Windows.Forms.GroupBox()
		Me._LoadID5Int_1 = New System.Windows.Forms.TextBox()
		Me._Int5ILimit_1 = New System.Windows.Forms.TextBox()
		Me._IntLoad5Close_1 = New System.Windows.Forms.Button()
		Me._IntLoad5Send_1 = New System.Windows.Forms.Button()
		Me._IntLoad5SwitchClose_1 = New System.Windows.Forms.RadioButton()
		Me._IntLoad5SwitchOpen_1 = New System.Windows.Forms.RadioButton()
		Me._Int5V_1 = New System.Windows.Forms.TextBox()
		Me._Label1_1 = New System.Windows.Forms.Label()
		Me._I5_1 = New System.Windows.Forms.Label()
		Me._IntLoad5ILimit_1 = New System.Windows.Forms.Label()
		Me._V5_1 = New System.Windows.Forms.Label()
		Me._IntLoad5V_1 = New System.Windows.Forms.Label()
		Me._IntLoad5Config_0 = New System.Windows.Forms.GroupBox()
		Me._LoadID5Int_0 = New System.Windows.Forms.TextBox()
		Me._Int5ILimit_0 = New System.Windows.Forms.TextBox()
		Me._Int5V_0 = New System.Windows.Forms.TextBox()
		Me._IntLoad5SwitchOpen_0 = New System.Windows.Forms.RadioButton()
		Me._IntLoad5SwitchClose_0 = New System.Windows.Forms.RadioButton()
		Me._IntLoad5Send_0 = New System.Windows.Forms.Button()
		Me._IntLoad5Close_0 = New System.Windows.Forms.Button()
		Me._Label1_0 = New System.Windows.Forms.Label()
		Me._I5_0 = New System.Windows.Forms.Label()
		Me._IntLoad5ILimit_0 = New System.Windows.Forms.Label()
		Me._IntLoad5V_0 = New System.Windows.Forms.Label()
		Me._V5_0 = New System.Windows.Forms.Label()
		Me.IntConverterC = New System.Windows.Forms.Panel()
		Me.Shape1 = New System.Windows.Forms.Label()
		Me.V_5Int = New System.Windows.Forms.TextBox()
		Me.I_5Int = New System.Windows.Forms.TextBox()
		Me._Load_5IntI_0 = New System.Windows.Forms.TextBox()
		Me._Load_5IntI_1 = New System.Windows.Forms.TextBox()
		Me._IntLoad5_0 = New System.Windows.Forms.Panel()
		Me._LabelIntLoad5_0 = New System.Windows.Forms.Label()
		Me._IntLoad5_1 = New System.Windows.Forms.Panel()
		Me._LabelIntLoad5_1 = New System.Windows.Forms.Label()
		Me.ConF = New System.Windows.Forms.Label()
		Me._Switch5_0 = New System.Windows.Forms.Label()
		Me._Switch5_1 = New System.Windows.Forms.Label()
		Me._IntLoad5Switch_0 = New System.Windows.Forms.Label()
		Me._IntLoad5Switch_1 = New System.Windows.Forms.Label()
		Me.Line1 = New System.Windows.Forms.Label()
		Me.Line2 = New System.Windows.Forms.Label()
		Me.Line3 = New System.Windows.Forms.Label()
		Me.Line4 = New System.Windows.Forms.Label()
		Me.Line5 = New System.Windows.Forms.Label()
		Me.Line10 = New System.Windows.Forms.Label()
		Me.Line11 = New System.Windows.Forms.Label()
		Me.Line17 = New System.Windows.Forms.Label()
		Me.Line18 = New System.Windows.Forms.Label()
		Me.I5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Int5ILimit = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Int5V = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Int5VSwitchConfirm = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.IntLoad5 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
		Me.IntLoad5Close = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.IntLoad5Config = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.IntLoad5ILimit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.IntLoad5Send = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.IntLoad5Switch = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.IntLoad5SwitchClose = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.IntLoad5SwitchOpen = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.IntLoad5V = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.IntLoad5VSwitch = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.LabelIntLoad5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.LoadID5Int = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Load_5IntI = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Switch5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.SwitchClose5Int = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.SwitchOpen5Int = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.V5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.MainMenu1 = New System.Windows.Forms.MainMenu()
		Me.mnuReload = New System.Windows.Forms.MenuItem()
		Me.mnuDefault = New System.Windows.Forms.MenuItem()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Int5VBusPower = New System.Windows.Forms.Label()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.DateTime = New System.Windows.Forms.Label()
		Me.Label21 = New System.Windows.Forms.Label()
		Me._IntLoad5Config_1.SuspendLayout()
		Me._IntLoad5Config_0.SuspendLayout()
		Me.IntConverterC.SuspendLayout()
		Me._IntLoad5_0.SuspendLayout()
		Me._IntLoad5_1.SuspendLayout()
		CType(Me.I5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Int5ILimit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Int5V, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Int5VSwitchConfirm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5Close, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5Config, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5ILimit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5Send, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5Switch, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5SwitchClose, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5SwitchOpen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5V, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5VSwitch, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LabelIntLoad5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadID5Int, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Load_5IntI, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Switch5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SwitchClose5Int, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SwitchOpen5Int, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.V5, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'_IntLoad5Config_1
		'
		Me._IntLoad5Config_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad5Config_1.Controls.Add(Me._LoadID5Int_1)
		Me._IntLoad5Config_1.Controls.Add(Me._Int5ILimit_1)
		Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5Close_1)
		Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5Send_1)
		Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5SwitchClose_1)
		Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5SwitchOpen_1)
		Me._IntLoad5Config_1.Controls.Add(Me._Int5V_1)
		Me._IntLoad5Config_1.Controls.Add(Me._Label1_1)
		Me._IntLoad5Config_1.Controls.Add(Me._I5_1)
		Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5ILimit_1)
		Me._IntLoad5Config_1.Controls.Add(Me._V5_1)
		Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5V_1)
		Me._IntLoad5Config_1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5Config_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5Config.SetIndex(Me._IntLoad5Config_1, CType(1, Short))
		Me._IntLoad5Config_1.Location = New System.Drawing.Point(40, 296)
		Me._IntLoad5Config_1.Name = "_IntLoad5Config_1"
		Me._IntLoad5Config_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5Config_1.Size = New System.Drawing.Size(521, 361)
		Me._IntLoad5Config_1.TabIndex = 15
		Me._IntLoad5Config_1.TabStop = False
		Me._IntLoad5Config_1.Text = "Internal Load 2 Configuration"
		Me._IntLoad5Config_1.Visible = False
		'
		'_LoadID5Int_1
		'
		Me._LoadID5Int_1.AcceptsReturn = True
		Me._LoadID5Int_1.AutoSize = False
		Me._LoadID5Int_1.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID5Int_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID5Int_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID5Int_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID5Int.SetIndex(Me._LoadID5Int_1, CType(1, Short))
		Me._LoadID5Int_1.Location = New System.Drawing.Point(272, 64)
		Me._LoadID5Int_1.MaxLength = 0
		Me._LoadID5Int_1.Name = "_LoadID5Int_1"
		Me._LoadID5Int_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID5Int_1.Size = New System.Drawing.Size(217, 33)
		Me._LoadID5Int_1.TabIndex = 45
		Me._LoadID5Int_1.Text = "Text1"
		'
		'_Int5ILimit_1
		'
		Me._Int5ILimit_1.AcceptsReturn = True
		Me._Int5ILimit_1.AutoSize = False
		Me._Int5ILimit_1.BackColor = System.Drawing.SystemColors.Window
		Me._Int5ILimit_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int5ILimit_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int5ILimit_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int5ILimit.SetIndex(Me._Int5ILimit_1, CType(1, Short))
		Me._Int5ILimit_1.Location = New System.Drawing.Point(272, 160)
		Me._Int5ILimit_1.MaxLength = 0
		Me._Int5ILimit_1.Name = "_Int5ILimit_1"
		Me._Int5ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int5ILimit_1.Size = New System.Drawing.Size(89, 33)
		Me._Int5ILimit_1.TabIndex = 29
		Me._Int5ILimit_1.Text = ""
		'
		'_IntLoad5Close_1
		'
		Me._IntLoad5Close_1.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad5Close_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5Close_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5Close_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5Close.SetIndex(Me._IntLoad5Close_1, CType(1, Short))
		Me._IntLoad5Close_1.Location = New System.Drawing.Point(312, 272)
		Me._IntLoad5Close_1.Name = "_IntLoad5Close_1"
		Me._IntLoad5Close_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5Close_1.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad5Close_1.TabIndex = 20
		Me._IntLoad5Close_1.Text = "Cancel"
		'
		'_IntLoad5Send_1
		'
		Me._IntLoad5Send_1.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad5Send_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5Send_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5Send_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5Send.SetIndex(Me._IntLoad5Send_1, CType(1, Short))
		Me._IntLoad5Send_1.Location = New System.Drawing.Point(104, 272)
		Me._IntLoad5Send_1.Name = "_IntLoad5Send_1"
		Me._IntLoad5Send_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5Send_1.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad5Send_1.TabIndex = 19
		Me._IntLoad5Send_1.Text = "Send"
		'
		'_IntLoad5SwitchClose_1
		'
		Me._IntLoad5SwitchClose_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad5SwitchClose_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5SwitchClose_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5SwitchClose_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5SwitchClose.SetIndex(Me._IntLoad5SwitchClose_1, CType(1, Short))
		Me._IntLoad5SwitchClose_1.Location = New System.Drawing.Point(280, 216)
		Me._IntLoad5SwitchClose_1.Name = "_IntLoad5SwitchClose_1"
		Me._IntLoad5SwitchClose_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5SwitchClose_1.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad5SwitchClose_1.TabIndex = 18
		Me._IntLoad5SwitchClose_1.TabStop = True
		Me._IntLoad5SwitchClose_1.Text = "Switch Close"
		'
		'_IntLoad5SwitchOpen_1
		'
		Me._IntLoad5SwitchOpen_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad5SwitchOpen_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5SwitchOpen_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5SwitchOpen_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5SwitchOpen.SetIndex(Me._IntLoad5SwitchOpen_1, CType(1, Short))
		Me._IntLoad5SwitchOpen_1.Location = New System.Drawing.Point(112, 216)
		Me._IntLoad5SwitchOpen_1.Name = "_IntLoad5SwitchOpen_1"
		Me._IntLoad5SwitchOpen_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5SwitchOpen_1.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad5SwitchOpen_1.TabIndex = 17
		Me._IntLoad5SwitchOpen_1.TabStop = True
		Me._IntLoad5SwitchOpen_1.Text = "Switch Open"
		'
		'_Int5V_1
		'
		Me._Int5V_1.AcceptsReturn = True
		Me._Int5V_1.AutoSize = False
		Me._Int5V_1.BackColor = System.Drawing.SystemColors.Window
		Me._Int5V_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int5V_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int5V_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int5V.SetIndex(Me._Int5V_1, CType(1, Short))
		Me._Int5V_1.Location = New System.Drawing.Point(272, 112)
		Me._Int5V_1.MaxLength = 0
		Me._Int5V_1.Name = "_Int5V_1"
		Me._Int5V_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int5V_1.Size = New System.Drawing.Size(89, 33)
		Me._Int5V_1.TabIndex = 16
		Me._Int5V_1.Text = ""
		'
		'_Label1_1
		'
		Me._Label1_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
		Me._Label1_1.Location = New System.Drawing.Point(104, 72)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(161, 25)
		Me._Label1_1.TabIndex = 44
		Me._Label1_1.Text = "Load ID/Description"
		'
		'_I5_1
		'
		Me._I5_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._I5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._I5_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I5.SetIndex(Me._I5_1, CType(1, Short))
		Me._I5_1.Location = New System.Drawing.Point(384, 168)
		Me._I5_1.Name = "_I5_1"
		Me._I5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I5_1.Size = New System.Drawing.Size(25, 25)
		Me._I5_1.TabIndex = 30
		Me._I5_1.Text = "A"
		'
		'_IntLoad5ILimit_1
		'
		Me._IntLoad5ILimit_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad5ILimit_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5ILimit_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5ILimit_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5ILimit.SetIndex(Me._IntLoad5ILimit_1, CType(1, Short))
		Me._IntLoad5ILimit_1.Location = New System.Drawing.Point(104, 168)
		Me._IntLoad5ILimit_1.Name = "_IntLoad5ILimit_1"
		Me._IntLoad5ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5ILimit_1.Size = New System.Drawing.Size(104, 33)
		Me._IntLoad5ILimit_1.TabIndex = 28
		Me._IntLoad5ILimit_1.Text = "Current Limit"
		'
		'_V5_1
		'
		Me._V5_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._V5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._V5_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._V5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.V5.SetIndex(Me._V5_1, CType(1, Short))
		Me._V5_1.Location = New System.Drawing.Point(384, 120)
		Me._V5_1.Name = "_V5_1"
		Me._V5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._V5_1.Size = New System.Drawing.Size(33, 33)
		Me._V5_1.TabIndex = 22
		Me._V5_1.Text = "V"
		'
		'_IntLoad5V_1
		'
		Me._IntLoad5V_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad5V_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5V_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5V_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5V.SetIndex(Me._IntLoad5V_1, CType(1, Short))
		Me._IntLoad5V_1.Location = New System.Drawing.Point(104, 120)
		Me._IntLoad5V_1.Name = "_IntLoad5V_1"
		Me._IntLoad5V_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5V_1.Size = New System.Drawing.Size(65, 33)
		Me._IntLoad5V_1.TabIndex = 21
		Me._IntLoad5V_1.Text = "Voltage"
		'
		'_IntLoad5Config_0
		'
		Me._IntLoad5Config_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad5Config_0.Controls.Add(Me._LoadID5Int_0)
		Me._IntLoad5Config_0.Controls.Add(Me._Int5ILimit_0)
		Me._IntLoad5Config_0.Controls.Add(Me._Int5V_0)
		Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5SwitchOpen_0)
		Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5SwitchClose_0)
		Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5Send_0)
		Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5Close_0)
		Me._IntLoad5Config_0.Controls.Add(Me._Label1_0)
		Me._IntLoad5Config_0.Controls.Add(Me._I5_0)
		Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5ILimit_0)
		Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5V_0)
		Me._IntLoad5Config_0.Controls.Add(Me._V5_0)
		Me._IntLoad5Config_0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5Config_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5Config.SetIndex(Me._IntLoad5Config_0, CType(0, Short))
		Me._IntLoad5Config_0.Location = New System.Drawing.Point(40, 296)
		Me._IntLoad5Config_0.Name = "_IntLoad5Config_0"
		Me._IntLoad5Config_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5Config_0.Size = New System.Drawing.Size(521, 361)
		Me._IntLoad5Config_0.TabIndex = 7
		Me._IntLoad5Config_0.TabStop = False
		Me._IntLoad5Config_0.Text = "Internal Load 1 Configuration"
		Me._IntLoad5Config_0.Visible = False
		'
		'_LoadID5Int_0
		'
		Me._LoadID5Int_0.AcceptsReturn = True
		Me._LoadID5Int_0.AutoSize = False
		Me._LoadID5Int_0.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID5Int_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID5Int_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID5Int_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID5Int.SetIndex(Me._LoadID5Int_0, CType(0, Short))
		Me._LoadID5Int_0.Location = New System.Drawing.Point(256, 64)
		Me._LoadID5Int_0.MaxLength = 0
		Me._LoadID5Int_0.Name = "_LoadID5Int_0"
		Me._LoadID5Int_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID5Int_0.Size = New System.Drawing.Size(217, 33)
		Me._LoadID5Int_0.TabIndex = 43
		Me._LoadID5Int_0.Text = "Text1"
		'
		'_Int5ILimit_0
		'
		Me._Int5ILimit_0.AcceptsReturn = True
		Me._Int5ILimit_0.AutoSize = False
		Me._Int5ILimit_0.BackColor = System.Drawing.SystemColors.Window
		Me._Int5ILimit_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int5ILimit_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int5ILimit_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int5ILimit.SetIndex(Me._Int5ILimit_0, CType(0, Short))
		Me._Int5ILimit_0.Location = New System.Drawing.Point(256, 160)
		Me._Int5ILimit_0.MaxLength = 0
		Me._Int5ILimit_0.Name = "_Int5ILimit_0"
		Me._Int5ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int5ILimit_0.Size = New System.Drawing.Size(89, 33)
		Me._Int5ILimit_0.TabIndex = 26
		Me._Int5ILimit_0.Text = ""
		'
		'_Int5V_0
		'
		Me._Int5V_0.AcceptsReturn = True
		Me._Int5V_0.AutoSize = False
		Me._Int5V_0.BackColor = System.Drawing.SystemColors.Window
		Me._Int5V_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int5V_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int5V_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int5V.SetIndex(Me._Int5V_0, CType(0, Short))
		Me._Int5V_0.Location = New System.Drawing.Point(256, 112)
		Me._Int5V_0.MaxLength = 0
		Me._Int5V_0.Name = "_Int5V_0"
		Me._Int5V_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int5V_0.Size = New System.Drawing.Size(89, 33)
		Me._Int5V_0.TabIndex = 12
		Me._Int5V_0.Text = ""
		'
		'_IntLoad5SwitchOpen_0
		'
		Me._IntLoad5SwitchOpen_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad5SwitchOpen_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5SwitchOpen_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5SwitchOpen_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5SwitchOpen.SetIndex(Me._IntLoad5SwitchOpen_0, CType(0, Short))
		Me._IntLoad5SwitchOpen_0.Location = New System.Drawing.Point(96, 216)
		Me._IntLoad5SwitchOpen_0.Name = "_IntLoad5SwitchOpen_0"
		Me._IntLoad5SwitchOpen_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5SwitchOpen_0.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad5SwitchOpen_0.TabIndex = 11
		Me._IntLoad5SwitchOpen_0.TabStop = True
		Me._IntLoad5SwitchOpen_0.Text = "Switch Open"
		'
		'_IntLoad5SwitchClose_0
		'
		Me._IntLoad5SwitchClose_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad5SwitchClose_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5SwitchClose_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5SwitchClose_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5SwitchClose.SetIndex(Me._IntLoad5SwitchClose_0, CType(0, Short))
		Me._IntLoad5SwitchClose_0.Location = New System.Drawing.Point(264, 216)
		Me._IntLoad5SwitchClose_0.Name = "_IntLoad5SwitchClose_0"
		Me._IntLoad5SwitchClose_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5SwitchClose_0.Size = New System.Drawing.Size(113, 25)
		Me._IntLoad5SwitchClose_0.TabIndex = 10
		Me._IntLoad5SwitchClose_0.TabStop = True
		Me._IntLoad5SwitchClose_0.Text = "Switch Close"
		'
		'_IntLoad5Send_0
		'
		Me._IntLoad5Send_0.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad5Send_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5Send_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5Send_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5Send.SetIndex(Me._IntLoad5Send_0, CType(0, Short))
		Me._IntLoad5Send_0.Location = New System.Drawing.Point(88, 272)
		Me._IntLoad5Send_0.Name = "_IntLoad5Send_0"
		Me._IntLoad5Send_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5Send_0.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad5Send_0.TabIndex = 9
		Me._IntLoad5Send_0.Text = "Send"
		'
		'_IntLoad5Close_0
		'
		Me._IntLoad5Close_0.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad5Close_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5Close_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5Close_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5Close.SetIndex(Me._IntLoad5Close_0, CType(0, Short))
		Me._IntLoad5Close_0.Location = New System.Drawing.Point(312, 272)
		Me._IntLoad5Close_0.Name = "_IntLoad5Close_0"
		Me._IntLoad5Close_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5Close_0.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad5Close_0.TabIndex = 8
		Me._IntLoad5Close_0.Text = "Cancel"
		'
		'_Label1_0
		'
		Me._Label1_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
		Me._Label1_0.Location = New System.Drawing.Point(88, 72)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(161, 25)
		Me._Label1_0.TabIndex = 42
		Me._Label1_0.Text = "Load ID/Description"
		'
		'_I5_0
		'
		Me._I5_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._I5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._I5_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I5_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I5.SetIndex(Me._I5_0, CType(0, Short))
		Me._I5_0.Location = New System.Drawing.Point(368, 168)
		Me._I5_0.Name = "_I5_0"
		Me._I5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I5_0.Size = New System.Drawing.Size(25, 25)
		Me._I5_0.TabIndex = 27
		Me._I5_0.Text = "A"
		'
		'_IntLoad5ILimit_0
		'
		Me._IntLoad5ILimit_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad5ILimit_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5ILimit_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5ILimit_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5ILimit.SetIndex(Me._IntLoad5ILimit_0, CType(0, Short))
		Me._IntLoad5ILimit_0.Location = New System.Drawing.Point(88, 168)
		Me._IntLoad5ILimit_0.Name = "_IntLoad5ILimit_0"
		Me._IntLoad5ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5ILimit_0.Size = New System.Drawing.Size(104, 33)
		Me._IntLoad5ILimit_0.TabIndex = 25
		Me._IntLoad5ILimit_0.Text = "Current Limit"
		'
		'_IntLoad5V_0
		'
		Me._IntLoad5V_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad5V_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5V_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5V_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5V.SetIndex(Me._IntLoad5V_0, CType(0, Short))
		Me._IntLoad5V_0.Location = New System.Drawing.Point(88, 120)
		Me._IntLoad5V_0.Name = "_IntLoad5V_0"
		Me._IntLoad5V_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5V_0.Size = New System.Drawing.Size(65, 33)
		Me._IntLoad5V_0.TabIndex = 14
		Me._IntLoad5V_0.Text = "Voltage"
		'
		'_V5_0
		'
		Me._V5_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._V5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._V5_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._V5_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.V5.SetIndex(Me._V5_0, CType(0, Short))
		Me._V5_0.Location = New System.Drawing.Point(368, 120)
		Me._V5_0.Name = "_V5_0"
		Me._V5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._V5_0.Size = New System.Drawing.Size(33, 33)
		Me._V5_0.TabIndex = 13
		Me._V5_0.Text = "V"
		'
		'IntConverterC
		'
		Me.IntConverterC.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(192, Byte), CType(128, Byte))
		Me.IntConverterC.Controls.Add(Me.Shape1)
		Me.IntConverterC.Cursor = System.Windows.Forms.Cursors.Default
		Me.IntConverterC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IntConverterC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntConverterC.Location = New System.Drawing.Point(48, 128)
		Me.IntConverterC.Name = "IntConverterC"
		Me.IntConverterC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IntConverterC.Size = New System.Drawing.Size(73, 65)
		Me.IntConverterC.TabIndex = 6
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
		'V_5Int
		'
		Me.V_5Int.AcceptsReturn = True
		Me.V_5Int.AutoSize = False
		Me.V_5Int.BackColor = System.Drawing.SystemColors.Window
		Me.V_5Int.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.V_5Int.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.V_5Int.ForeColor = System.Drawing.SystemColors.WindowText
		Me.V_5Int.Location = New System.Drawing.Point(144, 112)
		Me.V_5Int.MaxLength = 0
		Me.V_5Int.Name = "V_5Int"
		Me.V_5Int.ReadOnly = True
		Me.V_5Int.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.V_5Int.Size = New System.Drawing.Size(80, 27)
		Me.V_5Int.TabIndex = 5
		Me.V_5Int.Text = "V"
		Me.V_5Int.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'I_5Int
		'
		Me.I_5Int.AcceptsReturn = True
		Me.I_5Int.AutoSize = False
		Me.I_5Int.BackColor = System.Drawing.SystemColors.Window
		Me.I_5Int.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.I_5Int.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.I_5Int.ForeColor = System.Drawing.SystemColors.WindowText
		Me.I_5Int.Location = New System.Drawing.Point(240, 152)
		Me.I_5Int.MaxLength = 0
		Me.I_5Int.Name = "I_5Int"
		Me.I_5Int.ReadOnly = True
		Me.I_5Int.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.I_5Int.Size = New System.Drawing.Size(72, 27)
		Me.I_5Int.TabIndex = 4
		Me.I_5Int.Text = "I"
		Me.I_5Int.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Load_5IntI_0
		'
		Me._Load_5IntI_0.AcceptsReturn = True
		Me._Load_5IntI_0.AutoSize = False
		Me._Load_5IntI_0.BackColor = System.Drawing.SystemColors.Window
		Me._Load_5IntI_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_5IntI_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_5IntI_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Load_5IntI.SetIndex(Me._Load_5IntI_0, CType(0, Short))
		Me._Load_5IntI_0.Location = New System.Drawing.Point(424, 152)
		Me._Load_5IntI_0.MaxLength = 0
		Me._Load_5IntI_0.Name = "_Load_5IntI_0"
		Me._Load_5IntI_0.ReadOnly = True
		Me._Load_5IntI_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_5IntI_0.Size = New System.Drawing.Size(72, 27)
		Me._Load_5IntI_0.TabIndex = 3
		Me._Load_5IntI_0.Text = "I"
		Me._Load_5IntI_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Load_5IntI_1
		'
		Me._Load_5IntI_1.AcceptsReturn = True
		Me._Load_5IntI_1.AutoSize = False
		Me._Load_5IntI_1.BackColor = System.Drawing.SystemColors.Window
		Me._Load_5IntI_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_5IntI_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_5IntI_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Load_5IntI.SetIndex(Me._Load_5IntI_1, CType(1, Short))
		Me._Load_5IntI_1.Location = New System.Drawing.Point(424, 208)
		Me._Load_5IntI_1.MaxLength = 0
		Me._Load_5IntI_1.Name = "_Load_5IntI_1"
		Me._Load_5IntI_1.ReadOnly = True
		Me._Load_5IntI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_5IntI_1.Size = New System.Drawing.Size(72, 27)
		Me._Load_5IntI_1.TabIndex = 2
		Me._Load_5IntI_1.Text = "I"
		Me._Load_5IntI_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_IntLoad5_0
		'
		Me._IntLoad5_0.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(128, Byte), CType(128, Byte))
		Me._IntLoad5_0.Controls.Add(Me._LabelIntLoad5_0)
		Me._IntLoad5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5.SetIndex(Me._IntLoad5_0, CType(0, Short))
		Me._IntLoad5_0.Location = New System.Drawing.Point(768, 136)
		Me._IntLoad5_0.Name = "_IntLoad5_0"
		Me._IntLoad5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5_0.Size = New System.Drawing.Size(209, 49)
		Me._IntLoad5_0.TabIndex = 1
		Me._IntLoad5_0.Text = "Load 11"
		'
		'_LabelIntLoad5_0
		'
		Me._LabelIntLoad5_0.BackColor = System.Drawing.Color.Transparent
		Me._LabelIntLoad5_0.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad5_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad5_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad5.SetIndex(Me._LabelIntLoad5_0, CType(0, Short))
		Me._LabelIntLoad5_0.Location = New System.Drawing.Point(0, 0)
		Me._LabelIntLoad5_0.Name = "_LabelIntLoad5_0"
		Me._LabelIntLoad5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad5_0.Size = New System.Drawing.Size(209, 49)
		Me._LabelIntLoad5_0.TabIndex = 31
		Me._LabelIntLoad5_0.Text = "Load 11"
		Me._LabelIntLoad5_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_IntLoad5_1
		'
		Me._IntLoad5_1.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(255, Byte), CType(128, Byte))
		Me._IntLoad5_1.Controls.Add(Me._LabelIntLoad5_1)
		Me._IntLoad5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5.SetIndex(Me._IntLoad5_1, CType(1, Short))
		Me._IntLoad5_1.Location = New System.Drawing.Point(768, 192)
		Me._IntLoad5_1.Name = "_IntLoad5_1"
		Me._IntLoad5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5_1.Size = New System.Drawing.Size(209, 49)
		Me._IntLoad5_1.TabIndex = 0
		Me._IntLoad5_1.Text = "Load 12"
		'
		'_LabelIntLoad5_1
		'
		Me._LabelIntLoad5_1.BackColor = System.Drawing.Color.Transparent
		Me._LabelIntLoad5_1.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad5_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad5.SetIndex(Me._LabelIntLoad5_1, CType(1, Short))
		Me._LabelIntLoad5_1.Location = New System.Drawing.Point(0, 0)
		Me._LabelIntLoad5_1.Name = "_LabelIntLoad5_1"
		Me._LabelIntLoad5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad5_1.Size = New System.Drawing.Size(209, 49)
		Me._LabelIntLoad5_1.TabIndex = 32
		Me._LabelIntLoad5_1.Text = "Load 12"
		Me._LabelIntLoad5_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'ConF
		'
		Me.ConF.BackColor = System.Drawing.Color.Transparent
		Me.ConF.Cursor = System.Windows.Forms.Cursors.Default
		Me.ConF.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ConF.ForeColor = System.Drawing.Color.White
		Me.ConF.Location = New System.Drawing.Point(8, 200)
		Me.ConF.Name = "ConF"
		Me.ConF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ConF.Size = New System.Drawing.Size(264, 25)
		Me.ConF.TabIndex = 33
		Me.ConF.Text = "400-5V Converter (Internal)"
		'
		'_Switch5_0
		'
		Me._Switch5_0.BackColor = System.Drawing.Color.Red
		Me._Switch5_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch5_0.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch5.SetIndex(Me._Switch5_0, CType(0, Short))
		Me._Switch5_0.Location = New System.Drawing.Point(608, 152)
		Me._Switch5_0.Name = "_Switch5_0"
		Me._Switch5_0.Size = New System.Drawing.Size(17, 17)
		Me._Switch5_0.TabIndex = 39
		'
		'_Switch5_1
		'
		Me._Switch5_1.BackColor = System.Drawing.Color.Red
		Me._Switch5_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch5_1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch5.SetIndex(Me._Switch5_1, CType(1, Short))
		Me._Switch5_1.Location = New System.Drawing.Point(608, 208)
		Me._Switch5_1.Name = "_Switch5_1"
		Me._Switch5_1.Size = New System.Drawing.Size(17, 17)
		Me._Switch5_1.TabIndex = 40
		'
		'_IntLoad5Switch_0
		'
		Me._IntLoad5Switch_0.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad5Switch_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5Switch_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5Switch_0.ForeColor = System.Drawing.Color.Yellow
		Me.IntLoad5Switch.SetIndex(Me._IntLoad5Switch_0, CType(0, Short))
		Me._IntLoad5Switch_0.Location = New System.Drawing.Point(560, 128)
		Me._IntLoad5Switch_0.Name = "_IntLoad5Switch_0"
		Me._IntLoad5Switch_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5Switch_0.Size = New System.Drawing.Size(185, 17)
		Me._IntLoad5Switch_0.TabIndex = 24
		Me._IntLoad5Switch_0.Text = "Load 1 5V Switch"
		'
		'_IntLoad5Switch_1
		'
		Me._IntLoad5Switch_1.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad5Switch_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5Switch_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5Switch_1.ForeColor = System.Drawing.Color.Yellow
		Me.IntLoad5Switch.SetIndex(Me._IntLoad5Switch_1, CType(1, Short))
		Me._IntLoad5Switch_1.Location = New System.Drawing.Point(560, 184)
		Me._IntLoad5Switch_1.Name = "_IntLoad5Switch_1"
		Me._IntLoad5Switch_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5Switch_1.Size = New System.Drawing.Size(193, 17)
		Me._IntLoad5Switch_1.TabIndex = 23
		Me._IntLoad5Switch_1.Text = "Load 2 5V Switch"
		'
		'Line1
		'
		Me.Line1.BackColor = System.Drawing.Color.Red
		Me.Line1.Location = New System.Drawing.Point(120, 160)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(136, 1)
		Me.Line1.TabIndex = 41
		'
		'Line2
		'
		Me.Line2.BackColor = System.Drawing.Color.Red
		Me.Line2.Location = New System.Drawing.Point(192, 136)
		Me.Line2.Name = "Line2"
		Me.Line2.Size = New System.Drawing.Size(1, 24)
		Me.Line2.TabIndex = 42
		'
		'Line3
		'
		Me.Line3.BackColor = System.Drawing.Color.Red
		Me.Line3.Location = New System.Drawing.Point(312, 160)
		Me.Line3.Name = "Line3"
		Me.Line3.Size = New System.Drawing.Size(128, 1)
		Me.Line3.TabIndex = 43
		'
		'Line4
		'
		Me.Line4.BackColor = System.Drawing.Color.Red
		Me.Line4.Location = New System.Drawing.Point(496, 160)
		Me.Line4.Name = "Line4"
		Me.Line4.Size = New System.Drawing.Size(112, 1)
		Me.Line4.TabIndex = 44
		'
		'Line5
		'
		Me.Line5.BackColor = System.Drawing.Color.Red
		Me.Line5.Location = New System.Drawing.Point(496, 216)
		Me.Line5.Name = "Line5"
		Me.Line5.Size = New System.Drawing.Size(112, 1)
		Me.Line5.TabIndex = 45
		'
		'Line10
		'
		Me.Line10.BackColor = System.Drawing.Color.Red
		Me.Line10.Location = New System.Drawing.Point(392, 160)
		Me.Line10.Name = "Line10"
		Me.Line10.Size = New System.Drawing.Size(1, 56)
		Me.Line10.TabIndex = 46
		'
		'Line11
		'
		Me.Line11.BackColor = System.Drawing.Color.Red
		Me.Line11.Location = New System.Drawing.Point(392, 216)
		Me.Line11.Name = "Line11"
		Me.Line11.Size = New System.Drawing.Size(48, 1)
		Me.Line11.TabIndex = 47
		'
		'Line17
		'
		Me.Line17.BackColor = System.Drawing.Color.Red
		Me.Line17.Location = New System.Drawing.Point(624, 160)
		Me.Line17.Name = "Line17"
		Me.Line17.Size = New System.Drawing.Size(144, 1)
		Me.Line17.TabIndex = 48
		'
		'Line18
		'
		Me.Line18.BackColor = System.Drawing.Color.Red
		Me.Line18.Location = New System.Drawing.Point(624, 216)
		Me.Line18.Name = "Line18"
		Me.Line18.Size = New System.Drawing.Size(144, 1)
		Me.Line18.TabIndex = 49
		'
		'MainMenu1
		'
		Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuReload, Me.mnuDefault})
		'
		'mnuReload
		'
		Me.mnuReload.Index = 0
		Me.mnuReload.Text = "Reload"
		'
		'mnuDefault
		'
		Me.mnuDefault.Index = 1
		Me.mnuDefault.Text = "Default"
		'
		'Label2
		'
		Me.Label2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.Yellow
		Me.Label2.Location = New System.Drawing.Point(496, 8)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(392, 64)
		Me.Label2.TabIndex = 50
		Me.Label2.Text = "5V Internal Loads"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Int5VBusPower
		'
		Me.Int5VBusPower.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Int5VBusPower.ForeColor = System.Drawing.Color.Red
		Me.Int5VBusPower.Location = New System.Drawing.Point(432, 96)
		Me.Int5VBusPower.Name = "Int5VBusPower"
		Me.Int5VBusPower.Size = New System.Drawing.Size(104, 32)
		Me.Int5VBusPower.TabIndex = 592
		Me.Int5VBusPower.Text = "Power"
		Me.Int5VBusPower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label15
		'
		Me.Label15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.Color.Red
		Me.Label15.Location = New System.Drawing.Point(232, 96)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(200, 32)
		Me.Label15.TabIndex = 591
		Me.Label15.Text = "5V Bus Power:"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
		Me.DateTime.Size = New System.Drawing.Size(464, 33)
		Me.DateTime.TabIndex = 593
		Me.DateTime.Text = "Date"
		Me.DateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label21
		'
		Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me.Label21.Location = New System.Drawing.Point(0, 0)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(480, 48)
		Me.Label21.TabIndex = 598
		'
		'PMACS5Vintload
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.Black
		Me.ClientSize = New System.Drawing.Size(1188, 899)
		Me.Controls.Add(Me._IntLoad5Config_1)
		Me.Controls.Add(Me._IntLoad5Config_0)
		Me.Controls.Add(Me.DateTime)
		Me.Controls.Add(Me.Label21)
		Me.Controls.Add(Me.Int5VBusPower)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.IntConverterC)
		Me.Controls.Add(Me.V_5Int)
		Me.Controls.Add(Me.I_5Int)
		Me.Controls.Add(Me._Load_5IntI_0)
		Me.Controls.Add(Me._Load_5IntI_1)
		Me.Controls.Add(Me._IntLoad5_0)
		Me.Controls.Add(Me._IntLoad5_1)
		Me.Controls.Add(Me.ConF)
		Me.Controls.Add(Me._Switch5_0)
		Me.Controls.Add(Me._Switch5_1)
		Me.Controls.Add(Me._IntLoad5Switch_0)
		Me.Controls.Add(Me._IntLoad5Switch_1)
		Me.Controls.Add(Me.Line1)
		Me.Controls.Add(Me.Line2)
		Me.Controls.Add(Me.Line3)
		Me.Controls.Add(Me.Line4)
		Me.Controls.Add(Me.Line5)
		Me.Controls.Add(Me.Line10)
		Me.Controls.Add(Me.Line11)
		Me.Controls.Add(Me.Line17)
		Me.Controls.Add(Me.Line18)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Menu = Me.MainMenu1
		Me.Name = "PMACS5Vintload"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "PMACS 5V Internal Loads"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me._IntLoad5Config_1.ResumeLayout(False)
		Me._IntLoad5Config_0.ResumeLayout(False)
		Me.IntConverterC.ResumeLayout(False)
		Me._IntLoad5_0.ResumeLayout(False)
		Me._IntLoad5_1.ResumeLayout(False)
		CType(Me.I5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Int5ILimit, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Int5V, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Int5VSwitchConfirm, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad5Close, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad5Config, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad5ILimit, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad5Send, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad5Switch, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad5SwitchClose, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad5SwitchOpen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad5V, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad5VSwitch, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LabelIntLoad5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LoadID5Int, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Load_5IntI, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Switch5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SwitchClose5Int, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SwitchOpen5Int, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.V5, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
