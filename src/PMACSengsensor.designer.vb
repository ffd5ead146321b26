Partial Friend Class PMACSengsensor
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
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
    End Sub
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
#End Region 
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As PMACSengsensor
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As PMACSengsensor
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PMACSengsensor
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PMACSengsensor)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region 
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents DateTime As System.Windows.Forms.Label
    Friend WithEvents LVWetFP As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LVWet_XLC_B_Temp As System.Windows.Forms.TextBox
    Public WithEvents _LVDryT_6 As System.Windows.Forms.TextBox
    Public WithEvents _LVDryT_5 As System.Windows.Forms.TextBox
    Public WithEvents _LVDryT_4 As System.Windows.Forms.TextBox
    Public WithEvents _LVDryT_3 As System.Windows.Forms.TextBox
    Public WithEvents _LVDryT_2 As System.Windows.Forms.TextBox
    Public WithEvents _LVDryT_1 As System.Windows.Forms.TextBox
    Public WithEvents _LVDryT_0 As System.Windows.Forms.TextBox
    Public WithEvents LVDryRH As System.Windows.Forms.TextBox
    Public WithEvents _Label1_18 As System.Windows.Forms.Label
    Public WithEvents _Label1_17 As System.Windows.Forms.Label
    Public WithEvents _Label1_16 As System.Windows.Forms.Label
    Public WithEvents _Label1_15 As System.Windows.Forms.Label
    Public WithEvents _Label1_14 As System.Windows.Forms.Label
    Public WithEvents _Label1_13 As System.Windows.Forms.Label
    Public WithEvents _Label1_12 As System.Windows.Forms.Label
    Public WithEvents _TUnit_18 As System.Windows.Forms.Label
    Public WithEvents _TUnit_17 As System.Windows.Forms.Label
    Public WithEvents _TUnit_16 As System.Windows.Forms.Label
    Public WithEvents _TUnit_15 As System.Windows.Forms.Label
    Public WithEvents _TUnit_14 As System.Windows.Forms.Label
    Public WithEvents _TUnit_13 As System.Windows.Forms.Label
    Public WithEvents _TUnit_12 As System.Windows.Forms.Label
    Public WithEvents HUnit As System.Windows.Forms.Label
    Public WithEvents _LVDryTemp_6 As System.Windows.Forms.Label
    Public WithEvents _LVDryTemp_5 As System.Windows.Forms.Label
    Public WithEvents _LVDryTemp_4 As System.Windows.Forms.Label
    Public WithEvents _LVDryTemp_3 As System.Windows.Forms.Label
    Public WithEvents _LVDryTemp_2 As System.Windows.Forms.Label
    Public WithEvents _LVDryTemp_1 As System.Windows.Forms.Label
End Class
