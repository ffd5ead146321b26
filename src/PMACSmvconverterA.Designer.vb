Partial Class PMACSmvconverterA
    Inherits System.Windows.Forms.Form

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
    Public WithEvents _MVConverterAStageVoltage_5 As System.Windows.Forms.Label
    Public WithEvents _MVConverterAStageVoltage_4 As System.Windows.Forms.Label
    Public WithEvents _MVConverterAStageVoltage_3 As System.Windows.Forms.Label
    Public WithEvents _MVConverterAStageVoltage_2 As System.Windows.Forms.Label
    Public WithEvents _MVConverterAStageVoltage_1 As System.Windows.Forms.Label
    Public WithEvents _MVConverterAStageVoltage_0 As System.Windows.Forms.Label
    Public WithEvents _Label2_5 As System.Windows.Forms.Label
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents ConverterStatus As System.Windows.Forms.Label
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents MVConverterAInputCurrentDisplay As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents MVConverterAInputVoltageDisplay As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents MVConverterAOutputCurrentDisplay As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents MVConverterAOutputVoltageDisplay As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents MVConverterAStageVoltage As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents MVConverterAOutputVDisplay As System.Windows.Forms.Label
    Public WithEvents MVConverterAOutputIDisplay As System.Windows.Forms.Label
    Public WithEvents MVConverterAInputVDisplay As System.Windows.Forms.Label
    Public WithEvents MVConverterAInputIDisplay As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._MVConverterAStageVoltage_5 = New System.Windows.Forms.Label
        Me._MVConverterAStageVoltage_4 = New System.Windows.Forms.Label
        Me._MVConverterAStageVoltage_3 = New System.Windows.Forms.Label
        Me._MVConverterAStageVoltage_2 = New System.Windows.Forms.Label
        Me._MVConverterAStageVoltage_1 = New System.Windows.Forms.Label
        Me._MVConverterAStageVoltage_0 = New System.Windows.Forms.Label
        Me._Label2_5 = New System.Windows.Forms.Label
        Me._Label2_4 = New System.Windows.Forms.Label
        Me._Label2_3 = New System.Windows.Forms.Label
        Me._Label2_2 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me.ConverterStatus = New System.Windows.Forms.Label
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MVConverterAInputCurrentDisplay = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MVConverterAInputVoltageDisplay = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MVConverterAOutputCurrentDisplay = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MVConverterAOutputVoltageDisplay = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MVConverterAStageVoltage = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MVConverterAInputVDisplay = New System.Windows.Forms.Label
        Me.MVConverterAInputIDisplay = New System.Windows.Forms.Label
        Me.MVConverterAOutputVDisplay = New System.Windows.Forms.Label
        Me.MVConverterAOutputIDisplay = New System.Windows.Forms.Label
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MVConverterAInputCurrentDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MVConverterAInputVoltageDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MVConverterAOutputCurrentDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MVConverterAOutputVoltageDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MVConverterAStageVoltage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_MVConverterAStageVoltage_5
        '
        Me._MVConverterAStageVoltage_5.BackColor = System.Drawing.Color.Black
        Me._MVConverterAStageVoltage_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MVConverterAStageVoltage_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._MVConverterAStageVoltage_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MVConverterAStageVoltage_5.ForeColor = System.Drawing.Color.Red
        Me.MVConverterAStageVoltage.SetIndex(Me._MVConverterAStageVoltage_5, CType(5, Short))
        Me._MVConverterAStageVoltage_5.Location = New System.Drawing.Point(416, 544)
        Me._MVConverterAStageVoltage_5.Name = "_MVConverterAStageVoltage_5"
        Me._MVConverterAStageVoltage_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MVConverterAStageVoltage_5.Size = New System.Drawing.Size(89, 25)
        Me._MVConverterAStageVoltage_5.TabIndex = 21
        Me._MVConverterAStageVoltage_5.Text = "Label3"
        Me._MVConverterAStageVoltage_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_MVConverterAStageVoltage_4
        '
        Me._MVConverterAStageVoltage_4.BackColor = System.Drawing.Color.Black
        Me._MVConverterAStageVoltage_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MVConverterAStageVoltage_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._MVConverterAStageVoltage_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MVConverterAStageVoltage_4.ForeColor = System.Drawing.Color.Red
        Me.MVConverterAStageVoltage.SetIndex(Me._MVConverterAStageVoltage_4, CType(4, Short))
        Me._MVConverterAStageVoltage_4.Location = New System.Drawing.Point(416, 512)
        Me._MVConverterAStageVoltage_4.Name = "_MVConverterAStageVoltage_4"
        Me._MVConverterAStageVoltage_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MVConverterAStageVoltage_4.Size = New System.Drawing.Size(89, 25)
        Me._MVConverterAStageVoltage_4.TabIndex = 20
        Me._MVConverterAStageVoltage_4.Text = "Label3"
        Me._MVConverterAStageVoltage_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_MVConverterAStageVoltage_3
        '
        Me._MVConverterAStageVoltage_3.BackColor = System.Drawing.Color.Black
        Me._MVConverterAStageVoltage_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MVConverterAStageVoltage_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._MVConverterAStageVoltage_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MVConverterAStageVoltage_3.ForeColor = System.Drawing.Color.Red
        Me.MVConverterAStageVoltage.SetIndex(Me._MVConverterAStageVoltage_3, CType(3, Short))
        Me._MVConverterAStageVoltage_3.Location = New System.Drawing.Point(416, 480)
        Me._MVConverterAStageVoltage_3.Name = "_MVConverterAStageVoltage_3"
        Me._MVConverterAStageVoltage_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MVConverterAStageVoltage_3.Size = New System.Drawing.Size(89, 25)
        Me._MVConverterAStageVoltage_3.TabIndex = 19
        Me._MVConverterAStageVoltage_3.Text = "Label3"
        Me._MVConverterAStageVoltage_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_MVConverterAStageVoltage_2
        '
        Me._MVConverterAStageVoltage_2.BackColor = System.Drawing.Color.Black
        Me._MVConverterAStageVoltage_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MVConverterAStageVoltage_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._MVConverterAStageVoltage_2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MVConverterAStageVoltage_2.ForeColor = System.Drawing.Color.Red
        Me.MVConverterAStageVoltage.SetIndex(Me._MVConverterAStageVoltage_2, CType(2, Short))
        Me._MVConverterAStageVoltage_2.Location = New System.Drawing.Point(416, 448)
        Me._MVConverterAStageVoltage_2.Name = "_MVConverterAStageVoltage_2"
        Me._MVConverterAStageVoltage_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MVConverterAStageVoltage_2.Size = New System.Drawing.Size(89, 25)
        Me._MVConverterAStageVoltage_2.TabIndex = 18
        Me._MVConverterAStageVoltage_2.Text = "Label3"
        Me._MVConverterAStageVoltage_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_MVConverterAStageVoltage_1
        '
        Me._MVConverterAStageVoltage_1.BackColor = System.Drawing.Color.Black
        Me._MVConverterAStageVoltage_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MVConverterAStageVoltage_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._MVConverterAStageVoltage_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MVConverterAStageVoltage_1.ForeColor = System.Drawing.Color.Red
        Me.MVConverterAStageVoltage.SetIndex(Me._MVConverterAStageVoltage_1, CType(1, Short))
        Me._MVConverterAStageVoltage_1.Location = New System.Drawing.Point(416, 416)
        Me._MVConverterAStageVoltage_1.Name = "_MVConverterAStageVoltage_1"
        Me._MVConverterAStageVoltage_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MVConverterAStageVoltage_1.Size = New System.Drawing.Size(89, 25)
        Me._MVConverterAStageVoltage_1.TabIndex = 17
        Me._MVConverterAStageVoltage_1.Text = "Label3"
        Me._MVConverterAStageVoltage_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_MVConverterAStageVoltage_0
        '
        Me._MVConverterAStageVoltage_0.BackColor = System.Drawing.Color.Black
        Me._MVConverterAStageVoltage_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MVConverterAStageVoltage_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._MVConverterAStageVoltage_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MVConverterAStageVoltage_0.ForeColor = System.Drawing.Color.Red
        Me.MVConverterAStageVoltage.SetIndex(Me._MVConverterAStageVoltage_0, CType(0, Short))
        Me._MVConverterAStageVoltage_0.Location = New System.Drawing.Point(416, 384)
        Me._MVConverterAStageVoltage_0.Name = "_MVConverterAStageVoltage_0"
        Me._MVConverterAStageVoltage_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MVConverterAStageVoltage_0.Size = New System.Drawing.Size(89, 25)
        Me._MVConverterAStageVoltage_0.TabIndex = 16
        Me._MVConverterAStageVoltage_0.Text = "Label3"
        Me._MVConverterAStageVoltage_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_5
        '
        Me._Label2_5.BackColor = System.Drawing.Color.Black
        Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_5.ForeColor = System.Drawing.Color.Cyan
        Me.Label2.SetIndex(Me._Label2_5, CType(5, Short))
        Me._Label2_5.Location = New System.Drawing.Point(256, 544)
        Me._Label2_5.Name = "_Label2_5"
        Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_5.Size = New System.Drawing.Size(121, 25)
        Me._Label2_5.TabIndex = 15
        Me._Label2_5.Text = "Stage 6"
        Me._Label2_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.Color.Black
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_4.ForeColor = System.Drawing.Color.Cyan
        Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
        Me._Label2_4.Location = New System.Drawing.Point(256, 512)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(121, 25)
        Me._Label2_4.TabIndex = 14
        Me._Label2_4.Text = "Stage 5"
        Me._Label2_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.Color.Black
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_3.ForeColor = System.Drawing.Color.Cyan
        Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
        Me._Label2_3.Location = New System.Drawing.Point(256, 480)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(121, 25)
        Me._Label2_3.TabIndex = 13
        Me._Label2_3.Text = "Stage 4"
        Me._Label2_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.Color.Black
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_2.ForeColor = System.Drawing.Color.Cyan
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(256, 448)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(121, 25)
        Me._Label2_2.TabIndex = 12
        Me._Label2_2.Text = "Stage 3"
        Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.Black
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.Color.Cyan
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(256, 416)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(121, 25)
        Me._Label2_1.TabIndex = 11
        Me._Label2_1.Text = "Stage 2"
        Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.Color.Black
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_0.ForeColor = System.Drawing.Color.Cyan
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(256, 384)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(121, 25)
        Me._Label2_0.TabIndex = 10
        Me._Label2_0.Text = "Stage 1"
        Me._Label2_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.Black
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.Color.Cyan
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(280, 336)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(273, 33)
        Me._Label1_4.TabIndex = 9
        Me._Label1_4.Text = "MV Converter A Stage Voltages"
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Black
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(48, 280)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(273, 33)
        Me._Label1_3.TabIndex = 4
        Me._Label1_3.Text = "MV Converter A Output Current:"
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Black
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(48, 240)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(273, 33)
        Me._Label1_2.TabIndex = 3
        Me._Label1_2.Text = "MV Converter A Output Voltage:"
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Black
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(48, 200)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(272, 33)
        Me._Label1_1.TabIndex = 2
        Me._Label1_1.Text = "MV Converter A Input Current:"
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Black
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(48, 160)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(265, 33)
        Me._Label1_0.TabIndex = 1
        Me._Label1_0.Text = "MV Converter A Input Voltage:"
        '
        'ConverterStatus
        '
        Me.ConverterStatus.BackColor = System.Drawing.Color.Black
        Me.ConverterStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.ConverterStatus.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConverterStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ConverterStatus.Location = New System.Drawing.Point(168, 32)
        Me.ConverterStatus.Name = "ConverterStatus"
        Me.ConverterStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ConverterStatus.Size = New System.Drawing.Size(521, 105)
        Me.ConverterStatus.TabIndex = 0
        Me.ConverterStatus.Text = "Converter A is ON "
        Me.ConverterStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MVConverterAInputVDisplay
        '
        Me.MVConverterAInputVDisplay.BackColor = System.Drawing.Color.Black
        Me.MVConverterAInputVDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.MVConverterAInputVDisplay.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MVConverterAInputVDisplay.ForeColor = System.Drawing.Color.Yellow
        Me.MVConverterAInputVDisplay.Location = New System.Drawing.Point(328, 160)
        Me.MVConverterAInputVDisplay.Name = "MVConverterAInputVDisplay"
        Me.MVConverterAInputVDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MVConverterAInputVDisplay.Size = New System.Drawing.Size(96, 33)
        Me.MVConverterAInputVDisplay.TabIndex = 22
        Me.MVConverterAInputVDisplay.Text = "Label2"
        '
        'MVConverterAInputIDisplay
        '
        Me.MVConverterAInputIDisplay.BackColor = System.Drawing.Color.Black
        Me.MVConverterAInputIDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.MVConverterAInputIDisplay.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MVConverterAInputIDisplay.ForeColor = System.Drawing.Color.Yellow
        Me.MVConverterAInputIDisplay.Location = New System.Drawing.Point(328, 200)
        Me.MVConverterAInputIDisplay.Name = "MVConverterAInputIDisplay"
        Me.MVConverterAInputIDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MVConverterAInputIDisplay.Size = New System.Drawing.Size(96, 33)
        Me.MVConverterAInputIDisplay.TabIndex = 23
        Me.MVConverterAInputIDisplay.Text = "Label2"
        '
        'MVConverterAOutputVDisplay
        '
        Me.MVConverterAOutputVDisplay.BackColor = System.Drawing.Color.Black
        Me.MVConverterAOutputVDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.MVConverterAOutputVDisplay.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MVConverterAOutputVDisplay.ForeColor = System.Drawing.Color.Yellow
        Me.MVConverterAOutputVDisplay.Location = New System.Drawing.Point(328, 240)
        Me.MVConverterAOutputVDisplay.Name = "MVConverterAOutputVDisplay"
        Me.MVConverterAOutputVDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MVConverterAOutputVDisplay.Size = New System.Drawing.Size(96, 33)
        Me.MVConverterAOutputVDisplay.TabIndex = 24
        Me.MVConverterAOutputVDisplay.Text = "Label2"
        '
        'MVConverterAOutputIDisplay
        '
        Me.MVConverterAOutputIDisplay.BackColor = System.Drawing.Color.Black
        Me.MVConverterAOutputIDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.MVConverterAOutputIDisplay.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MVConverterAOutputIDisplay.ForeColor = System.Drawing.Color.Yellow
        Me.MVConverterAOutputIDisplay.Location = New System.Drawing.Point(328, 280)
        Me.MVConverterAOutputIDisplay.Name = "MVConverterAOutputIDisplay"
        Me.MVConverterAOutputIDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MVConverterAOutputIDisplay.Size = New System.Drawing.Size(96, 33)
        Me.MVConverterAOutputIDisplay.TabIndex = 25
        Me.MVConverterAOutputIDisplay.Text = "Label2"
        '
        'PMACSmvconverterA
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(860, 685)
        Me.Controls.Add(Me.MVConverterAOutputIDisplay)
        Me.Controls.Add(Me.MVConverterAOutputVDisplay)
        Me.Controls.Add(Me.MVConverterAInputIDisplay)
        Me.Controls.Add(Me.MVConverterAInputVDisplay)
        Me.Controls.Add(Me._MVConverterAStageVoltage_5)
        Me.Controls.Add(Me._MVConverterAStageVoltage_4)
        Me.Controls.Add(Me._MVConverterAStageVoltage_3)
        Me.Controls.Add(Me._MVConverterAStageVoltage_2)
        Me.Controls.Add(Me._MVConverterAStageVoltage_1)
        Me.Controls.Add(Me._MVConverterAStageVoltage_0)
        Me.Controls.Add(Me._Label2_5)
        Me.Controls.Add(Me._Label2_4)
        Me.Controls.Add(Me._Label2_3)
        Me.Controls.Add(Me._Label2_2)
        Me.Controls.Add(Me._Label2_1)
        Me.Controls.Add(Me._Label2_0)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me.ConverterStatus)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PMACSmvconverterA"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "PMACS MV Converter A"
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MVConverterAInputCurrentDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MVConverterAInputVoltageDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MVConverterAOutputCurrentDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MVConverterAOutputVoltageDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MVConverterAStageVoltage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
