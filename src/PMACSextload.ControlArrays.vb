' Declares the form's controls as fields so that event handlers can bind to them by Handles
' clauses. The first group is single labels. Most of the rest are VB6 compatibility control
' arrays, each gathering same-named controls under one field and telling them apart by integer
' index. The names fall into parallel 48 and 400 sets of radio buttons, confirm buttons, group
' boxes, text boxes and labels.
Partial Friend Class PMACSextload
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' These are plain Label fields, not arrays, so each one is a single control. Their numbers
    ''' skip values and are not in order, so refer to each by name and never by position.
    ''' </summary>
    Public WithEvents Line21 As System.Windows.Forms.Label
    Public WithEvents Line20 As System.Windows.Forms.Label
    Public WithEvents Line19 As System.Windows.Forms.Label
    Public WithEvents Line18 As System.Windows.Forms.Label
    Public WithEvents Line17 As System.Windows.Forms.Label
    Public WithEvents Line14 As System.Windows.Forms.Label
    Public WithEvents Line15 As System.Windows.Forms.Label
    Public WithEvents Line13 As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents Line5 As System.Windows.Forms.Label
    Public WithEvents Line4 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here on every field is a compatibility array. A handler bound to one array gets the
    ''' events of all its members, and the array's GetIndex(sender) returns which member raised the
    ''' event. Two members must not share an index.
    ''' </summary>
    Public WithEvents A1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents A11 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    ''' <summary>
    ''' Because the fields are declared WithEvents, assigning a new array object to one moves its
    ''' Handles-bound handlers to that new object.
    ''' </summary>
    Public WithEvents DeadfaceClose400 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents DeadfaceClose48 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents DeadfaceOpen400 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents DeadfaceOpen48 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    ''' <summary>
    ''' The four confirm arrays differ only by voltage and by deadface or switch. An index used in
    ''' one of them does not have to match the same index in another.
    ''' </summary>
    Public WithEvents Ext400VDeadfaceConfirm As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents Ext400VSwitchConfirm As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents Ext48VDeadfaceConfirm As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents Ext48VSwitchConfirm As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents ExtLoad400VDeadface As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents ExtLoad400VSwitch As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents ExtLoad48VDeadface As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents ExtLoad48VSwitch As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents I_limit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents I_limit1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LabelLoad As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    ''' <summary>
    ''' Keep the Load_Renamed name exactly as written, since handlers refer to the field by that
    ''' identifier.
    ''' </summary>
    Public WithEvents Load_Renamed As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
    Public WithEvents LoadClose As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents LoadConfig As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents LoadDeadfaceClose_400 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents LoadDeadfaceClose_48 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents LoadDeadfaceOpen_400 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents LoadDeadfaceOpen_48 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents LoadDeadface_400 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents LoadDeadface_48 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents LoadHigh As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    ''' <summary>
    ''' The ID and current-limit entries are TextBoxArray members, so their Text is a string. Any
    ''' numeric use has to convert it, and converting empty or non-numeric text throws.
    ''' </summary>
    Public WithEvents LoadID400 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents LoadID48 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents LoadIDLabel400 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LoadIDLabel48 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LoadILimit400 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents LoadILimit48 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    ''' <summary>
    ''' LoadLow, LoadMedium and LoadHigh are separate arrays. Any choice between them depends on
    ''' which controls share a container, not on these declarations.
    ''' </summary>
    Public WithEvents LoadLow As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents LoadMedium As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents LoadPrior As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LoadPriority As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    ''' <summary>
    ''' LoadSend and LoadClose are button arrays. A Click that comes through either one carries the
    ''' pressed button as sender, so call GetIndex on sender to find its index.
    ''' </summary>
    Public WithEvents LoadSend As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    ''' <summary>
    ''' The switch-close radio arrays follow the same per-voltage naming as the deadface arrays
    ''' above. A handler for one voltage will not receive the other voltage's events.
    ''' </summary>
    Public WithEvents LoadSwitchClose_400 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents LoadSwitchClose_48 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
End Class
