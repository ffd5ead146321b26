' Event handlers for a form that shows seven interruptible 12 V loads, indexed 0 to 6. Each load's
' icon, label or switch opens that load's config panel, and only one panel is visible at a time.
' The Send and Close buttons hide the panel again. activeFlag is True while a panel is open and
' False after it closes. Loads are numbered from three when passed to SendIntLoad.
Option Strict Off
Option Explicit On
Partial Friend Class PMACS12Vintload
	Inherits System.Windows.Forms.Form
	
	
	Public Shared Property DefInstance() As PMACS12Vintload
		Get
			' A new form is built when none is cached or the cached one has been disposed. The
			' initializing flag is True only while the constructor runs.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PMACS12Vintload
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As PMACS12Vintload)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Sub PMACS12Vintload_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Short
		'This form loads all interruptible 12 controls
		For i = 0 To 6
			' The return value of IntLoad12Initialize is discarded here.
			Call IntLoad12Initialize(IntLoads12(i))
		Next i
		ConE.ForeColor = System.Drawing.Color.Red
	End Sub
	
	''' <summary>
	''' Handles Click as well as DoubleClick, so a single click is enough to open the panel.
	''' </summary>
	Private Sub IntLoad12_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad12.Click, IntLoad12.DoubleClick
		Dim Index As Short = IntLoad12.GetIndex(eventSender)
		Dim i As Short
		activeFlag = True
		' Hides all seven panels first so that only the chosen one ends up visible.
		For i = 0 To 6
			IntLoad12Config(i).Visible = False
		Next i
		i = IntLoad12Initialize(IntLoads12(Index))
		IntLoad12Config(Index).Visible = True
	End Sub
	
	Private Sub LabelIntLoad12_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelIntLoad12.Click, LabelIntLoad12.DoubleClick
		Dim Index As Short = LabelIntLoad12.GetIndex(eventSender)
		Dim i As Short
		activeFlag = True
		For i = 0 To 6
			IntLoad12Config(i).Visible = False
		Next i
		i = IntLoad12Initialize(IntLoads12(Index))
		IntLoad12Config(Index).Visible = True
	End Sub
	
	Private Sub _LabelIntLoad12_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _LabelIntLoad12_0.Click
		
	End Sub
	
	Private Sub _IntLoad12_1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _IntLoad12_1.Paint
		
	End Sub
	
	Private Sub _IntLoad12_0_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _IntLoad12_0.Paint
		
	End Sub
	
	Private Sub _LabelIntLoad12_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _LabelIntLoad12_2.Click
		
	End Sub

	''' <summary>
	''' Sends the load's panel to the service and closes it; an invalid limit keeps it open.
	''' </summary>
	Private Sub IntLoad12Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad12Send.Click
		Dim Index As Short = IntLoad12Send.GetIndex(eventSender)

		' Panel index 0 is sent as load 3, and 6 as load 9. The panel closes and activeFlag clears
		' only when SendIntLoad returns True.
		If SendIntLoad(Index + 3, IntLoad12SwitchClose(Index).Checked, Int12ILimit(Index).Text) Then
			IntLoad12Config(Index).Visible = False
			activeFlag = False
		End If
	End Sub

	Private Sub IntLoad12Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad12Close.Click
		IntLoad12Config(IntLoad12Close.GetIndex(eventSender)).Visible = False
		activeFlag = False
	End Sub

	Private Sub Switch12_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Switch12.Click, Switch12.DoubleClick
		' Passes the IntLoad12 control with the same index as the sender, so the load handler's
		' GetIndex finds the matching panel.
		IntLoad12_DoubleClick(IntLoad12(Switch12.GetIndex(eventSender)), eventArgs)
	End Sub

	Private Sub mnuReload_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuReload.Click
		Dim Y As Integer
		' Y is never assigned, so LoadData receives 0.
		LoadData(Y)
	End Sub

	''' <summary>
	''' Gives each 12 V load the default current limit set at start-up, keeping its switch as it is.
	''' </summary>
	Private Sub mnuDefault_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDefault.Click
		Dim LoadCnt As Short

		For LoadCnt = 0 To 6
			' Uses the same plus-three numbering as Send; each call's result is ignored.
			SendIntLoad(LoadCnt + 3, IntLoads12(LoadCnt).Load12S, CStr(IntLoads12(LoadCnt).DefaultCurrentLimit))
		Next LoadCnt
	End Sub

End Class
