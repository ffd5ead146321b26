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
            ' Only a state of 1 counts as on; every other value shows OFF.
            ShoreStatus.ForeColor = System.Drawing.Color.YellowGreen
            ShoreStatus.Text = "Shore Power Supply is ON"
        Else
            ShoreStatus.ForeColor = System.Drawing.Color.Red
            ShoreStatus.Text = "Shore Power Supply is OFF"
        End If
        ' Ticking the box here raises CheckedChanged, which hides and disables both control
        ' buttons, so the screen always opens inhibited.
        Check1.CheckState = System.Windows.Forms.CheckState.Checked

        ShoreV.Text = CStr(Variables.Shore.ShoreVoltage) & " V"
        ShoreI.Text = VB6.Format(Variables.Shore.ShoreCurrent, "0.00") & " A"

        'Email01: add the estimated current to the display
        ShoreVEst.Text = VB6.Format(Variables.x_est(0, 0), "fixed") & " V"
        ' For example, 3.4 shows as "3.40 A".
        ShoreIEst.Text = VB6.Format(Variables.x_est(1, 0), "0.00") & " A"
    End Sub

    Private Sub Check1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckedChanged
        ' Zero is Unchecked; any other state, including Indeterminate, keeps the controls hidden.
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
        ' Preselect the radio button that matches the supply's current state.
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
            ' A closed form is disposed, so a fresh one is built the next time it is requested.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The constructor checks this flag to store itself as the default instance.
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
End Class
