Partial Class PMACSalarm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.AlarmGridFirstLine = New System.Windows.Forms.DataGrid
        Me.CheckBoxAutoBottom = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.AlarmGrid = New marsDataGrid.marsScrollDataGrid
        CType(Me.AlarmGridFirstLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlarmGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AlarmGridFirstLine
        '
        Me.AlarmGridFirstLine.AlternatingBackColor = System.Drawing.SystemColors.ScrollBar
        Me.AlarmGridFirstLine.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.AlarmGridFirstLine.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmGridFirstLine.CaptionText = "Switching Operations"
        Me.AlarmGridFirstLine.ColumnHeadersVisible = False
        Me.AlarmGridFirstLine.DataMember = ""
        Me.AlarmGridFirstLine.Enabled = False
        Me.AlarmGridFirstLine.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmGridFirstLine.GridLineColor = System.Drawing.SystemColors.ControlLightLight
        Me.AlarmGridFirstLine.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmGridFirstLine.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.AlarmGridFirstLine.Location = New System.Drawing.Point(16, 16)
        Me.AlarmGridFirstLine.Name = "AlarmGridFirstLine"
        Me.AlarmGridFirstLine.RowHeadersVisible = False
        Me.AlarmGridFirstLine.Size = New System.Drawing.Size(1256, 152)
        Me.AlarmGridFirstLine.TabIndex = 28
        '
        'CheckBoxAutoBottom
        '
        Me.CheckBoxAutoBottom.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxAutoBottom.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAutoBottom.Location = New System.Drawing.Point(16, 472)
        Me.CheckBoxAutoBottom.Name = "CheckBoxAutoBottom"
        Me.CheckBoxAutoBottom.Size = New System.Drawing.Size(280, 48)
        Me.CheckBoxAutoBottom.TabIndex = 30
        Me.CheckBoxAutoBottom.Text = "Automatically Scroll to Bottom Row For Switching Operations"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(312, 472)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 48)
        Me.Button1.TabIndex = 31
        Me.Button1.Text = "Close"
        '
        'AlarmGrid
        '
        Me.AlarmGrid.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.AlarmGrid.CaptionVisible = False
        Me.AlarmGrid.ColumnHeadersVisible = False
        Me.AlarmGrid.DataMember = ""
        Me.AlarmGrid.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.AlarmGrid.Location = New System.Drawing.Point(16, 72)
        Me.AlarmGrid.marsDataGridCurrentRow = 0
        Me.AlarmGrid.Name = "AlarmGrid"
        Me.AlarmGrid.RowHeadersVisible = False
        Me.AlarmGrid.Size = New System.Drawing.Size(1256, 392)
        Me.AlarmGrid.TabIndex = 47
        '
        'PMACSalarm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1286, 544)
        Me.ControlBox = False
        Me.Controls.Add(Me.AlarmGrid)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBoxAutoBottom)
        Me.Controls.Add(Me.AlarmGridFirstLine)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 29)
        Me.Name = "PMACSalarm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "PMACS Alarm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.AlarmGridFirstLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlarmGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents AlarmGridFirstLine As System.Windows.Forms.DataGrid
    Friend WithEvents CheckBoxAutoBottom As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents AlarmGrid As marsDataGrid.marsScrollDataGrid
#End Region
End Class
