' Declares, for the form class PMACSextload, public fields that hold indicator controls: one group
' box and many labels, several of them in families that differ only by a numeric suffix. Each
' field is declared WithEvents, so any handler in the class that names a field in a Handles clause
' is attached when a control is assigned to that field and detached when the field is reassigned
' or set to Nothing. Option Strict Off lets code in this file use implicit narrowing conversions
' and late-bound calls, and Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Partial Friend Class PMACSextload
	Inherits System.Windows.Forms.Form
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	''' <summary>
	''' GFSetpoint48 is the only GroupBox field declared here; every other field is a Label.
	''' </summary>
	Public WithEvents GFSetpoint48 As System.Windows.Forms.GroupBox

	''' <summary>
	''' ConC, ConB and ConA are declared in reverse order, but the order in which fields are
	''' declared has no effect on how they behave.
	''' </summary>
	Public WithEvents ConC As System.Windows.Forms.Label
	Public WithEvents ConB As System.Windows.Forms.Label
	Public WithEvents ConA As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Line31 is typed as a Label, so only Label members are available through it, whatever its
    ''' name suggests.
    ''' </summary>
    Public WithEvents Line31 As System.Windows.Forms.Label
    ''' <summary>
    ''' Four families follow: _Load_48Deadface, _Load_400Deadface, _Load_48Switch and
    ''' _Load_400Switch, each with suffixes 7 down to 0. They are separate fields rather than an
    ''' array, so code that picks an indicator by number must map that number to the matching field.
    ''' For example, index 3 of the 400 switch family is _Load_400Switch_3.
    ''' </summary>
    Public WithEvents _Load_48Deadface_7 As System.Windows.Forms.Label
    Public WithEvents _Load_48Deadface_6 As System.Windows.Forms.Label
    Public WithEvents _Load_48Deadface_5 As System.Windows.Forms.Label
    Public WithEvents _Load_48Deadface_4 As System.Windows.Forms.Label
    Public WithEvents _Load_48Deadface_3 As System.Windows.Forms.Label
    Public WithEvents _Load_48Deadface_2 As System.Windows.Forms.Label
    Public WithEvents _Load_48Deadface_1 As System.Windows.Forms.Label
    Public WithEvents _Load_48Deadface_0 As System.Windows.Forms.Label
    Public WithEvents _Load_400Deadface_7 As System.Windows.Forms.Label
    Public WithEvents _Load_400Deadface_6 As System.Windows.Forms.Label
    Public WithEvents _Load_400Deadface_5 As System.Windows.Forms.Label
    Public WithEvents _Load_400Deadface_4 As System.Windows.Forms.Label
    Public WithEvents _Load_400Deadface_3 As System.Windows.Forms.Label
    Public WithEvents _Load_400Deadface_2 As System.Windows.Forms.Label
    Public WithEvents _Load_400Deadface_1 As System.Windows.Forms.Label
    Public WithEvents _Load_400Deadface_0 As System.Windows.Forms.Label
    Public WithEvents _Load_48Switch_7 As System.Windows.Forms.Label
    Public WithEvents _Load_48Switch_6 As System.Windows.Forms.Label
    Public WithEvents _Load_48Switch_5 As System.Windows.Forms.Label
    Public WithEvents _Load_48Switch_4 As System.Windows.Forms.Label
    Public WithEvents _Load_48Switch_3 As System.Windows.Forms.Label
    Public WithEvents _Load_48Switch_2 As System.Windows.Forms.Label
    Public WithEvents _Load_48Switch_1 As System.Windows.Forms.Label
    Public WithEvents _Load_48Switch_0 As System.Windows.Forms.Label
    Public WithEvents _Load_400Switch_7 As System.Windows.Forms.Label
    Public WithEvents _Load_400Switch_6 As System.Windows.Forms.Label
    Public WithEvents _Load_400Switch_5 As System.Windows.Forms.Label
    Public WithEvents _Load_400Switch_4 As System.Windows.Forms.Label
    Public WithEvents _Load_400Switch_3 As System.Windows.Forms.Label
    Public WithEvents _Load_400Switch_2 As System.Windows.Forms.Label
    Public WithEvents _Load_400Switch_1 As System.Windows.Forms.Label
    Public WithEvents _Load_400Switch_0 As System.Windows.Forms.Label
    ''' <summary>
    ''' The _Label6 to _Label9 fields are interleaved and grouped by suffix, counting down from 7.
    ''' Because they are Public members of a Friend class, any code in the same assembly can read or
    ''' replace them directly.
    ''' </summary>
    Public WithEvents _Label9_7 As System.Windows.Forms.Label
    Public WithEvents _Label8_7 As System.Windows.Forms.Label
    Public WithEvents _Label7_7 As System.Windows.Forms.Label
    Public WithEvents _Label6_7 As System.Windows.Forms.Label
    Public WithEvents _Label9_6 As System.Windows.Forms.Label
    Public WithEvents _Label8_6 As System.Windows.Forms.Label
    Public WithEvents _Label7_6 As System.Windows.Forms.Label
    Public WithEvents _Label6_6 As System.Windows.Forms.Label
    Public WithEvents _Label9_5 As System.Windows.Forms.Label
    Public WithEvents _Label8_5 As System.Windows.Forms.Label
    Public WithEvents _Label7_5 As System.Windows.Forms.Label
    Public WithEvents _Label6_5 As System.Windows.Forms.Label
    Public WithEvents _Label9_4 As System.Windows.Forms.Label
    Public WithEvents _Label8_4 As System.Windows.Forms.Label
    Public WithEvents _Label7_4 As System.Windows.Forms.Label
    Public WithEvents _Label6_4 As System.Windows.Forms.Label
    Public WithEvents _Label9_3 As System.Windows.Forms.Label
    Public WithEvents _Label8_3 As System.Windows.Forms.Label
    Public WithEvents _Label7_3 As System.Windows.Forms.Label
    Public WithEvents _Label6_3 As System.Windows.Forms.Label
    Public WithEvents _Label9_2 As System.Windows.Forms.Label
    Public WithEvents _Label8_2 As System.Windows.Forms.Label
    Public WithEvents _Label7_2 As System.Windows.Forms.Label
    Public WithEvents _Label6_2 As System.Windows.Forms.Label
    Public WithEvents _Label9_1 As System.Windows.Forms.Label
    Public WithEvents _Label8_1 As System.Windows.Forms.Label
    Public WithEvents _Label7_1 As System.Windows.Forms.Label
    Public WithEvents _Label6_1 As System.Windows.Forms.Label
    Public WithEvents _Label9_0 As System.Windows.Forms.Label
    Public WithEvents _Label8_0 As System.Windows.Forms.Label
    Public WithEvents _Label7_0 As System.Windows.Forms.Label
End Class
