Partial Class PMACSmain

    'Form overrides dispose to clean up the component list.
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
    Public MainMenu1 As System.Windows.Forms.MainMenu
    Public WithEvents HelpClose As System.Windows.Forms.Button
    Public WithEvents HelpContent As System.Windows.Forms.Label
    Public WithEvents HelpContext As System.Windows.Forms.GroupBox
    Public WithEvents cd As AxMSComDlg.AxCommonDialog
    Public WithEvents EngSensor As System.Windows.Forms.RadioButton
    Public WithEvents close_Renamed As System.Windows.Forms.Button
    Public WithEvents confirm As System.Windows.Forms.Button
    Public WithEvents IntLoad5 As System.Windows.Forms.RadioButton
    Public WithEvents IntLoad12 As System.Windows.Forms.RadioButton
    Public WithEvents IntLoad48 As System.Windows.Forms.RadioButton
    Public WithEvents ExtLoad As System.Windows.Forms.RadioButton
    Public WithEvents OpenSciNode As System.Windows.Forms.GroupBox
    Public WithEvents SciData As System.Windows.Forms.TextBox
    Public WithEvents SELog As System.Windows.Forms.TextBox
    Public WithEvents ShoreData As System.Windows.Forms.TextBox
    Public WithEvents SciNode As System.Windows.Forms.Panel
    Public WithEvents LabelScience As System.Windows.Forms.Label
    Public WithEvents LabelShore As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents mnuSERun As System.Windows.Forms.MenuItem
    Public WithEvents mnuSE As System.Windows.Forms.MenuItem
    Public WithEvents mnuTIRun As System.Windows.Forms.MenuItem
    Public WithEvents mnuTI As System.Windows.Forms.MenuItem
    Public WithEvents mnuFLRun As System.Windows.Forms.MenuItem
    Public WithEvents mnuFL As System.Windows.Forms.MenuItem
    Public WithEvents mnuTopic As System.Windows.Forms.MenuItem
    Public WithEvents mnuWhat As System.Windows.Forms.MenuItem
    Public WithEvents mnuAboutMars As System.Windows.Forms.MenuItem
    Public WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAboutPMACS As System.Windows.Forms.MenuItem
    Friend WithEvents DataGridDumHeaderFirstLine As System.Windows.Forms.DataGrid
    Friend WithEvents CheckBoxAutoBottom As System.Windows.Forms.CheckBox
    Friend WithEvents mnuClear As System.Windows.Forms.MenuItem
    Friend WithEvents DataGridDumHeaderFirstLine2 As System.Windows.Forms.DataGrid
    Friend WithEvents CheckBoxAutoBottom1 As System.Windows.Forms.CheckBox
    Friend WithEvents mnuPause As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRestart As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ShoreStation As VBTrain.GraphicalObjects.Shape
    Friend WithEvents SSVdisplay As System.Windows.Forms.Label
    Friend WithEvents SSIdisplay As System.Windows.Forms.Label
    Friend WithEvents SNIdisplay As System.Windows.Forms.Label
    Friend WithEvents SNVdisplay As System.Windows.Forms.Label
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExtLoad As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEngSensor As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGF As System.Windows.Forms.MenuItem
    Friend WithEvents mnu1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOpenShore As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAlarm As System.Windows.Forms.MenuItem
    Friend WithEvents LabelDebugThreads As System.Windows.Forms.Label
    Friend WithEvents TextBoxDebugThreads As System.Windows.Forms.TextBox
    Public WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuShoreHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSciHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDisconnectHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDataHelp As System.Windows.Forms.MenuItem
    Public WithEvents MenuHelp As System.Windows.Forms.GroupBox
    Public WithEvents MenuHelpClose As System.Windows.Forms.Button
    Public WithEvents MenuHelpContent As System.Windows.Forms.Label
    Friend WithEvents DataGrid1 As marsDataGrid.marsScrollDataGrid
    Friend WithEvents DataGrid2 As marsDataGrid.marsScrollDataGrid
    Friend WithEvents mnuIntload As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIntLoad5 As System.Windows.Forms.MenuItem
    Public WithEvents IntLoad As System.Windows.Forms.RadioButton
    Friend WithEvents mnuIntLoad12 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDisconnect As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIntLoad48 As System.Windows.Forms.MenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents mnuDisconnectIntLoad As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDisconnectExtLoad As System.Windows.Forms.MenuItem
    Friend WithEvents DataGridDumHeaderFirstLine3 As System.Windows.Forms.DataGrid
    Friend WithEvents StateEstimationDataGrid As marsDataGrid.marsScrollDataGrid
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SSPdisplay As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SNPdisplay As System.Windows.Forms.Label
    Public WithEvents DateTime As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAutoBottom2 As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PMACSmain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpContext = New System.Windows.Forms.GroupBox
        Me.HelpClose = New System.Windows.Forms.Button
        Me.HelpContent = New System.Windows.Forms.Label
        Me.cd = New AxMSComDlg.AxCommonDialog
        Me.OpenSciNode = New System.Windows.Forms.GroupBox
        Me.IntLoad = New System.Windows.Forms.RadioButton
        Me.EngSensor = New System.Windows.Forms.RadioButton
        Me.close_Renamed = New System.Windows.Forms.Button
        Me.confirm = New System.Windows.Forms.Button
        Me.IntLoad5 = New System.Windows.Forms.RadioButton
        Me.IntLoad12 = New System.Windows.Forms.RadioButton
        Me.IntLoad48 = New System.Windows.Forms.RadioButton
        Me.ExtLoad = New System.Windows.Forms.RadioButton
        Me.ShoreStation = New VBTrain.GraphicalObjects.Shape
        Me.SciData = New System.Windows.Forms.TextBox
        Me.SELog = New System.Windows.Forms.TextBox
        Me.ShoreData = New System.Windows.Forms.TextBox
        Me.SciNode = New System.Windows.Forms.Panel
        Me.LabelScience = New System.Windows.Forms.Label
        Me.LabelShore = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnu1 = New System.Windows.Forms.MenuItem
        Me.mnuOpenShore = New System.Windows.Forms.MenuItem
        Me.mnuShoreHelp = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuExtLoad = New System.Windows.Forms.MenuItem
        Me.mnuIntload = New System.Windows.Forms.MenuItem
        Me.mnuIntLoad48 = New System.Windows.Forms.MenuItem
        Me.mnuIntLoad12 = New System.Windows.Forms.MenuItem
        Me.mnuIntLoad5 = New System.Windows.Forms.MenuItem
        Me.mnuEngSensor = New System.Windows.Forms.MenuItem
        Me.mnuGF = New System.Windows.Forms.MenuItem
        Me.mnuAlarm = New System.Windows.Forms.MenuItem
        Me.mnuSciHelp = New System.Windows.Forms.MenuItem
        Me.mnuSE = New System.Windows.Forms.MenuItem
        Me.mnuSERun = New System.Windows.Forms.MenuItem
        Me.mnuTI = New System.Windows.Forms.MenuItem
        Me.mnuTIRun = New System.Windows.Forms.MenuItem
        Me.mnuFL = New System.Windows.Forms.MenuItem
        Me.mnuFLRun = New System.Windows.Forms.MenuItem
        Me.mnuDisconnect = New System.Windows.Forms.MenuItem
        Me.mnuDisconnectExtLoad = New System.Windows.Forms.MenuItem
        Me.mnuDisconnectIntLoad = New System.Windows.Forms.MenuItem
        Me.mnuDisconnectHelp = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuClear = New System.Windows.Forms.MenuItem
        Me.mnuPause = New System.Windows.Forms.MenuItem
        Me.mnuRestart = New System.Windows.Forms.MenuItem
        Me.mnuDataHelp = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuTopic = New System.Windows.Forms.MenuItem
        Me.mnuWhat = New System.Windows.Forms.MenuItem
        Me.mnuAboutMars = New System.Windows.Forms.MenuItem
        Me.mnuAboutPMACS = New System.Windows.Forms.MenuItem
        Me.DataGridDumHeaderFirstLine = New System.Windows.Forms.DataGrid
        Me.CheckBoxAutoBottom = New System.Windows.Forms.CheckBox
        Me.DataGridDumHeaderFirstLine2 = New System.Windows.Forms.DataGrid
        Me.CheckBoxAutoBottom1 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.SSVdisplay = New System.Windows.Forms.Label
        Me.SSIdisplay = New System.Windows.Forms.Label
        Me.SNIdisplay = New System.Windows.Forms.Label
        Me.SNVdisplay = New System.Windows.Forms.Label
        Me.TextBoxDebugThreads = New System.Windows.Forms.TextBox
        Me.LabelDebugThreads = New System.Windows.Forms.Label
        Me.MenuHelp = New System.Windows.Forms.GroupBox
        Me.MenuHelpClose = New System.Windows.Forms.Button
        Me.MenuHelpContent = New System.Windows.Forms.Label
        Me.DataGrid1 = New marsDataGrid.marsScrollDataGrid
        Me.DataGrid2 = New marsDataGrid.marsScrollDataGrid
        Me.Button1 = New System.Windows.Forms.Button
        Me.DataGridDumHeaderFirstLine3 = New System.Windows.Forms.DataGrid
        Me.StateEstimationDataGrid = New marsDataGrid.marsScrollDataGrid
        Me.Label5 = New System.Windows.Forms.Label
        Me.SSPdisplay = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.SNPdisplay = New System.Windows.Forms.Label
        Me.DateTime = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.CheckBoxAutoBottom2 = New System.Windows.Forms.CheckBox
        Me.HelpContext.SuspendLayout()
        CType(Me.cd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OpenSciNode.SuspendLayout()
        CType(Me.DataGridDumHeaderFirstLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridDumHeaderFirstLine2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuHelp.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridDumHeaderFirstLine3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateEstimationDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HelpContext
        '
        Me.HelpContext.BackColor = System.Drawing.SystemColors.Control
        Me.HelpContext.Controls.Add(Me.HelpClose)
        Me.HelpContext.Controls.Add(Me.HelpContent)
        Me.HelpContext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpContext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpContext.Location = New System.Drawing.Point(650, 32)
        Me.HelpContext.Name = "HelpContext"
        Me.HelpContext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpContext.Size = New System.Drawing.Size(505, 193)
        Me.HelpContext.TabIndex = 17
        Me.HelpContext.TabStop = False
        Me.HelpContext.Text = "Help Context"
        Me.HelpContext.Visible = False
        '
        'HelpClose
        '
        Me.HelpClose.BackColor = System.Drawing.SystemColors.Control
        Me.HelpClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.HelpClose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpClose.Location = New System.Drawing.Point(200, 160)
        Me.HelpClose.Name = "HelpClose"
        Me.HelpClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpClose.Size = New System.Drawing.Size(105, 25)
        Me.HelpClose.TabIndex = 19
        Me.HelpClose.Text = "Close"
        '
        'HelpContent
        '
        Me.HelpContent.BackColor = System.Drawing.Color.Black
        Me.HelpContent.Cursor = System.Windows.Forms.Cursors.Default
        Me.HelpContent.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpContent.ForeColor = System.Drawing.Color.Yellow
        Me.HelpContent.Location = New System.Drawing.Point(16, 24)
        Me.HelpContent.Name = "HelpContent"
        Me.HelpContent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpContent.Size = New System.Drawing.Size(473, 129)
        Me.HelpContent.TabIndex = 18
        '
        'cd
        '
        Me.cd.Enabled = True
        Me.cd.Location = New System.Drawing.Point(0, 100)
        Me.cd.Name = "cd"
        Me.cd.OcxState = CType(resources.GetObject("cd.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cd.Size = New System.Drawing.Size(32, 32)
        Me.cd.TabIndex = 18
        '
        'OpenSciNode
        '
        Me.OpenSciNode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OpenSciNode.Controls.Add(Me.IntLoad)
        Me.OpenSciNode.Controls.Add(Me.EngSensor)
        Me.OpenSciNode.Controls.Add(Me.close_Renamed)
        Me.OpenSciNode.Controls.Add(Me.confirm)
        Me.OpenSciNode.Controls.Add(Me.IntLoad5)
        Me.OpenSciNode.Controls.Add(Me.IntLoad12)
        Me.OpenSciNode.Controls.Add(Me.IntLoad48)
        Me.OpenSciNode.Controls.Add(Me.ExtLoad)
        Me.OpenSciNode.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenSciNode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpenSciNode.Location = New System.Drawing.Point(608, 8)
        Me.OpenSciNode.Name = "OpenSciNode"
        Me.OpenSciNode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpenSciNode.Size = New System.Drawing.Size(512, 336)
        Me.OpenSciNode.TabIndex = 7
        Me.OpenSciNode.TabStop = False
        Me.OpenSciNode.Text = "Choose the Load or Engineering Sensor display to open"
        Me.OpenSciNode.Visible = False
        '
        'IntLoad
        '
        Me.IntLoad.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IntLoad.Cursor = System.Windows.Forms.Cursors.Default
        Me.IntLoad.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntLoad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad.Location = New System.Drawing.Point(152, 80)
        Me.IntLoad.Name = "IntLoad"
        Me.IntLoad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IntLoad.Size = New System.Drawing.Size(224, 24)
        Me.IntLoad.TabIndex = 15
        Me.IntLoad.TabStop = True
        Me.IntLoad.Text = "All Internal Load"
        '
        'EngSensor
        '
        Me.EngSensor.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EngSensor.Cursor = System.Windows.Forms.Cursors.Default
        Me.EngSensor.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EngSensor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EngSensor.Location = New System.Drawing.Point(152, 232)
        Me.EngSensor.Name = "EngSensor"
        Me.EngSensor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EngSensor.Size = New System.Drawing.Size(232, 24)
        Me.EngSensor.TabIndex = 14
        Me.EngSensor.TabStop = True
        Me.EngSensor.Text = "Engineering Sensor"
        '
        'close_Renamed
        '
        Me.close_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.close_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.close_Renamed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.close_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.close_Renamed.Location = New System.Drawing.Point(328, 272)
        Me.close_Renamed.Name = "close_Renamed"
        Me.close_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.close_Renamed.Size = New System.Drawing.Size(81, 33)
        Me.close_Renamed.TabIndex = 13
        Me.close_Renamed.Text = "Close"
        '
        'confirm
        '
        Me.confirm.BackColor = System.Drawing.SystemColors.Control
        Me.confirm.Cursor = System.Windows.Forms.Cursors.Default
        Me.confirm.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.confirm.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.confirm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.confirm.Location = New System.Drawing.Point(104, 272)
        Me.confirm.Name = "confirm"
        Me.confirm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.confirm.Size = New System.Drawing.Size(81, 33)
        Me.confirm.TabIndex = 12
        Me.confirm.Text = "Confirm"
        '
        'IntLoad5
        '
        Me.IntLoad5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IntLoad5.Cursor = System.Windows.Forms.Cursors.Default
        Me.IntLoad5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntLoad5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5.Location = New System.Drawing.Point(152, 192)
        Me.IntLoad5.Name = "IntLoad5"
        Me.IntLoad5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IntLoad5.Size = New System.Drawing.Size(240, 24)
        Me.IntLoad5.TabIndex = 11
        Me.IntLoad5.TabStop = True
        Me.IntLoad5.Text = "5V Internal Load"
        '
        'IntLoad12
        '
        Me.IntLoad12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IntLoad12.Cursor = System.Windows.Forms.Cursors.Default
        Me.IntLoad12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntLoad12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.Location = New System.Drawing.Point(152, 152)
        Me.IntLoad12.Name = "IntLoad12"
        Me.IntLoad12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IntLoad12.Size = New System.Drawing.Size(256, 24)
        Me.IntLoad12.TabIndex = 10
        Me.IntLoad12.TabStop = True
        Me.IntLoad12.Text = "12V Internal Load"
        '
        'IntLoad48
        '
        Me.IntLoad48.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IntLoad48.Cursor = System.Windows.Forms.Cursors.Default
        Me.IntLoad48.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntLoad48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48.Location = New System.Drawing.Point(152, 120)
        Me.IntLoad48.Name = "IntLoad48"
        Me.IntLoad48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IntLoad48.Size = New System.Drawing.Size(240, 16)
        Me.IntLoad48.TabIndex = 9
        Me.IntLoad48.TabStop = True
        Me.IntLoad48.Text = "48V Internal Load"
        '
        'ExtLoad
        '
        Me.ExtLoad.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ExtLoad.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExtLoad.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtLoad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExtLoad.Location = New System.Drawing.Point(152, 40)
        Me.ExtLoad.Name = "ExtLoad"
        Me.ExtLoad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExtLoad.Size = New System.Drawing.Size(224, 24)
        Me.ExtLoad.TabIndex = 8
        Me.ExtLoad.TabStop = True
        Me.ExtLoad.Text = "400V 48V External load"
        '
        'ShoreStation
        '
        Me.ShoreStation.BackColor = System.Drawing.Color.Transparent
        Me.ShoreStation.BorderColor1 = System.Drawing.Color.Yellow
        Me.ShoreStation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShoreStation.FillColor1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ShoreStation.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ShoreStation.Filled = True
        Me.ShoreStation.Location = New System.Drawing.Point(376, 136)
        Me.ShoreStation.Name = "ShoreStation"
        Me.ShoreStation.Size = New System.Drawing.Size(64, 64)
        Me.ShoreStation.TabIndex = 0
        Me.ShoreStation.TabStop = False
        Me.ShoreStation.Text = "Shape2"
        '
        'SciData
        '
        Me.SciData.AcceptsReturn = True
        Me.SciData.AutoSize = False
        Me.SciData.BackColor = System.Drawing.Color.White
        Me.SciData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SciData.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SciData.ForeColor = System.Drawing.Color.Black
        Me.SciData.Location = New System.Drawing.Point(640, 376)
        Me.SciData.MaxLength = 0
        Me.SciData.Multiline = True
        Me.SciData.Name = "SciData"
        Me.SciData.ReadOnly = True
        Me.SciData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SciData.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.SciData.Size = New System.Drawing.Size(544, 216)
        Me.SciData.TabIndex = 5
        Me.SciData.Text = ""
        Me.SciData.WordWrap = False
        '
        'SELog
        '
        Me.SELog.AcceptsReturn = True
        Me.SELog.AutoSize = False
        Me.SELog.BackColor = System.Drawing.Color.White
        Me.SELog.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SELog.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SELog.ForeColor = System.Drawing.Color.Black
        Me.SELog.Location = New System.Drawing.Point(16, 632)
        Me.SELog.MaxLength = 0
        Me.SELog.Multiline = True
        Me.SELog.Name = "SELog"
        Me.SELog.ReadOnly = True
        Me.SELog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SELog.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.SELog.Size = New System.Drawing.Size(1168, 280)
        Me.SELog.TabIndex = 4
        Me.SELog.Text = ""
        Me.SELog.WordWrap = False
        '
        'ShoreData
        '
        Me.ShoreData.AcceptsReturn = True
        Me.ShoreData.AutoSize = False
        Me.ShoreData.BackColor = System.Drawing.Color.White
        Me.ShoreData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ShoreData.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoreData.ForeColor = System.Drawing.Color.Black
        Me.ShoreData.Location = New System.Drawing.Point(16, 373)
        Me.ShoreData.MaxLength = 0
        Me.ShoreData.Multiline = True
        Me.ShoreData.Name = "ShoreData"
        Me.ShoreData.ReadOnly = True
        Me.ShoreData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShoreData.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ShoreData.Size = New System.Drawing.Size(552, 211)
        Me.ShoreData.TabIndex = 1
        Me.ShoreData.Text = ""
        Me.ShoreData.Visible = False
        Me.ShoreData.WordWrap = False
        '
        'SciNode
        '
        Me.SciNode.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SciNode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SciNode.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SciNode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SciNode.Location = New System.Drawing.Point(104, 246)
        Me.SciNode.Name = "SciNode"
        Me.SciNode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SciNode.Size = New System.Drawing.Size(64, 25)
        Me.SciNode.TabIndex = 0
        Me.SciNode.TabStop = True
        '
        'LabelScience
        '
        Me.LabelScience.BackColor = System.Drawing.Color.Transparent
        Me.LabelScience.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelScience.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScience.ForeColor = System.Drawing.Color.Yellow
        Me.LabelScience.Location = New System.Drawing.Point(176, 232)
        Me.LabelScience.Name = "LabelScience"
        Me.LabelScience.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelScience.Size = New System.Drawing.Size(96, 48)
        Me.LabelScience.TabIndex = 16
        Me.LabelScience.Text = "Science Node"
        Me.LabelScience.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelShore
        '
        Me.LabelShore.BackColor = System.Drawing.Color.Transparent
        Me.LabelShore.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelShore.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelShore.ForeColor = System.Drawing.Color.Yellow
        Me.LabelShore.Location = New System.Drawing.Point(320, 200)
        Me.LabelShore.Name = "LabelShore"
        Me.LabelShore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelShore.Size = New System.Drawing.Size(176, 33)
        Me.LabelShore.TabIndex = 15
        Me.LabelShore.Text = "Shore Station"
        Me.LabelShore.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.Red
        Me.Line2.Location = New System.Drawing.Point(136, 168)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(3, 80)
        Me.Line2.TabIndex = 19
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.Red
        Me.Line1.Location = New System.Drawing.Point(136, 168)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(240, 3)
        Me.Line1.TabIndex = 20
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnu1, Me.MenuItem4, Me.mnuSE, Me.mnuTI, Me.mnuFL, Me.mnuDisconnect, Me.MenuItem1, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit})
        Me.mnuFile.Text = "File"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 0
        Me.mnuExit.Text = "Exit"
        '
        'mnu1
        '
        Me.mnu1.Index = 1
        Me.mnu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOpenShore, Me.mnuShoreHelp})
        Me.mnu1.Text = "Shore Station"
        '
        'mnuOpenShore
        '
        Me.mnuOpenShore.Index = 0
        Me.mnuOpenShore.Text = "Shore Power Supply"
        '
        'mnuShoreHelp
        '
        Me.mnuShoreHelp.Index = 1
        Me.mnuShoreHelp.Text = "Help"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 2
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExtLoad, Me.mnuIntload, Me.mnuIntLoad48, Me.mnuIntLoad12, Me.mnuIntLoad5, Me.mnuEngSensor, Me.mnuGF, Me.mnuAlarm, Me.mnuSciHelp})
        Me.MenuItem4.Text = "Science Node"
        '
        'mnuExtLoad
        '
        Me.mnuExtLoad.Index = 0
        Me.mnuExtLoad.Text = "External Loads"
        '
        'mnuIntload
        '
        Me.mnuIntload.Index = 1
        Me.mnuIntload.Text = "All Internal Loads"
        '
        'mnuIntLoad48
        '
        Me.mnuIntLoad48.Index = 2
        Me.mnuIntLoad48.Text = "48V Internal Loads"
        '
        'mnuIntLoad12
        '
        Me.mnuIntLoad12.Index = 3
        Me.mnuIntLoad12.Text = "12V Internal Loads"
        '
        'mnuIntLoad5
        '
        Me.mnuIntLoad5.Index = 4
        Me.mnuIntLoad5.Text = "5V Internal Loads"
        '
        'mnuEngSensor
        '
        Me.mnuEngSensor.Index = 5
        Me.mnuEngSensor.Text = "Engineering Sensor Display"
        '
        'mnuGF
        '
        Me.mnuGF.Index = 6
        Me.mnuGF.Text = "Ground Fault Monitoring"
        '
        'mnuAlarm
        '
        Me.mnuAlarm.Index = 7
        Me.mnuAlarm.Text = "Operations Log"
        '
        'mnuSciHelp
        '
        Me.mnuSciHelp.Index = 8
        Me.mnuSciHelp.Text = "Help"
        '
        'mnuSE
        '
        Me.mnuSE.Index = 3
        Me.mnuSE.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSERun})
        Me.mnuSE.Text = "State Estimation"
        '
        'mnuSERun
        '
        Me.mnuSERun.Index = 0
        Me.mnuSERun.Text = "Run"
        '
        'mnuTI
        '
        Me.mnuTI.Index = 4
        Me.mnuTI.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuTIRun})
        Me.mnuTI.Text = "Topology Identification"
        '
        'mnuTIRun
        '
        Me.mnuTIRun.Index = 0
        Me.mnuTIRun.Text = "Run"
        '
        'mnuFL
        '
        Me.mnuFL.Index = 5
        Me.mnuFL.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFLRun})
        Me.mnuFL.Text = "Fault Location"
        '
        'mnuFLRun
        '
        Me.mnuFLRun.Index = 0
        Me.mnuFLRun.Text = "Run"
        '
        'mnuDisconnect
        '
        Me.mnuDisconnect.Index = 6
        Me.mnuDisconnect.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuDisconnectExtLoad, Me.mnuDisconnectIntLoad, Me.mnuDisconnectHelp})
        Me.mnuDisconnect.Text = "Disconnect all loads"
        '
        'mnuDisconnectExtLoad
        '
        Me.mnuDisconnectExtLoad.Index = 0
        Me.mnuDisconnectExtLoad.Text = "Disconnect all External Loads"
        '
        'mnuDisconnectIntLoad
        '
        Me.mnuDisconnectIntLoad.Index = 1
        Me.mnuDisconnectIntLoad.Text = "Disconnect all Internal Loads"
        '
        'mnuDisconnectHelp
        '
        Me.mnuDisconnectHelp.Index = 2
        Me.mnuDisconnectHelp.Text = "Help"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 7
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuClear, Me.mnuPause, Me.mnuRestart, Me.mnuDataHelp})
        Me.MenuItem1.Text = "Data"
        '
        'mnuClear
        '
        Me.mnuClear.Index = 0
        Me.mnuClear.Text = "Clear Data Grid"
        '
        'mnuPause
        '
        Me.mnuPause.Index = 1
        Me.mnuPause.Text = "Pause"
        '
        'mnuRestart
        '
        Me.mnuRestart.Enabled = False
        Me.mnuRestart.Index = 2
        Me.mnuRestart.Text = "Restart"
        '
        'mnuDataHelp
        '
        Me.mnuDataHelp.Index = 3
        Me.mnuDataHelp.Text = "Help"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 8
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuTopic, Me.mnuWhat, Me.mnuAboutMars, Me.mnuAboutPMACS})
        Me.mnuHelp.Text = "Help"
        '
        'mnuTopic
        '
        Me.mnuTopic.Index = 0
        Me.mnuTopic.Shortcut = System.Windows.Forms.Shortcut.CtrlT
        Me.mnuTopic.Text = "Topic"
        '
        'mnuWhat
        '
        Me.mnuWhat.Index = 1
        Me.mnuWhat.Shortcut = System.Windows.Forms.Shortcut.CtrlW
        Me.mnuWhat.Text = "What's this?"
        '
        'mnuAboutMars
        '
        Me.mnuAboutMars.Index = 2
        Me.mnuAboutMars.Text = "About MARS"
        '
        'mnuAboutPMACS
        '
        Me.mnuAboutPMACS.Index = 3
        Me.mnuAboutPMACS.Text = "About PMACS"
        '
        'DataGridDumHeaderFirstLine
        '
        Me.DataGridDumHeaderFirstLine.AlternatingBackColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGridDumHeaderFirstLine.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGridDumHeaderFirstLine.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine.CaptionText = "Shore Station Data "
        Me.DataGridDumHeaderFirstLine.ColumnHeadersVisible = False
        Me.DataGridDumHeaderFirstLine.DataMember = ""
        Me.DataGridDumHeaderFirstLine.Enabled = False
        Me.DataGridDumHeaderFirstLine.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine.GridLineColor = System.Drawing.SystemColors.ControlLightLight
        Me.DataGridDumHeaderFirstLine.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridDumHeaderFirstLine.Location = New System.Drawing.Point(16, 373)
        Me.DataGridDumHeaderFirstLine.Name = "DataGridDumHeaderFirstLine"
        Me.DataGridDumHeaderFirstLine.RowHeadersVisible = False
        Me.DataGridDumHeaderFirstLine.Size = New System.Drawing.Size(552, 152)
        Me.DataGridDumHeaderFirstLine.TabIndex = 27
        '
        'CheckBoxAutoBottom
        '
        Me.CheckBoxAutoBottom.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxAutoBottom.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAutoBottom.Location = New System.Drawing.Point(104, 600)
        Me.CheckBoxAutoBottom.Name = "CheckBoxAutoBottom"
        Me.CheckBoxAutoBottom.Size = New System.Drawing.Size(400, 24)
        Me.CheckBoxAutoBottom.TabIndex = 29
        Me.CheckBoxAutoBottom.Text = "Automatically Scroll to Bottom Row For Shore Data"
        '
        'DataGridDumHeaderFirstLine2
        '
        Me.DataGridDumHeaderFirstLine2.AlternatingBackColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGridDumHeaderFirstLine2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGridDumHeaderFirstLine2.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine2.CaptionText = "Science Node Data "
        Me.DataGridDumHeaderFirstLine2.ColumnHeadersVisible = False
        Me.DataGridDumHeaderFirstLine2.DataMember = ""
        Me.DataGridDumHeaderFirstLine2.Enabled = False
        Me.DataGridDumHeaderFirstLine2.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine2.GridLineColor = System.Drawing.SystemColors.ControlLightLight
        Me.DataGridDumHeaderFirstLine2.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridDumHeaderFirstLine2.Location = New System.Drawing.Point(632, 373)
        Me.DataGridDumHeaderFirstLine2.Name = "DataGridDumHeaderFirstLine2"
        Me.DataGridDumHeaderFirstLine2.RowHeadersVisible = False
        Me.DataGridDumHeaderFirstLine2.Size = New System.Drawing.Size(552, 152)
        Me.DataGridDumHeaderFirstLine2.TabIndex = 30
        '
        'CheckBoxAutoBottom1
        '
        Me.CheckBoxAutoBottom1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxAutoBottom1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAutoBottom1.Location = New System.Drawing.Point(696, 600)
        Me.CheckBoxAutoBottom1.Name = "CheckBoxAutoBottom1"
        Me.CheckBoxAutoBottom1.Size = New System.Drawing.Size(416, 24)
        Me.CheckBoxAutoBottom1.TabIndex = 32
        Me.CheckBoxAutoBottom1.Text = "Automatically Scroll to Bottom Row For Science Data"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(312, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Voltage:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(312, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Current:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(56, 303)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 24)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Current:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(56, 278)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 24)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Voltage:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SSVdisplay
        '
        Me.SSVdisplay.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSVdisplay.ForeColor = System.Drawing.Color.Red
        Me.SSVdisplay.Location = New System.Drawing.Point(400, 52)
        Me.SSVdisplay.Name = "SSVdisplay"
        Me.SSVdisplay.Size = New System.Drawing.Size(120, 24)
        Me.SSVdisplay.TabIndex = 39
        Me.SSVdisplay.Text = "Voltage"
        Me.SSVdisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SSIdisplay
        '
        Me.SSIdisplay.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSIdisplay.ForeColor = System.Drawing.Color.Red
        Me.SSIdisplay.Location = New System.Drawing.Point(400, 78)
        Me.SSIdisplay.Name = "SSIdisplay"
        Me.SSIdisplay.Size = New System.Drawing.Size(120, 24)
        Me.SSIdisplay.TabIndex = 40
        Me.SSIdisplay.Text = "Current"
        Me.SSIdisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SNIdisplay
        '
        Me.SNIdisplay.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SNIdisplay.ForeColor = System.Drawing.Color.Red
        Me.SNIdisplay.Location = New System.Drawing.Point(144, 302)
        Me.SNIdisplay.Name = "SNIdisplay"
        Me.SNIdisplay.Size = New System.Drawing.Size(120, 24)
        Me.SNIdisplay.TabIndex = 42
        Me.SNIdisplay.Text = "Current"
        Me.SNIdisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SNVdisplay
        '
        Me.SNVdisplay.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SNVdisplay.ForeColor = System.Drawing.Color.Red
        Me.SNVdisplay.Location = New System.Drawing.Point(144, 279)
        Me.SNVdisplay.Name = "SNVdisplay"
        Me.SNVdisplay.Size = New System.Drawing.Size(120, 24)
        Me.SNVdisplay.TabIndex = 41
        Me.SNVdisplay.Text = "Voltage"
        Me.SNVdisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxDebugThreads
        '
        Me.TextBoxDebugThreads.Location = New System.Drawing.Point(280, 264)
        Me.TextBoxDebugThreads.Multiline = True
        Me.TextBoxDebugThreads.Name = "TextBoxDebugThreads"
        Me.TextBoxDebugThreads.Size = New System.Drawing.Size(192, 56)
        Me.TextBoxDebugThreads.TabIndex = 43
        Me.TextBoxDebugThreads.Text = "TextBox1"
        '
        'LabelDebugThreads
        '
        Me.LabelDebugThreads.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelDebugThreads.Location = New System.Drawing.Point(280, 328)
        Me.LabelDebugThreads.Name = "LabelDebugThreads"
        Me.LabelDebugThreads.Size = New System.Drawing.Size(96, 32)
        Me.LabelDebugThreads.TabIndex = 44
        Me.LabelDebugThreads.Text = "Label5"
        '
        'MenuHelp
        '
        Me.MenuHelp.BackColor = System.Drawing.SystemColors.Control
        Me.MenuHelp.Controls.Add(Me.MenuHelpClose)
        Me.MenuHelp.Controls.Add(Me.MenuHelpContent)
        Me.MenuHelp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MenuHelp.Location = New System.Drawing.Point(552, 8)
        Me.MenuHelp.Name = "MenuHelp"
        Me.MenuHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuHelp.Size = New System.Drawing.Size(720, 312)
        Me.MenuHelp.TabIndex = 45
        Me.MenuHelp.TabStop = False
        Me.MenuHelp.Text = "Menu Help"
        Me.MenuHelp.Visible = False
        '
        'MenuHelpClose
        '
        Me.MenuHelpClose.BackColor = System.Drawing.SystemColors.Control
        Me.MenuHelpClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.MenuHelpClose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuHelpClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MenuHelpClose.Location = New System.Drawing.Point(304, 272)
        Me.MenuHelpClose.Name = "MenuHelpClose"
        Me.MenuHelpClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuHelpClose.Size = New System.Drawing.Size(105, 25)
        Me.MenuHelpClose.TabIndex = 19
        Me.MenuHelpClose.Text = "Close"
        '
        'MenuHelpContent
        '
        Me.MenuHelpContent.BackColor = System.Drawing.Color.Black
        Me.MenuHelpContent.Cursor = System.Windows.Forms.Cursors.Default
        Me.MenuHelpContent.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuHelpContent.ForeColor = System.Drawing.Color.Yellow
        Me.MenuHelpContent.Location = New System.Drawing.Point(16, 24)
        Me.MenuHelpContent.Name = "MenuHelpContent"
        Me.MenuHelpContent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuHelpContent.Size = New System.Drawing.Size(688, 240)
        Me.MenuHelpContent.TabIndex = 18
        '
        'DataGrid1
        '
        Me.DataGrid1.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DataGrid1.CaptionVisible = False
        Me.DataGrid1.ColumnHeadersVisible = False
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(16, 437)
        Me.DataGrid1.marsDataGridCurrentRow = 0
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DataGrid1.RowHeadersVisible = False
        Me.DataGrid1.Size = New System.Drawing.Size(552, 155)
        Me.DataGrid1.TabIndex = 46
        '
        'DataGrid2
        '
        Me.DataGrid2.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DataGrid2.CaptionVisible = False
        Me.DataGrid2.ColumnHeadersVisible = False
        Me.DataGrid2.DataMember = ""
        Me.DataGrid2.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid2.Location = New System.Drawing.Point(632, 437)
        Me.DataGrid2.marsDataGridCurrentRow = 0
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.ReadOnly = True
        Me.DataGrid2.RowHeadersVisible = False
        Me.DataGrid2.Size = New System.Drawing.Size(552, 155)
        Me.DataGrid2.TabIndex = 47
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Brown
        Me.Button1.Location = New System.Drawing.Point(416, 328)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 32)
        Me.Button1.TabIndex = 48
        Me.Button1.Text = "Send email"
        '
        'DataGridDumHeaderFirstLine3
        '
        Me.DataGridDumHeaderFirstLine3.AlternatingBackColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGridDumHeaderFirstLine3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGridDumHeaderFirstLine3.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine3.CaptionText = "State Estimation Output"
        Me.DataGridDumHeaderFirstLine3.ColumnHeadersVisible = False
        Me.DataGridDumHeaderFirstLine3.DataMember = ""
        Me.DataGridDumHeaderFirstLine3.Enabled = False
        Me.DataGridDumHeaderFirstLine3.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine3.GridLineColor = System.Drawing.SystemColors.ControlLightLight
        Me.DataGridDumHeaderFirstLine3.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridDumHeaderFirstLine3.Location = New System.Drawing.Point(16, 632)
        Me.DataGridDumHeaderFirstLine3.Name = "DataGridDumHeaderFirstLine3"
        Me.DataGridDumHeaderFirstLine3.RowHeadersVisible = False
        Me.DataGridDumHeaderFirstLine3.Size = New System.Drawing.Size(1168, 184)
        Me.DataGridDumHeaderFirstLine3.TabIndex = 49
        '
        'StateEstimationDataGrid
        '
        Me.StateEstimationDataGrid.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.StateEstimationDataGrid.CaptionVisible = False
        Me.StateEstimationDataGrid.ColumnHeadersVisible = False
        Me.StateEstimationDataGrid.DataMember = ""
        Me.StateEstimationDataGrid.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateEstimationDataGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.StateEstimationDataGrid.Location = New System.Drawing.Point(16, 728)
        Me.StateEstimationDataGrid.marsDataGridCurrentRow = 0
        Me.StateEstimationDataGrid.Name = "StateEstimationDataGrid"
        Me.StateEstimationDataGrid.ReadOnly = True
        Me.StateEstimationDataGrid.RowHeadersVisible = False
        Me.StateEstimationDataGrid.Size = New System.Drawing.Size(1168, 184)
        Me.StateEstimationDataGrid.TabIndex = 50
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(248, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 24)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "Total Power:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SSPdisplay
        '
        Me.SSPdisplay.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSPdisplay.ForeColor = System.Drawing.Color.Red
        Me.SSPdisplay.Location = New System.Drawing.Point(400, 104)
        Me.SSPdisplay.Name = "SSPdisplay"
        Me.SSPdisplay.Size = New System.Drawing.Size(120, 24)
        Me.SSPdisplay.TabIndex = 52
        Me.SSPdisplay.Text = "Power"
        Me.SSPdisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(16, 325)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 23)
        Me.Label6.TabIndex = 53
        Me.Label6.Text = "Total Power:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SNPdisplay
        '
        Me.SNPdisplay.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SNPdisplay.ForeColor = System.Drawing.Color.Red
        Me.SNPdisplay.Location = New System.Drawing.Point(144, 325)
        Me.SNPdisplay.Name = "SNPdisplay"
        Me.SNPdisplay.Size = New System.Drawing.Size(120, 23)
        Me.SNPdisplay.TabIndex = 54
        Me.SNPdisplay.Text = "Power"
        Me.SNPdisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTime
        '
        Me.DateTime.BackColor = System.Drawing.Color.Transparent
        Me.DateTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.DateTime.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime.ForeColor = System.Drawing.Color.Yellow
        Me.DateTime.Location = New System.Drawing.Point(8, 8)
        Me.DateTime.Name = "DateTime"
        Me.DateTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTime.Size = New System.Drawing.Size(464, 33)
        Me.DateTime.TabIndex = 55
        Me.DateTime.Text = "Date"
        Me.DateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(480, 48)
        Me.Label21.TabIndex = 598
        '
        'CheckBoxAutoBottom2
        '
        Me.CheckBoxAutoBottom2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxAutoBottom2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAutoBottom2.Location = New System.Drawing.Point(376, 920)
        Me.CheckBoxAutoBottom2.Name = "CheckBoxAutoBottom2"
        Me.CheckBoxAutoBottom2.Size = New System.Drawing.Size(496, 24)
        Me.CheckBoxAutoBottom2.TabIndex = 599
        Me.CheckBoxAutoBottom2.Text = "Automatically Scroll to Bottom Row For State Estimation Output"
        '
        'PMACSmain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.CancelButton = Me.confirm
        Me.ClientSize = New System.Drawing.Size(1284, 981)
        Me.ControlBox = False
        Me.Controls.Add(Me.CheckBoxAutoBottom2)
        Me.Controls.Add(Me.TextBoxDebugThreads)
        Me.Controls.Add(Me.DateTime)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.SNPdisplay)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.SSPdisplay)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.HelpContext)
        Me.Controls.Add(Me.StateEstimationDataGrid)
        Me.Controls.Add(Me.DataGridDumHeaderFirstLine3)
        Me.Controls.Add(Me.OpenSciNode)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGrid2)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.MenuHelp)
        Me.Controls.Add(Me.DataGridDumHeaderFirstLine2)
        Me.Controls.Add(Me.DataGridDumHeaderFirstLine)
        Me.Controls.Add(Me.LabelDebugThreads)
        Me.Controls.Add(Me.SNIdisplay)
        Me.Controls.Add(Me.SNVdisplay)
        Me.Controls.Add(Me.SSIdisplay)
        Me.Controls.Add(Me.SSVdisplay)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBoxAutoBottom1)
        Me.Controls.Add(Me.CheckBoxAutoBottom)
        Me.Controls.Add(Me.cd)
        Me.Controls.Add(Me.SciNode)
        Me.Controls.Add(Me.LabelScience)
        Me.Controls.Add(Me.LabelShore)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.ShoreStation)
        Me.Controls.Add(Me.SELog)
        Me.Controls.Add(Me.SciData)
        Me.Controls.Add(Me.ShoreData)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Location = New System.Drawing.Point(5, 24)
        Me.Menu = Me.MainMenu1
        Me.Name = "PMACSmain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "PMACS Main"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.HelpContext.ResumeLayout(False)
        CType(Me.cd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OpenSciNode.ResumeLayout(False)
        CType(Me.DataGridDumHeaderFirstLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridDumHeaderFirstLine2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuHelp.ResumeLayout(False)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridDumHeaderFirstLine3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateEstimationDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
