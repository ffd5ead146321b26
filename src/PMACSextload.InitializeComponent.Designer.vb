Partial Class PMACSextload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._LoadConfig_7 = New System.Windows.Forms.GroupBox
		Me._LoadILimit48_7 = New System.Windows.Forms.TextBox
		Me._LoadILimit400_7 = New System.Windows.Forms.TextBox
		Me._LoadSwitch_400_7 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchClose_400_7 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchOpen_400_7 = New System.Windows.Forms.RadioButton
		Me._LoadSwitch_48_7 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchClose_48_7 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchOpen_48_7 = New System.Windows.Forms.RadioButton
		Me._LoadPriority_7 = New System.Windows.Forms.GroupBox
		Me._LoadHigh_7 = New System.Windows.Forms.RadioButton
		Me._LoadMedium_7 = New System.Windows.Forms.RadioButton
		Me._LoadLow_7 = New System.Windows.Forms.RadioButton
		Me._LoadSend_7 = New System.Windows.Forms.Button
		Me._LoadClose_7 = New System.Windows.Forms.Button
		Me._LoadID400_7 = New System.Windows.Forms.TextBox
		Me._LoadDeadface_400_7 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceOpen_400_7 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceClose_400_7 = New System.Windows.Forms.RadioButton
		Me._LoadDeadface_48_7 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceOpen_48_7 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceClose_48_7 = New System.Windows.Forms.RadioButton
		Me._LoadID48_7 = New System.Windows.Forms.TextBox
		Me._A1_7 = New System.Windows.Forms.Label
		Me._I_limit1_7 = New System.Windows.Forms.Label
		Me._I_limit_7 = New System.Windows.Forms.Label
		Me._Load_48_7 = New System.Windows.Forms.Label
		Me._Load_400_7 = New System.Windows.Forms.Label
		Me._A11_7 = New System.Windows.Forms.Label
		Me._LoadPrior_7 = New System.Windows.Forms.Label
		Me._LoadIDLabel400_7 = New System.Windows.Forms.Label
		Me._LoadIDLabel48_7 = New System.Windows.Forms.Label
		Me._LoadConfig_6 = New System.Windows.Forms.GroupBox
		Me._LoadILimit48_6 = New System.Windows.Forms.TextBox
		Me._LoadILimit400_6 = New System.Windows.Forms.TextBox
		Me._LoadSwitch_400_6 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchClose_400_6 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchOpen_400_6 = New System.Windows.Forms.RadioButton
		Me._LoadSwitch_48_6 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchClose_48_6 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchOpen_48_6 = New System.Windows.Forms.RadioButton
		Me._LoadPriority_6 = New System.Windows.Forms.GroupBox
		Me._LoadHigh_6 = New System.Windows.Forms.RadioButton
		Me._LoadMedium_6 = New System.Windows.Forms.RadioButton
		Me._LoadLow_6 = New System.Windows.Forms.RadioButton
		Me._LoadSend_6 = New System.Windows.Forms.Button
		Me._LoadClose_6 = New System.Windows.Forms.Button
		Me._LoadID400_6 = New System.Windows.Forms.TextBox
		Me._LoadDeadface_400_6 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceOpen_400_6 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceClose_400_6 = New System.Windows.Forms.RadioButton
		Me._LoadDeadface_48_6 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceOpen_48_6 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceClose_48_6 = New System.Windows.Forms.RadioButton
		Me._LoadID48_6 = New System.Windows.Forms.TextBox
		Me._A1_6 = New System.Windows.Forms.Label
		Me._I_limit1_6 = New System.Windows.Forms.Label
		Me._I_limit_6 = New System.Windows.Forms.Label
		Me._Load_48_6 = New System.Windows.Forms.Label
		Me._Load_400_6 = New System.Windows.Forms.Label
		Me._A11_6 = New System.Windows.Forms.Label
		Me._LoadPrior_6 = New System.Windows.Forms.Label
		Me._LoadIDLabel400_6 = New System.Windows.Forms.Label
		Me._LoadIDLabel48_6 = New System.Windows.Forms.Label
		Me._LoadConfig_5 = New System.Windows.Forms.GroupBox
		Me._LoadILimit48_5 = New System.Windows.Forms.TextBox
		Me._LoadILimit400_5 = New System.Windows.Forms.TextBox
		Me._LoadSwitch_400_5 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchClose_400_5 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchOpen_400_5 = New System.Windows.Forms.RadioButton
		Me._LoadSwitch_48_5 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchClose_48_5 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchOpen_48_5 = New System.Windows.Forms.RadioButton
		Me._LoadPriority_5 = New System.Windows.Forms.GroupBox
		Me._LoadHigh_5 = New System.Windows.Forms.RadioButton
		Me._LoadMedium_5 = New System.Windows.Forms.RadioButton
		Me._LoadLow_5 = New System.Windows.Forms.RadioButton
		Me._LoadSend_5 = New System.Windows.Forms.Button
		Me._LoadClose_5 = New System.Windows.Forms.Button
		Me._LoadID400_5 = New System.Windows.Forms.TextBox
		Me._LoadDeadface_400_5 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceOpen_400_5 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceClose_400_5 = New System.Windows.Forms.RadioButton
		Me._LoadDeadface_48_5 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceOpen_48_5 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceClose_48_5 = New System.Windows.Forms.RadioButton
		Me._LoadID48_5 = New System.Windows.Forms.TextBox
		Me._A1_5 = New System.Windows.Forms.Label
		Me._I_limit1_5 = New System.Windows.Forms.Label
		Me._I_limit_5 = New System.Windows.Forms.Label
		Me._Load_48_5 = New System.Windows.Forms.Label
		Me._Load_400_5 = New System.Windows.Forms.Label
		Me._A11_5 = New System.Windows.Forms.Label
		Me._LoadPrior_5 = New System.Windows.Forms.Label
		Me._LoadIDLabel400_5 = New System.Windows.Forms.Label
		Me._LoadIDLabel48_5 = New System.Windows.Forms.Label
		Me._LoadConfig_4 = New System.Windows.Forms.GroupBox
		Me._LoadILimit48_4 = New System.Windows.Forms.TextBox
		Me._LoadILimit400_4 = New System.Windows.Forms.TextBox
		Me._LoadSwitch_400_4 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchClose_400_4 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchOpen_400_4 = New System.Windows.Forms.RadioButton
		Me._LoadSwitch_48_4 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchClose_48_4 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchOpen_48_4 = New System.Windows.Forms.RadioButton
		Me._LoadPriority_4 = New System.Windows.Forms.GroupBox
		Me._LoadHigh_4 = New System.Windows.Forms.RadioButton
		Me._LoadMedium_4 = New System.Windows.Forms.RadioButton
		Me._LoadLow_4 = New System.Windows.Forms.RadioButton
		Me._LoadSend_4 = New System.Windows.Forms.Button
		Me._LoadClose_4 = New System.Windows.Forms.Button
		Me._LoadID400_4 = New System.Windows.Forms.TextBox
		Me._LoadDeadface_400_4 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceOpen_400_4 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceClose_400_4 = New System.Windows.Forms.RadioButton
		Me._LoadDeadface_48_4 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceOpen_48_4 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceClose_48_4 = New System.Windows.Forms.RadioButton
		Me._LoadID48_4 = New System.Windows.Forms.TextBox
		Me._A1_4 = New System.Windows.Forms.Label
		Me._I_limit1_4 = New System.Windows.Forms.Label
		Me._I_limit_4 = New System.Windows.Forms.Label
		Me._Load_48_4 = New System.Windows.Forms.Label
		Me._Load_400_4 = New System.Windows.Forms.Label
		Me._A11_4 = New System.Windows.Forms.Label
		Me._LoadPrior_4 = New System.Windows.Forms.Label
		Me._LoadIDLabel400_4 = New System.Windows.Forms.Label
		Me._LoadIDLabel48_4 = New System.Windows.Forms.Label
		Me._LoadConfig_3 = New System.Windows.Forms.GroupBox
		Me._LoadILimit48_3 = New System.Windows.Forms.TextBox
		Me._LoadILimit400_3 = New System.Windows.Forms.TextBox
		Me._LoadSwitch_400_3 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchClose_400_3 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchOpen_400_3 = New System.Windows.Forms.RadioButton
		Me._LoadSwitch_48_3 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchClose_48_3 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchOpen_48_3 = New System.Windows.Forms.RadioButton
		Me._LoadPriority_3 = New System.Windows.Forms.GroupBox
		Me._LoadHigh_3 = New System.Windows.Forms.RadioButton
		Me._LoadMedium_3 = New System.Windows.Forms.RadioButton
		Me._LoadLow_3 = New System.Windows.Forms.RadioButton
		Me._LoadSend_3 = New System.Windows.Forms.Button
		Me._LoadClose_3 = New System.Windows.Forms.Button
		Me._LoadID400_3 = New System.Windows.Forms.TextBox
		Me._LoadDeadface_400_3 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceOpen_400_3 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceClose_400_3 = New System.Windows.Forms.RadioButton
		Me._LoadDeadface_48_3 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceOpen_48_3 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceClose_48_3 = New System.Windows.Forms.RadioButton
		Me._LoadID48_3 = New System.Windows.Forms.TextBox
		Me._A1_3 = New System.Windows.Forms.Label
		Me._I_limit1_3 = New System.Windows.Forms.Label
		Me._I_limit_3 = New System.Windows.Forms.Label
		Me._Load_48_3 = New System.Windows.Forms.Label
		Me._Load_400_3 = New System.Windows.Forms.Label
		Me._A11_3 = New System.Windows.Forms.Label
		Me._LoadPrior_3 = New System.Windows.Forms.Label
		Me._LoadIDLabel400_3 = New System.Windows.Forms.Label
		Me._LoadIDLabel48_3 = New System.Windows.Forms.Label
		Me._LoadConfig_2 = New System.Windows.Forms.GroupBox
		Me._LoadILimit48_2 = New System.Windows.Forms.TextBox
		Me._LoadILimit400_2 = New System.Windows.Forms.TextBox
		Me._LoadSwitch_400_2 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchClose_400_2 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchOpen_400_2 = New System.Windows.Forms.RadioButton
		Me._LoadSwitch_48_2 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchClose_48_2 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchOpen_48_2 = New System.Windows.Forms.RadioButton
		Me._LoadPriority_2 = New System.Windows.Forms.GroupBox
		Me._LoadHigh_2 = New System.Windows.Forms.RadioButton
		Me._LoadMedium_2 = New System.Windows.Forms.RadioButton
		Me._LoadLow_2 = New System.Windows.Forms.RadioButton
		Me._LoadSend_2 = New System.Windows.Forms.Button
		Me._LoadClose_2 = New System.Windows.Forms.Button
		Me._LoadID400_2 = New System.Windows.Forms.TextBox
		Me._LoadDeadface_400_2 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceOpen_400_2 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceClose_400_2 = New System.Windows.Forms.RadioButton
		Me._LoadDeadface_48_2 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceOpen_48_2 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceClose_48_2 = New System.Windows.Forms.RadioButton
		Me._LoadID48_2 = New System.Windows.Forms.TextBox
		Me._A1_2 = New System.Windows.Forms.Label
		Me._I_limit1_2 = New System.Windows.Forms.Label
		Me._I_limit_2 = New System.Windows.Forms.Label
		Me._Load_48_2 = New System.Windows.Forms.Label
		Me._Load_400_2 = New System.Windows.Forms.Label
		Me._A11_2 = New System.Windows.Forms.Label
		Me._LoadPrior_2 = New System.Windows.Forms.Label
		Me._LoadIDLabel400_2 = New System.Windows.Forms.Label
		Me._LoadIDLabel48_2 = New System.Windows.Forms.Label
		Me._LoadConfig_1 = New System.Windows.Forms.GroupBox
		Me._LoadILimit48_1 = New System.Windows.Forms.TextBox
		Me._LoadILimit400_1 = New System.Windows.Forms.TextBox
		Me._LoadSwitch_400_1 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchClose_400_1 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchOpen_400_1 = New System.Windows.Forms.RadioButton
		Me._LoadSwitch_48_1 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchClose_48_1 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchOpen_48_1 = New System.Windows.Forms.RadioButton
		Me._LoadPriority_1 = New System.Windows.Forms.GroupBox
		Me._LoadHigh_1 = New System.Windows.Forms.RadioButton
		Me._LoadMedium_1 = New System.Windows.Forms.RadioButton
		Me._LoadLow_1 = New System.Windows.Forms.RadioButton
		Me._LoadSend_1 = New System.Windows.Forms.Button
		Me._LoadClose_1 = New System.Windows.Forms.Button
		Me._LoadID400_1 = New System.Windows.Forms.TextBox
		Me._LoadDeadface_400_1 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceOpen_400_1 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceClose_400_1 = New System.Windows.Forms.RadioButton
		Me._LoadDeadface_48_1 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceOpen_48_1 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceClose_48_1 = New System.Windows.Forms.RadioButton
		Me._LoadID48_1 = New System.Windows.Forms.TextBox
		Me._A1_1 = New System.Windows.Forms.Label
		Me._I_limit1_1 = New System.Windows.Forms.Label
		Me._I_limit_1 = New System.Windows.Forms.Label
		Me._Load_48_1 = New System.Windows.Forms.Label
		Me._Load_400_1 = New System.Windows.Forms.Label
		Me._A11_1 = New System.Windows.Forms.Label
		Me._LoadPrior_1 = New System.Windows.Forms.Label
		Me._LoadIDLabel400_1 = New System.Windows.Forms.Label
		Me._LoadIDLabel48_1 = New System.Windows.Forms.Label
		Me._LoadConfig_0 = New System.Windows.Forms.GroupBox
		Me._LoadID48_0 = New System.Windows.Forms.TextBox
		Me._LoadDeadface_48_0 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceClose_48_0 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceOpen_48_0 = New System.Windows.Forms.RadioButton
		Me._LoadDeadface_400_0 = New System.Windows.Forms.GroupBox
		Me._LoadDeadfaceClose_400_0 = New System.Windows.Forms.RadioButton
		Me._LoadDeadfaceOpen_400_0 = New System.Windows.Forms.RadioButton
		Me._LoadID400_0 = New System.Windows.Forms.TextBox
		Me._LoadClose_0 = New System.Windows.Forms.Button
		Me._LoadSend_0 = New System.Windows.Forms.Button
		Me._LoadPriority_0 = New System.Windows.Forms.GroupBox
		Me._LoadLow_0 = New System.Windows.Forms.RadioButton
		Me._LoadMedium_0 = New System.Windows.Forms.RadioButton
		Me._LoadHigh_0 = New System.Windows.Forms.RadioButton
		Me._LoadSwitch_48_0 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchOpen_48_0 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchClose_48_0 = New System.Windows.Forms.RadioButton
		Me._LoadSwitch_400_0 = New System.Windows.Forms.GroupBox
		Me._LoadSwitchOpen_400_0 = New System.Windows.Forms.RadioButton
		Me._LoadSwitchClose_400_0 = New System.Windows.Forms.RadioButton
		Me._LoadILimit400_0 = New System.Windows.Forms.TextBox
		Me._LoadILimit48_0 = New System.Windows.Forms.TextBox
		Me._LoadIDLabel48_0 = New System.Windows.Forms.Label
		Me._LoadIDLabel400_0 = New System.Windows.Forms.Label
		Me._LoadPrior_0 = New System.Windows.Forms.Label
		Me._A11_0 = New System.Windows.Forms.Label
		Me._Load_400_0 = New System.Windows.Forms.Label
		Me._Load_48_0 = New System.Windows.Forms.Label
		Me._I_limit_0 = New System.Windows.Forms.Label
		Me._I_limit1_0 = New System.Windows.Forms.Label
		Me._A1_0 = New System.Windows.Forms.Label
		Me.GFSet48 = New System.Windows.Forms.Button
		Me.GFSet400 = New System.Windows.Forms.Button
		Me.GFLow400 = New System.Windows.Forms.TextBox
		Me.GFHigh400 = New System.Windows.Forms.TextBox
		Me.GFLow48 = New System.Windows.Forms.TextBox
		Me.GFHigh48 = New System.Windows.Forms.TextBox
		Me._Load_48I_7 = New System.Windows.Forms.TextBox
		Me._Load_48I_6 = New System.Windows.Forms.TextBox
		Me._Load_48I_5 = New System.Windows.Forms.TextBox
		Me._Load_48I_4 = New System.Windows.Forms.TextBox
		Me._Load_48I_3 = New System.Windows.Forms.TextBox
		Me._Load_48I_2 = New System.Windows.Forms.TextBox
		Me._Load_48I_1 = New System.Windows.Forms.TextBox
		Me._Load_48I_0 = New System.Windows.Forms.TextBox
		Me._Load_400I_7 = New System.Windows.Forms.TextBox
		Me._Load_400I_6 = New System.Windows.Forms.TextBox
		Me._Load_400I_3 = New System.Windows.Forms.TextBox
		Me._Load_400I_4 = New System.Windows.Forms.TextBox
		Me._Load_400I_5 = New System.Windows.Forms.TextBox
		Me._Load_400I_2 = New System.Windows.Forms.TextBox
		Me._Load_400I_1 = New System.Windows.Forms.TextBox
		Me._Load_7 = New System.Windows.Forms.Panel
		Me._LabelLoad_7 = New System.Windows.Forms.Label
		Me._Load_6 = New System.Windows.Forms.Panel
		Me._LabelLoad_6 = New System.Windows.Forms.Label
		Me._Load_5 = New System.Windows.Forms.Panel
		Me._LabelLoad_5 = New System.Windows.Forms.Label
		Me._Load_4 = New System.Windows.Forms.Panel
		Me._LabelLoad_4 = New System.Windows.Forms.Label
		Me._Load_3 = New System.Windows.Forms.Panel
		Me._LabelLoad_3 = New System.Windows.Forms.Label
		Me._Load_2 = New System.Windows.Forms.Panel
		Me._LabelLoad_2 = New System.Windows.Forms.Label
		Me._Load_1 = New System.Windows.Forms.Panel
		Me._LabelLoad_1 = New System.Windows.Forms.Label
		Me.ConverterSwitch = New System.Windows.Forms.Panel
		Me.Line98 = New System.Windows.Forms.Label
		Me.Line97 = New System.Windows.Forms.Label
		Me.Line32 = New System.Windows.Forms.Label
		Me.Line96 = New VBTrain.GraphicalObjects.Shape
		Me.Line99 = New VBTrain.GraphicalObjects.Shape
		Me.Shape1 = New VBTrain.GraphicalObjects.Shape
		Me._Load_0 = New System.Windows.Forms.Panel
		Me._LabelLoad_0 = New System.Windows.Forms.Label
		Me._Load_400I_0 = New System.Windows.Forms.TextBox
		Me.I_48 = New System.Windows.Forms.TextBox
		Me.V_48 = New System.Windows.Forms.TextBox
		Me.LVConverter = New System.Windows.Forms.Panel
		Me.Shape4 = New System.Windows.Forms.Label
		Me.I_400 = New System.Windows.Forms.TextBox
		Me.V_400 = New System.Windows.Forms.TextBox
		Me.SciVoltMV = New System.Windows.Forms.TextBox
		Me.SciCurrMV = New System.Windows.Forms.TextBox
		Me.MVConverterA = New System.Windows.Forms.Panel
		Me.Shape2 = New System.Windows.Forms.Label
		Me.MVConverterB = New System.Windows.Forms.Panel
		Me.Shape3 = New System.Windows.Forms.Label
		Me.cdl = New AxMSComDlg.AxCommonDialog
		Me.GFSetpoint400 = New System.Windows.Forms.GroupBox
		Me.Label11 = New System.Windows.Forms.Label
		Me.GF400LowSetPoint = New System.Windows.Forms.TextBox
		Me.Label10 = New System.Windows.Forms.Label
		Me.GF400HighSetpoint = New System.Windows.Forms.TextBox
		Me.GFSet400Send = New System.Windows.Forms.Button
		Me.GFSet400Close = New System.Windows.Forms.Button
		Me._Label3_1 = New System.Windows.Forms.Label
		Me._Label4_1 = New System.Windows.Forms.Label
		Me.GFSetpoint48 = New System.Windows.Forms.GroupBox
		Me.Label13 = New System.Windows.Forms.Label
		Me.GF48LowSetPoint = New System.Windows.Forms.TextBox
		Me.Label12 = New System.Windows.Forms.Label
		Me.GFSet48Close = New System.Windows.Forms.Button
		Me.GFSet48Send = New System.Windows.Forms.Button
		Me.GF48HighSetpoint = New System.Windows.Forms.TextBox
		Me._Label4_0 = New System.Windows.Forms.Label
		Me._Label3_0 = New System.Windows.Forms.Label
		Me.ConC = New System.Windows.Forms.Label
		Me.ConB = New System.Windows.Forms.Label
		Me.ConA = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Line31 = New System.Windows.Forms.Label
		Me._Load_48Deadface_7 = New System.Windows.Forms.Label
		Me._Load_48Deadface_6 = New System.Windows.Forms.Label
		Me._Load_48Deadface_5 = New System.Windows.Forms.Label
		Me._Load_48Deadface_4 = New System.Windows.Forms.Label
		Me._Load_48Deadface_3 = New System.Windows.Forms.Label
		Me._Load_48Deadface_2 = New System.Windows.Forms.Label
		Me._Load_48Deadface_1 = New System.Windows.Forms.Label
		Me._Load_48Deadface_0 = New System.Windows.Forms.Label
		Me._Load_400Deadface_7 = New System.Windows.Forms.Label
		Me._Load_400Deadface_6 = New System.Windows.Forms.Label
		Me._Load_400Deadface_5 = New System.Windows.Forms.Label
		Me._Load_400Deadface_4 = New System.Windows.Forms.Label
		Me._Load_400Deadface_3 = New System.Windows.Forms.Label
		Me._Load_400Deadface_2 = New System.Windows.Forms.Label
		Me._Load_400Deadface_1 = New System.Windows.Forms.Label
		Me._Load_400Deadface_0 = New System.Windows.Forms.Label
		Me._Load_48Switch_7 = New System.Windows.Forms.Label
		Me._Load_48Switch_6 = New System.Windows.Forms.Label
		Me._Load_48Switch_5 = New System.Windows.Forms.Label
		Me._Load_48Switch_4 = New System.Windows.Forms.Label
		Me._Load_48Switch_3 = New System.Windows.Forms.Label
		Me._Load_48Switch_2 = New System.Windows.Forms.Label
		Me._Load_48Switch_1 = New System.Windows.Forms.Label
		Me._Load_48Switch_0 = New System.Windows.Forms.Label
		Me._Load_400Switch_7 = New System.Windows.Forms.Label
		Me._Load_400Switch_6 = New System.Windows.Forms.Label
		Me._Load_400Switch_5 = New System.Windows.Forms.Label
		Me._Load_400Switch_4 = New System.Windows.Forms.Label
		Me._Load_400Switch_3 = New System.Windows.Forms.Label
		Me._Load_400Switch_2 = New System.Windows.Forms.Label
		Me._Load_400Switch_1 = New System.Windows.Forms.Label
		Me._Load_400Switch_0 = New System.Windows.Forms.Label
		Me._Label9_7 = New System.Windows.Forms.Label
		Me._Label8_7 = New System.Windows.Forms.Label
		Me._Label7_7 = New System.Windows.Forms.Label
		Me._Label6_7 = New System.Windows.Forms.Label
		Me._Label9_6 = New System.Windows.Forms.Label
		Me._Label8_6 = New System.Windows.Forms.Label
		Me._Label7_6 = New System.Windows.Forms.Label
		Me._Label6_6 = New System.Windows.Forms.Label
		Me._Label9_5 = New System.Windows.Forms.Label
		Me._Label8_5 = New System.Windows.Forms.Label
		Me._Label7_5 = New System.Windows.Forms.Label
		Me._Label6_5 = New System.Windows.Forms.Label
		Me._Label9_4 = New System.Windows.Forms.Label
		Me._Label8_4 = New System.Windows.Forms.Label
		Me._Label7_4 = New System.Windows.Forms.Label
		Me._Label6_4 = New System.Windows.Forms.Label
		Me._Label9_3 = New System.Windows.Forms.Label
		Me._Label8_3 = New System.Windows.Forms.Label
		Me._Label7_3 = New System.Windows.Forms.Label
		Me._Label6_3 = New System.Windows.Forms.Label
		Me._Label9_2 = New System.Windows.Forms.Label
		Me._Label8_2 = New System.Windows.Forms.Label
		Me._Label7_2 = New System.Windows.Forms.Label
		Me._Label6_2 = New System.Windows.Forms.Label
		Me._Label9_1 = New System.Windows.Forms.Label
		Me._Label8_1 = New System.Windows.Forms.Label
		Me._Label7_1 = New System.Windows.Forms.Label
		Me._Label6_1 = New System.Windows.Forms.Label
		Me._Label9_0 = New System.Windows.Forms.Label
		Me._Label8_0 = New System.Windows.Forms.Label
		Me._Label7_0 = New System.Windows.Forms.Label
		Me._Label6_0 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me.Line2 = New System.Windows.Forms.Label
		Me.Line1 = New System.Windows.Forms.Label
		Me.Line95 = New System.Windows.Forms.Label
		Me.Line94 = New System.Windows.Forms.Label
		Me.Line93 = New System.Windows.Forms.Label
		Me.Line92 = New System.Windows.Forms.Label
		Me.Line91 = New System.Windows.Forms.Label
		Me.Line90 = New System.Windows.Forms.Label
		Me.Line89 = New System.Windows.Forms.Label
		Me.Line88 = New System.Windows.Forms.Label
		Me.Line87 = New System.Windows.Forms.Label
		Me.Line86 = New System.Windows.Forms.Label
		Me.Line85 = New System.Windows.Forms.Label
		Me.Line84 = New System.Windows.Forms.Label
		Me.Line83 = New System.Windows.Forms.Label
		Me.Line82 = New System.Windows.Forms.Label
		Me.Line81 = New System.Windows.Forms.Label
		Me.Line80 = New System.Windows.Forms.Label
		Me.Line79 = New System.Windows.Forms.Label
		Me.Line78 = New System.Windows.Forms.Label
		Me.Line77 = New System.Windows.Forms.Label
		Me.Line76 = New System.Windows.Forms.Label
		Me.Line75 = New System.Windows.Forms.Label
		Me.Line74 = New System.Windows.Forms.Label
		Me.Line73 = New System.Windows.Forms.Label
		Me.Line72 = New System.Windows.Forms.Label
		Me.Line71 = New System.Windows.Forms.Label
		Me.Line70 = New System.Windows.Forms.Label
		Me.Line69 = New System.Windows.Forms.Label
		Me.Line68 = New System.Windows.Forms.Label
		Me.Line67 = New System.Windows.Forms.Label
		Me.Line66 = New System.Windows.Forms.Label
		Me.Line65 = New System.Windows.Forms.Label
		Me.Line64 = New System.Windows.Forms.Label
		Me.Line63 = New System.Windows.Forms.Label
		Me.Line62 = New System.Windows.Forms.Label
		Me.Line61 = New System.Windows.Forms.Label
		Me.Line60 = New System.Windows.Forms.Label
		Me.Line59 = New System.Windows.Forms.Label
		Me.Line58 = New System.Windows.Forms.Label
		Me.Line57 = New System.Windows.Forms.Label
		Me.Line56 = New System.Windows.Forms.Label
		Me.Line55 = New System.Windows.Forms.Label
		Me.Line54 = New System.Windows.Forms.Label
		Me.Line53 = New System.Windows.Forms.Label
		Me.Line52 = New System.Windows.Forms.Label
		Me.Line51 = New System.Windows.Forms.Label
		Me.Line50 = New System.Windows.Forms.Label
		Me.Line49 = New System.Windows.Forms.Label
		Me.Line48 = New System.Windows.Forms.Label
		Me.Line47 = New System.Windows.Forms.Label
		Me.Line46 = New System.Windows.Forms.Label
		Me.Line45 = New System.Windows.Forms.Label
		Me.Line44 = New System.Windows.Forms.Label
		Me.Line43 = New System.Windows.Forms.Label
		Me.Line42 = New System.Windows.Forms.Label
		Me.Line41 = New System.Windows.Forms.Label
		Me.Line40 = New System.Windows.Forms.Label
		Me.Line39 = New System.Windows.Forms.Label
		Me.Line38 = New System.Windows.Forms.Label
		Me.Line37 = New System.Windows.Forms.Label
		Me.Line36 = New System.Windows.Forms.Label
		Me.Line35 = New System.Windows.Forms.Label
		Me.Line34 = New System.Windows.Forms.Label
		Me.Line33 = New System.Windows.Forms.Label
		Me.Line30 = New System.Windows.Forms.Label
		Me.Line29 = New System.Windows.Forms.Label
		Me.Line28 = New System.Windows.Forms.Label
		Me.Line27 = New System.Windows.Forms.Label
		Me.Line26 = New System.Windows.Forms.Label
		Me.Line25 = New System.Windows.Forms.Label
		Me.Line23 = New System.Windows.Forms.Label
		Me.Line22 = New System.Windows.Forms.Label
		Me.Line21 = New System.Windows.Forms.Label
		Me.Line20 = New System.Windows.Forms.Label
		Me.Line19 = New System.Windows.Forms.Label
		Me.Line18 = New System.Windows.Forms.Label
		Me.Line17 = New System.Windows.Forms.Label
		Me.Line14 = New System.Windows.Forms.Label
		Me.Line15 = New System.Windows.Forms.Label
		Me.Line13 = New System.Windows.Forms.Label
		Me.Line3 = New System.Windows.Forms.Label
		Me.Line5 = New System.Windows.Forms.Label
		Me.Line4 = New System.Windows.Forms.Label
		Me.A1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.A11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.DeadfaceClose400 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.DeadfaceClose48 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.DeadfaceOpen400 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.DeadfaceOpen48 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.Ext400VDeadfaceConfirm = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.Ext400VSwitchConfirm = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.Ext48VDeadfaceConfirm = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.Ext48VSwitchConfirm = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.ExtLoad400VDeadface = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.ExtLoad400VSwitch = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.ExtLoad48VDeadface = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.ExtLoad48VSwitch = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.I_limit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.I_limit1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.LabelLoad = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Load_Renamed = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
		Me.LoadClose = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.LoadConfig = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.LoadDeadfaceClose_400 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LoadDeadfaceClose_48 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LoadDeadfaceOpen_400 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LoadDeadfaceOpen_48 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LoadDeadface_400 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.LoadDeadface_48 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.LoadHigh = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LoadID400 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.LoadID48 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.LoadIDLabel400 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.LoadIDLabel48 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.LoadILimit400 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.LoadILimit48 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.LoadLow = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LoadMedium = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LoadPrior = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.LoadPriority = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.LoadSend = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.LoadSwitchClose_400 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LoadSwitchClose_48 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LoadSwitchOpen_400 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LoadSwitchOpen_48 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.LoadSwitch_400 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.LoadSwitch_48 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.Load_400 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Load_400Deadface = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Load_400I = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Load_400Switch = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Load_48 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Load_48Deadface = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Load_48I = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Load_48Switch = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.SwitchClose400 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.SwitchClose48 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.SwitchOpen400 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.SwitchOpen48 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.MainMenu1 = New System.Windows.Forms.MainMenu
		Me.mnuOpen = New System.Windows.Forms.MenuItem
		Me.mnuAlarm = New System.Windows.Forms.MenuItem
		Me.mnuReload = New System.Windows.Forms.MenuItem
		Me.mnuDefault = New System.Windows.Forms.MenuItem
		Me.Line8 = New VBTrain.GraphicalObjects.Shape
		Me.Line11 = New VBTrain.GraphicalObjects.Shape
		Me.Line7 = New VBTrain.GraphicalObjects.Shape
		Me.Line10 = New VBTrain.GraphicalObjects.Shape
		Me.Line9 = New VBTrain.GraphicalObjects.Shape
		Me.Line6 = New VBTrain.GraphicalObjects.Shape
		Me.Line12 = New VBTrain.GraphicalObjects.Shape
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.ShoreCurrMV = New System.Windows.Forms.TextBox
		Me.Label17 = New System.Windows.Forms.Label
		Me.ShoreVoltMV = New System.Windows.Forms.TextBox
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Ext400VBusPower = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Ext48VBusPower = New System.Windows.Forms.Label
		Me.DateTime = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me._LoadConfig_7.SuspendLayout()
		Me._LoadSwitch_400_7.SuspendLayout()
		Me._LoadSwitch_48_7.SuspendLayout()
		Me._LoadPriority_7.SuspendLayout()
		Me._LoadDeadface_400_7.SuspendLayout()
		Me._LoadDeadface_48_7.SuspendLayout()
		Me._LoadConfig_6.SuspendLayout()
		Me._LoadSwitch_400_6.SuspendLayout()
		Me._LoadSwitch_48_6.SuspendLayout()
		Me._LoadPriority_6.SuspendLayout()
		Me._LoadDeadface_400_6.SuspendLayout()
		Me._LoadDeadface_48_6.SuspendLayout()
		Me._LoadConfig_5.SuspendLayout()
		Me._LoadSwitch_400_5.SuspendLayout()
		Me._LoadSwitch_48_5.SuspendLayout()
		Me._LoadPriority_5.SuspendLayout()
		Me._LoadDeadface_400_5.SuspendLayout()
		Me._LoadDeadface_48_5.SuspendLayout()
		Me._LoadConfig_4.SuspendLayout()
		Me._LoadSwitch_400_4.SuspendLayout()
		Me._LoadSwitch_48_4.SuspendLayout()
		Me._LoadPriority_4.SuspendLayout()
		Me._LoadDeadface_400_4.SuspendLayout()
		Me._LoadDeadface_48_4.SuspendLayout()
		Me._LoadConfig_3.SuspendLayout()
		Me._LoadSwitch_400_3.SuspendLayout()
		Me._LoadSwitch_48_3.SuspendLayout()
		Me._LoadPriority_3.SuspendLayout()
		Me._LoadDeadface_400_3.SuspendLayout()
		Me._LoadDeadface_48_3.SuspendLayout()
		Me._LoadConfig_2.SuspendLayout()
		Me._LoadSwitch_400_2.SuspendLayout()
		Me._LoadSwitch_48_2.SuspendLayout()
		Me._LoadPriority_2.SuspendLayout()
		Me._LoadDeadface_400_2.SuspendLayout()
		Me._LoadDeadface_48_2.SuspendLayout()
		Me._LoadConfig_1.SuspendLayout()
		Me._LoadSwitch_400_1.SuspendLayout()
		Me._LoadSwitch_48_1.SuspendLayout()
		Me._LoadPriority_1.SuspendLayout()
		Me._LoadDeadface_400_1.SuspendLayout()
		Me._LoadDeadface_48_1.SuspendLayout()
		Me._LoadConfig_0.SuspendLayout()
		Me._LoadDeadface_48_0.SuspendLayout()
		Me._LoadDeadface_400_0.SuspendLayout()
		Me._LoadPriority_0.SuspendLayout()
		Me._LoadSwitch_48_0.SuspendLayout()
		Me._LoadSwitch_400_0.SuspendLayout()
		Me._Load_7.SuspendLayout()
		Me._Load_6.SuspendLayout()
		Me._Load_5.SuspendLayout()
		Me._Load_4.SuspendLayout()
		Me._Load_3.SuspendLayout()
		Me._Load_2.SuspendLayout()
		Me._Load_1.SuspendLayout()
		Me.ConverterSwitch.SuspendLayout()
		Me._Load_0.SuspendLayout()
		Me.LVConverter.SuspendLayout()
		Me.MVConverterA.SuspendLayout()
		Me.MVConverterB.SuspendLayout()
		CType(Me.cdl, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GFSetpoint400.SuspendLayout()
		Me.GFSetpoint48.SuspendLayout()
		CType(Me.A1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.A11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DeadfaceClose400, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DeadfaceClose48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DeadfaceOpen400, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DeadfaceOpen48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ext400VDeadfaceConfirm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ext400VSwitchConfirm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ext48VDeadfaceConfirm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ext48VSwitchConfirm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ExtLoad400VDeadface, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ExtLoad400VSwitch, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ExtLoad48VDeadface, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ExtLoad48VSwitch, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.I_limit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.I_limit1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LabelLoad, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Load_Renamed, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadClose, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadConfig, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadDeadfaceClose_400, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadDeadfaceClose_48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadDeadfaceOpen_400, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadDeadfaceOpen_48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadDeadface_400, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadDeadface_48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadHigh, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadID400, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadID48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadIDLabel400, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadIDLabel48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadILimit400, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadILimit48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadLow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadMedium, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadPrior, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadPriority, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadSend, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadSwitchClose_400, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadSwitchClose_48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadSwitchOpen_400, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadSwitchOpen_48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadSwitch_400, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadSwitch_48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Load_400, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Load_400Deadface, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Load_400I, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Load_400Switch, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Load_48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Load_48Deadface, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Load_48I, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Load_48Switch, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SwitchClose400, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SwitchClose48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SwitchOpen400, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SwitchOpen48, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'_LoadConfig_7
		'
		Me._LoadConfig_7.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadConfig_7.Controls.Add(Me._LoadILimit48_7)
		Me._LoadConfig_7.Controls.Add(Me._LoadILimit400_7)
		Me._LoadConfig_7.Controls.Add(Me._LoadSwitch_400_7)
		Me._LoadConfig_7.Controls.Add(Me._LoadSwitch_48_7)
		Me._LoadConfig_7.Controls.Add(Me._LoadPriority_7)
		Me._LoadConfig_7.Controls.Add(Me._LoadSend_7)
		Me._LoadConfig_7.Controls.Add(Me._LoadClose_7)
		Me._LoadConfig_7.Controls.Add(Me._LoadID400_7)
		Me._LoadConfig_7.Controls.Add(Me._LoadDeadface_400_7)
		Me._LoadConfig_7.Controls.Add(Me._LoadDeadface_48_7)
		Me._LoadConfig_7.Controls.Add(Me._LoadID48_7)
		Me._LoadConfig_7.Controls.Add(Me._A1_7)
		Me._LoadConfig_7.Controls.Add(Me._I_limit1_7)
		Me._LoadConfig_7.Controls.Add(Me._I_limit_7)
		Me._LoadConfig_7.Controls.Add(Me._Load_48_7)
		Me._LoadConfig_7.Controls.Add(Me._Load_400_7)
		Me._LoadConfig_7.Controls.Add(Me._A11_7)
		Me._LoadConfig_7.Controls.Add(Me._LoadPrior_7)
		Me._LoadConfig_7.Controls.Add(Me._LoadIDLabel400_7)
		Me._LoadConfig_7.Controls.Add(Me._LoadIDLabel48_7)
		Me._LoadConfig_7.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadConfig_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadConfig.SetIndex(_LoadConfig_7, CType(7, Short))
		Me._LoadConfig_7.Location = New System.Drawing.Point(16, 576)
		Me._LoadConfig_7.Name = "_LoadConfig_7"
		Me._LoadConfig_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadConfig_7.Size = New System.Drawing.Size(672, 392)
		Me._LoadConfig_7.TabIndex = 457
		Me._LoadConfig_7.TabStop = False
		Me._LoadConfig_7.Text = "Ext Load 8 Configuration"
		Me._LoadConfig_7.Visible = False
		'
		'_LoadILimit48_7
		'
		Me._LoadILimit48_7.AcceptsReturn = True
		Me._LoadILimit48_7.AutoSize = False
		Me._LoadILimit48_7.BackColor = System.Drawing.SystemColors.Window
		Me._LoadILimit48_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadILimit48_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadILimit48_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit48.SetIndex(_LoadILimit48_7, CType(7, Short))
		Me._LoadILimit48_7.Location = New System.Drawing.Point(128, 208)
		Me._LoadILimit48_7.MaxLength = 0
		Me._LoadILimit48_7.Name = "_LoadILimit48_7"
		Me._LoadILimit48_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadILimit48_7.Size = New System.Drawing.Size(73, 25)
		Me._LoadILimit48_7.TabIndex = 479
		Me._LoadILimit48_7.Text = ""
		Me._LoadILimit48_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LoadILimit400_7
		'
		Me._LoadILimit400_7.AcceptsReturn = True
		Me._LoadILimit400_7.AutoSize = False
		Me._LoadILimit400_7.BackColor = System.Drawing.SystemColors.Window
		Me._LoadILimit400_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadILimit400_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadILimit400_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit400.SetIndex(_LoadILimit400_7, CType(7, Short))
		Me._LoadILimit400_7.Location = New System.Drawing.Point(128, 136)
		Me._LoadILimit400_7.MaxLength = 0
		Me._LoadILimit400_7.Name = "_LoadILimit400_7"
		Me._LoadILimit400_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadILimit400_7.Size = New System.Drawing.Size(73, 25)
		Me._LoadILimit400_7.TabIndex = 478
		Me._LoadILimit400_7.Text = ""
		Me._LoadILimit400_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LoadSwitch_400_7
		'
		Me._LoadSwitch_400_7.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadSwitch_400_7.Controls.Add(Me._LoadSwitchClose_400_7)
		Me._LoadSwitch_400_7.Controls.Add(Me._LoadSwitchOpen_400_7)
		Me._LoadSwitch_400_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitch_400_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadSwitch_400.SetIndex(_LoadSwitch_400_7, CType(7, Short))
		Me._LoadSwitch_400_7.Location = New System.Drawing.Point(224, 120)
		Me._LoadSwitch_400_7.Name = "_LoadSwitch_400_7"
		Me._LoadSwitch_400_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitch_400_7.Size = New System.Drawing.Size(185, 56)
		Me._LoadSwitch_400_7.TabIndex = 475
		Me._LoadSwitch_400_7.TabStop = False
		'
		'_LoadSwitchClose_400_7
		'
		Me._LoadSwitchClose_400_7.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadSwitchClose_400_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchClose_400_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchClose_400_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchClose_400.SetIndex(_LoadSwitchClose_400_7, CType(7, Short))
		Me._LoadSwitchClose_400_7.Location = New System.Drawing.Point(16, 16)
		Me._LoadSwitchClose_400_7.Name = "_LoadSwitchClose_400_7"
		Me._LoadSwitchClose_400_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchClose_400_7.Size = New System.Drawing.Size(64, 32)
		Me._LoadSwitchClose_400_7.TabIndex = 477
		Me._LoadSwitchClose_400_7.TabStop = True
		Me._LoadSwitchClose_400_7.Text = "Switch Close"
		'
		'_LoadSwitchOpen_400_7
		'
		Me._LoadSwitchOpen_400_7.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._LoadSwitchOpen_400_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchOpen_400_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchOpen_400_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchOpen_400.SetIndex(_LoadSwitchOpen_400_7, CType(7, Short))
		Me._LoadSwitchOpen_400_7.Location = New System.Drawing.Point(96, 16)
		Me._LoadSwitchOpen_400_7.Name = "_LoadSwitchOpen_400_7"
		Me._LoadSwitchOpen_400_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchOpen_400_7.Size = New System.Drawing.Size(64, 32)
		Me._LoadSwitchOpen_400_7.TabIndex = 476
		Me._LoadSwitchOpen_400_7.TabStop = True
		Me._LoadSwitchOpen_400_7.Text = "Switch Open"
		'
		'_LoadSwitch_48_7
		'
		Me._LoadSwitch_48_7.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
		InitializeComponentPart7()
		InitializeComponentPart8()
		InitializeComponentPart9()
		InitializeComponentPart10()
		InitializeComponentPart11()
		InitializeComponentPart12()

	End Sub

#End Region 
End Class
