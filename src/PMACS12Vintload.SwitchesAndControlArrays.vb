' Declares the controls of a Windows Forms form as fields, either as single labels or as indexed
' control arrays from the Visual Basic 6 compatibility library. Each field is declared WithEvents,
' so Handles clauses in the class can attach event handlers to it. The conditional block sets the
' compile options only when Compatible is 0. When Compatible is set, it imports VBRUN instead.
#If Compatible = 0 Then
Option Strict Off
Option Explicit On
#End If
Imports VB = Microsoft.VisualBasic
#If Compatible Then
Imports VBRUN
#End If
Partial Friend Class PMACS12Vintload
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' The numeric suffix after the underscore in these label names is the only mark of their
	''' position among same-named labels; the field order here does not follow it.
	''' </summary>
	Public WithEvents _Switch12_5 As System.Windows.Forms.Label
	Public WithEvents _Line20_1 As System.Windows.Forms.Label
	Public WithEvents _Line14_1 As System.Windows.Forms.Label
	Public WithEvents _Line7_1 As System.Windows.Forms.Label
	Public WithEvents _Switch12_4 As System.Windows.Forms.Label
	Public WithEvents ConE As System.Windows.Forms.Label
	Public WithEvents _Switch12_3 As System.Windows.Forms.Label
	Public WithEvents _Switch12_2 As System.Windows.Forms.Label
	Public WithEvents _Switch12_1 As System.Windows.Forms.Label
	Public WithEvents _Switch12_0 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12Switch_3 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12Switch_2 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12Switch_1 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12Switch_0 As System.Windows.Forms.Label
	''' <summary>
	''' These labels have no index suffix and each stands alone, unlike the _Line7, _Line14 and
	''' _Line20 labels, which carry an index suffix.
	''' </summary>
	Public WithEvents Line4 As System.Windows.Forms.Label
	Public WithEvents Line5 As System.Windows.Forms.Label
	Public WithEvents Line6 As System.Windows.Forms.Label
	Public WithEvents _Line7_0 As System.Windows.Forms.Label
	Public WithEvents Line10 As System.Windows.Forms.Label
	Public WithEvents Line11 As System.Windows.Forms.Label
	Public WithEvents Line12 As System.Windows.Forms.Label
	Public WithEvents _Line14_0 As System.Windows.Forms.Label
	Public WithEvents Line17 As System.Windows.Forms.Label
	Public WithEvents Line18 As System.Windows.Forms.Label
	Public WithEvents Line19 As System.Windows.Forms.Label
	Public WithEvents _Line20_0 As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	''' <summary>
	''' Each compatibility array holds controls keyed by an integer index and raises one event for
	''' all of them. A handler finds which control fired by passing the sender to the array's
	''' GetIndex.
	''' </summary>
	Public WithEvents I12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Int12ILimit As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Int12V As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents IntLoad12 As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
	Public WithEvents IntLoad12Close As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents IntLoad12Config As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents IntLoad12ILimit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents IntLoad12Send As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents IntLoad12Switch As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	''' <summary>
	''' The Open and Close radio-button arrays are separate arrays of their own.
	''' </summary>
	Public WithEvents IntLoad12SwitchClose As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents IntLoad12SwitchOpen As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents IntLoad12V As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LabelIntLoad12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Line14 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Line20 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Line7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LoadID12Int As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Load_12IntI As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Switch12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents V48 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	''' <summary>
	''' The menu items are declared Friend rather than Public, so they can be reached only from
	''' within this assembly.
	''' </summary>
	Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents mnuReload As System.Windows.Forms.MenuItem
	Friend WithEvents mnuDefault As System.Windows.Forms.MenuItem
	Friend WithEvents Int12VBusPower As System.Windows.Forms.Label
	Friend WithEvents Label15 As System.Windows.Forms.Label
	''' <summary>
	''' Inside this class, an unqualified DateTime refers to this label, so code here that needs the
	''' date type must write System.DateTime.
	''' </summary>
	Public WithEvents DateTime As System.Windows.Forms.Label
	Friend WithEvents Label21 As System.Windows.Forms.Label
End Class
