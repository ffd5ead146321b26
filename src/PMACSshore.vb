' Shows the shore power supply's state, measured voltage and current, and the estimated values
' from Variables.x_est. It lets the user switch the supply or set its limits once the check box is
' cleared. Each action button opens a frame: Frame1 for on/off and Frame2 for limits. A frame's
' confirm button sends the choice through a new load service object and records it in
' Variables.Shore, while its cancel button only hides the frame. DefInstance shares one form
' instance and rebuilds it when none exists or the old one is disposed.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Double
Imports System.String
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class PMACSshore
    Inherits System.Windows.Forms.Form


    Private Sub PMACSshore_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'If the comparor excutes the shore power supply,the status of the shore power
        'supply is on:
        If Variables.Shore.ShoreState = 1 Then
            ShoreStatus.ForeColor = System.Drawing.Color.YellowGreen
            ShoreStatus.Text = "Shore Power Supply is ON"
        Else
            ShoreStatus.ForeColor = System.Drawing.Color.Red
            ShoreStatus.Text = "Shore Power Supply is OFF"
        End If
        ' Checking the box here hides and disables both action buttons through
        ' Check1_CheckedChanged, so the form opens with the controls locked.
        Check1.CheckState = System.Windows.Forms.CheckState.Checked

        ' Voltage is shown through CStr with no fixed decimals, while current is always rounded to
        ' two places.
        ShoreV.Text = CStr(Variables.Shore.ShoreVoltage) & " V"
        ShoreI.Text = VB6.Format(Variables.Shore.ShoreCurrent, "0.00") & " A"

        'Email01: add the estimated current to the display
        ShoreVEst.Text = VB6.Format(Variables.x_est(0, 0), "fixed") & " V"
        ' Row 0 of x_est is shown as volts and row 1 as amps; the "fixed" format also gives two
        ' decimals.
        ShoreIEst.Text = VB6.Format(Variables.x_est(1, 0), "0.00") & " A"
    End Sub

    Private Sub Check1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckedChanged
        ' A CheckState of 0 is Unchecked, so clearing the box is what unlocks the action buttons.
        If Check1.CheckState = 0 Then
            TurnShoreOnOff.Visible = True
            SetShoreLimits.Visible = True
            TurnShoreOnOff.Enabled = True
            SetShoreLimits.Enabled = True
        Else
            TurnShoreOnOff.Visible = False
            SetShoreLimits.Visible = False
            TurnShoreOnOff.Enabled = False
            SetShoreLimits.Enabled = False
        End If
    End Sub

    Private Sub TurnShoreOnOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TurnShoreOnOff.Click
        ' The radio button for the current state is preselected, so confirming without a change
        ' resends the same state.
        If Variables.Shore.ShoreState = 1 Then
            ShoreTurnOn.Checked = True
        Else
            ShoreTurnOff.Checked = True
        End If
        Frame1.Visible = True
        Frame1.Enabled = True
    End Sub

    Private Sub SetShoreLimits_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SetShoreLimits.Click
        Frame2.Visible = True
        Frame2.Enabled = True
    End Sub


#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As PMACSshore
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As PMACSshore
        Get
            ' A closed form is disposed, so a new one is built on the next access instead of
            ' returning the dead instance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PMACSshore
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PMACSshore)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region 

    ''' <summary>
    ''' Switches the shore power supply on or off as chosen and shows its new state.
    ''' </summary>
    Private Sub ShoreOnOffConfirm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ShoreOnOffConfirm.Click
        Dim ServiceL As New Project1.edu.bellanex.calveto.pmacs.load_service()
        ' IIf returns an Object, which Option Strict Off lets convert to Integer: 1 for on and 0
        ' for off, the same codes the Load handler tests.
        Dim state As Integer = IIf(ShoreTurnOn.Checked, 1, 0)

        ' The service is called before the local state is updated, so an exception from the call
        ' leaves ShoreState and the display unchanged.
        ServiceL.setSPSState(state)
        Variables.Shore.ShoreState = state
        ShoreInitialize(Variables.Shore)
        Frame1.Visible = False
    End Sub

    Private Sub ShoreOnOffCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ShoreOnOffCancel.Click
        Frame1.Visible = False
    End Sub

    ''' <summary>
    ''' Sends the voltage (V) and current (A, which the service counts in thousandths) limits. An
    ''' entry that is not a number sends nothing.
    ''' </summary>
    Private Sub ShoreSetLimitConfirm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ShoreSetLimitConfirm.Click
        Dim ServiceL As New Project1.edu.bellanex.calveto.pmacs.load_service()

        ' OrElse stops at the first failing entry, so the current text is not checked when the
        ' voltage text fails.
        If Not NumberEntered(ShoreVLimit.Text, "Invalid Shore Limit") OrElse Not NumberEntered(ShoreILimit.Text, "Invalid Shore Limit") Then
            Exit Sub
        End If
        Variables.Shore.ShoreVoltageLimit = CDbl(ShoreVLimit.Text)
        Variables.Shore.ShoreCurrentLimit = CDbl(ShoreILimit.Text)
        ' CInt rounds halves to even, so a 12.5 V limit is sent as 12 while the stored limit keeps
        ' 12.5.
        ServiceL.setSPSVoltage(CInt(Variables.Shore.ShoreVoltageLimit))
        ' A 2.5 A limit is sent as 2500.
        ServiceL.setSPSCurrent(CInt(Variables.Shore.ShoreCurrentLimit * 1000))
        Frame2.Visible = False
    End Sub

    Private Sub ShoreSetLimitCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ShoreSetLimitCancel.Click
        Frame2.Visible = False
    End Sub

End Class
