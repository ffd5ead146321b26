Partial Class PMACSextload
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public WithEvents LoadSwitchOpen_400 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents LoadSwitchOpen_48 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents LoadSwitch_400 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents LoadSwitch_48 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents Load_400 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Load_400Deadface As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Load_400I As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Load_400Switch As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Load_48 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Load_48Deadface As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Load_48I As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Load_48Switch As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents SwitchClose400 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents SwitchClose48 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents SwitchOpen400 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents SwitchOpen48 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents mnuOpen As System.Windows.Forms.MenuItem
    Public WithEvents mnuReload As System.Windows.Forms.MenuItem
    Public WithEvents mnuDefault As System.Windows.Forms.MenuItem
    Friend WithEvents Line8 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Line11 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Line7 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Line10 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Line9 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Line6 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Line12 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Line96 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Line99 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape1 As VBTrain.GraphicalObjects.Shape
    Public WithEvents GF400HighSetpoint As System.Windows.Forms.TextBox
    Public WithEvents GF48HighSetpoint As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents GF400LowSetPoint As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents GF48LowSetPoint As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents mnuAlarm As System.Windows.Forms.MenuItem
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents ShoreCurrMV As System.Windows.Forms.TextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents ShoreVoltMV As System.Windows.Forms.TextBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Ext400VBusPower As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Ext48VBusPower As System.Windows.Forms.Label
    Public WithEvents DateTime As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
#End Region
End Class
