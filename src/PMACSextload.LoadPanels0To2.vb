' Declares part of the partial PMACSextload form: the WithEvents fields for WinForms group boxes,
' radio buttons, text boxes, buttons and labels whose names end in _0, _1 or _2. Fields are only
' declared here, so each stays Nothing until something assigns a control to it, and using one
' before then throws. Because they are WithEvents, Handles clauses in PMACSextload follow whatever
' control a field currently holds. Option Strict Off lets this file's code use implicit narrowing
' conversions and late binding.
Option Strict Off
Option Explicit On
Partial Friend Class PMACSextload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' These two are the only _2-suffixed fields in this file.
	''' </summary>
	Public WithEvents _LoadIDLabel48_2 As System.Windows.Forms.Label
	Public WithEvents _LoadConfig_2 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadILimit48_1 As System.Windows.Forms.TextBox
	Public WithEvents _LoadILimit400_1 As System.Windows.Forms.TextBox
	''' <summary>
	''' Windows Forms makes radio buttons exclusive only among siblings with the same parent, so
	''' this Close/Open pair excludes each other only when both sit in one container such as
	''' _LoadSwitch_400_1.
	''' </summary>
	Public WithEvents _LoadSwitchClose_400_1 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadSwitchOpen_400_1 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadSwitch_400_1 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadSwitchClose_48_1 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadSwitchOpen_48_1 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadSwitch_48_1 As System.Windows.Forms.GroupBox
	''' <summary>
	''' None of the three may be checked, so code reading the priority must test Checked on each.
	''' </summary>
	Public WithEvents _LoadHigh_1 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadMedium_1 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadLow_1 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadPriority_1 As System.Windows.Forms.GroupBox
	''' <summary>
	''' A Sub declared Handles _LoadSend_1.Click runs for each click on whichever button this field
	''' holds.
	''' </summary>
	Public WithEvents _LoadSend_1 As System.Windows.Forms.Button
	Public WithEvents _LoadClose_1 As System.Windows.Forms.Button
	Public WithEvents _LoadID400_1 As System.Windows.Forms.TextBox
	Public WithEvents _LoadDeadfaceOpen_400_1 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadDeadfaceClose_400_1 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadDeadface_400_1 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadDeadfaceOpen_48_1 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadDeadfaceClose_48_1 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadDeadface_48_1 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadID48_1 As System.Windows.Forms.TextBox
	Public WithEvents _A1_1 As System.Windows.Forms.Label
	Public WithEvents _I_limit1_1 As System.Windows.Forms.Label
	Public WithEvents _I_limit_1 As System.Windows.Forms.Label
	Public WithEvents _Load_48_1 As System.Windows.Forms.Label
	Public WithEvents _Load_400_1 As System.Windows.Forms.Label
	Public WithEvents _A11_1 As System.Windows.Forms.Label
	Public WithEvents _LoadPrior_1 As System.Windows.Forms.Label
	Public WithEvents _LoadIDLabel400_1 As System.Windows.Forms.Label
	Public WithEvents _LoadIDLabel48_1 As System.Windows.Forms.Label
	Public WithEvents _LoadConfig_1 As System.Windows.Forms.GroupBox
	''' <summary>
	''' The _0 fields reuse most of the _1 names in a different order; field order here sets neither
	''' tab order nor layout.
	''' </summary>
	Public WithEvents _LoadID48_0 As System.Windows.Forms.TextBox
	Public WithEvents _LoadDeadfaceClose_48_0 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadDeadfaceOpen_48_0 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadDeadface_48_0 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadDeadfaceClose_400_0 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadDeadfaceOpen_400_0 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadDeadface_400_0 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadID400_0 As System.Windows.Forms.TextBox
	Public WithEvents _LoadClose_0 As System.Windows.Forms.Button
	Public WithEvents _LoadSend_0 As System.Windows.Forms.Button
	Public WithEvents _LoadLow_0 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadMedium_0 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadHigh_0 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadPriority_0 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadSwitchOpen_48_0 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadSwitchClose_48_0 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadSwitch_48_0 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadSwitchOpen_400_0 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadSwitchClose_400_0 As System.Windows.Forms.RadioButton
	Public WithEvents _LoadSwitch_400_0 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadILimit400_0 As System.Windows.Forms.TextBox
	''' <summary>
	''' Text is a String, so under Option Strict Off assigning it to an Integer converts implicitly:
	''' "12.5" becomes 12 by banker's rounding, and non-numeric text throws InvalidCastException.
	''' </summary>
	Public WithEvents _LoadILimit48_0 As System.Windows.Forms.TextBox
	Public WithEvents _LoadIDLabel48_0 As System.Windows.Forms.Label
	Public WithEvents _LoadIDLabel400_0 As System.Windows.Forms.Label
	Public WithEvents _LoadPrior_0 As System.Windows.Forms.Label
	Public WithEvents _A11_0 As System.Windows.Forms.Label
	Public WithEvents _Load_400_0 As System.Windows.Forms.Label
	Public WithEvents _Load_48_0 As System.Windows.Forms.Label
	Public WithEvents _I_limit_0 As System.Windows.Forms.Label
	Public WithEvents _I_limit1_0 As System.Windows.Forms.Label
#End Region 
End Class
