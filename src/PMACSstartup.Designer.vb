Option Strict Off
Option Explicit On
Partial Class PMACSstartup
#Region "Windows Form Designer generated code "
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PMACSstartup))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CD1 = New AxMSComDlg.AxCommonDialog
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuOpen = New System.Windows.Forms.MenuItem
        Me.TimerCheckGfNoWait = New System.Windows.Forms.Timer(Me.components)
        CType(Me.CD1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CD1
        '
        Me.CD1.Enabled = True
        Me.CD1.Location = New System.Drawing.Point(120, 240)
        Me.CD1.Name = "CD1"
        Me.CD1.OcxState = CType(resources.GetObject("CD1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CD1.Size = New System.Drawing.Size(32, 32)
        Me.CD1.TabIndex = 1
        '
        'MainMenu1
        '
        Dim Group117 As System.Windows.Forms.MenuItem() = New System.Windows.Forms.MenuItem() {Me.mnuOpen}
        Me.MainMenu1.MenuItems.AddRange(Group117)
        '
        'mnuOpen
        '
        Me.mnuOpen.Index = 0
        Me.mnuOpen.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuOpen.Text = "Open"
        '
        'TimerCheckGfNoWait
        '
        '
        'PMACSstartup
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(968, 542)
        Me.Controls.Add(Me.CD1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(11, 49)
        Me.Menu = Me.MainMenu1
        Me.Name = "PMACSstartup"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "PMACS Startup"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CD1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
	Public WithEvents CD1 As AxMSComDlg.AxCommonDialog
	Public MainMenu1 As System.Windows.Forms.MainMenu
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents mnuOpen As System.Windows.Forms.MenuItem
    Friend WithEvents TimerCheckGfNoWait As System.Windows.Forms.Timer
#End Region
End Class
