Option Strict Off
Option Explicit On
Partial Class PMACSintload

	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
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
    Public WithEvents _LoadID48Int_2 As System.Windows.Forms.TextBox
    Public WithEvents _Int48ILimit_2 As System.Windows.Forms.TextBox
    Public WithEvents _IntLoad48Close_2 As System.Windows.Forms.Button
    Public WithEvents _IntLoad48Send_2 As System.Windows.Forms.Button
    Public WithEvents _IntLoad48SwitchClose_2 As System.Windows.Forms.RadioButton
    Public WithEvents _IntLoad48SwitchOpen_2 As System.Windows.Forms.RadioButton
    Public WithEvents _Label1_8 As System.Windows.Forms.Label
    Public WithEvents _I48_2 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48ILimit_2 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48Config_2 As System.Windows.Forms.GroupBox
    Public WithEvents _Load_48IntI_2 As System.Windows.Forms.TextBox
    Public WithEvents _LabelIntLoad48_2 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48_2 As System.Windows.Forms.Panel
    Public WithEvents _LoadID5Int_0 As System.Windows.Forms.TextBox
    Public WithEvents _Int5ILimit_0 As System.Windows.Forms.TextBox
    Public WithEvents _IntLoad5Close_0 As System.Windows.Forms.Button
    Public WithEvents _IntLoad5Send_0 As System.Windows.Forms.Button
    Public WithEvents _IntLoad5SwitchClose_0 As System.Windows.Forms.RadioButton
    Public WithEvents _IntLoad5SwitchOpen_0 As System.Windows.Forms.RadioButton
    Public WithEvents _Label1_13 As System.Windows.Forms.Label
    Public WithEvents _I5_0 As System.Windows.Forms.Label
    Public WithEvents _IntLoad5ILimit_0 As System.Windows.Forms.Label
    Public WithEvents _IntLoad5Config_0 As System.Windows.Forms.GroupBox
    Public WithEvents _LabelIntLoad5_0 As System.Windows.Forms.Label
    Public WithEvents _IntLoad5_0 As System.Windows.Forms.Panel
    Public WithEvents _Load_5IntI_0 As System.Windows.Forms.TextBox
    Public WithEvents _vBus_4 As System.Windows.Forms.Label
    Public WithEvents _Line6_1 As System.Windows.Forms.Label
    Public WithEvents _Line12_1 As System.Windows.Forms.Label
    Public WithEvents _Line19_1 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48Switch_2 As System.Windows.Forms.Label
    Public WithEvents _Switch48_2 As System.Windows.Forms.Label
    Public WithEvents _vBus_3 As System.Windows.Forms.Label
    Public WithEvents Line13 As System.Windows.Forms.Label
    Public WithEvents _Line17_2 As System.Windows.Forms.Label
    Public WithEvents _Line4_2 As System.Windows.Forms.Label
    Public WithEvents _IntLoad5Switch_0 As System.Windows.Forms.Label
    Public WithEvents _Switch5_0 As System.Windows.Forms.Label
    Public WithEvents UnassignedChannel As System.Windows.Forms.GroupBox
    Public WithEvents _IntLoad5SwitchOpen_1 As System.Windows.Forms.RadioButton
    Public WithEvents _IntLoad5SwitchClose_1 As System.Windows.Forms.RadioButton
    Public WithEvents _IntLoad5Send_1 As System.Windows.Forms.Button
    Public WithEvents _IntLoad5Close_1 As System.Windows.Forms.Button
    Public WithEvents _Int5ILimit_1 As System.Windows.Forms.TextBox
    Public WithEvents _LoadID5Int_1 As System.Windows.Forms.TextBox
    Public WithEvents _IntLoad5ILimit_1 As System.Windows.Forms.Label
    Public WithEvents _I5_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_12 As System.Windows.Forms.Label
    Public WithEvents _IntLoad5Config_1 As System.Windows.Forms.GroupBox
    Public WithEvents _LabelIntLoad5_1 As System.Windows.Forms.Label
    Public WithEvents _IntLoad5_1 As System.Windows.Forms.Panel
    Public WithEvents _Load_5IntI_1 As System.Windows.Forms.TextBox
    Public WithEvents _vBus_2 As System.Windows.Forms.Label
    Public WithEvents _Line18_2 As System.Windows.Forms.Label
    Public WithEvents _Line11_2 As System.Windows.Forms.Label
    Public WithEvents _Line5_2 As System.Windows.Forms.Label
    Public WithEvents _IntLoad5Switch_1 As System.Windows.Forms.Label
    Public WithEvents _Switch5_1 As System.Windows.Forms.Label
    Public WithEvents ObservControlSubsys As System.Windows.Forms.GroupBox
    Public WithEvents _Load_12IntI_6 As System.Windows.Forms.TextBox
    Public WithEvents _LabelIntLoad12_6 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12_6 As System.Windows.Forms.Panel
    Public WithEvents _LoadID12Int_6 As System.Windows.Forms.TextBox
    Public WithEvents _Int12ILimit_6 As System.Windows.Forms.TextBox
#End Region
End Class
