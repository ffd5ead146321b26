' Declares part of a Windows Forms form class, with shared default-instance fields and
' designer-created tooltip and main menu controls.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class PMACS48Vintload
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	''' <summary>
	''' Shared, so one reference is kept for the whole form class, not one per instance.
	''' </summary>
	Private Shared m_vb6FormDefInstance As PMACS48Vintload
	Private Shared m_InitializingDefInstance As Boolean
#End Region
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public MainMenu1 As System.Windows.Forms.MainMenu
#End Region
End Class
