Option Strict Off
Option Explicit On
Partial Friend Class PMACSextload
	Inherits System.Windows.Forms.Form
	
	
	'This form is a representation of an external load, the individual load objects are not instantiated when this form is loaded
	'if the user selects a load that has not been already been converted to an individual object. Converting the data in the CSV
	'load list into individual load objects both 1) eats up lots of memory for objects not yet accessed, and 2) adds an
	'exponential amount of time to the startup time because of the total number of loads. This form is the same as
	'PMACSLoad (which represents a generic load for use when individual load objects have been instantiated). Both Forms do the
	'same thing, but with slightly different properties.
	
	
    Public Sub New()
        MyBase.New()
        ' Only the first qualifying instance is stored. Once m_vb6FormDefInstance is set, later
        ' instances never replace it.
        If m_vb6FormDefInstance Is Nothing Then
            ' While m_InitializingDefInstance is set, this instance becomes the default without
            ' the start-up form check.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' EntryPoint is Nothing when the assembly has no entry point, so reading
                ' DeclaringType would throw. The empty Catch leaves the default instance unset in
                ' that case instead of failing construction.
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

        ' This runs after InitializeComponent on every construction of this form, so each new
        ' instance also shows the start-up form.
        PMACSstartup.DefInstance.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False on the finalizer path, where managed components must not be touched.
        ' They are released only on an explicit Dispose.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' This runs on both paths so the base form always releases its own resources.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Controls are declared per load group. The numeric suffix (_7 here, _6 below) is the group
    ''' index, and each group repeats the same names.
    ''' </summary>
    Public WithEvents _LoadILimit48_7 As System.Windows.Forms.TextBox
    Public WithEvents _LoadILimit400_7 As System.Windows.Forms.TextBox
    Public WithEvents _LoadSwitchClose_400_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitchOpen_400_7 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Radio buttons inside one GroupBox are mutually exclusive, so only one of open and close can
    ''' be checked for each side.
    ''' </summary>
    Public WithEvents _LoadSwitch_400_7 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadSwitchClose_48_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitchOpen_48_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitch_48_7 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadHigh_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadMedium_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadLow_7 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' In the same way, only one of High, Medium and Low can be checked within a group.
    ''' </summary>
    Public WithEvents _LoadPriority_7 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadSend_7 As System.Windows.Forms.Button
    Public WithEvents _LoadClose_7 As System.Windows.Forms.Button
    Public WithEvents _LoadID400_7 As System.Windows.Forms.TextBox
    Public WithEvents _LoadDeadfaceOpen_400_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadfaceClose_400_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadface_400_7 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadDeadfaceOpen_48_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadfaceClose_48_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadface_48_7 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadID48_7 As System.Windows.Forms.TextBox
    Public WithEvents _A1_7 As System.Windows.Forms.Label
    Public WithEvents _I_limit1_7 As System.Windows.Forms.Label
    Public WithEvents _I_limit_7 As System.Windows.Forms.Label
    Public WithEvents _Load_48_7 As System.Windows.Forms.Label
    Public WithEvents _Load_400_7 As System.Windows.Forms.Label
    Public WithEvents _A11_7 As System.Windows.Forms.Label
    Public WithEvents _LoadPrior_7 As System.Windows.Forms.Label
    Public WithEvents _LoadIDLabel400_7 As System.Windows.Forms.Label
    Public WithEvents _LoadIDLabel48_7 As System.Windows.Forms.Label
    Public WithEvents _LoadConfig_7 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadILimit48_6 As System.Windows.Forms.TextBox
    Public WithEvents _LoadILimit400_6 As System.Windows.Forms.TextBox
    Public WithEvents _LoadSwitchClose_400_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitchOpen_400_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitch_400_6 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadSwitchClose_48_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitchOpen_48_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitch_48_6 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadHigh_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadMedium_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadLow_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadPriority_6 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadSend_6 As System.Windows.Forms.Button
    Public WithEvents _LoadClose_6 As System.Windows.Forms.Button
    Public WithEvents _LoadID400_6 As System.Windows.Forms.TextBox
    Public WithEvents _LoadDeadfaceOpen_400_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadfaceClose_400_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadface_400_6 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadDeadfaceOpen_48_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadfaceClose_48_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadface_48_6 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadID48_6 As System.Windows.Forms.TextBox
    Public WithEvents _A1_6 As System.Windows.Forms.Label
    Public WithEvents _I_limit1_6 As System.Windows.Forms.Label
    Public WithEvents _I_limit_6 As System.Windows.Forms.Label
    Public WithEvents _Load_48_6 As System.Windows.Forms.Label
    Public WithEvents _Load_400_6 As System.Windows.Forms.Label
    Public WithEvents _A11_6 As System.Windows.Forms.Label
    Public WithEvents _LoadPrior_6 As System.Windows.Forms.Label
    Public WithEvents _LoadIDLabel400_6 As System.Windows.Forms.Label

End Class
