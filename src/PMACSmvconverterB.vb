' Windows form that keeps one shared default instance, created on demand through DefInstance, and
' shows the PMACSstartup form each time it is constructed.
Option Strict Off
Option Explicit On
Friend Class PMACSmvconverterB
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As PMACSmvconverterB
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As PMACSmvconverterB
		Get
			' A disposed instance is replaced, so reading DefInstance after the form is closed
			' returns a new form.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag tells the constructor to register itself as the default instance.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PMACSmvconverterB
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As PMACSmvconverterB)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any exception from the entry-point check is swallowed, so construction
				' continues.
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
		' Every new instance, including one made through DefInstance, shows the startup form's
		' default instance.
		PMACSstartup.DefInstance.Show()
	End Sub
End Class
