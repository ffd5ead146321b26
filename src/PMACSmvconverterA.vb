Friend Class PMACSmvconverterA
	Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' If this assembly has no entry point, the resulting error is ignored and no
				' default instance is set.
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

		'show the startup screen
		PMACSstartup.DefInstance.Show()

	End Sub

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As PMACSmvconverterA
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As PMACSmvconverterA
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag makes New register itself as the default instance, so a closed form is
				' rebuilt on next access.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PMACSmvconverterA()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As PMACSmvconverterA)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
End Class
