' Handles the events of a form that drives seven 48 V loads, each with a set of controls at
' indices 0 to 6. Clicking a load, its label or its switch hides every config panel, runs
' IntLoad48Initialize on that load's IntLoads48 entry, shows its panel and sets activeFlag.
' Sending or closing the panel hides it and clears activeFlag. The menu handlers reload data or
' resend every load's default limit.
Partial Friend Class PMACS48Vintload
    Inherits System.Windows.Forms.Form
    Public Shared Property DefInstance() As PMACS48Vintload
        Get
            ' A closed form is disposed, so the next read builds a fresh instance instead of
            ' returning the dead one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag is raised only for the duration of the constructor call.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PMACS48Vintload()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PMACS48Vintload)
            m_vb6FormDefInstance = Value
        End Set
    End Property
    Private Sub PMACS48Vintload_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short
        ' All seven entries are initialised on load; the results are discarded.
        For i = 0 To 6
            Dim temp As Object = IntLoad48Initialize(IntLoads48(i))
        Next
        ConD.ForeColor = System.Drawing.Color.Red

    End Sub
    Private Sub IntLoad48_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad48.DoubleClick, IntLoad48.Click
        Dim Index As Short = IntLoad48.GetIndex(eventSender)

        'keep track that an "intload" is active
        activeFlag = True

        Dim i As Short
        ' Every panel is hidden first, so at most one is visible after the click.
        For i = 0 To 6
            IntLoad48Config(i).Visible = False
        Next i

        '  Load Config or Spec Frames
        i = IntLoad48Initialize(IntLoads48(Index))
        IntLoad48Config(Index).Visible = True
    End Sub
    Private Sub LabelIntLoad48_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelIntLoad48.DoubleClick, LabelIntLoad48.Click
        Dim Index As Short = LabelIntLoad48.GetIndex(eventSender)

        'keep track that an "intload" is active
        activeFlag = True

        Dim i As Short
        For i = 0 To 6
            IntLoad48Config(i).Visible = False
        Next i

        '  Load Config or Spec Frames
        i = IntLoad48Initialize(IntLoads48(Index))
        IntLoad48Config(Index).Visible = True
    End Sub

    ''' <summary>
    ''' Sends the load's panel to the service and closes it; an invalid limit keeps it open.
    ''' </summary>
    Private Sub IntLoad48Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad48Send.Click
        Dim Index As Short = IntLoad48Send.GetIndex(eventSender)

        ' Loads are numbered 10 to 16 for SendIntLoad, so index 2 sends as 12. The panel is hidden
        ' and activeFlag cleared only when SendIntLoad returns True; otherwise both stay as they
        ' were.
        If SendIntLoad(Index + 10, IntLoad48SwitchClose(Index).Checked, Int48ILimit(Index).Text) Then
            IntLoad48Config(Index).Visible = False
            activeFlag = False
        End If
    End Sub

    Private Sub IntLoad48Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad48Close.Click
        ' Closing hides the panel without sending anything.
        IntLoad48Config(IntLoad48Close.GetIndex(eventSender)).Visible = False
        activeFlag = False
    End Sub

    Private Sub Switch48_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Switch48.Click, Switch48.DoubleClick
        ' Forwards with the load control of the same index, so GetIndex in that handler resolves
        ' to the clicked switch's index.
        IntLoad48_DoubleClick(IntLoad48(Switch48.GetIndex(eventSender)), eventArgs)
    End Sub

    Private Sub mnuReload_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuReload.Click
        Dim Y As Integer
        ' Y is passed at its default of 0, and nothing reads it afterwards.
        LoadData(Y)
    End Sub

    ''' <summary>
    ''' Gives each 48 V load the default current limit set at start-up, keeping its switch as it is.
    ''' </summary>
    Private Sub mnuDefault_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDefault.Click
        Dim LoadCnt As Short

        For LoadCnt = 0 To 6
            ' Load48S supplies the switch state. The return value is ignored, so a failed send
            ' neither stops the loop nor changes any panel or activeFlag.
            SendIntLoad(LoadCnt + 10, IntLoads48(LoadCnt).Load48S, CStr(IntLoads48(LoadCnt).DefaultCurrentLimit))
        Next LoadCnt
    End Sub

End Class
