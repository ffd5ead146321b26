Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class PMACS48Vintload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._IntLoad48Config_0 = New System.Windows.Forms.GroupBox
        Me._LoadID48Int_0 = New System.Windows.Forms.TextBox
        Me._Int48ILimit_0 = New System.Windows.Forms.TextBox
        Me._IntLoad48Close_0 = New System.Windows.Forms.Button
        Me._IntLoad48Send_0 = New System.Windows.Forms.Button
        Me._IntLoad48SwitchClose_0 = New System.Windows.Forms.RadioButton
        Me._IntLoad48SwitchOpen_0 = New System.Windows.Forms.RadioButton
        Me._Int48V_0 = New System.Windows.Forms.TextBox
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._I48_0 = New System.Windows.Forms.Label
        Me._IntLoad48ILimit_0 = New System.Windows.Forms.Label
        Me._V48_0 = New System.Windows.Forms.Label
        Me._IntLoad48V_0 = New System.Windows.Forms.Label
        Me._IntLoad48Config_1 = New System.Windows.Forms.GroupBox
        Me._LoadID48Int_1 = New System.Windows.Forms.TextBox
        Me._Int48ILimit_1 = New System.Windows.Forms.TextBox
        Me._Int48V_1 = New System.Windows.Forms.TextBox
        Me._IntLoad48SwitchOpen_1 = New System.Windows.Forms.RadioButton
        Me._IntLoad48SwitchClose_1 = New System.Windows.Forms.RadioButton
        Me._IntLoad48Send_1 = New System.Windows.Forms.Button
        Me._IntLoad48Close_1 = New System.Windows.Forms.Button
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._I48_1 = New System.Windows.Forms.Label
        Me._IntLoad48ILimit_1 = New System.Windows.Forms.Label
        Me._IntLoad48V_1 = New System.Windows.Forms.Label
        Me._V48_1 = New System.Windows.Forms.Label
        Me._IntLoad48Config_3 = New System.Windows.Forms.GroupBox
        Me._LoadID48Int_3 = New System.Windows.Forms.TextBox
        Me._Int48ILimit_3 = New System.Windows.Forms.TextBox
        Me._IntLoad48Close_3 = New System.Windows.Forms.Button
        Me._IntLoad48Send_3 = New System.Windows.Forms.Button
        Me._IntLoad48SwitchClose_3 = New System.Windows.Forms.RadioButton
        Me._IntLoad48SwitchOpen_3 = New System.Windows.Forms.RadioButton
        Me._Int48V_3 = New System.Windows.Forms.TextBox
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._I48_3 = New System.Windows.Forms.Label
        Me._IntLoad48ILimit_3 = New System.Windows.Forms.Label
        Me._V48_3 = New System.Windows.Forms.Label
        Me._IntLoad48V_3 = New System.Windows.Forms.Label
        Me._IntLoad48Config_4 = New System.Windows.Forms.GroupBox
        Me._LoadID48Int_4 = New System.Windows.Forms.TextBox
        Me._Int48ILimit_4 = New System.Windows.Forms.TextBox
        Me._IntLoad48Close_4 = New System.Windows.Forms.Button
        Me._IntLoad48Send_4 = New System.Windows.Forms.Button
        Me._IntLoad48SwitchClose_4 = New System.Windows.Forms.RadioButton
        Me._IntLoad48SwitchOpen_4 = New System.Windows.Forms.RadioButton
        Me._Int48V_4 = New System.Windows.Forms.TextBox
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._I48_4 = New System.Windows.Forms.Label
        Me._IntLoad48ILimit_4 = New System.Windows.Forms.Label
        Me._V48_4 = New System.Windows.Forms.Label
        Me._IntLoad48V_4 = New System.Windows.Forms.Label
        Me._IntLoad48Config_5 = New System.Windows.Forms.GroupBox
        Me._LoadID48Int_5 = New System.Windows.Forms.TextBox
        Me._Int48ILimit_5 = New System.Windows.Forms.TextBox
        Me._IntLoad48Close_5 = New System.Windows.Forms.Button
        Me._IntLoad48Send_5 = New System.Windows.Forms.Button
        Me._IntLoad48SwitchClose_5 = New System.Windows.Forms.RadioButton
        Me._IntLoad48SwitchOpen_5 = New System.Windows.Forms.RadioButton
        Me._Int48V_5 = New System.Windows.Forms.TextBox
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._I48_5 = New System.Windows.Forms.Label
        Me._IntLoad48ILimit_5 = New System.Windows.Forms.Label
        Me._V48_5 = New System.Windows.Forms.Label
        Me._IntLoad48V_5 = New System.Windows.Forms.Label
        Me._IntLoad48Config_6 = New System.Windows.Forms.GroupBox
        Me._Int48V_6 = New System.Windows.Forms.TextBox
        Me._IntLoad48SwitchOpen_6 = New System.Windows.Forms.RadioButton
        Me._IntLoad48SwitchClose_6 = New System.Windows.Forms.RadioButton
        Me._IntLoad48Send_6 = New System.Windows.Forms.Button
        Me._IntLoad48Close_6 = New System.Windows.Forms.Button
        Me._Int48ILimit_6 = New System.Windows.Forms.TextBox
        Me._LoadID48Int_6 = New System.Windows.Forms.TextBox
        Me._IntLoad48V_6 = New System.Windows.Forms.Label
        Me._V48_6 = New System.Windows.Forms.Label
        Me._IntLoad48ILimit_6 = New System.Windows.Forms.Label
        Me._I48_6 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._IntLoad48_6 = New System.Windows.Forms.Panel
        Me._LabelIntLoad48_6 = New System.Windows.Forms.Label
        Me._Load_48IntI_6 = New System.Windows.Forms.TextBox
        Me._IntLoad48Config_2 = New System.Windows.Forms.GroupBox
        Me._LoadID48Int_2 = New System.Windows.Forms.TextBox
        Me._Int48ILimit_2 = New System.Windows.Forms.TextBox
        Me._IntLoad48Close_2 = New System.Windows.Forms.Button
        Me._IntLoad48Send_2 = New System.Windows.Forms.Button
        Me._IntLoad48SwitchClose_2 = New System.Windows.Forms.RadioButton
        Me._IntLoad48SwitchOpen_2 = New System.Windows.Forms.RadioButton
        Me._Int48V_2 = New System.Windows.Forms.TextBox
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._I48_2 = New System.Windows.Forms.Label
        Me._IntLoad48ILimit_2 = New System.Windows.Forms.Label
        Me._V48_2 = New System.Windows.Forms.Label
        Me._IntLoad48V_2 = New System.Windows.Forms.Label
        Me._IntLoad48_5 = New System.Windows.Forms.Panel
        Me._LabelIntLoad48_5 = New System.Windows.Forms.Label
        Me._IntLoad48_4 = New System.Windows.Forms.Panel
        Me._LabelIntLoad48_4 = New System.Windows.Forms.Label
        Me._IntLoad48_3 = New System.Windows.Forms.Panel
        Me._LabelIntLoad48_3 = New System.Windows.Forms.Label
        Me._IntLoad48_2 = New System.Windows.Forms.Panel
        Me._LabelIntLoad48_2 = New System.Windows.Forms.Label
        Me._IntLoad48_1 = New System.Windows.Forms.Panel
        Me._LabelIntLoad48_1 = New System.Windows.Forms.Label
        Me._IntLoad48_0 = New System.Windows.Forms.Panel
        Me._LabelIntLoad48_0 = New System.Windows.Forms.Label
        Me._Load_48IntI_5 = New System.Windows.Forms.TextBox
        Me._Load_48IntI_4 = New System.Windows.Forms.TextBox
        Me._Load_48IntI_3 = New System.Windows.Forms.TextBox
        Me._Load_48IntI_2 = New System.Windows.Forms.TextBox
        Me._Load_48IntI_1 = New System.Windows.Forms.TextBox
        Me._Load_48IntI_0 = New System.Windows.Forms.TextBox
        Me.I_48Int = New System.Windows.Forms.TextBox
        Me.V_48Int = New System.Windows.Forms.TextBox
        Me.IntConverterA = New System.Windows.Forms.Panel
        Me.Shape1 = New System.Windows.Forms.Label
        Me._IntLoad48Switch_6 = New System.Windows.Forms.Label
        Me.Line26 = New System.Windows.Forms.Label
        Me.Line25 = New System.Windows.Forms.Label
        Me.Line24 = New System.Windows.Forms.Label
        Me._Switch48_6 = New System.Windows.Forms.Label
        Me.Line23 = New System.Windows.Forms.Label
        Me.ConD = New System.Windows.Forms.Label
        Me._Switch48_5 = New System.Windows.Forms.Label
        Me._Switch48_4 = New System.Windows.Forms.Label
        Me._Switch48_3 = New System.Windows.Forms.Label
        Me._Switch48_2 = New System.Windows.Forms.Label
        Me._Switch48_1 = New System.Windows.Forms.Label
        Me._IntLoad48Switch_5 = New System.Windows.Forms.Label
        Me._IntLoad48Switch_4 = New System.Windows.Forms.Label
        Me._IntLoad48Switch_3 = New System.Windows.Forms.Label
        Me._IntLoad48Switch_2 = New System.Windows.Forms.Label
        Me._IntLoad48Switch_1 = New System.Windows.Forms.Label
        Me._Switch48_0 = New System.Windows.Forms.Label
        Me._IntLoad48Switch_0 = New System.Windows.Forms.Label
        Me.Line22 = New System.Windows.Forms.Label
        Me.Line21 = New System.Windows.Forms.Label
        Me.Line20 = New System.Windows.Forms.Label
        Me.Line19 = New System.Windows.Forms.Label
        Me.Line18 = New System.Windows.Forms.Label
        Me.Line17 = New System.Windows.Forms.Label
        Me.Line16 = New System.Windows.Forms.Label
        Me.Line15 = New System.Windows.Forms.Label
        Me.Line14 = New System.Windows.Forms.Label
        Me.Line13 = New System.Windows.Forms.Label
        Me.Line12 = New System.Windows.Forms.Label
        Me.Line11 = New System.Windows.Forms.Label
        Me.Line10 = New System.Windows.Forms.Label
        Me.Line9 = New System.Windows.Forms.Label
        Me.Line8 = New System.Windows.Forms.Label
        Me.Line7 = New System.Windows.Forms.Label
        Me.Line6 = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.I48 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Int48ILimit = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Int48V = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Int48VSwitchConfirm = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.IntLoad48 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
        Me.IntLoad48Close = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.IntLoad48Config = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.IntLoad48ILimit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.IntLoad48Send = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.IntLoad48Switch = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.IntLoad48SwitchClose = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.IntLoad48SwitchOpen = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.IntLoad48V = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.IntLoad48VSwitch = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LabelIntLoad48 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LoadID48Int = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Load_48IntI = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Switch48 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.SwitchClose48Int = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.SwitchOpen48Int = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.V48 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.mnuReload = New System.Windows.Forms.MenuItem
        Me.mnuDefault = New System.Windows.Forms.MenuItem
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Int48VBusPower = New System.Windows.Forms.Label
        Me.DateTime = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me._IntLoad48Config_0.SuspendLayout()
        Me._IntLoad48Config_1.SuspendLayout()
        Me._IntLoad48Config_3.SuspendLayout()
        Me._IntLoad48Config_4.SuspendLayout()
        Me._IntLoad48Config_5.SuspendLayout()
        Me._IntLoad48Config_6.SuspendLayout()
        Me._IntLoad48_6.SuspendLayout()
        Me._IntLoad48Config_2.SuspendLayout()
        Me._IntLoad48_5.SuspendLayout()
        Me._IntLoad48_4.SuspendLayout()
        Me._IntLoad48_3.SuspendLayout()
        Me._IntLoad48_2.SuspendLayout()
        Me._IntLoad48_1.SuspendLayout()
        Me._IntLoad48_0.SuspendLayout()
        Me.IntConverterA.SuspendLayout()
        CType(Me.I48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Int48ILimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Int48V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Int48VSwitchConfirm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad48Close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad48Config, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad48ILimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad48Send, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad48Switch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad48SwitchClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad48SwitchOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad48V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad48VSwitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelIntLoad48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadID48Int, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Load_48IntI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Switch48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwitchClose48Int, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwitchOpen48Int, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '_IntLoad48Config_0
        Me._IntLoad48Config_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48Config_0.Controls.Add(Me._LoadID48Int_0)
        Me._IntLoad48Config_0.Controls.Add(Me._Int48ILimit_0)
        Me._IntLoad48Config_0.Controls.Add(Me._IntLoad48Close_0)
        Me._IntLoad48Config_0.Controls.Add(Me._IntLoad48Send_0)
        Me._IntLoad48Config_0.Controls.Add(Me._IntLoad48SwitchClose_0)
        Me._IntLoad48Config_0.Controls.Add(Me._IntLoad48SwitchOpen_0)
        Me._IntLoad48Config_0.Controls.Add(Me._Int48V_0)
        Me._IntLoad48Config_0.Controls.Add(Me._Label1_0)
        Me._IntLoad48Config_0.Controls.Add(Me._I48_0)
        Me._IntLoad48Config_0.Controls.Add(Me._IntLoad48ILimit_0)
        Me._IntLoad48Config_0.Controls.Add(Me._V48_0)
        Me._IntLoad48Config_0.Controls.Add(Me._IntLoad48V_0)
        Me._IntLoad48Config_0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Config_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Config.SetIndex(Me._IntLoad48Config_0, CType(0, Short))
        Me._IntLoad48Config_0.Location = New System.Drawing.Point(16, 536)
        Me._IntLoad48Config_0.Name = "_IntLoad48Config_0"
        Me._IntLoad48Config_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Config_0.Size = New System.Drawing.Size(481, 321)
        Me._IntLoad48Config_0.TabIndex = 15
        Me._IntLoad48Config_0.TabStop = False
        Me._IntLoad48Config_0.Text = "Internal Load 10 Configuration"
        Me._IntLoad48Config_0.Visible = False
        '_LoadID48Int_0
        Me._LoadID48Int_0.AcceptsReturn = True
        Me._LoadID48Int_0.AutoSize = False
        Me._LoadID48Int_0.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID48Int_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID48Int_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID48Int_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID48Int.SetIndex(Me._LoadID48Int_0, CType(0, Short))
        Me._LoadID48Int_0.Location = New System.Drawing.Point(248, 48)
        Me._LoadID48Int_0.MaxLength = 0
        Me._LoadID48Int_0.Name = "_LoadID48Int_0"
        Me._LoadID48Int_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID48Int_0.Size = New System.Drawing.Size(193, 33)
        Me._LoadID48Int_0.TabIndex = 119
        Me._LoadID48Int_0.Text = "Text1"
        '_Int48ILimit_0
        Me._Int48ILimit_0.AcceptsReturn = True
        Me._Int48ILimit_0.AutoSize = False
        Me._Int48ILimit_0.BackColor = System.Drawing.SystemColors.Window
        Me._Int48ILimit_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int48ILimit_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int48ILimit_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int48ILimit.SetIndex(Me._Int48ILimit_0, CType(0, Short))
        Me._Int48ILimit_0.Location = New System.Drawing.Point(248, 144)
        Me._Int48ILimit_0.MaxLength = 0
        Me._Int48ILimit_0.Name = "_Int48ILimit_0"
        Me._Int48ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int48ILimit_0.Size = New System.Drawing.Size(89, 33)
        Me._Int48ILimit_0.TabIndex = 70
        Me._Int48ILimit_0.Text = ""
        '_IntLoad48Close_0
        Me._IntLoad48Close_0.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Close_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Close_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Close_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Close.SetIndex(Me._IntLoad48Close_0, CType(0, Short))
        Me._IntLoad48Close_0.Location = New System.Drawing.Point(312, 256)
        Me._IntLoad48Close_0.Name = "_IntLoad48Close_0"
        Me._IntLoad48Close_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Close_0.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Close_0.TabIndex = 22
        Me._IntLoad48Close_0.Text = "Cancel"
        '_IntLoad48Send_0
        Me._IntLoad48Send_0.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Send_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Send_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Send_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Send.SetIndex(Me._IntLoad48Send_0, CType(0, Short))
        Me._IntLoad48Send_0.Location = New System.Drawing.Point(80, 256)
        Me._IntLoad48Send_0.Name = "_IntLoad48Send_0"
        Me._IntLoad48Send_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Send_0.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Send_0.TabIndex = 21
        Me._IntLoad48Send_0.Text = "Send"
        '_IntLoad48SwitchClose_0
        Me._IntLoad48SwitchClose_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchClose_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchClose_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchClose_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchClose.SetIndex(Me._IntLoad48SwitchClose_0, CType(0, Short))
        Me._IntLoad48SwitchClose_0.Location = New System.Drawing.Point(288, 208)
        Me._IntLoad48SwitchClose_0.Name = "_IntLoad48SwitchClose_0"
        Me._IntLoad48SwitchClose_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchClose_0.Size = New System.Drawing.Size(113, 25)
        Me._IntLoad48SwitchClose_0.TabIndex = 20
        Me._IntLoad48SwitchClose_0.TabStop = True
        Me._IntLoad48SwitchClose_0.Text = "Switch Close"
        '_IntLoad48SwitchOpen_0
        Me._IntLoad48SwitchOpen_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchOpen_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchOpen_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchOpen_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchOpen.SetIndex(Me._IntLoad48SwitchOpen_0, CType(0, Short))
        Me._IntLoad48SwitchOpen_0.Location = New System.Drawing.Point(112, 208)
        Me._IntLoad48SwitchOpen_0.Name = "_IntLoad48SwitchOpen_0"
        Me._IntLoad48SwitchOpen_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchOpen_0.Size = New System.Drawing.Size(113, 25)
        Me._IntLoad48SwitchOpen_0.TabIndex = 19
        Me._IntLoad48SwitchOpen_0.TabStop = True
        Me._IntLoad48SwitchOpen_0.Text = "Switch Open"
        '_Int48V_0
        Me._Int48V_0.AcceptsReturn = True
        Me._Int48V_0.AutoSize = False
        Me._Int48V_0.BackColor = System.Drawing.SystemColors.Window
        Me._Int48V_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int48V_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int48V_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int48V.SetIndex(Me._Int48V_0, CType(0, Short))
        Me._Int48V_0.Location = New System.Drawing.Point(248, 96)
        Me._Int48V_0.MaxLength = 0
        Me._Int48V_0.Name = "_Int48V_0"
        Me._Int48V_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int48V_0.Size = New System.Drawing.Size(89, 33)
        Me._Int48V_0.TabIndex = 17
        Me._Int48V_0.Text = ""
        '_Label1_0
        Me._Label1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(80, 56)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(160, 25)
        Me._Label1_0.TabIndex = 118
        Me._Label1_0.Text = "Load ID/Description"
        '_I48_0
        Me._I48_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I48_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._I48_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I48_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I48.SetIndex(Me._I48_0, CType(0, Short))
        Me._I48_0.Location = New System.Drawing.Point(344, 152)
        Me._I48_0.Name = "_I48_0"
        Me._I48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I48_0.Size = New System.Drawing.Size(25, 25)
        Me._I48_0.TabIndex = 71
        Me._I48_0.Text = "A"
        '_IntLoad48ILimit_0
        Me._IntLoad48ILimit_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48ILimit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48ILimit_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48ILimit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48ILimit.SetIndex(Me._IntLoad48ILimit_0, CType(0, Short))
        Me._IntLoad48ILimit_0.Location = New System.Drawing.Point(80, 152)
        Me._IntLoad48ILimit_0.Name = "_IntLoad48ILimit_0"
        Me._IntLoad48ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48ILimit_0.Size = New System.Drawing.Size(120, 33)
        Me._IntLoad48ILimit_0.TabIndex = 69
        Me._IntLoad48ILimit_0.Text = "Current Limit"
        '_V48_0
        Me._V48_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._V48_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._V48_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._V48_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.V48.SetIndex(Me._V48_0, CType(0, Short))
        Me._V48_0.Location = New System.Drawing.Point(344, 104)
        Me._V48_0.Name = "_V48_0"
        Me._V48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._V48_0.Size = New System.Drawing.Size(33, 33)
        Me._V48_0.TabIndex = 18
        Me._V48_0.Text = "V"
        '_IntLoad48V_0
        Me._IntLoad48V_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48V_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48V_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48V_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48V.SetIndex(Me._IntLoad48V_0, CType(0, Short))
        Me._IntLoad48V_0.Location = New System.Drawing.Point(80, 104)
        Me._IntLoad48V_0.Name = "_IntLoad48V_0"
        Me._IntLoad48V_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48V_0.Size = New System.Drawing.Size(65, 33)
        Me._IntLoad48V_0.TabIndex = 16
        Me._IntLoad48V_0.Text = "Voltage"
        '_IntLoad48Config_1
        Me._IntLoad48Config_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48Config_1.Controls.Add(Me._LoadID48Int_1)
        Me._IntLoad48Config_1.Controls.Add(Me._Int48ILimit_1)
        Me._IntLoad48Config_1.Controls.Add(Me._Int48V_1)
        Me._IntLoad48Config_1.Controls.Add(Me._IntLoad48SwitchOpen_1)
        Me._IntLoad48Config_1.Controls.Add(Me._IntLoad48SwitchClose_1)
        Me._IntLoad48Config_1.Controls.Add(Me._IntLoad48Send_1)
        Me._IntLoad48Config_1.Controls.Add(Me._IntLoad48Close_1)
        Me._IntLoad48Config_1.Controls.Add(Me._Label1_1)
        Me._IntLoad48Config_1.Controls.Add(Me._I48_1)
        Me._IntLoad48Config_1.Controls.Add(Me._IntLoad48ILimit_1)
        Me._IntLoad48Config_1.Controls.Add(Me._IntLoad48V_1)
        Me._IntLoad48Config_1.Controls.Add(Me._V48_1)
        Me._IntLoad48Config_1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Config_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Config.SetIndex(Me._IntLoad48Config_1, CType(1, Short))
        Me._IntLoad48Config_1.Location = New System.Drawing.Point(16, 536)
        Me._IntLoad48Config_1.Name = "_IntLoad48Config_1"
        Me._IntLoad48Config_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Config_1.Size = New System.Drawing.Size(481, 321)
        Me._IntLoad48Config_1.TabIndex = 23
        Me._IntLoad48Config_1.TabStop = False
        Me._IntLoad48Config_1.Text = "Internal Load 11 Configuration"
        Me._IntLoad48Config_1.Visible = False
        '_LoadID48Int_1
        Me._LoadID48Int_1.AcceptsReturn = True
        Me._LoadID48Int_1.AutoSize = False
        Me._LoadID48Int_1.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID48Int_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID48Int_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID48Int_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID48Int.SetIndex(Me._LoadID48Int_1, CType(1, Short))
        Me._LoadID48Int_1.Location = New System.Drawing.Point(256, 48)
        Me._LoadID48Int_1.MaxLength = 0
        Me._LoadID48Int_1.Name = "_LoadID48Int_1"
        Me._LoadID48Int_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID48Int_1.Size = New System.Drawing.Size(193, 33)
        Me._LoadID48Int_1.TabIndex = 121
        Me._LoadID48Int_1.Text = "Text1"
        '_Int48ILimit_1
        Me._Int48ILimit_1.AcceptsReturn = True
        Me._Int48ILimit_1.AutoSize = False
        Me._Int48ILimit_1.BackColor = System.Drawing.SystemColors.Window
        Me._Int48ILimit_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int48ILimit_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int48ILimit_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int48ILimit.SetIndex(Me._Int48ILimit_1, CType(1, Short))
        Me._Int48ILimit_1.Location = New System.Drawing.Point(256, 144)
        Me._Int48ILimit_1.MaxLength = 0
        Me._Int48ILimit_1.Name = "_Int48ILimit_1"
        Me._Int48ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int48ILimit_1.Size = New System.Drawing.Size(89, 33)
        Me._Int48ILimit_1.TabIndex = 73
        Me._Int48ILimit_1.Text = ""
        '_Int48V_1
        Me._Int48V_1.AcceptsReturn = True
        Me._Int48V_1.AutoSize = False
        Me._Int48V_1.BackColor = System.Drawing.SystemColors.Window
        Me._Int48V_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int48V_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int48V_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int48V.SetIndex(Me._Int48V_1, CType(1, Short))
        Me._Int48V_1.Location = New System.Drawing.Point(256, 96)
        Me._Int48V_1.MaxLength = 0
        Me._Int48V_1.Name = "_Int48V_1"
        Me._Int48V_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int48V_1.Size = New System.Drawing.Size(89, 33)
        Me._Int48V_1.TabIndex = 28
        Me._Int48V_1.Text = ""
        '_IntLoad48SwitchOpen_1
        Me._IntLoad48SwitchOpen_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchOpen_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchOpen_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchOpen_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchOpen.SetIndex(Me._IntLoad48SwitchOpen_1, CType(1, Short))
        Me._IntLoad48SwitchOpen_1.Location = New System.Drawing.Point(96, 200)
        Me._IntLoad48SwitchOpen_1.Name = "_IntLoad48SwitchOpen_1"
        Me._IntLoad48SwitchOpen_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchOpen_1.Size = New System.Drawing.Size(113, 25)
        Me._IntLoad48SwitchOpen_1.TabIndex = 27
        Me._IntLoad48SwitchOpen_1.TabStop = True
        Me._IntLoad48SwitchOpen_1.Text = "Switch Open"
        '_IntLoad48SwitchClose_1
        Me._IntLoad48SwitchClose_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48SwitchClose_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchClose_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchClose_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchClose.SetIndex(Me._IntLoad48SwitchClose_1, CType(1, Short))
        Me._IntLoad48SwitchClose_1.Location = New System.Drawing.Point(264, 200)
        Me._IntLoad48SwitchClose_1.Name = "_IntLoad48SwitchClose_1"
        Me._IntLoad48SwitchClose_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchClose_1.Size = New System.Drawing.Size(113, 25)
        Me._IntLoad48SwitchClose_1.TabIndex = 26
        Me._IntLoad48SwitchClose_1.TabStop = True
        Me._IntLoad48SwitchClose_1.Text = "Switch Close"
        '_IntLoad48Send_1
        Me._IntLoad48Send_1.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Send_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Send_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Send_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Send.SetIndex(Me._IntLoad48Send_1, CType(1, Short))
        Me._IntLoad48Send_1.Location = New System.Drawing.Point(96, 248)
        Me._IntLoad48Send_1.Name = "_IntLoad48Send_1"
        Me._IntLoad48Send_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Send_1.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Send_1.TabIndex = 25
        Me._IntLoad48Send_1.Text = "Send"
        '_IntLoad48Close_1
        Me._IntLoad48Close_1.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Close_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Close_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Close_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Close.SetIndex(Me._IntLoad48Close_1, CType(1, Short))
        Me._IntLoad48Close_1.Location = New System.Drawing.Point(304, 248)
        Me._IntLoad48Close_1.Name = "_IntLoad48Close_1"
        Me._IntLoad48Close_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Close_1.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Close_1.TabIndex = 24
        Me._IntLoad48Close_1.Text = "Cancel"
        '_Label1_1
        Me._Label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(88, 56)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(152, 25)
        Me._Label1_1.TabIndex = 120
        Me._Label1_1.Text = "Load ID/Description"
        '_I48_1
        Me._I48_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I48_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._I48_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I48_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I48.SetIndex(Me._I48_1, CType(1, Short))
        Me._I48_1.Location = New System.Drawing.Point(368, 152)
        Me._I48_1.Name = "_I48_1"
        Me._I48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I48_1.Size = New System.Drawing.Size(25, 25)
        Me._I48_1.TabIndex = 74
        Me._I48_1.Text = "A"
        '_IntLoad48ILimit_1
        Me._IntLoad48ILimit_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48ILimit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48ILimit_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48ILimit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48ILimit.SetIndex(Me._IntLoad48ILimit_1, CType(1, Short))
        Me._IntLoad48ILimit_1.Location = New System.Drawing.Point(88, 152)
        Me._IntLoad48ILimit_1.Name = "_IntLoad48ILimit_1"
        Me._IntLoad48ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48ILimit_1.Size = New System.Drawing.Size(104, 33)
        Me._IntLoad48ILimit_1.TabIndex = 72
        Me._IntLoad48ILimit_1.Text = "Current Limit"
        '_IntLoad48V_1
        Me._IntLoad48V_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48V_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48V_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48V_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48V.SetIndex(Me._IntLoad48V_1, CType(1, Short))
        Me._IntLoad48V_1.Location = New System.Drawing.Point(88, 104)
        Me._IntLoad48V_1.Name = "_IntLoad48V_1"
        Me._IntLoad48V_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48V_1.Size = New System.Drawing.Size(65, 33)
        Me._IntLoad48V_1.TabIndex = 30
        Me._IntLoad48V_1.Text = "Voltage"
        '_V48_1
        Me._V48_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._V48_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._V48_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._V48_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.V48.SetIndex(Me._V48_1, CType(1, Short))
        Me._V48_1.Location = New System.Drawing.Point(368, 104)
        Me._V48_1.Name = "_V48_1"
        Me._V48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._V48_1.Size = New System.Drawing.Size(33, 33)
        Me._V48_1.TabIndex = 29
        Me._V48_1.Text = "V"
        '_IntLoad48Config_3
        Me._IntLoad48Config_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48Config_3.Controls.Add(Me._LoadID48Int_3)
        Me._IntLoad48Config_3.Controls.Add(Me._Int48ILimit_3)
        Me._IntLoad48Config_3.Controls.Add(Me._IntLoad48Close_3)
        Me._IntLoad48Config_3.Controls.Add(Me._IntLoad48Send_3)
        Me._IntLoad48Config_3.Controls.Add(Me._IntLoad48SwitchClose_3)
        Me._IntLoad48Config_3.Controls.Add(Me._IntLoad48SwitchOpen_3)
        Me._IntLoad48Config_3.Controls.Add(Me._Int48V_3)
        Me._IntLoad48Config_3.Controls.Add(Me._Label1_3)
        Me._IntLoad48Config_3.Controls.Add(Me._I48_3)
        Me._IntLoad48Config_3.Controls.Add(Me._IntLoad48ILimit_3)
        Me._IntLoad48Config_3.Controls.Add(Me._V48_3)
        Me._IntLoad48Config_3.Controls.Add(Me._IntLoad48V_3)
        Me._IntLoad48Config_3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Config_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Config.SetIndex(Me._IntLoad48Config_3, CType(3, Short))
        Me._IntLoad48Config_3.Location = New System.Drawing.Point(16, 536)
        Me._IntLoad48Config_3.Name = "_IntLoad48Config_3"
        Me._IntLoad48Config_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Config_3.Size = New System.Drawing.Size(481, 321)
        Me._IntLoad48Config_3.TabIndex = 39
        Me._IntLoad48Config_3.TabStop = False
        Me._IntLoad48Config_3.Text = "Internal Load 13 Configuration"
        Me._IntLoad48Config_3.Visible = False
        '_LoadID48Int_3
        Me._LoadID48Int_3.AcceptsReturn = True
        Me._LoadID48Int_3.AutoSize = False
        Me._LoadID48Int_3.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID48Int_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID48Int_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID48Int_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID48Int.SetIndex(Me._LoadID48Int_3, CType(3, Short))
        Me._LoadID48Int_3.Location = New System.Drawing.Point(256, 40)
        Me._LoadID48Int_3.MaxLength = 0
        Me._LoadID48Int_3.Name = "_LoadID48Int_3"
        Me._LoadID48Int_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID48Int_3.Size = New System.Drawing.Size(193, 33)
        Me._LoadID48Int_3.TabIndex = 125
        Me._LoadID48Int_3.Text = "Text1"
        '_Int48ILimit_3
        Me._Int48ILimit_3.AcceptsReturn = True
        Me._Int48ILimit_3.AutoSize = False
        Me._Int48ILimit_3.BackColor = System.Drawing.SystemColors.Window
        Me._Int48ILimit_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int48ILimit_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int48ILimit_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int48ILimit.SetIndex(Me._Int48ILimit_3, CType(3, Short))
        Me._Int48ILimit_3.Location = New System.Drawing.Point(256, 136)
        Me._Int48ILimit_3.MaxLength = 0
        Me._Int48ILimit_3.Name = "_Int48ILimit_3"
        Me._Int48ILimit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int48ILimit_3.Size = New System.Drawing.Size(89, 33)
        Me._Int48ILimit_3.TabIndex = 79
        Me._Int48ILimit_3.Text = ""
        '_IntLoad48Close_3
        Me._IntLoad48Close_3.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Close_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Close_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Close_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Close.SetIndex(Me._IntLoad48Close_3, CType(3, Short))
        Me._IntLoad48Close_3.Location = New System.Drawing.Point(296, 240)
        Me._IntLoad48Close_3.Name = "_IntLoad48Close_3"
        Me._IntLoad48Close_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Close_3.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Close_3.TabIndex = 44
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
#End Region
End Class
