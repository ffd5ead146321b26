Partial Class PMACS12Vintload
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
    Public WithEvents _IntLoad12Close_6 As System.Windows.Forms.Button
    Public WithEvents _IntLoad12Send_6 As System.Windows.Forms.Button
    Public WithEvents _IntLoad12SwitchClose_6 As System.Windows.Forms.RadioButton
    Public WithEvents _IntLoad12SwitchOpen_6 As System.Windows.Forms.RadioButton
    Public WithEvents _Int12V_6 As System.Windows.Forms.TextBox
    Public WithEvents _Int12ILimit_6 As System.Windows.Forms.TextBox
    Public WithEvents _LoadID12Int_6 As System.Windows.Forms.TextBox
    Public WithEvents _V48_6 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12V_6 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12ILimit_6 As System.Windows.Forms.Label
    Public WithEvents _I12_6 As System.Windows.Forms.Label
    Public WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12Config_6 As System.Windows.Forms.GroupBox
    Public WithEvents _IntLoad12Close_5 As System.Windows.Forms.Button
    Public WithEvents _IntLoad12Send_5 As System.Windows.Forms.Button
    Public WithEvents _IntLoad12SwitchClose_5 As System.Windows.Forms.RadioButton
    Public WithEvents _IntLoad12SwitchOpen_5 As System.Windows.Forms.RadioButton
    Public WithEvents _Int12V_5 As System.Windows.Forms.TextBox
    Public WithEvents _Int12ILimit_5 As System.Windows.Forms.TextBox
    Public WithEvents _LoadID12Int_5 As System.Windows.Forms.TextBox
    Public WithEvents _V48_4 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12V_5 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12ILimit_5 As System.Windows.Forms.Label
    Public WithEvents _I12_5 As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12Config_5 As System.Windows.Forms.GroupBox
    Public WithEvents _IntLoad12Close_4 As System.Windows.Forms.Button
    Public WithEvents _IntLoad12Send_4 As System.Windows.Forms.Button
    Public WithEvents _IntLoad12SwitchClose_4 As System.Windows.Forms.RadioButton
    Public WithEvents _IntLoad12SwitchOpen_4 As System.Windows.Forms.RadioButton
    Public WithEvents _Int12V_4 As System.Windows.Forms.TextBox
    Public WithEvents _Int12ILimit_4 As System.Windows.Forms.TextBox
    Public WithEvents _LoadID12Int_4 As System.Windows.Forms.TextBox
    Public WithEvents _V48_3 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12V_4 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12ILimit_4 As System.Windows.Forms.Label
    Public WithEvents _I12_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12Config_4 As System.Windows.Forms.GroupBox
    Public WithEvents _LabelIntLoad12_6 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12_6 As System.Windows.Forms.Panel
    Public WithEvents _Load_12IntI_6 As System.Windows.Forms.TextBox
    Public WithEvents _LabelIntLoad12_5 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12_5 As System.Windows.Forms.Panel
    Public WithEvents _Load_12IntI_5 As System.Windows.Forms.TextBox
    Public WithEvents _LabelIntLoad12_4 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12_4 As System.Windows.Forms.Panel
    Public WithEvents _Load_12IntI_4 As System.Windows.Forms.TextBox
    Public WithEvents _LoadID12Int_3 As System.Windows.Forms.TextBox
    Public WithEvents _Int12ILimit_3 As System.Windows.Forms.TextBox
    Public WithEvents _Int12V_3 As System.Windows.Forms.TextBox
    Public WithEvents _IntLoad12SwitchOpen_3 As System.Windows.Forms.RadioButton
    Public WithEvents _IntLoad12SwitchClose_3 As System.Windows.Forms.RadioButton
    Public WithEvents _IntLoad12Send_3 As System.Windows.Forms.Button
    Public WithEvents _IntLoad12Close_3 As System.Windows.Forms.Button
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _I12_3 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12ILimit_3 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12V_3 As System.Windows.Forms.Label
    Public WithEvents _V48_5 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12Config_3 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadID12Int_2 As System.Windows.Forms.TextBox
    Public WithEvents _Int12ILimit_2 As System.Windows.Forms.TextBox
#End Region
End Class
