''' <summary>
''' Ground-fault monitoring screen: it shows open/closed indicators for switches A to E and lets the
''' operator run a manual test, restart automatic checking, isolate, and edit 400V and 48V
''' setpoints. Manual testing and restarting work by turning off or on the startup form's
''' TimerCheckGfNoWait, and Load reads that timer to decide whether Restart is offered. The setpoint
''' panels share activeFlag: opening either panel sets it, and either Close handler clears it. A
''' shared default instance gives other code one reusable form, in the VB6 style.
''' </summary>
Friend Class PMACSgroundfault
	Inherits System.Windows.Forms.Form

    Private Shared m_vb6FormDefInstance As PMACSgroundfault
    Private Shared m_InitializingDefInstance As Boolean
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            ' DefInstance raises this flag while it constructs a form, so that new object adopts
            ' itself as the default here.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any exception from the entry-point lookup is ignored, so the form still
                ' constructs without becoming the default.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        '  This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Every construction also shows the startup form's default instance.
        PMACSstartup.DefInstance.Show()

    End Sub

    Public Shared Property DefInstance() As PMACSgroundfault
        Get
            ' A disposed form cannot be shown again, so a closed default is replaced with a fresh
            ' one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag must be set before New runs and cleared afterwards, so only this
                ' construction registers itself as the default.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PMACSgroundfault()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PMACSgroundfault)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub PMACSgroundfault_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Restart is offered only when automatic checking is already stopped, as it is after a
        ' manual test.
        If Not PMACSstartup.DefInstance.TimerCheckGfNoWait.Enabled Then
            GFRestart.Visible = True
        End If


    End Sub

    Private Sub GFTesting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GFTesting.Click

        ' Automatic checking is stopped first, so the timer does not run alongside the manual
        ' test.
        PMACSstartup.DefInstance.TimerCheckGfNoWait.Enabled = False
        GFSwitchBOpen.Visible = True
        GFSwitchBClose.Visible = False
        GFSwitchAOpen.Visible = True
        GFSwitchAClose.Visible = False
        GFSwitchDOpen.Visible = True
        GFSwitchDClose.Visible = False
        GFSwitchCOpen.Visible = True
        GFSwitchCClose.Visible = False
        GFSwitchCOpen.Visible = True
        GFSwitchCClose.Visible = False
        GFSwitchEOpen.Visible = True
        GFSwitchEClose.Visible = False

        Dim ok As String = "test"
        GroundFault.ThreadVersionGFDetection(ok)

    End Sub

    Private Sub GFRestart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GFRestart.Click

        ' Automatic checking resumes, and Restart and Isolate are hidden until they are needed
        ' again.
        PMACSstartup.DefInstance.TimerCheckGfNoWait.Enabled = True
        GFRestart.Visible = False
        GFIsolate.Visible = False
        GFSwitchBOpen.Visible = True
        GFSwitchBClose.Visible = False
        GFSwitchAOpen.Visible = True
        GFSwitchAClose.Visible = False
        GFSwitchDOpen.Visible = True
        GFSwitchDClose.Visible = False
        GFSwitchCOpen.Visible = True
        GFSwitchCClose.Visible = False
        GFSwitchCOpen.Visible = True
        GFSwitchCClose.Visible = False
        GFSwitchEOpen.Visible = True
        GFSwitchEClose.Visible = False


    End Sub

    Private Sub PMACSgroundfault_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
    End Sub

    Private Sub Set400V_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Set400V.Click
        ' The flag stays set while the panel is open and is cleared only by GFSet400Close_Click.
        activeFlag = True
        GFSetpoint400.Visible = True

    End Sub

    Private Sub Set48V_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Set48V.Click
        activeFlag = True
        GFSetpoint48.Visible = True
    End Sub

    Private Sub GFIsolate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GFIsolate.Click
        GroundFault.GFIsolation()
    End Sub

    Private Sub GFSet400Send_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GFSet400Send.Click
        ' The panel closes only when SetGFSetpoints returns True; on False it stays open with the
        ' typed values so they can be corrected.
        If SetGFSetpoints("400V", GF400HighSetpoint.Text, GF400LowSetPoint.Text) Then
            GFSet400Close_Click(sender, e)
        End If
    End Sub

    Private Sub GFSet400Close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GFSet400Close.Click
        GFSetpoint400.Visible = False
        activeFlag = False
    End Sub

    Private Sub GFSet48Send_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GFSet48Send.Click
        ' Same rule as the 400V panel: a False result leaves the panel open, and closing goes
        ' through the Close handler so activeFlag is cleared.
        If SetGFSetpoints("48V", GF48HighSetpoint.Text, GF48LowSetPoint.Text) Then
            GFSet48Close_Click(sender, e)
        End If
    End Sub

    Private Sub GFSet48Close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GFSet48Close.Click
        GFSetpoint48.Visible = False
        activeFlag = False
    End Sub
End Class
