Option Strict Off
Option Explicit On
Partial Class PMACS48Vintload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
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
	Public WithEvents _LoadID48Int_0 As System.Windows.Forms.TextBox
	Public WithEvents _Int48ILimit_0 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad48Close_0 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48Send_0 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48SwitchClose_0 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48SwitchOpen_0 As System.Windows.Forms.RadioButton
	Public WithEvents _Int48V_0 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _I48_0 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48ILimit_0 As System.Windows.Forms.Label
	Public WithEvents _V48_0 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48V_0 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48Config_0 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadID48Int_1 As System.Windows.Forms.TextBox
	Public WithEvents _Int48ILimit_1 As System.Windows.Forms.TextBox
	Public WithEvents _Int48V_1 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad48SwitchOpen_1 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48SwitchClose_1 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48Send_1 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48Close_1 As System.Windows.Forms.Button
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _I48_1 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48ILimit_1 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48V_1 As System.Windows.Forms.Label
	Public WithEvents _V48_1 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48Config_1 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadID48Int_3 As System.Windows.Forms.TextBox
	Public WithEvents _Int48ILimit_3 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad48Close_3 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48Send_3 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48SwitchClose_3 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48SwitchOpen_3 As System.Windows.Forms.RadioButton
	Public WithEvents _Int48V_3 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _I48_3 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48ILimit_3 As System.Windows.Forms.Label
	Public WithEvents _V48_3 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48V_3 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48Config_3 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadID48Int_4 As System.Windows.Forms.TextBox
	Public WithEvents _Int48ILimit_4 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad48Close_4 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48Send_4 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48SwitchClose_4 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48SwitchOpen_4 As System.Windows.Forms.RadioButton
	Public WithEvents _Int48V_4 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _I48_4 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48ILimit_4 As System.Windows.Forms.Label
	Public WithEvents _V48_4 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48V_4 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48Config_4 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadID48Int_5 As System.Windows.Forms.TextBox
	Public WithEvents _Int48ILimit_5 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad48Close_5 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48Send_5 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48SwitchClose_5 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48SwitchOpen_5 As System.Windows.Forms.RadioButton
	Public WithEvents _Int48V_5 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _I48_5 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48ILimit_5 As System.Windows.Forms.Label
	Public WithEvents _V48_5 As System.Windows.Forms.Label
#End Region
End Class
