' Declares part of a Windows Forms form with a component container, a tooltip, a main menu and two
' shared fields.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class PMACSextload
	Inherits System.Windows.Forms.Form
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public MainMenu1 As System.Windows.Forms.MainMenu
	''' <summary>
	''' Being Shared, this one reference to a form of this type is common to every instance.
	''' </summary>
	Private Shared m_vb6FormDefInstance As PMACSextload
	Private Shared m_InitializingDefInstance As Boolean
End Class
