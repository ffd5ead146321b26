' Event handlers for a form that configures numbered interface loads grouped as 48, 12 and 5 sets,
' with seven, seven and two configuration panels. Clicking a load, its label or its switch hides
' every panel in that group, fills the chosen panel through the matching Initialize function and
' shows it, setting activeFlag. The Send button passes a load number, switch state and limit text
' to SendIntLoad and closes the panel only when that call returns True, while Close just hides it.
' Menu items open companion forms through their shared DefInstance properties.
Partial Friend Class PMACSintload
	Inherits System.Windows.Forms.Form

#Region "Upgrade Support "
	Public Shared Property DefInstance() As PMACSintload
		Get
            ' A new form is built on first use and again whenever the previous one was disposed,
            ' so every caller shares one live instance per form type.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag is True only while the constructor runs.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PMACSintload()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As PMACSintload)
			' Assigning replaces the shared reference without disposing the old form.
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 

    Private Sub PMACSintload_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub IntLoad48_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad48.Click, IntLoad48.DoubleClick
        Dim Index As Short
        ' GetIndex maps the clicked control back to its position in the control array, which is
        ' also the index of its panel and of its IntLoads48 entry.
        Index = IntLoad48.GetIndex(eventSender)
        activeFlag = True
        Dim I As Short
        ' All seven panels are hidden first, so at most one 48 panel is visible after the click.
        For I = 0 To 6
            IntLoad48Config(I).Visible = False
        Next I

        ' The return value is stored in the loop variable only because a function call needs a
        ' target; nothing reads it afterwards.
        I = IntLoad48Initialize(IntLoads48(Index))

        ' The panel is shown only after Initialize has filled it from the selected load.
        IntLoad48Config(Index).Visible = True

    End Sub
    ''' <summary>
    ''' Same steps as IntLoad48_DoubleClick, with the index taken from the label array so that a
    ''' label opens the panel of the load it labels.
    ''' </summary>
    Private Sub LabelIntLoad48_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelIntLoad48.Click, LabelIntLoad48.DoubleClick
        Dim Index As Short
        Index = LabelIntLoad48.GetIndex(eventSender)
        activeFlag = True
        Dim I As Short
        For I = 0 To 6
            IntLoad48Config(I).Visible = False
        Next I

        I = IntLoad48Initialize(IntLoads48(Index))

        IntLoad48Config(Index).Visible = True

    End Sub
    Private Sub IntLoad12_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad12.Click, IntLoad12.DoubleClick
        Dim Index As Short
        Index = IntLoad12.GetIndex(eventSender)
        activeFlag = True
        Dim I As Short
        ' The 12 group uses the same hide, initialize and show order over its seven panels.
        For I = 0 To 6
            IntLoad12Config(I).Visible = False
        Next I

        I = IntLoad12Initialize(IntLoads12(Index))

        IntLoad12Config(Index).Visible = True

    End Sub
    Private Sub LabelIntLoad12_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelIntLoad12.Click, LabelIntLoad12.DoubleClick
        Dim Index As Short
        Index = LabelIntLoad12.GetIndex(eventSender)
        activeFlag = True
        Dim I As Short
        For I = 0 To 6
            IntLoad12Config(I).Visible = False
        Next I

        I = IntLoad12Initialize(IntLoads12(Index))

        IntLoad12Config(Index).Visible = True

    End Sub
    Private Sub IntLoad5_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad5.Click, IntLoad5.DoubleClick
        Dim Index As Short
        Index = IntLoad5.GetIndex(eventSender)
        activeFlag = True
        Dim I As Short
        ' The 5 group has only two panels, so the loop covers indices 0 and 1.
        For I = 0 To 1
            IntLoad5Config(I).Visible = False
        Next I

        I = IntLoad5Initialize(IntLoads5(Index))

        IntLoad5Config(Index).Visible = True

    End Sub
    ''' <summary>
    ''' Label twin of IntLoad5_DoubleClick, reaching the same panel by the same index.
    ''' </summary>
    Private Sub LabelIntLoad5_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelIntLoad5.Click, LabelIntLoad5.DoubleClick
        Dim Index As Short
        Index = LabelIntLoad5.GetIndex(eventSender)
        activeFlag = True
        Dim I As Short
        For I = 0 To 1
            IntLoad5Config(I).Visible = False
        Next I

        I = IntLoad5Initialize(IntLoads5(Index))

        IntLoad5Config(Index).Visible = True

    End Sub

    Private Sub mnuIntLoad48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIntLoad48.Click
        ' checks the number of monitors available and, when there is more than one,
        ' places the window on the second monitor.
        Dim monitors() As Screen
        Dim bounds As Integer
        monitors = Screen.AllScreens
        ' GetUpperBound(0) is the count of screens minus one, so 0 means a single monitor and the
        ' form opens in its default place.
        bounds = monitors.GetUpperBound(0)

        ' check if there is more than one monitor
        If bounds = 0 Then
            PMACS48Vintload.DefInstance.Show()
        Else
            ' Clearing MdiParent before Show makes the form a top-level window, which can then be
            ' placed outside the parent's client area.
            PMACS48Vintload.DefInstance.MdiParent = Nothing
            PMACS48Vintload.DefInstance.Show()
            PMACS48Vintload.DefInstance.Top = 1
            PMACS48Vintload.DefInstance.Width = 1280
            PMACS48Vintload.DefInstance.Height = 1023
            ' The state is set to Normal so that the fixed size and the later Left of 1281 apply
            ' to a restored window and are not overridden by a maximized state.
            PMACS48Vintload.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
            ' With a 1280-pixel-wide first screen, x = 1281 puts the window's left edge just past
            ' it, on a screen arranged to its right.
            PMACS48Vintload.DefInstance.Left = 1281
        End If

    End Sub
    Private Sub mnuIntLoad5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIntLoad5.Click
        ' checks the number of monitors available and, when there is more than one,
        ' places the window on the second monitor.
        Dim monitors() As Screen
        Dim bounds As Integer
        monitors = Screen.AllScreens
        bounds = monitors.GetUpperBound(0)

        ' check if there is more than one monitor
        If bounds = 0 Then
            ' Same monitor test and fixed placement as the 48 menu handler, applied to the 5 form.
            PMACS5Vintload.DefInstance.Show()
        Else
            PMACS5Vintload.DefInstance.MdiParent = Nothing
            PMACS5Vintload.DefInstance.Show()
            PMACS5Vintload.DefInstance.Top = 1
            PMACS5Vintload.DefInstance.Width = 1280
            PMACS5Vintload.DefInstance.Height = 1023
            PMACS5Vintload.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
            PMACS5Vintload.DefInstance.Left = 1281
        End If

    End Sub
    Private Sub mnuIntLoad12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIntLoad12.Click
        ' checks the number of monitors available and, when there is more than one,
        ' places the window on the second monitor.
        Dim monitors() As Screen
        Dim bounds As Integer
        monitors = Screen.AllScreens
        bounds = monitors.GetUpperBound(0)

        ' check if there is more than one monitor
        If bounds = 0 Then
            ' Same monitor test and fixed placement, applied to the 12 form.
            PMACS12Vintload.DefInstance.Show()
        Else
            PMACS12Vintload.DefInstance.MdiParent = Nothing
            PMACS12Vintload.DefInstance.Show()
            PMACS12Vintload.DefInstance.Top = 1
            PMACS12Vintload.DefInstance.Width = 1280
            PMACS12Vintload.DefInstance.Height = 1023
            PMACS12Vintload.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
            PMACS12Vintload.DefInstance.Left = 1281
        End If

    End Sub
    Private Sub mnuAlarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAlarm.Click
        ' checks the number of monitors available and, when there is more than one,
        ' places the window on the second monitor.
        Dim monitors() As Screen
        Dim bounds As Integer
        monitors = Screen.AllScreens
        bounds = monitors.GetUpperBound(0)

        ' check if there is more than one monitor
        If bounds = 0 Then
            ' Same monitor test and fixed placement, applied to the alarm form.
            PMACSalarm.DefInstance.Show()
        Else
            PMACSalarm.DefInstance.MdiParent = Nothing
            PMACSalarm.DefInstance.Show()
            PMACSalarm.DefInstance.Top = 1
            PMACSalarm.DefInstance.Width = 1280
            PMACSalarm.DefInstance.Height = 1023
            PMACSalarm.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
            PMACSalarm.DefInstance.Left = 1281
        End If

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIntLoad12.Click

    End Sub

    ''' <summary>
    ''' Sends the load's panel to the service and closes it; an invalid limit keeps it open.
    ''' </summary>
    Private Sub IntLoad48Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad48Send.Click
        Dim Index As Short = IntLoad48Send.GetIndex(eventSender)

        ' The 48 loads are numbered from 10, so panel index 0 sends load 10 and index 6 sends load
        ' 16.
        If SendIntLoad(Index + 10, IntLoad48SwitchClose(Index).Checked, Int48ILimit(Index).Text) Then
            IntLoad48Config(Index).Visible = False
            ' activeFlag is cleared only on a successful send; a failed send leaves both the panel
            ' and the flag as they were.
            activeFlag = False
        End If
    End Sub

    Private Sub IntLoad48Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad48Close.Click
        ' Hides the panel without sending anything, discarding any edits.
        IntLoad48Config(IntLoad48Close.GetIndex(eventSender)).Visible = False
        activeFlag = False
    End Sub

    Private Sub Switch48_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Switch48.Click, Switch48.DoubleClick
        ' Passing the IntLoad48 control that shares the switch's index makes GetIndex in the
        ' called handler resolve to that same index.
        IntLoad48_DoubleClick(IntLoad48(Switch48.GetIndex(eventSender)), eventArgs)
    End Sub

    ''' <summary>
    ''' Sends the load's panel to the service and closes it; an invalid limit keeps it open.
    ''' </summary>
    Private Sub IntLoad12Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad12Send.Click
        Dim Index As Short = IntLoad12Send.GetIndex(eventSender)

        ' The 12 loads are numbered from 3, so indices 0 to 6 send loads 3 to 9.
        If SendIntLoad(Index + 3, IntLoad12SwitchClose(Index).Checked, Int12ILimit(Index).Text) Then
            IntLoad12Config(Index).Visible = False
            activeFlag = False
        End If
    End Sub

    Private Sub IntLoad12Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad12Close.Click
        ' Close hides the 12 panel without calling SendIntLoad.
        IntLoad12Config(IntLoad12Close.GetIndex(eventSender)).Visible = False
        activeFlag = False
    End Sub

    Private Sub Switch12_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Switch12.Click, Switch12.DoubleClick
        ' Forwards the switch click as a click on the IntLoad12 control with the same index.
        IntLoad12_DoubleClick(IntLoad12(Switch12.GetIndex(eventSender)), eventArgs)
    End Sub

    ''' <summary>
    ''' Sends the load's panel to the service and closes it; an invalid limit keeps it open.
    ''' </summary>
    Private Sub IntLoad5Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad5Send.Click
        Dim Index As Short = IntLoad5Send.GetIndex(eventSender)

        ' The 5 loads are numbered from 1, so indices 0 and 1 send loads 1 and 2.
        If SendIntLoad(Index + 1, IntLoad5SwitchClose(Index).Checked, Int5ILimit(Index).Text) Then
            IntLoad5Config(Index).Visible = False
            activeFlag = False
        End If
    End Sub

    Private Sub IntLoad5Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad5Close.Click
        ' Close hides the 5 panel without calling SendIntLoad.
        IntLoad5Config(IntLoad5Close.GetIndex(eventSender)).Visible = False
        activeFlag = False
    End Sub

    Private Sub Switch5_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Switch5.Click, Switch5.DoubleClick
        ' Forwards the switch click as a click on the IntLoad5 control with the same index.
        IntLoad5_DoubleClick(IntLoad5(Switch5.GetIndex(eventSender)), eventArgs)
    End Sub

    Private Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
        ' Closing the form disposes it, so the next DefInstance read builds a fresh one.
        Me.Close()
    End Sub

End Class
