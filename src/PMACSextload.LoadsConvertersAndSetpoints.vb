' Declares the control fields for one part of the partial PMACSextload form: the load, converter
' and setpoint-entry controls. Every field is Public and WithEvents, so other code can reach the
' controls directly and event handlers can bind to them with Handles clauses. Most controls come
' in sets indexed 0 to 7 by name suffix. Option Strict Off applies to this file only, allowing
' implicit narrowing conversions and late binding here.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.String

Partial Friend Class PMACSextload
	Inherits System.Windows.Forms.Form
	Public WithEvents _A1_0 As System.Windows.Forms.Label
	Public WithEvents _LoadConfig_0 As System.Windows.Forms.GroupBox
	''' <summary>
	''' The 48 and 400 setpoint controls mirror each other: a Set button, a Low and High TextBox
	''' pair, and Send and Close buttons further down.
	''' </summary>
	Public WithEvents GFSet48 As System.Windows.Forms.Button
	Public WithEvents GFSet400 As System.Windows.Forms.Button
	Public WithEvents GFLow400 As System.Windows.Forms.TextBox
	Public WithEvents GFHigh400 As System.Windows.Forms.TextBox
	Public WithEvents GFLow48 As System.Windows.Forms.TextBox
	Public WithEvents GFHigh48 As System.Windows.Forms.TextBox
	''' <summary>
	''' _Load_48I_0 to _Load_48I_7 and _Load_400I_0 to _Load_400I_7 give one TextBox per index for
	''' each set. The 400I fields are declared out of index order, and _Load_400I_0 comes later, but
	''' declaration order has no effect on access by name.
	''' </summary>
	Public WithEvents _Load_48I_7 As System.Windows.Forms.TextBox
	Public WithEvents _Load_48I_6 As System.Windows.Forms.TextBox
	Public WithEvents _Load_48I_5 As System.Windows.Forms.TextBox
	Public WithEvents _Load_48I_4 As System.Windows.Forms.TextBox
	Public WithEvents _Load_48I_3 As System.Windows.Forms.TextBox
	Public WithEvents _Load_48I_2 As System.Windows.Forms.TextBox
	Public WithEvents _Load_48I_1 As System.Windows.Forms.TextBox
	Public WithEvents _Load_48I_0 As System.Windows.Forms.TextBox
	Public WithEvents _Load_400I_7 As System.Windows.Forms.TextBox
	Public WithEvents _Load_400I_6 As System.Windows.Forms.TextBox
	Public WithEvents _Load_400I_3 As System.Windows.Forms.TextBox
	Public WithEvents _Load_400I_4 As System.Windows.Forms.TextBox
	Public WithEvents _Load_400I_5 As System.Windows.Forms.TextBox
	Public WithEvents _Load_400I_2 As System.Windows.Forms.TextBox
	Public WithEvents _Load_400I_1 As System.Windows.Forms.TextBox
	Public WithEvents _LabelLoad_7 As System.Windows.Forms.Label
	''' <summary>
	''' Each _Load_n Panel follows its _LabelLoad_n label; the shared suffix n pairs them.
	''' </summary>
	Public WithEvents _Load_7 As System.Windows.Forms.Panel
	Public WithEvents _LabelLoad_6 As System.Windows.Forms.Label
	Public WithEvents _Load_6 As System.Windows.Forms.Panel
	Public WithEvents _LabelLoad_5 As System.Windows.Forms.Label
	Public WithEvents _Load_5 As System.Windows.Forms.Panel
	Public WithEvents _LabelLoad_4 As System.Windows.Forms.Label
	Public WithEvents _Load_4 As System.Windows.Forms.Panel
	Public WithEvents _LabelLoad_3 As System.Windows.Forms.Label
	Public WithEvents _Load_3 As System.Windows.Forms.Panel
	Public WithEvents _LabelLoad_2 As System.Windows.Forms.Label
	Public WithEvents _Load_2 As System.Windows.Forms.Panel
	Public WithEvents _LabelLoad_1 As System.Windows.Forms.Label
	Public WithEvents _Load_1 As System.Windows.Forms.Panel
	Public WithEvents Line98 As System.Windows.Forms.Label
	Public WithEvents Line97 As System.Windows.Forms.Label
	Public WithEvents Line32 As System.Windows.Forms.Label
	Public WithEvents ConverterSwitch As System.Windows.Forms.Panel
	Public WithEvents _LabelLoad_0 As System.Windows.Forms.Label
	Public WithEvents _Load_0 As System.Windows.Forms.Panel
	Public WithEvents _Load_400I_0 As System.Windows.Forms.TextBox
	''' <summary>
	''' I_48 and V_48, like I_400, V_400, SciVoltMV and SciCurrMV, are TextBoxes declared beside the
	''' converter panels.
	''' </summary>
	Public WithEvents I_48 As System.Windows.Forms.TextBox
	Public WithEvents V_48 As System.Windows.Forms.TextBox
	Public WithEvents Shape4 As System.Windows.Forms.Label
	Public WithEvents LVConverter As System.Windows.Forms.Panel
	Public WithEvents I_400 As System.Windows.Forms.TextBox
	Public WithEvents V_400 As System.Windows.Forms.TextBox
	Public WithEvents SciVoltMV As System.Windows.Forms.TextBox
	Public WithEvents SciCurrMV As System.Windows.Forms.TextBox
	Public WithEvents Shape2 As System.Windows.Forms.Label
	Public WithEvents MVConverterA As System.Windows.Forms.Panel
	Public WithEvents Shape3 As System.Windows.Forms.Label
	Public WithEvents MVConverterB As System.Windows.Forms.Panel
	''' <summary>
	''' cdl is a Windows Forms wrapper around the ActiveX CommonDialog control, so the form needs
	''' that COM control registered at run time.
	''' </summary>
	Public WithEvents cdl As AxMSComDlg.AxCommonDialog
	''' <summary>
	''' GFSet400Send and GFSet400Close sit with GFSetpoint400; the matching 48 buttons follow it.
	''' </summary>
	Public WithEvents GFSet400Send As System.Windows.Forms.Button
	Public WithEvents GFSet400Close As System.Windows.Forms.Button
	Public WithEvents _Label3_1 As System.Windows.Forms.Label
	Public WithEvents _Label4_1 As System.Windows.Forms.Label
	Public WithEvents GFSetpoint400 As System.Windows.Forms.GroupBox
	Public WithEvents GFSet48Close As System.Windows.Forms.Button
	Public WithEvents GFSet48Send As System.Windows.Forms.Button
	Public WithEvents _Label4_0 As System.Windows.Forms.Label
End Class
