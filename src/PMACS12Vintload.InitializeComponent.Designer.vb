Partial Class PMACS12Vintload
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._IntLoad12Config_6 = New System.Windows.Forms.GroupBox
        Me._IntLoad12Close_6 = New System.Windows.Forms.Button
        Me._IntLoad12Send_6 = New System.Windows.Forms.Button
        Me._IntLoad12SwitchClose_6 = New System.Windows.Forms.RadioButton
        Me._IntLoad12SwitchOpen_6 = New System.Windows.Forms.RadioButton
        Me._Int12V_6 = New System.Windows.Forms.TextBox
        Me._Int12ILimit_6 = New System.Windows.Forms.TextBox
        Me._LoadID12Int_6 = New System.Windows.Forms.TextBox
        Me._V48_6 = New System.Windows.Forms.Label
        Me._IntLoad12V_6 = New System.Windows.Forms.Label
        Me._IntLoad12ILimit_6 = New System.Windows.Forms.Label
        Me._I12_6 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._IntLoad12Config_5 = New System.Windows.Forms.GroupBox
        Me._IntLoad12Close_5 = New System.Windows.Forms.Button
        Me._IntLoad12Send_5 = New System.Windows.Forms.Button
        Me._IntLoad12SwitchClose_5 = New System.Windows.Forms.RadioButton
        Me._IntLoad12SwitchOpen_5 = New System.Windows.Forms.RadioButton
        Me._Int12V_5 = New System.Windows.Forms.TextBox
        Me._Int12ILimit_5 = New System.Windows.Forms.TextBox
        Me._LoadID12Int_5 = New System.Windows.Forms.TextBox
        Me._V48_4 = New System.Windows.Forms.Label
        Me._IntLoad12V_5 = New System.Windows.Forms.Label
        Me._IntLoad12ILimit_5 = New System.Windows.Forms.Label
        Me._I12_5 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._IntLoad12Config_4 = New System.Windows.Forms.GroupBox
        Me._IntLoad12Close_4 = New System.Windows.Forms.Button
        Me._IntLoad12Send_4 = New System.Windows.Forms.Button
        Me._IntLoad12SwitchClose_4 = New System.Windows.Forms.RadioButton
        Me._IntLoad12SwitchOpen_4 = New System.Windows.Forms.RadioButton
        Me._Int12V_4 = New System.Windows.Forms.TextBox
        Me._Int12ILimit_4 = New System.Windows.Forms.TextBox
        Me._LoadID12Int_4 = New System.Windows.Forms.TextBox
        Me._V48_3 = New System.Windows.Forms.Label
        Me._IntLoad12V_4 = New System.Windows.Forms.Label
        Me._IntLoad12ILimit_4 = New System.Windows.Forms.Label
        Me._I12_4 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._IntLoad12_6 = New System.Windows.Forms.Panel
        Me._LabelIntLoad12_6 = New System.Windows.Forms.Label
        Me._Load_12IntI_6 = New System.Windows.Forms.TextBox
        Me._IntLoad12_5 = New System.Windows.Forms.Panel
        Me._LabelIntLoad12_5 = New System.Windows.Forms.Label
        Me._Load_12IntI_5 = New System.Windows.Forms.TextBox
        Me._IntLoad12_4 = New System.Windows.Forms.Panel
        Me._LabelIntLoad12_4 = New System.Windows.Forms.Label
        Me._Load_12IntI_4 = New System.Windows.Forms.TextBox
        Me._IntLoad12Config_3 = New System.Windows.Forms.GroupBox
        Me._LoadID12Int_3 = New System.Windows.Forms.TextBox
        Me._Int12ILimit_3 = New System.Windows.Forms.TextBox
        Me._Int12V_3 = New System.Windows.Forms.TextBox
        Me._IntLoad12SwitchOpen_3 = New System.Windows.Forms.RadioButton
        Me._IntLoad12SwitchClose_3 = New System.Windows.Forms.RadioButton
        Me._IntLoad12Send_3 = New System.Windows.Forms.Button
        Me._IntLoad12Close_3 = New System.Windows.Forms.Button
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._I12_3 = New System.Windows.Forms.Label
        Me._IntLoad12ILimit_3 = New System.Windows.Forms.Label
        Me._IntLoad12V_3 = New System.Windows.Forms.Label
        Me._V48_5 = New System.Windows.Forms.Label
        Me._IntLoad12Config_2 = New System.Windows.Forms.GroupBox
        Me._LoadID12Int_2 = New System.Windows.Forms.TextBox
        Me._Int12ILimit_2 = New System.Windows.Forms.TextBox
        Me._IntLoad12Close_2 = New System.Windows.Forms.Button
        Me._IntLoad12Send_2 = New System.Windows.Forms.Button
        Me._IntLoad12SwitchClose_2 = New System.Windows.Forms.RadioButton
        Me._IntLoad12SwitchOpen_2 = New System.Windows.Forms.RadioButton
        Me._Int12V_2 = New System.Windows.Forms.TextBox
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._I12_2 = New System.Windows.Forms.Label
        Me._IntLoad12ILimit_2 = New System.Windows.Forms.Label
        Me._V48_2 = New System.Windows.Forms.Label
        Me._IntLoad12V_2 = New System.Windows.Forms.Label
        Me._IntLoad12Config_1 = New System.Windows.Forms.GroupBox
        Me._LoadID12Int_1 = New System.Windows.Forms.TextBox
        Me._Int12ILimit_1 = New System.Windows.Forms.TextBox
        Me._IntLoad12Close_1 = New System.Windows.Forms.Button
        Me._IntLoad12Send_1 = New System.Windows.Forms.Button
        Me._IntLoad12SwitchClose_1 = New System.Windows.Forms.RadioButton
        Me._IntLoad12SwitchOpen_1 = New System.Windows.Forms.RadioButton
        Me._Int12V_1 = New System.Windows.Forms.TextBox
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._I12_1 = New System.Windows.Forms.Label
        Me._IntLoad12ILimit_1 = New System.Windows.Forms.Label
        Me._V48_1 = New System.Windows.Forms.Label
        Me._IntLoad12V_1 = New System.Windows.Forms.Label
        Me._IntLoad12Config_0 = New System.Windows.Forms.GroupBox
        Me._LoadID12Int_0 = New System.Windows.Forms.TextBox
        Me._Int12ILimit_0 = New System.Windows.Forms.TextBox
        Me._IntLoad12Close_0 = New System.Windows.Forms.Button
        Me._IntLoad12Send_0 = New System.Windows.Forms.Button
        Me._IntLoad12SwitchClose_0 = New System.Windows.Forms.RadioButton
        Me._IntLoad12SwitchOpen_0 = New System.Windows.Forms.RadioButton
        Me._Int12V_0 = New System.Windows.Forms.TextBox
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._I12_0 = New System.Windows.Forms.Label
        Me._IntLoad12ILimit_0 = New System.Windows.Forms.Label
        Me._V48_0 = New System.Windows.Forms.Label
        Me._IntLoad12V_0 = New System.Windows.Forms.Label
        Me._Load_12IntI_0 = New System.Windows.Forms.TextBox
        Me._Load_12IntI_1 = New System.Windows.Forms.TextBox
        Me._Load_12IntI_2 = New System.Windows.Forms.TextBox
        Me._Load_12IntI_3 = New System.Windows.Forms.TextBox
        Me._IntLoad12_0 = New System.Windows.Forms.Panel
        Me._LabelIntLoad12_0 = New System.Windows.Forms.Label
        Me._IntLoad12_1 = New System.Windows.Forms.Panel
        Me._LabelIntLoad12_1 = New System.Windows.Forms.Label
        Me._IntLoad12_2 = New System.Windows.Forms.Panel
        Me._LabelIntLoad12_2 = New System.Windows.Forms.Label
        Me._IntLoad12_3 = New System.Windows.Forms.Panel
        Me._LabelIntLoad12_3 = New System.Windows.Forms.Label
        Me.V_12Int = New System.Windows.Forms.TextBox
        Me.I_12Int = New System.Windows.Forms.TextBox
        Me.IntConverterB = New System.Windows.Forms.Panel
        Me.Shape1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me._IntLoad12Switch_6 = New System.Windows.Forms.Label
        Me._IntLoad12Switch_5 = New System.Windows.Forms.Label
        Me._IntLoad12Switch_4 = New System.Windows.Forms.Label
        Me._Line20_3 = New System.Windows.Forms.Label
        Me._Line14_3 = New System.Windows.Forms.Label
        Me._Line7_3 = New System.Windows.Forms.Label
        Me._Switch12_6 = New System.Windows.Forms.Label
        Me._Line20_2 = New System.Windows.Forms.Label
        Me._Line14_2 = New System.Windows.Forms.Label
        Me._Line7_2 = New System.Windows.Forms.Label
        Me._Switch12_5 = New System.Windows.Forms.Label
        Me._Line20_1 = New System.Windows.Forms.Label
        Me._Line14_1 = New System.Windows.Forms.Label
        Me._Line7_1 = New System.Windows.Forms.Label
        Me._Switch12_4 = New System.Windows.Forms.Label
        Me.ConE = New System.Windows.Forms.Label
        Me._Switch12_3 = New System.Windows.Forms.Label
        Me._Switch12_2 = New System.Windows.Forms.Label
        Me._Switch12_1 = New System.Windows.Forms.Label
        Me._Switch12_0 = New System.Windows.Forms.Label
        Me._IntLoad12Switch_3 = New System.Windows.Forms.Label
        Me._IntLoad12Switch_2 = New System.Windows.Forms.Label
        Me._IntLoad12Switch_1 = New System.Windows.Forms.Label
        Me._IntLoad12Switch_0 = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me.Line6 = New System.Windows.Forms.Label
        Me._Line7_0 = New System.Windows.Forms.Label
        Me.Line10 = New System.Windows.Forms.Label
        Me.Line11 = New System.Windows.Forms.Label
        Me.Line12 = New System.Windows.Forms.Label
        Me._Line14_0 = New System.Windows.Forms.Label
        Me.Line17 = New System.Windows.Forms.Label
        Me.Line18 = New System.Windows.Forms.Label
        Me.Line19 = New System.Windows.Forms.Label
        Me._Line20_0 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.I12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Int12ILimit = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Int12V = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.IntLoad12 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
        Me.IntLoad12Close = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.IntLoad12Config = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.IntLoad12ILimit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.IntLoad12Send = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.IntLoad12Switch = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.IntLoad12SwitchClose = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.IntLoad12SwitchOpen = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.IntLoad12V = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LabelIntLoad12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line14 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line20 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LoadID12Int = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Load_12IntI = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Switch12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.V48 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuReload = New System.Windows.Forms.MenuItem
        Me.mnuDefault = New System.Windows.Forms.MenuItem
        Me.Int12VBusPower = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.DateTime = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me._IntLoad12Config_6.SuspendLayout()
        Me._IntLoad12Config_5.SuspendLayout()
        Me._IntLoad12Config_4.SuspendLayout()
        Me._IntLoad12_6.SuspendLayout()
        Me._IntLoad12_5.SuspendLayout()
        Me._IntLoad12_4.SuspendLayout()
        Me._IntLoad12Config_3.SuspendLayout()
        Me._IntLoad12Config_2.SuspendLayout()
        Me._IntLoad12Config_1.SuspendLayout()
        Me._IntLoad12Config_0.SuspendLayout()
        Me._IntLoad12_0.SuspendLayout()
        Me._IntLoad12_1.SuspendLayout()
        Me._IntLoad12_2.SuspendLayout()
        Me._IntLoad12_3.SuspendLayout()
        Me.IntConverterB.SuspendLayout()
        CType(Me.I12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Int12ILimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Int12V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad12Close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad12Config, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad12ILimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad12Send, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad12Switch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad12SwitchClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad12SwitchOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntLoad12V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelIntLoad12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadID12Int, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Load_12IntI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Switch12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_IntLoad12Config_6
        '
        Me._IntLoad12Config_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12Close_6)
        Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12Send_6)
        Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12SwitchClose_6)
        Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12SwitchOpen_6)
        Me._IntLoad12Config_6.Controls.Add(Me._Int12V_6)
        Me._IntLoad12Config_6.Controls.Add(Me._Int12ILimit_6)
        Me._IntLoad12Config_6.Controls.Add(Me._LoadID12Int_6)
        Me._IntLoad12Config_6.Controls.Add(Me._V48_6)
        Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12V_6)
        Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12ILimit_6)
        Me._IntLoad12Config_6.Controls.Add(Me._I12_6)
        Me._IntLoad12Config_6.Controls.Add(Me._Label1_6)
        Me._IntLoad12Config_6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Config_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_6, CType(6, Short))
        Me._IntLoad12Config_6.Location = New System.Drawing.Point(64, 608)
        Me._IntLoad12Config_6.Name = "_IntLoad12Config_6"
        Me._IntLoad12Config_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Config_6.Size = New System.Drawing.Size(505, 361)
        Me._IntLoad12Config_6.TabIndex = 110
        Me._IntLoad12Config_6.TabStop = False
        Me._IntLoad12Config_6.Text = "Internal Load 9 Configuration"
        Me._IntLoad12Config_6.Visible = False
        '
        '_IntLoad12Close_6
        '
        Me._IntLoad12Close_6.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Close_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Close_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Close_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_6, CType(6, Short))
        Me._IntLoad12Close_6.Location = New System.Drawing.Point(304, 272)
        Me._IntLoad12Close_6.Name = "_IntLoad12Close_6"
        Me._IntLoad12Close_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Close_6.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Close_6.TabIndex = 117
        Me._IntLoad12Close_6.Text = "Close"
        '
        '_IntLoad12Send_6
        '
        Me._IntLoad12Send_6.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Send_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Send_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Send_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_6, CType(6, Short))
        Me._IntLoad12Send_6.Location = New System.Drawing.Point(88, 272)
        Me._IntLoad12Send_6.Name = "_IntLoad12Send_6"
        Me._IntLoad12Send_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Send_6.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Send_6.TabIndex = 116
        Me._IntLoad12Send_6.Text = "Send"
        '
        '_IntLoad12SwitchClose_6
        '
        Me._IntLoad12SwitchClose_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchClose_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchClose_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchClose_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_6, CType(6, Short))
        Me._IntLoad12SwitchClose_6.Location = New System.Drawing.Point(264, 216)
        Me._IntLoad12SwitchClose_6.Name = "_IntLoad12SwitchClose_6"
        Me._IntLoad12SwitchClose_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchClose_6.Size = New System.Drawing.Size(113, 25)
        Me._IntLoad12SwitchClose_6.TabIndex = 115
        Me._IntLoad12SwitchClose_6.TabStop = True
        Me._IntLoad12SwitchClose_6.Text = "Switch Close"
        '
        '_IntLoad12SwitchOpen_6
        '
        Me._IntLoad12SwitchOpen_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchOpen_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchOpen_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchOpen_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_6, CType(6, Short))
        Me._IntLoad12SwitchOpen_6.Location = New System.Drawing.Point(96, 216)
        Me._IntLoad12SwitchOpen_6.Name = "_IntLoad12SwitchOpen_6"
        Me._IntLoad12SwitchOpen_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchOpen_6.Size = New System.Drawing.Size(113, 25)
        Me._IntLoad12SwitchOpen_6.TabIndex = 114
        Me._IntLoad12SwitchOpen_6.TabStop = True
        Me._IntLoad12SwitchOpen_6.Text = "Switch Open"
        '
        '_Int12V_6
        '
        Me._Int12V_6.AcceptsReturn = True
        Me._Int12V_6.AutoSize = False
        Me._Int12V_6.BackColor = System.Drawing.SystemColors.Window
        Me._Int12V_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int12V_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int12V_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int12V.SetIndex(Me._Int12V_6, CType(6, Short))
        Me._Int12V_6.Location = New System.Drawing.Point(240, 112)
        Me._Int12V_6.MaxLength = 0
        Me._Int12V_6.Name = "_Int12V_6"
        Me._Int12V_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int12V_6.Size = New System.Drawing.Size(89, 33)
        Me._Int12V_6.TabIndex = 113
        Me._Int12V_6.Text = ""
        '
        '_Int12ILimit_6
        '
        Me._Int12ILimit_6.AcceptsReturn = True
        Me._Int12ILimit_6.AutoSize = False
        Me._Int12ILimit_6.BackColor = System.Drawing.SystemColors.Window
        Me._Int12ILimit_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int12ILimit_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int12ILimit_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int12ILimit.SetIndex(Me._Int12ILimit_6, CType(6, Short))
        Me._Int12ILimit_6.Location = New System.Drawing.Point(240, 160)
        Me._Int12ILimit_6.MaxLength = 0
        Me._Int12ILimit_6.Name = "_Int12ILimit_6"
        Me._Int12ILimit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int12ILimit_6.Size = New System.Drawing.Size(89, 33)
        Me._Int12ILimit_6.TabIndex = 112
        Me._Int12ILimit_6.Text = ""
        '
        '_LoadID12Int_6
        '
        Me._LoadID12Int_6.AcceptsReturn = True
        Me._LoadID12Int_6.AutoSize = False
        Me._LoadID12Int_6.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID12Int_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID12Int_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID12Int_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID12Int.SetIndex(Me._LoadID12Int_6, CType(6, Short))
        Me._LoadID12Int_6.Location = New System.Drawing.Point(240, 56)
        Me._LoadID12Int_6.MaxLength = 0
        Me._LoadID12Int_6.Name = "_LoadID12Int_6"
        Me._LoadID12Int_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID12Int_6.Size = New System.Drawing.Size(209, 33)
        Me._LoadID12Int_6.TabIndex = 111
        Me._LoadID12Int_6.Text = "Text1"
        '
        '_V48_6
        '
        Me._V48_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._V48_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._V48_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._V48_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.V48.SetIndex(Me._V48_6, CType(6, Short))
        Me._V48_6.Location = New System.Drawing.Point(352, 120)
        Me._V48_6.Name = "_V48_6"
        Me._V48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._V48_6.Size = New System.Drawing.Size(33, 33)
        Me._V48_6.TabIndex = 122
        Me._V48_6.Text = "V"
        '
        '_IntLoad12V_6
        '
        Me._IntLoad12V_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12V_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12V_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12V_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12V.SetIndex(Me._IntLoad12V_6, CType(6, Short))
        Me._IntLoad12V_6.Location = New System.Drawing.Point(88, 120)
        Me._IntLoad12V_6.Name = "_IntLoad12V_6"
        Me._IntLoad12V_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12V_6.Size = New System.Drawing.Size(65, 33)
        Me._IntLoad12V_6.TabIndex = 121
        Me._IntLoad12V_6.Text = "Voltage"
        '
        '_IntLoad12ILimit_6
        '
        Me._IntLoad12ILimit_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12ILimit_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12ILimit_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12ILimit_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_6, CType(6, Short))
        Me._IntLoad12ILimit_6.Location = New System.Drawing.Point(88, 168)
        Me._IntLoad12ILimit_6.Name = "_IntLoad12ILimit_6"
        Me._IntLoad12ILimit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12ILimit_6.Size = New System.Drawing.Size(120, 33)
        Me._IntLoad12ILimit_6.TabIndex = 120
        Me._IntLoad12ILimit_6.Text = "Current Limit"
        '
        '_I12_6
        '
        Me._I12_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I12_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._I12_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I12_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I12.SetIndex(Me._I12_6, CType(6, Short))
        Me._I12_6.Location = New System.Drawing.Point(352, 168)
        Me._I12_6.Name = "_I12_6"
        Me._I12_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I12_6.Size = New System.Drawing.Size(25, 25)
        Me._I12_6.TabIndex = 119
        Me._I12_6.Text = "A"
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(88, 64)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(152, 40)
        Me._Label1_6.TabIndex = 118
        Me._Label1_6.Text = "Load ID/Description"
        '
        '_IntLoad12Config_5
        '
        Me._IntLoad12Config_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12Close_5)
        Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12Send_5)
        Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12SwitchClose_5)
        Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12SwitchOpen_5)
        Me._IntLoad12Config_5.Controls.Add(Me._Int12V_5)
        Me._IntLoad12Config_5.Controls.Add(Me._Int12ILimit_5)
        Me._IntLoad12Config_5.Controls.Add(Me._LoadID12Int_5)
        Me._IntLoad12Config_5.Controls.Add(Me._V48_4)
        Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12V_5)
        Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12ILimit_5)
        Me._IntLoad12Config_5.Controls.Add(Me._I12_5)
        Me._IntLoad12Config_5.Controls.Add(Me._Label1_5)
        Me._IntLoad12Config_5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Config_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_5, CType(5, Short))
        Me._IntLoad12Config_5.Location = New System.Drawing.Point(64, 608)
        Me._IntLoad12Config_5.Name = "_IntLoad12Config_5"
        Me._IntLoad12Config_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Config_5.Size = New System.Drawing.Size(505, 361)
        Me._IntLoad12Config_5.TabIndex = 97
        Me._IntLoad12Config_5.TabStop = False
        Me._IntLoad12Config_5.Text = "Internal Load 8 Configuration"
        Me._IntLoad12Config_5.Visible = False
        '
        '_IntLoad12Close_5
        '
        Me._IntLoad12Close_5.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Close_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Close_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Close_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_5, CType(5, Short))
        Me._IntLoad12Close_5.Location = New System.Drawing.Point(304, 272)
        Me._IntLoad12Close_5.Name = "_IntLoad12Close_5"
        Me._IntLoad12Close_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Close_5.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Close_5.TabIndex = 104
        Me._IntLoad12Close_5.Text = "Close"
        '
        '_IntLoad12Send_5
        '
        Me._IntLoad12Send_5.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Send_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Send_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Send_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_5, CType(5, Short))
        Me._IntLoad12Send_5.Location = New System.Drawing.Point(88, 272)
        Me._IntLoad12Send_5.Name = "_IntLoad12Send_5"
        Me._IntLoad12Send_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Send_5.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Send_5.TabIndex = 103
        Me._IntLoad12Send_5.Text = "Send"
        '
        '_IntLoad12SwitchClose_5
        '
        Me._IntLoad12SwitchClose_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchClose_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchClose_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchClose_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_5, CType(5, Short))
        Me._IntLoad12SwitchClose_5.Location = New System.Drawing.Point(264, 216)
        Me._IntLoad12SwitchClose_5.Name = "_IntLoad12SwitchClose_5"
        Me._IntLoad12SwitchClose_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchClose_5.Size = New System.Drawing.Size(113, 25)
        Me._IntLoad12SwitchClose_5.TabIndex = 102
        Me._IntLoad12SwitchClose_5.TabStop = True
        Me._IntLoad12SwitchClose_5.Text = "Switch Close"
        '
        '_IntLoad12SwitchOpen_5
        '
        Me._IntLoad12SwitchOpen_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchOpen_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchOpen_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchOpen_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_5, CType(5, Short))
        Me._IntLoad12SwitchOpen_5.Location = New System.Drawing.Point(96, 216)
        Me._IntLoad12SwitchOpen_5.Name = "_IntLoad12SwitchOpen_5"
        Me._IntLoad12SwitchOpen_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchOpen_5.Size = New System.Drawing.Size(113, 25)
        Me._IntLoad12SwitchOpen_5.TabIndex = 101
        Me._IntLoad12SwitchOpen_5.TabStop = True
        Me._IntLoad12SwitchOpen_5.Text = "Switch Open"
        '
        '_Int12V_5
        '
        Me._Int12V_5.AcceptsReturn = True
        Me._Int12V_5.AutoSize = False
        Me._Int12V_5.BackColor = System.Drawing.SystemColors.Window
        Me._Int12V_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int12V_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int12V_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int12V.SetIndex(Me._Int12V_5, CType(5, Short))
        Me._Int12V_5.Location = New System.Drawing.Point(240, 112)
        Me._Int12V_5.MaxLength = 0
        Me._Int12V_5.Name = "_Int12V_5"
        Me._Int12V_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int12V_5.Size = New System.Drawing.Size(89, 33)
        Me._Int12V_5.TabIndex = 100
        Me._Int12V_5.Text = ""
        '
        '_Int12ILimit_5
        '
        Me._Int12ILimit_5.AcceptsReturn = True
        Me._Int12ILimit_5.AutoSize = False
        Me._Int12ILimit_5.BackColor = System.Drawing.SystemColors.Window
        Me._Int12ILimit_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int12ILimit_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int12ILimit_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int12ILimit.SetIndex(Me._Int12ILimit_5, CType(5, Short))
        Me._Int12ILimit_5.Location = New System.Drawing.Point(240, 160)
        Me._Int12ILimit_5.MaxLength = 0
        Me._Int12ILimit_5.Name = "_Int12ILimit_5"
        Me._Int12ILimit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int12ILimit_5.Size = New System.Drawing.Size(89, 33)
        Me._Int12ILimit_5.TabIndex = 99
        Me._Int12ILimit_5.Text = ""
        '
        '_LoadID12Int_5
        '
        Me._LoadID12Int_5.AcceptsReturn = True
        Me._LoadID12Int_5.AutoSize = False
        Me._LoadID12Int_5.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID12Int_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID12Int_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID12Int_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID12Int.SetIndex(Me._LoadID12Int_5, CType(5, Short))
        Me._LoadID12Int_5.Location = New System.Drawing.Point(240, 56)
        Me._LoadID12Int_5.MaxLength = 0
        Me._LoadID12Int_5.Name = "_LoadID12Int_5"
        Me._LoadID12Int_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID12Int_5.Size = New System.Drawing.Size(209, 33)
        Me._LoadID12Int_5.TabIndex = 98
        Me._LoadID12Int_5.Text = "Text1"
        '
        '_V48_4
        '
        Me._V48_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._V48_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._V48_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._V48_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.V48.SetIndex(Me._V48_4, CType(4, Short))
        Me._V48_4.Location = New System.Drawing.Point(352, 120)
        Me._V48_4.Name = "_V48_4"
        Me._V48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._V48_4.Size = New System.Drawing.Size(33, 33)
        Me._V48_4.TabIndex = 109
        Me._V48_4.Text = "V"
        '
        '_IntLoad12V_5
        '
        Me._IntLoad12V_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12V_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12V_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12V_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12V.SetIndex(Me._IntLoad12V_5, CType(5, Short))
        Me._IntLoad12V_5.Location = New System.Drawing.Point(88, 120)
        Me._IntLoad12V_5.Name = "_IntLoad12V_5"
        Me._IntLoad12V_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12V_5.Size = New System.Drawing.Size(65, 33)
        Me._IntLoad12V_5.TabIndex = 108
        Me._IntLoad12V_5.Text = "Voltage"
        '
        '_IntLoad12ILimit_5
        '
        Me._IntLoad12ILimit_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12ILimit_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12ILimit_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12ILimit_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_5, CType(5, Short))
        Me._IntLoad12ILimit_5.Location = New System.Drawing.Point(88, 168)
        Me._IntLoad12ILimit_5.Name = "_IntLoad12ILimit_5"
        Me._IntLoad12ILimit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12ILimit_5.Size = New System.Drawing.Size(112, 33)
        Me._IntLoad12ILimit_5.TabIndex = 107
        Me._IntLoad12ILimit_5.Text = "Current Limit"
        '
        '_I12_5
        '
        Me._I12_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._I12_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._I12_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I12_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I12.SetIndex(Me._I12_5, CType(5, Short))
        Me._I12_5.Location = New System.Drawing.Point(352, 168)
        Me._I12_5.Name = "_I12_5"
        Me._I12_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I12_5.Size = New System.Drawing.Size(25, 25)
        Me._I12_5.TabIndex = 106
        Me._I12_5.Text = "A"
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(88, 64)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(152, 40)
        Me._Label1_5.TabIndex = 105
        Me._Label1_5.Text = "Load ID/Description"
        '
        '_IntLoad12Config_4
        '
        Me._IntLoad12Config_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12Close_4)
        Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12Send_4)
        Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12SwitchClose_4)
        Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12SwitchOpen_4)
        Me._IntLoad12Config_4.Controls.Add(Me._Int12V_4)
        Me._IntLoad12Config_4.Controls.Add(Me._Int12ILimit_4)
        Me._IntLoad12Config_4.Controls.Add(Me._LoadID12Int_4)
        Me._IntLoad12Config_4.Controls.Add(Me._V48_3)
        Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12V_4)
        Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12ILimit_4)
        Me._IntLoad12Config_4.Controls.Add(Me._I12_4)
        Me._IntLoad12Config_4.Controls.Add(Me._Label1_4)
        Me._IntLoad12Config_4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Config_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_4, CType(4, Short))
        Me._IntLoad12Config_4.Location = New System.Drawing.Point(64, 608)
        Me._IntLoad12Config_4.Name = "_IntLoad12Config_4"
        Me._IntLoad12Config_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Config_4.Size = New System.Drawing.Size(505, 361)
        Me._IntLoad12Config_4.TabIndex = 84
        Me._IntLoad12Config_4.TabStop = False
        Me._IntLoad12Config_4.Text = "Internal Load 7 Configuration"
        Me._IntLoad12Config_4.Visible = False
        '
        '_IntLoad12Close_4
        '
        Me._IntLoad12Close_4.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Close_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Close_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Close_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_4, CType(4, Short))
        Me._IntLoad12Close_4.Location = New System.Drawing.Point(304, 272)
        Me._IntLoad12Close_4.Name = "_IntLoad12Close_4"
        Me._IntLoad12Close_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Close_4.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Close_4.TabIndex = 91
        Me._IntLoad12Close_4.Text = "Close"
        '
        '_IntLoad12Send_4
        '
        Me._IntLoad12Send_4.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad12Send_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Send_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Send_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_4, CType(4, Short))
        Me._IntLoad12Send_4.Location = New System.Drawing.Point(88, 272)
        Me._IntLoad12Send_4.Name = "_IntLoad12Send_4"
        Me._IntLoad12Send_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Send_4.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad12Send_4.TabIndex = 90
        Me._IntLoad12Send_4.Text = "Send"
        '
        '_IntLoad12SwitchClose_4
        '
        Me._IntLoad12SwitchClose_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchClose_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12SwitchClose_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12SwitchClose_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_4, CType(4, Short))
        Me._IntLoad12SwitchClose_4.Location = New System.Drawing.Point(264, 216)
        Me._IntLoad12SwitchClose_4.Name = "_IntLoad12SwitchClose_4"
        Me._IntLoad12SwitchClose_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12SwitchClose_4.Size = New System.Drawing.Size(113, 25)
        Me._IntLoad12SwitchClose_4.TabIndex = 89
        Me._IntLoad12SwitchClose_4.TabStop = True
        Me._IntLoad12SwitchClose_4.Text = "Switch Close"
        '
        '_IntLoad12SwitchOpen_4
        '
        Me._IntLoad12SwitchOpen_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12SwitchOpen_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
#End Region

End Class
