Partial Class PMACSintload
	Inherits System.Windows.Forms.Form

    Public WithEvents IntLoad5Config As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents IntLoad5ILimit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents IntLoad5Send As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents IntLoad5Switch As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents IntLoad5SwitchClose As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents IntLoad5SwitchOpen As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LabelIntLoad12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LabelIntLoad48 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LabelIntLoad5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line10 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line11 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line14 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line17 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line18 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line19 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line20 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LoadID12Int As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents LoadID48Int As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents LoadID5Int As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Load_12IntI As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Load_48IntI As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Load_5IntI As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Switch12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Switch48 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Switch5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents vBus As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents MainMenu2 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIntLoad5 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIntLoad12 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIntLoad48 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAlarm As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Public WithEvents DateTime As System.Windows.Forms.Label
End Class
