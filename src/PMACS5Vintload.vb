' Runs a form for the two 5 V internal loads, indexed 0 and 1 across IntLoads5, IntLoad5Config and
' the other control arrays. On load, each IntLoads5 entry goes through IntLoad5Initialize.
' Clicking a load, its label or its switch sets activeFlag and shows that load's configuration
' panel alone. Send passes the panel's switch and limit to SendIntLoad, while Close hides the
' panel outright; both clear activeFlag. Menu items call LoadData or resend the stored defaults.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class PMACS5Vintload
	Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()
		' The default instance is claimed here only while DefInstance is building it (flag set) or
		' when this form is the assembly's entry-point type; any other new instance leaves it
		' unchanged.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		PMACSstartup.DefInstance.Show()
		' Handlers are attached here rather than through Handles; Switch5 sends both Click and
		' DoubleClick to the same method.
		AddHandler IntLoad5Close.Click, AddressOf IntLoad5Close_Click
		AddHandler IntLoad5Send.Click, AddressOf IntLoad5Send_Click
		AddHandler Switch5.Click, AddressOf Switch5_DoubleClick
		AddHandler Switch5.DoubleClick, AddressOf Switch5_DoubleClick
		AddHandler mnuReload.Click, AddressOf mnuReload_Click
		AddHandler mnuDefault.Click, AddressOf mnuDefault_Click
	End Sub

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As PMACS5Vintload
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As PMACS5Vintload
		Get
			' A disposed form is replaced, so a closed window reopens as a fresh instance; the
			' flag makes the constructor store itself as the default.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PMACS5Vintload()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As PMACS5Vintload)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

    Private Sub PMACS5Vintload_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim LoadCnt As Short
        Dim DefaultSet As Object
        'default the loads to before all other jig intialization
        For LoadCnt = 0 To 1
            DefaultSet = IntLoad5Initialize(IntLoads5(LoadCnt))
        Next LoadCnt

        ConF.ForeColor = System.Drawing.Color.Red
    End Sub

    Private Sub IntLoad5_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad5.Click, IntLoad5.DoubleClick
        Dim Index As Short = IntLoad5.GetIndex(eventSender)
        Dim LoadCnt As Short
        Dim DefaultSet As Short


        activeFlag = True

        'turn off all loads configuration
        For LoadCnt = 0 To 1
            IntLoad5Config(LoadCnt).Visible = False
        Next LoadCnt

        DefaultSet = IntLoad5Initialize(IntLoads5(Index))
        IntLoad5Config(Index).Visible = True

    End Sub

    Private Sub LabelIntLoad5_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelIntLoad5.Click, LabelIntLoad5.DoubleClick
        Dim Index As Short = LabelIntLoad5.GetIndex(eventSender)
        Dim LoadCnt As Short
        Dim DefaultSet As Short

        activeFlag = True

        For LoadCnt = 0 To 1
            IntLoad5Config(LoadCnt).Visible = False
        Next LoadCnt

        DefaultSet = IntLoad5Initialize(IntLoads5(Index))
        IntLoad5Config(Index).Visible = True

    End Sub

    ''' <summary>
    ''' Sends the load's panel to the service and closes it; an invalid limit keeps it open.
    ''' </summary>
    Private Sub IntLoad5Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim Index As Short = IntLoad5Send.GetIndex(eventSender)

        ' Panel indexes start at 0 but SendIntLoad takes load numbers from 1, so panel 0 sends
        ' load 1.
        If SendIntLoad(Index + 1, IntLoad5SwitchClose(Index).Checked, Int5ILimit(Index).Text) Then
            IntLoad5Config(Index).Visible = False
            activeFlag = False
        End If
    End Sub

    ''' <summary>
    ''' Clearing activeFlag lets LoadData redraw the screen again.
    ''' </summary>
    Private Sub IntLoad5Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim Index As Short = IntLoad5Close.GetIndex(eventSender)

        IntLoad5Config(Index).Visible = False
        activeFlag = False
    End Sub

    Private Sub Switch5_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim Index As Short = Switch5.GetIndex(eventSender)

        ' Passing the IntLoad5 control with the same index lets the shared handler's GetIndex
        ' resolve the same load.
        IntLoad5_DoubleClick(IntLoad5(Index), eventArgs)
    End Sub

    Private Sub mnuReload_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim Y As Integer
        ' Y is never assigned, so LoadData receives 0.
        LoadData(Y)
    End Sub

    ''' <summary>
    ''' Gives each 5 V load the default current limit set at start-up, keeping its switch as it is.
    ''' </summary>
    Private Sub mnuDefault_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim LoadCnt As Short

        For LoadCnt = 0 To 1
            ' The return value is ignored, so a rejected default for load 1 does not stop load 2
            ' from being sent.
            SendIntLoad(LoadCnt + 1, IntLoads5(LoadCnt).Load5S, CStr(IntLoads5(LoadCnt).DefaultCurrentLimit))
        Next LoadCnt
    End Sub

End Class
