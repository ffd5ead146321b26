Option Strict Off
Option Explicit On
Partial Friend Class PMACSalarm
    Private Shared m_vb6FormDefInstance As PMACSalarm
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As PMACSalarm
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' Lets the constructor adopt the new form as the default before the assignment
                ' below completes.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PMACSalarm()
                m_InitializingDefInstance = False
            End If
            Return m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PMACSalarm)
            m_vb6FormDefInstance = Value
        End Set
    End Property
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' EntryPoint is Nothing when no executable entry point exists; the empty Catch
                ' absorbs that.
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
        ' Every construction, including the lazy one in DefInstance, also shows the startup
        ' window.
        PMACSstartup.DefInstance.Show()

    End Sub
    Private Sub PMACSalarm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A log shown modal ends its dialog through its result, which enables again the windows
        ' that the dialog disabled; a log shown modeless ignores it.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        ' Hiding instead of closing keeps the form undisposed, so DefInstance keeps returning this
        ' same instance.
        DefInstance.Visible = False
        frm1.Visible = False
    End Sub

End Class
