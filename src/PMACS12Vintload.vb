' Declares a Windows Forms form's fields: a component container, a public tooltip and two shared
' fields.
Option Strict Off
Option Explicit On
Partial Friend Class PMACS12Vintload
	Inherits System.Windows.Forms.Form
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Shared, so this value and the flag below are common to every instance of the form.
	''' </summary>
	Private Shared m_vb6FormDefInstance As PMACS12Vintload
	Private Shared m_InitializingDefInstance As Boolean
End Class
