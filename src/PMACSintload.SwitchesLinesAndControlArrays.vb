' Declares, as one part of a partial Windows Forms class, the form's controls: single Label fields
' named for switches and lines, one GroupBox, and VB6 compatibility control arrays that group
' same-typed controls under an integer index. Many single labels carry an index suffix such as _0
' or _5, matching the indexed style of the arrays. Every field is WithEvents, so handlers
' elsewhere in the class can attach with Handles clauses, and every field is Public, so code
' outside the form can reach the controls directly.
Option Strict On
Option Explicit On
Partial Friend Class PMACSintload
	Inherits System.Windows.Forms.Form
	Public WithEvents _IntLoad48Switch_5 As System.Windows.Forms.Label
	Public WithEvents _Switch48_1 As System.Windows.Forms.Label
	Public WithEvents _Switch48_3 As System.Windows.Forms.Label
	Public WithEvents _Switch48_4 As System.Windows.Forms.Label
	Public WithEvents _Switch48_5 As System.Windows.Forms.Label
	''' <summary>
	''' Line1 has no index suffix, unlike the other line labels declared next to it.
	''' </summary>
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents _Line3_0 As System.Windows.Forms.Label
	Public WithEvents _Line20_0 As System.Windows.Forms.Label
	Public WithEvents _Line19_0 As System.Windows.Forms.Label
	Public WithEvents _Line18_0 As System.Windows.Forms.Label
	Public WithEvents _Line17_0 As System.Windows.Forms.Label
	Public WithEvents _Line14_0 As System.Windows.Forms.Label
	Public WithEvents _Line12_0 As System.Windows.Forms.Label
	Public WithEvents _Line11_0 As System.Windows.Forms.Label
	Public WithEvents _Line7_0 As System.Windows.Forms.Label
	Public WithEvents _Line6_0 As System.Windows.Forms.Label
	Public WithEvents _Line5_0 As System.Windows.Forms.Label
	Public WithEvents _Line4_0 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12Switch_0 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12Switch_1 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12Switch_2 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12Switch_3 As System.Windows.Forms.Label
	Public WithEvents _Switch12_0 As System.Windows.Forms.Label
	Public WithEvents _Switch12_1 As System.Windows.Forms.Label
	Public WithEvents _Switch12_2 As System.Windows.Forms.Label
	Public WithEvents _Switch12_3 As System.Windows.Forms.Label
	Public WithEvents _Switch12_4 As System.Windows.Forms.Label
	Public WithEvents _Line7_1 As System.Windows.Forms.Label
	Public WithEvents _Line14_1 As System.Windows.Forms.Label
	Public WithEvents _Line20_1 As System.Windows.Forms.Label
	Public WithEvents _Switch12_5 As System.Windows.Forms.Label
	Public WithEvents _Line7_2 As System.Windows.Forms.Label
	Public WithEvents _Line14_2 As System.Windows.Forms.Label
	Public WithEvents _Line20_2 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12Switch_4 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12Switch_5 As System.Windows.Forms.Label
	''' <summary>
	''' This is the only GroupBox held as a single field; the other group boxes sit inside the
	''' IntLoad12Config and IntLoad48Config arrays.
	''' </summary>
	Public WithEvents DataCommSubsys As System.Windows.Forms.GroupBox
	''' <summary>
	''' Each compatibility array raises its members' events through the array itself, so one handler
	''' serves every element and can find the sender's position with GetIndex. I12, I48 and I5 are
	''' all LabelArray instances.
	''' </summary>
	Public WithEvents I12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents I48 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents I5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	''' <summary>
	''' There is one TextBoxArray per group, in the same 12, 48, 5 order as the label arrays above.
	''' </summary>
	Public WithEvents Int12ILimit As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Int48ILimit As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Int5ILimit As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	''' <summary>
	''' The IntLoad12 and IntLoad48 families each declare the same eight array kinds: a panel, close
	''' and send buttons, a config group box, limit and switch labels, and open and close radio
	''' buttons.
	''' </summary>
	Public WithEvents IntLoad12 As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
	Public WithEvents IntLoad12Close As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents IntLoad12Config As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents IntLoad12ILimit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents IntLoad12Send As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents IntLoad12Switch As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents IntLoad12SwitchClose As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents IntLoad12SwitchOpen As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents IntLoad48 As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
	Public WithEvents IntLoad48Close As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents IntLoad48Config As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents IntLoad48ILimit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents IntLoad48Send As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents IntLoad48Switch As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents IntLoad48SwitchClose As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents IntLoad48SwitchOpen As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	''' <summary>
	''' The IntLoad5 family declares only a panel array and a close-button array.
	''' </summary>
	Public WithEvents IntLoad5 As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
	Public WithEvents IntLoad5Close As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
End Class
