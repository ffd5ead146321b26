Option Strict Off
Option Explicit On
Partial Friend Class PMACS12Vintload
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Each compatibility array groups the indexed controls declared in this class, whose names end
	''' in _0 to _6. One handler on the array serves every element and is given the index of the
	''' element that raised the event. Because the field is WithEvents, assigning a new array
	''' instance moves the Handles wiring to the new one.
	''' </summary>
	Friend WithEvents IntLoad12SwitchClose As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Friend WithEvents IntLoad12Switch As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents IntLoad12Send As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents IntLoad12ILimit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents IntLoad12Close As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents Int12V As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Int12ILimit As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents I12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Line3 As System.Windows.Forms.Label
	Friend WithEvents Line2 As System.Windows.Forms.Label
	Friend WithEvents Line1 As System.Windows.Forms.Label
	''' <summary>
	''' Line7, Line14 and Line20 declare only elements 0 to 3, fewer than the seven per-load arrays.
	''' A loop using the load index bounds must not be applied to these arrays.
	''' </summary>
	Friend WithEvents _Line20_0 As System.Windows.Forms.Label
	Friend WithEvents Line19 As System.Windows.Forms.Label
	Friend WithEvents Line18 As System.Windows.Forms.Label
	Friend WithEvents Line17 As System.Windows.Forms.Label
	Friend WithEvents _Line14_0 As System.Windows.Forms.Label
	Friend WithEvents Line12 As System.Windows.Forms.Label
	Friend WithEvents Line11 As System.Windows.Forms.Label
	Friend WithEvents Line10 As System.Windows.Forms.Label
	Friend WithEvents _Line7_0 As System.Windows.Forms.Label
	Friend WithEvents Line6 As System.Windows.Forms.Label
	Friend WithEvents Line5 As System.Windows.Forms.Label
	Friend WithEvents Line4 As System.Windows.Forms.Label
	Friend WithEvents _IntLoad12Switch_0 As System.Windows.Forms.Label
	Friend WithEvents _IntLoad12Switch_1 As System.Windows.Forms.Label
	Friend WithEvents _IntLoad12Switch_2 As System.Windows.Forms.Label
	Friend WithEvents _IntLoad12Switch_3 As System.Windows.Forms.Label
	Friend WithEvents _Switch12_0 As System.Windows.Forms.Label
	Friend WithEvents _Switch12_1 As System.Windows.Forms.Label
	Friend WithEvents _Switch12_2 As System.Windows.Forms.Label
	Friend WithEvents _Switch12_3 As System.Windows.Forms.Label
	Friend WithEvents _Switch12_4 As System.Windows.Forms.Label
	Friend WithEvents _Line7_1 As System.Windows.Forms.Label
	Friend WithEvents _Line14_1 As System.Windows.Forms.Label
	Friend WithEvents _Line20_1 As System.Windows.Forms.Label
	Friend WithEvents _Switch12_5 As System.Windows.Forms.Label
	Friend WithEvents IntLoad12V As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Line14 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Line20 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Line7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents LoadID12Int As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Load_12IntI As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Switch12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents V48 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents mnuReload As System.Windows.Forms.MenuItem
	Friend WithEvents mnuDefault As System.Windows.Forms.MenuItem
	Friend WithEvents Int12VBusPower As System.Windows.Forms.Label
	Friend WithEvents Label15 As System.Windows.Forms.Label
	''' <summary>
	''' Inside this class the name DateTime refers to this label, not to the System.DateTime
	''' structure. Code in the form that needs the date type must write System.DateTime in full.
	''' </summary>
	Friend WithEvents DateTime As System.Windows.Forms.Label
	Friend WithEvents Label21 As System.Windows.Forms.Label
	''' <summary>
	''' This array is declared apart from IntLoad12SwitchClose, but both hold elements 0 to 6. An
	''' open and a close button with the same index belong to the same load, so handlers on either
	''' array receive matching indices.
	''' </summary>
	Friend WithEvents IntLoad12SwitchOpen As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' ToolTip1 is Public, while the other controls are Friend, so it can be reached from outside
	''' this assembly as well.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Because this field is Shared, there is one default instance for the whole application. Every
	''' reference made through it reaches the same form and sees the same field values.
	''' </summary>
	Private Shared m_vb6FormDefInstance As PMACS12Vintload
	Private Shared m_InitializingDefInstance As Boolean
End Class
