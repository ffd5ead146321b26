' Declares part of a Windows Forms class, with a public tooltip and two shared fields that every
' instance of the form sees.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class PMACSintload
	Inherits System.Windows.Forms.Form
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Shared, so this one reference of the form's own type belongs to the class rather than to any
	''' one form.
	''' </summary>
	Private Shared m_vb6FormDefInstance As PMACSintload
	Private Shared m_InitializingDefInstance As Boolean
End Class
