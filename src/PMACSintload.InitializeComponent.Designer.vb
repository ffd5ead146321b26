Partial Friend Class PMACSintload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.UnassignedChannel = New System.Windows.Forms.GroupBox
		Me._IntLoad48Config_2 = New System.Windows.Forms.GroupBox
		Me._LoadID48Int_2 = New System.Windows.Forms.TextBox
		Me._Int48ILimit_2 = New System.Windows.Forms.TextBox
		Me._IntLoad48Close_2 = New System.Windows.Forms.Button
		Me._IntLoad48Send_2 = New System.Windows.Forms.Button
		Me._IntLoad48SwitchClose_2 = New System.Windows.Forms.RadioButton
		Me._IntLoad48SwitchOpen_2 = New System.Windows.Forms.RadioButton
		Me._Label1_8 = New System.Windows.Forms.Label
		Me._I48_2 = New System.Windows.Forms.Label
		Me._IntLoad48ILimit_2 = New System.Windows.Forms.Label
		Me._IntLoad5Config_0 = New System.Windows.Forms.GroupBox
		Me._LoadID5Int_0 = New System.Windows.Forms.TextBox
		Me._Int5ILimit_0 = New System.Windows.Forms.TextBox
		Me._IntLoad5Close_0 = New System.Windows.Forms.Button
		Me._IntLoad5Send_0 = New System.Windows.Forms.Button
		Me._IntLoad5SwitchClose_0 = New System.Windows.Forms.RadioButton
		Me._IntLoad5SwitchOpen_0 = New System.Windows.Forms.RadioButton
		Me._Label1_13 = New System.Windows.Forms.Label
		Me._I5_0 = New System.Windows.Forms.Label
		Me._IntLoad5ILimit_0 = New System.Windows.Forms.Label
		Me._Load_48IntI_2 = New System.Windows.Forms.TextBox
		Me._IntLoad48_2 = New System.Windows.Forms.Panel
		Me._LabelIntLoad48_2 = New System.Windows.Forms.Label
		Me._IntLoad5_0 = New System.Windows.Forms.Panel
		Me._LabelIntLoad5_0 = New System.Windows.Forms.Label
		Me._Load_5IntI_0 = New System.Windows.Forms.TextBox
		Me._vBus_4 = New System.Windows.Forms.Label
		Me._Line6_1 = New System.Windows.Forms.Label
		Me._Line12_1 = New System.Windows.Forms.Label
		Me._Line19_1 = New System.Windows.Forms.Label
		Me._IntLoad48Switch_2 = New System.Windows.Forms.Label
		Me._Switch48_2 = New System.Windows.Forms.Label
		Me._vBus_3 = New System.Windows.Forms.Label
		Me.Line13 = New System.Windows.Forms.Label
		Me._Line17_2 = New System.Windows.Forms.Label
		Me._Line4_2 = New System.Windows.Forms.Label
		Me._IntLoad5Switch_0 = New System.Windows.Forms.Label
		Me._Switch5_0 = New System.Windows.Forms.Label
		Me.ObservControlSubsys = New System.Windows.Forms.GroupBox
		Me._IntLoad5Config_1 = New System.Windows.Forms.GroupBox
		Me._IntLoad5SwitchOpen_1 = New System.Windows.Forms.RadioButton
		Me._IntLoad5SwitchClose_1 = New System.Windows.Forms.RadioButton
		Me._IntLoad5Send_1 = New System.Windows.Forms.Button
		Me._IntLoad5Close_1 = New System.Windows.Forms.Button
		Me._Int5ILimit_1 = New System.Windows.Forms.TextBox
		Me._LoadID5Int_1 = New System.Windows.Forms.TextBox
		Me._IntLoad5ILimit_1 = New System.Windows.Forms.Label
		Me._I5_1 = New System.Windows.Forms.Label
		Me._Label1_12 = New System.Windows.Forms.Label
		Me._IntLoad5_1 = New System.Windows.Forms.Panel
		Me._LabelIntLoad5_1 = New System.Windows.Forms.Label
		Me._Load_5IntI_1 = New System.Windows.Forms.TextBox
		Me._vBus_2 = New System.Windows.Forms.Label
		Me._Line18_2 = New System.Windows.Forms.Label
		Me._Line11_2 = New System.Windows.Forms.Label
		Me._Line5_2 = New System.Windows.Forms.Label
		Me._IntLoad5Switch_1 = New System.Windows.Forms.Label
		Me._Switch5_1 = New System.Windows.Forms.Label
		Me.DataCommSubsys = New System.Windows.Forms.GroupBox
		Me._Load_12IntI_6 = New System.Windows.Forms.TextBox
		Me._IntLoad12_6 = New System.Windows.Forms.Panel
		Me._LabelIntLoad12_6 = New System.Windows.Forms.Label
		Me._IntLoad12Config_6 = New System.Windows.Forms.GroupBox
		Me._LoadID12Int_6 = New System.Windows.Forms.TextBox
		Me._Int12ILimit_6 = New System.Windows.Forms.TextBox
		Me._IntLoad12Close_6 = New System.Windows.Forms.Button
		Me._IntLoad12Send_6 = New System.Windows.Forms.Button
		Me._IntLoad12SwitchClose_6 = New System.Windows.Forms.RadioButton
		Me._IntLoad12SwitchOpen_6 = New System.Windows.Forms.RadioButton
		Me._Label1_14 = New System.Windows.Forms.Label
		Me._I12_6 = New System.Windows.Forms.Label
		Me._IntLoad12ILimit_6 = New System.Windows.Forms.Label
		Me._IntLoad48Config_6 = New System.Windows.Forms.GroupBox
		Me._IntLoad48SwitchOpen_6 = New System.Windows.Forms.RadioButton
		Me._IntLoad48SwitchClose_6 = New System.Windows.Forms.RadioButton
		Me._IntLoad48Send_6 = New System.Windows.Forms.Button
		Me._IntLoad48Close_6 = New System.Windows.Forms.Button
		Me._Int48ILimit_6 = New System.Windows.Forms.TextBox
		Me._LoadID48Int_6 = New System.Windows.Forms.TextBox
		Me._IntLoad48ILimit_6 = New System.Windows.Forms.Label
		Me._I48_6 = New System.Windows.Forms.Label
		Me._Label1_15 = New System.Windows.Forms.Label
		Me._IntLoad48_6 = New System.Windows.Forms.Panel
		Me._LabelIntLoad48_6 = New System.Windows.Forms.Label
		Me._Load_48IntI_6 = New System.Windows.Forms.TextBox
		Me._IntLoad48Config_5 = New System.Windows.Forms.GroupBox
		Me._IntLoad48SwitchOpen_5 = New System.Windows.Forms.RadioButton
		Me._IntLoad48SwitchClose_5 = New System.Windows.Forms.RadioButton
		Me._IntLoad48Send_5 = New System.Windows.Forms.Button
		Me._IntLoad48Close_5 = New System.Windows.Forms.Button
		Me._Int48ILimit_5 = New System.Windows.Forms.TextBox
		Me._LoadID48Int_5 = New System.Windows.Forms.TextBox
		Me._IntLoad48ILimit_5 = New System.Windows.Forms.Label
		Me._I48_5 = New System.Windows.Forms.Label
		Me._Label1_11 = New System.Windows.Forms.Label
		Me._IntLoad48Config_4 = New System.Windows.Forms.GroupBox
		Me._IntLoad48SwitchOpen_4 = New System.Windows.Forms.RadioButton
		Me._IntLoad48SwitchClose_4 = New System.Windows.Forms.RadioButton
		Me._IntLoad48Send_4 = New System.Windows.Forms.Button
		Me._IntLoad48Close_4 = New System.Windows.Forms.Button
		Me._Int48ILimit_4 = New System.Windows.Forms.TextBox
		Me._LoadID48Int_4 = New System.Windows.Forms.TextBox
		Me._IntLoad48ILimit_4 = New System.Windows.Forms.Label
		Me._I48_4 = New System.Windows.Forms.Label
		Me._Label1_10 = New System.Windows.Forms.Label
		Me._IntLoad48Config_3 = New System.Windows.Forms.GroupBox
		Me._IntLoad48SwitchOpen_3 = New System.Windows.Forms.RadioButton
		Me._IntLoad48SwitchClose_3 = New System.Windows.Forms.RadioButton
		Me._IntLoad48Send_3 = New System.Windows.Forms.Button
		Me._IntLoad48Close_3 = New System.Windows.Forms.Button
		Me._Int48ILimit_3 = New System.Windows.Forms.TextBox
		Me._LoadID48Int_3 = New System.Windows.Forms.TextBox
		Me._IntLoad48ILimit_3 = New System.Windows.Forms.Label
		Me._I48_3 = New System.Windows.Forms.Label
		Me._Label1_9 = New System.Windows.Forms.Label
		Me._IntLoad48Config_1 = New System.Windows.Forms.GroupBox
		Me._IntLoad48SwitchOpen_1 = New System.Windows.Forms.RadioButton
		Me._IntLoad48SwitchClose_1 = New System.Windows.Forms.RadioButton
		Me._IntLoad48Send_1 = New System.Windows.Forms.Button
		Me._IntLoad48Close_1 = New System.Windows.Forms.Button
		Me._Int48ILimit_1 = New System.Windows.Forms.TextBox
		Me._LoadID48Int_1 = New System.Windows.Forms.TextBox
		Me._IntLoad48ILimit_1 = New System.Windows.Forms.Label
		Me._I48_1 = New System.Windows.Forms.Label
		Me._Label1_7 = New System.Windows.Forms.Label
		Me._IntLoad12Config_5 = New System.Windows.Forms.GroupBox
		Me._LoadID12Int_5 = New System.Windows.Forms.TextBox
		Me._Int12ILimit_5 = New System.Windows.Forms.TextBox
		Me._IntLoad12Close_5 = New System.Windows.Forms.Button
		Me._IntLoad12Send_5 = New System.Windows.Forms.Button
		Me._IntLoad12SwitchClose_5 = New System.Windows.Forms.RadioButton
		Me._IntLoad12SwitchOpen_5 = New System.Windows.Forms.RadioButton
		Me._Label1_6 = New System.Windows.Forms.Label
		Me._I12_5 = New System.Windows.Forms.Label
		Me._IntLoad12ILimit_5 = New System.Windows.Forms.Label
		Me._IntLoad12Config_4 = New System.Windows.Forms.GroupBox
		Me._LoadID12Int_4 = New System.Windows.Forms.TextBox
		Me._Int12ILimit_4 = New System.Windows.Forms.TextBox
		Me._IntLoad12Close_4 = New System.Windows.Forms.Button
		Me._IntLoad12Send_4 = New System.Windows.Forms.Button
		Me._IntLoad12SwitchClose_4 = New System.Windows.Forms.RadioButton
		Me._IntLoad12SwitchOpen_4 = New System.Windows.Forms.RadioButton
		Me._Label1_5 = New System.Windows.Forms.Label
		Me._I12_4 = New System.Windows.Forms.Label
		Me._IntLoad12ILimit_4 = New System.Windows.Forms.Label
		Me._IntLoad12Config_3 = New System.Windows.Forms.GroupBox
		Me._LoadID12Int_3 = New System.Windows.Forms.TextBox
		Me._Int12ILimit_3 = New System.Windows.Forms.TextBox
		Me._IntLoad12Close_3 = New System.Windows.Forms.Button
		Me._IntLoad12Send_3 = New System.Windows.Forms.Button
		Me._IntLoad12SwitchClose_3 = New System.Windows.Forms.RadioButton
		Me._IntLoad12SwitchOpen_3 = New System.Windows.Forms.RadioButton
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._I12_3 = New System.Windows.Forms.Label
		Me._IntLoad12ILimit_3 = New System.Windows.Forms.Label
		Me._IntLoad12Config_2 = New System.Windows.Forms.GroupBox
		Me._LoadID12Int_2 = New System.Windows.Forms.TextBox
		Me._Int12ILimit_2 = New System.Windows.Forms.TextBox
		Me._IntLoad12Close_2 = New System.Windows.Forms.Button
		Me._IntLoad12Send_2 = New System.Windows.Forms.Button
		Me._IntLoad12SwitchClose_2 = New System.Windows.Forms.RadioButton
		Me._IntLoad12SwitchOpen_2 = New System.Windows.Forms.RadioButton
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._I12_2 = New System.Windows.Forms.Label
		Me._IntLoad12ILimit_2 = New System.Windows.Forms.Label
		Me._IntLoad12Config_1 = New System.Windows.Forms.GroupBox
		Me._LoadID12Int_1 = New System.Windows.Forms.TextBox
		Me._Int12ILimit_1 = New System.Windows.Forms.TextBox
		Me._IntLoad12Close_1 = New System.Windows.Forms.Button
		Me._IntLoad12Send_1 = New System.Windows.Forms.Button
		Me._IntLoad12SwitchClose_1 = New System.Windows.Forms.RadioButton
		Me._IntLoad12SwitchOpen_1 = New System.Windows.Forms.RadioButton
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._I12_1 = New System.Windows.Forms.Label
		Me._IntLoad12ILimit_1 = New System.Windows.Forms.Label
		Me._IntLoad48Config_0 = New System.Windows.Forms.GroupBox
		Me._LoadID48Int_0 = New System.Windows.Forms.TextBox
		Me._Int48ILimit_0 = New System.Windows.Forms.TextBox
		Me._IntLoad48Close_0 = New System.Windows.Forms.Button
		Me._IntLoad48Send_0 = New System.Windows.Forms.Button
		Me._IntLoad48SwitchClose_0 = New System.Windows.Forms.RadioButton
		Me._IntLoad48SwitchOpen_0 = New System.Windows.Forms.RadioButton
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._I48_0 = New System.Windows.Forms.Label
		Me._IntLoad48ILimit_0 = New System.Windows.Forms.Label
		Me._IntLoad12Config_0 = New System.Windows.Forms.GroupBox
		Me._IntLoad12SwitchOpen_0 = New System.Windows.Forms.RadioButton
		Me._IntLoad12SwitchClose_0 = New System.Windows.Forms.RadioButton
		Me._IntLoad12Send_0 = New System.Windows.Forms.Button
		Me._IntLoad12Close_0 = New System.Windows.Forms.Button
		Me._Int12ILimit_0 = New System.Windows.Forms.TextBox
		Me._LoadID12Int_0 = New System.Windows.Forms.TextBox
		Me._IntLoad12ILimit_0 = New System.Windows.Forms.Label
		Me._I12_0 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._Load_48IntI_0 = New System.Windows.Forms.TextBox
		Me._Load_48IntI_1 = New System.Windows.Forms.TextBox
		Me._Load_48IntI_3 = New System.Windows.Forms.TextBox
		Me._Load_48IntI_4 = New System.Windows.Forms.TextBox
		Me._Load_48IntI_5 = New System.Windows.Forms.TextBox
		Me._IntLoad48_0 = New System.Windows.Forms.Panel
		Me._LabelIntLoad48_0 = New System.Windows.Forms.Label
		Me._IntLoad48_1 = New System.Windows.Forms.Panel
		Me._LabelIntLoad48_1 = New System.Windows.Forms.Label
		Me._IntLoad48_3 = New System.Windows.Forms.Panel
		Me._LabelIntLoad48_3 = New System.Windows.Forms.Label
		Me._IntLoad48_4 = New System.Windows.Forms.Panel
		Me._LabelIntLoad48_4 = New System.Windows.Forms.Label
		Me._IntLoad48_5 = New System.Windows.Forms.Panel
		Me._LabelIntLoad48_5 = New System.Windows.Forms.Label
		Me._IntLoad12_3 = New System.Windows.Forms.Panel
		Me._LabelIntLoad12_3 = New System.Windows.Forms.Label
		Me._IntLoad12_2 = New System.Windows.Forms.Panel
		Me._LabelIntLoad12_2 = New System.Windows.Forms.Label
		Me._IntLoad12_1 = New System.Windows.Forms.Panel
		Me._LabelIntLoad12_1 = New System.Windows.Forms.Label
		Me._IntLoad12_0 = New System.Windows.Forms.Panel
		Me._LabelIntLoad12_0 = New System.Windows.Forms.Label
		Me._Load_12IntI_3 = New System.Windows.Forms.TextBox
		Me._Load_12IntI_2 = New System.Windows.Forms.TextBox
		Me._Load_12IntI_1 = New System.Windows.Forms.TextBox
		Me._Load_12IntI_0 = New System.Windows.Forms.TextBox
		Me._Load_12IntI_4 = New System.Windows.Forms.TextBox
		Me._IntLoad12_4 = New System.Windows.Forms.Panel
		Me._LabelIntLoad12_4 = New System.Windows.Forms.Label
		Me._Load_12IntI_5 = New System.Windows.Forms.TextBox
		Me._IntLoad12_5 = New System.Windows.Forms.Panel
		Me._LabelIntLoad12_5 = New System.Windows.Forms.Label
		Me._Switch12_6 = New System.Windows.Forms.Label
		Me._Line7_5 = New System.Windows.Forms.Label
		Me._Line14_5 = New System.Windows.Forms.Label
		Me._Line20_5 = New System.Windows.Forms.Label
		Me._IntLoad12Switch_6 = New System.Windows.Forms.Label
		Me._IntLoad48Switch_6 = New System.Windows.Forms.Label
		Me.Line26 = New System.Windows.Forms.Label
		Me.Line25 = New System.Windows.Forms.Label
		Me.Line24 = New System.Windows.Forms.Label
		Me._Switch48_6 = New System.Windows.Forms.Label
		Me._vBus_1 = New System.Windows.Forms.Label
		Me._vBus_0 = New System.Windows.Forms.Label
		Me._Line3_1 = New System.Windows.Forms.Label
		Me._Line4_1 = New System.Windows.Forms.Label
		Me._Line5_1 = New System.Windows.Forms.Label
		Me._Line7_4 = New System.Windows.Forms.Label
		Me.Line8 = New System.Windows.Forms.Label
		Me.Line9 = New System.Windows.Forms.Label
		Me._Line10_0 = New System.Windows.Forms.Label
		Me._Line11_1 = New System.Windows.Forms.Label
		Me._Line14_4 = New System.Windows.Forms.Label
		Me.Line15 = New System.Windows.Forms.Label
		Me.Line16 = New System.Windows.Forms.Label
		Me._Line17_1 = New System.Windows.Forms.Label
		Me._Line18_1 = New System.Windows.Forms.Label
		Me._Line20_4 = New System.Windows.Forms.Label
		Me.Line21 = New System.Windows.Forms.Label
		Me.Line22 = New System.Windows.Forms.Label
		Me._IntLoad48Switch_0 = New System.Windows.Forms.Label
		Me._Switch48_0 = New System.Windows.Forms.Label
		Me._IntLoad48Switch_1 = New System.Windows.Forms.Label
		Me._IntLoad48Switch_3 = New System.Windows.Forms.Label
		Me._IntLoad48Switch_4 = New System.Windows.Forms.Label
		Me._IntLoad48Switch_5 = New System.Windows.Forms.Label
		Me._Switch48_1 = New System.Windows.Forms.Label
		Me._Switch48_3 = New System.Windows.Forms.Label
		Me._Switch48_4 = New System.Windows.Forms.Label
		Me._Switch48_5 = New System.Windows.Forms.Label
		Me.Line1 = New System.Windows.Forms.Label
		Me._Line3_0 = New System.Windows.Forms.Label
		Me._Line20_0 = New System.Windows.Forms.Label
		Me._Line19_0 = New System.Windows.Forms.Label
		Me._Line18_0 = New System.Windows.Forms.Label
		Me._Line17_0 = New System.Windows.Forms.Label
		Me._Line14_0 = New System.Windows.Forms.Label
		Me._Line12_0 = New System.Windows.Forms.Label
		Me._Line11_0 = New System.Windows.Forms.Label
		Me._Line7_0 = New System.Windows.Forms.Label
		Me._Line6_0 = New System.Windows.Forms.Label
		Me._Line5_0 = New System.Windows.Forms.Label
		Me._Line4_0 = New System.Windows.Forms.Label
		Me._IntLoad12Switch_0 = New System.Windows.Forms.Label
		Me._IntLoad12Switch_1 = New System.Windows.Forms.Label
		Me._IntLoad12Switch_2 = New System.Windows.Forms.Label
		Me._IntLoad12Switch_3 = New System.Windows.Forms.Label
		Me._Switch12_0 = New System.Windows.Forms.Label
		Me._Switch12_1 = New System.Windows.Forms.Label
		Me._Switch12_2 = New System.Windows.Forms.Label
		Me._Switch12_3 = New System.Windows.Forms.Label
		Me._Switch12_4 = New System.Windows.Forms.Label
		Me._Line7_1 = New System.Windows.Forms.Label
		Me._Line14_1 = New System.Windows.Forms.Label
		Me._Line20_1 = New System.Windows.Forms.Label
		Me._Switch12_5 = New System.Windows.Forms.Label
		Me._Line7_2 = New System.Windows.Forms.Label
		Me._Line14_2 = New System.Windows.Forms.Label
		Me._Line20_2 = New System.Windows.Forms.Label
		Me._IntLoad12Switch_4 = New System.Windows.Forms.Label
		Me._IntLoad12Switch_5 = New System.Windows.Forms.Label
		Me.I12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.I48 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.I5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Int12ILimit = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Int48ILimit = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Int5ILimit = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.IntLoad12 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
		Me.IntLoad12Close = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.IntLoad12Config = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.IntLoad12ILimit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.IntLoad12Send = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.IntLoad12Switch = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.IntLoad12SwitchClose = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.IntLoad12SwitchOpen = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.IntLoad48 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
		Me.IntLoad48Close = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.IntLoad48Config = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.IntLoad48ILimit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.IntLoad48Send = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.IntLoad48Switch = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.IntLoad48SwitchClose = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.IntLoad48SwitchOpen = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.IntLoad5 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
		Me.IntLoad5Close = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.IntLoad5Config = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.IntLoad5ILimit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.IntLoad5Send = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.IntLoad5Switch = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.IntLoad5SwitchClose = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.IntLoad5SwitchOpen = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.LabelIntLoad12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.LabelIntLoad48 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.LabelIntLoad5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line14 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line17 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line18 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line19 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line20 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.LoadID12Int = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.LoadID48Int = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.LoadID5Int = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Load_12IntI = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Load_48IntI = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Load_5IntI = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Switch12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Switch48 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Switch5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.vBus = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.MainMenu2 = New System.Windows.Forms.MainMenu
		Me.MenuItem1 = New System.Windows.Forms.MenuItem
		Me.mnuIntLoad5 = New System.Windows.Forms.MenuItem
		Me.mnuIntLoad12 = New System.Windows.Forms.MenuItem
		Me.mnuIntLoad48 = New System.Windows.Forms.MenuItem
		Me.mnuAlarm = New System.Windows.Forms.MenuItem
		Me.mnuExit = New System.Windows.Forms.MenuItem
		Me.DateTime = New System.Windows.Forms.Label
		Me.UnassignedChannel.SuspendLayout()
		Me._IntLoad48Config_2.SuspendLayout()
		Me._IntLoad5Config_0.SuspendLayout()
		Me._IntLoad48_2.SuspendLayout()
		Me._IntLoad5_0.SuspendLayout()
		Me.ObservControlSubsys.SuspendLayout()
		Me._IntLoad5Config_1.SuspendLayout()
		Me._IntLoad5_1.SuspendLayout()
		Me.DataCommSubsys.SuspendLayout()
		Me._IntLoad12_6.SuspendLayout()
		Me._IntLoad12Config_6.SuspendLayout()
		Me._IntLoad48Config_6.SuspendLayout()
		Me._IntLoad48_6.SuspendLayout()
		Me._IntLoad48Config_5.SuspendLayout()
		Me._IntLoad48Config_4.SuspendLayout()
		Me._IntLoad48Config_3.SuspendLayout()
		Me._IntLoad48Config_1.SuspendLayout()
		Me._IntLoad12Config_5.SuspendLayout()
		Me._IntLoad12Config_4.SuspendLayout()
		Me._IntLoad12Config_3.SuspendLayout()
		Me._IntLoad12Config_2.SuspendLayout()
		Me._IntLoad12Config_1.SuspendLayout()
		Me._IntLoad48Config_0.SuspendLayout()
		Me._IntLoad12Config_0.SuspendLayout()
		Me._IntLoad48_0.SuspendLayout()
		Me._IntLoad48_1.SuspendLayout()
		Me._IntLoad48_3.SuspendLayout()
		Me._IntLoad48_4.SuspendLayout()
		Me._IntLoad48_5.SuspendLayout()
		Me._IntLoad12_3.SuspendLayout()
		Me._IntLoad12_2.SuspendLayout()
		Me._IntLoad12_1.SuspendLayout()
		Me._IntLoad12_0.SuspendLayout()
		Me._IntLoad12_4.SuspendLayout()
		Me._IntLoad12_5.SuspendLayout()
		CType(Me.I12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.I48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.I5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Int12ILimit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Int48ILimit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Int5ILimit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12Close, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12Config, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12ILimit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12Send, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12Switch, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12SwitchClose, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12SwitchOpen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad48Close, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad48Config, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad48ILimit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad48Send, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad48Switch, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad48SwitchClose, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad48SwitchOpen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5Close, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5Config, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5ILimit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5Send, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5Switch, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5SwitchClose, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad5SwitchOpen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LabelIntLoad12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LabelIntLoad48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LabelIntLoad5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadID12Int, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadID48Int, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadID5Int, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Load_12IntI, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Load_48IntI, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Load_5IntI, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Switch12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Switch48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Switch5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.vBus, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.UnassignedChannel.BackColor = System.Drawing.Color.MediumBlue
		Me.UnassignedChannel.Controls.Add(Me._IntLoad48Config_2)
		Me.UnassignedChannel.Controls.Add(Me._IntLoad5Config_0)
		Me.UnassignedChannel.Controls.Add(Me._Load_48IntI_2)
		Me.UnassignedChannel.Controls.Add(Me._IntLoad48_2)
		Me.UnassignedChannel.Controls.Add(Me._IntLoad5_0)
		Me.UnassignedChannel.Controls.Add(Me._Load_5IntI_0)
		Me.UnassignedChannel.Controls.Add(Me._vBus_4)
		Me.UnassignedChannel.Controls.Add(Me._Line6_1)
		Me.UnassignedChannel.Controls.Add(Me._Line12_1)
		Me.UnassignedChannel.Controls.Add(Me._Line19_1)
		Me.UnassignedChannel.Controls.Add(Me._IntLoad48Switch_2)
		Me.UnassignedChannel.Controls.Add(Me._Switch48_2)
		Me.UnassignedChannel.Controls.Add(Me._vBus_3)
		Me.UnassignedChannel.Controls.Add(Me.Line13)
		Me.UnassignedChannel.Controls.Add(Me._Line17_2)
		Me.UnassignedChannel.Controls.Add(Me._Line4_2)
		Me.UnassignedChannel.Controls.Add(Me._IntLoad5Switch_0)
		Me.UnassignedChannel.Controls.Add(Me._Switch5_0)
		Me.UnassignedChannel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UnassignedChannel.ForeColor = System.Drawing.Color.Yellow
		Me.UnassignedChannel.Location = New System.Drawing.Point(648, 664)
		Me.UnassignedChannel.Name = "UnassignedChannel"
		Me.UnassignedChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UnassignedChannel.Size = New System.Drawing.Size(600, 312)
		Me.UnassignedChannel.TabIndex = 173
		Me.UnassignedChannel.TabStop = False
		Me.UnassignedChannel.Text = "Not Assigned"
		Me._IntLoad48Config_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48Config_2.Controls.Add(Me._LoadID48Int_2)
		Me._IntLoad48Config_2.Controls.Add(Me._Int48ILimit_2)
		Me._IntLoad48Config_2.Controls.Add(Me._IntLoad48Close_2)
		Me._IntLoad48Config_2.Controls.Add(Me._IntLoad48Send_2)
		Me._IntLoad48Config_2.Controls.Add(Me._IntLoad48SwitchClose_2)
		Me._IntLoad48Config_2.Controls.Add(Me._IntLoad48SwitchOpen_2)
		Me._IntLoad48Config_2.Controls.Add(Me._Label1_8)
		Me._IntLoad48Config_2.Controls.Add(Me._I48_2)
		Me._IntLoad48Config_2.Controls.Add(Me._IntLoad48ILimit_2)
		Me._IntLoad48Config_2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Config_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Config.SetIndex(Me._IntLoad48Config_2, CType(2, Short))
		Me._IntLoad48Config_2.Location = New System.Drawing.Point(32, 152)
		Me._IntLoad48Config_2.Name = "_IntLoad48Config_2"
		Me._IntLoad48Config_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Config_2.Size = New System.Drawing.Size(505, 152)
		Me._IntLoad48Config_2.TabIndex = 222
		Me._IntLoad48Config_2.TabStop = False
		Me._IntLoad48Config_2.Text = "Internal Load 12 Configuration"
		Me._IntLoad48Config_2.Visible = False
		Me._LoadID48Int_2.AcceptsReturn = True
		Me._LoadID48Int_2.AutoSize = False
		Me._LoadID48Int_2.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID48Int_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID48Int_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID48Int_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID48Int.SetIndex(Me._LoadID48Int_2, CType(2, Short))
		Me._LoadID48Int_2.Location = New System.Drawing.Point(232, 24)
		Me._LoadID48Int_2.MaxLength = 0
		Me._LoadID48Int_2.Name = "_LoadID48Int_2"
		Me._LoadID48Int_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID48Int_2.Size = New System.Drawing.Size(209, 28)
		Me._LoadID48Int_2.TabIndex = 228
		Me._LoadID48Int_2.Text = "Text1"
		Me._Int48ILimit_2.AcceptsReturn = True
		Me._Int48ILimit_2.AutoSize = False
		Me._Int48ILimit_2.BackColor = System.Drawing.SystemColors.Window
		Me._Int48ILimit_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int48ILimit_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int48ILimit_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int48ILimit.SetIndex(Me._Int48ILimit_2, CType(2, Short))
		Me._Int48ILimit_2.Location = New System.Drawing.Point(232, 56)
		Me._Int48ILimit_2.MaxLength = 0
		Me._Int48ILimit_2.Name = "_Int48ILimit_2"
		Me._Int48ILimit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int48ILimit_2.Size = New System.Drawing.Size(89, 28)
		Me._Int48ILimit_2.TabIndex = 227
		Me._Int48ILimit_2.Text = ""
		Me._IntLoad48Close_2.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad48Close_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48Close_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Close_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Close.SetIndex(Me._IntLoad48Close_2, CType(2, Short))
		Me._IntLoad48Close_2.Location = New System.Drawing.Point(320, 112)
		Me._IntLoad48Close_2.Name = "_IntLoad48Close_2"
		Me._IntLoad48Close_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Close_2.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad48Close_2.TabIndex = 226
		Me._IntLoad48Close_2.Text = "Cancel"
		Me._IntLoad48Send_2.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad48Send_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48Send_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Send_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Send.SetIndex(Me._IntLoad48Send_2, CType(2, Short))
		Me._IntLoad48Send_2.Location = New System.Drawing.Point(96, 112)
		Me._IntLoad48Send_2.Name = "_IntLoad48Send_2"
		Me._IntLoad48Send_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Send_2.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad48Send_2.TabIndex = 225
		Me._IntLoad48Send_2.Text = "Send"
		Me._IntLoad48SwitchClose_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48SwitchClose_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48SwitchClose_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48SwitchClose_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48SwitchClose.SetIndex(Me._IntLoad48SwitchClose_2, CType(2, Short))
		Me._IntLoad48SwitchClose_2.Location = New System.Drawing.Point(272, 88)
		Me._IntLoad48SwitchClose_2.Name = "_IntLoad48SwitchClose_2"
		Me._IntLoad48SwitchClose_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48SwitchClose_2.Size = New System.Drawing.Size(177, 25)
		Me._IntLoad48SwitchClose_2.TabIndex = 224
		Me._IntLoad48SwitchClose_2.TabStop = True
		Me._IntLoad48SwitchClose_2.Text = "Switch Close"
		Me._IntLoad48SwitchOpen_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48SwitchOpen_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48SwitchOpen_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48SwitchOpen_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48SwitchOpen.SetIndex(Me._IntLoad48SwitchOpen_2, CType(2, Short))
		Me._IntLoad48SwitchOpen_2.Location = New System.Drawing.Point(104, 88)
		Me._IntLoad48SwitchOpen_2.Name = "_IntLoad48SwitchOpen_2"
		Me._IntLoad48SwitchOpen_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48SwitchOpen_2.Size = New System.Drawing.Size(161, 25)
		Me._IntLoad48SwitchOpen_2.TabIndex = 223
		Me._IntLoad48SwitchOpen_2.TabStop = True
		Me._IntLoad48SwitchOpen_2.Text = "Switch Open"
		Me._Label1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
		Me._Label1_8.Location = New System.Drawing.Point(64, 32)
		Me._Label1_8.Name = "_Label1_8"
		Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_8.Size = New System.Drawing.Size(161, 17)
		Me._Label1_8.TabIndex = 231
		Me._Label1_8.Text = "Load ID/Description"
		Me._I48_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._I48_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._I48_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I48_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I48.SetIndex(Me._I48_2, CType(2, Short))
		Me._I48_2.Location = New System.Drawing.Point(328, 64)
		Me._I48_2.Name = "_I48_2"
		Me._I48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I48_2.Size = New System.Drawing.Size(25, 25)
		Me._I48_2.TabIndex = 230
		Me._I48_2.Text = "A"
		Me._IntLoad48ILimit_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad48ILimit_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48ILimit_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48ILimit_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48ILimit.SetIndex(Me._IntLoad48ILimit_2, CType(2, Short))
		Me._IntLoad48ILimit_2.Location = New System.Drawing.Point(64, 64)
		Me._IntLoad48ILimit_2.Name = "_IntLoad48ILimit_2"
		Me._IntLoad48ILimit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48ILimit_2.Size = New System.Drawing.Size(129, 17)
		Me._IntLoad48ILimit_2.TabIndex = 229
		Me._IntLoad48ILimit_2.Text = "Current Limit"
		Me._IntLoad5Config_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad5Config_0.Controls.Add(Me._LoadID5Int_0)
		Me._IntLoad5Config_0.Controls.Add(Me._Int5ILimit_0)
		Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5Close_0)
		Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5Send_0)
		Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5SwitchClose_0)
		Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5SwitchOpen_0)
		Me._IntLoad5Config_0.Controls.Add(Me._Label1_13)
		Me._IntLoad5Config_0.Controls.Add(Me._I5_0)
		Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5ILimit_0)
		Me._IntLoad5Config_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5Config_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5Config.SetIndex(Me._IntLoad5Config_0, CType(0, Short))
		Me._IntLoad5Config_0.Location = New System.Drawing.Point(32, 152)
		Me._IntLoad5Config_0.Name = "_IntLoad5Config_0"
		Me._IntLoad5Config_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5Config_0.Size = New System.Drawing.Size(505, 152)
		Me._IntLoad5Config_0.TabIndex = 179
		Me._IntLoad5Config_0.TabStop = False
		Me._IntLoad5Config_0.Text = "Internal Load 1 Configuration"
		Me._IntLoad5Config_0.Visible = False
		Me._LoadID5Int_0.AcceptsReturn = True
		Me._LoadID5Int_0.AutoSize = False
		Me._LoadID5Int_0.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID5Int_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID5Int_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID5Int_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID5Int.SetIndex(Me._LoadID5Int_0, CType(0, Short))
		Me._LoadID5Int_0.Location = New System.Drawing.Point(232, 24)
		Me._LoadID5Int_0.MaxLength = 0
		Me._LoadID5Int_0.Name = "_LoadID5Int_0"
		Me._LoadID5Int_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID5Int_0.Size = New System.Drawing.Size(209, 28)
		Me._LoadID5Int_0.TabIndex = 185
		Me._LoadID5Int_0.Text = "Text1"
		Me._Int5ILimit_0.AcceptsReturn = True
		Me._Int5ILimit_0.AutoSize = False
		Me._Int5ILimit_0.BackColor = System.Drawing.SystemColors.Window
		Me._Int5ILimit_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int5ILimit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int5ILimit_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int5ILimit.SetIndex(Me._Int5ILimit_0, CType(0, Short))
		Me._Int5ILimit_0.Location = New System.Drawing.Point(232, 56)
		Me._Int5ILimit_0.MaxLength = 0
		Me._Int5ILimit_0.Name = "_Int5ILimit_0"
		Me._Int5ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int5ILimit_0.Size = New System.Drawing.Size(89, 28)
		Me._Int5ILimit_0.TabIndex = 184
		Me._Int5ILimit_0.Text = ""
		Me._IntLoad5Close_0.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad5Close_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5Close_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5Close_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5Close.SetIndex(Me._IntLoad5Close_0, CType(0, Short))
		Me._IntLoad5Close_0.Location = New System.Drawing.Point(320, 112)
		Me._IntLoad5Close_0.Name = "_IntLoad5Close_0"
		Me._IntLoad5Close_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5Close_0.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad5Close_0.TabIndex = 183
		Me._IntLoad5Close_0.Text = "Cancel"
		Me._IntLoad5Send_0.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad5Send_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5Send_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5Send_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5Send.SetIndex(Me._IntLoad5Send_0, CType(0, Short))
		Me._IntLoad5Send_0.Location = New System.Drawing.Point(96, 112)
		Me._IntLoad5Send_0.Name = "_IntLoad5Send_0"
		Me._IntLoad5Send_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad5Send_0.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad5Send_0.TabIndex = 182
		Me._IntLoad5Send_0.Text = "Send"
		Me._IntLoad5SwitchClose_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._IntLoad5SwitchClose_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad5SwitchClose_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad5SwitchClose_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad5SwitchClose.SetIndex(Me._IntLoad5SwitchClose_0, CType(0, Short))
		Me._IntLoad5SwitchClose_0.Location = New System.Drawing.Point(272, 88)
		Me._IntLoad5SwitchClose_0.Name = "_IntLoad5SwitchClose_0"
		Me._IntLoad5SwitchClose_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
		InitializeComponentPart7()
		InitializeComponentPart8()
	End Sub
#End Region
End Class
