' Runs the main window of the power monitoring program as a child of the start-up window and keeps
' one shared default instance of itself for other code to reach. On load it starts two worker
' threads, and StopWorkerThreads raises their abort flags and waits for both to end. Its menu
' items run the estimation routines and write their text logs, or open the load, sensor, shore,
' alarm and ground-fault screens. With one monitor those screens open normally; with more, they
' are taken out of the parent window and moved to the right. Mouse-over and help-menu handlers
' fill two help panels with text for each area.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports System.Threading

Partial Friend Class PMACSmain
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Public so StopWorkerThreads, and any other code holding this form, can check whether each
    ''' worker is still alive; both stay Nothing until PMACSmain_Load creates them.
    ''' </summary>
    Public threadLoadData As Thread
    Public threadGfMeasure As Thread

    ''' <summary>
    ''' Registers the default instance before InitializeComponent, then attaches the form to the
    ''' start-up window and wires the handlers that have no Handles clause.
    ''' </summary>
    Public Sub New()

        MyBase.New()
        ' Only the first instance can become the default; later instances leave
        ' m_vb6FormDefInstance alone.
        If m_vb6FormDefInstance Is Nothing Then
            ' True only while the DefInstance getter is running New, so an instance it asks for
            ' becomes the default at once.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' If anything in the reflection check throws, no default instance is set here, and
                ' the getter creates one when it is first read.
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

        ' Makes this form an MDI child of the start-up window, which must be an MDI container for
        ' WinForms to accept the assignment, and shows that parent.
        Me.MdiParent = PMACSstartup.DefInstance
        PMACSstartup.DefInstance.Show()

        ' These handlers are attached only here; adding a Handles clause to any of them as well
        ' would make it run twice per click.
        AddHandler mnuAboutMars.Click, AddressOf mnuAboutMars_Click
        AddHandler close_Renamed.Click, AddressOf close_Renamed_Click
        AddHandler confirm.Click, AddressOf confirm_Click
        AddHandler mnuAboutPMACS.Click, AddressOf mnuAboutPMACS_Click
        AddHandler mnuExit.Click, AddressOf mnuExit_Click
        AddHandler mnuDisconnectIntLoad.Click, AddressOf mnuDisconnectIntLoad_Click
        AddHandler mnuDisconnectExtLoad.Click, AddressOf mnuDisconnectExtLoad_Click
    End Sub

    ''' <summary>
    ''' Returns the shared instance and builds a new one when none exists or the old one was
    ''' disposed, for example after the user closed it.
    ''' </summary>
    Public Shared Property DefInstance() As PMACSmain
        Get
            ' The flag stays True only for the length of the New call, so the constructor takes
            ' the first branch and stores the new form itself.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PMACSmain()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PMACSmain)
            m_vb6FormDefInstance = Value
        End Set
    End Property
    ''' <summary>
    ''' Shared by every caller of DefInstance; the setter replaces it outright, without disposing
    ''' the old form.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As PMACSmain
    Private Shared m_InitializingDefInstance As Boolean

    ''' <summary>
    ''' Runs the About text as soon as the menu is opened, so no separate item click is needed.
    ''' </summary>
    Public Sub mnuAboutMars_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAboutMars.Popup
        mnuAboutMars_Click(eventSender, eventArgs)
    End Sub

    ''' <summary>
    ''' Clears four of the six choices in the selection box and shows it; IntLoad and EngSensor keep
    ''' whatever state they had.
    ''' </summary>
    Private Sub SciNode_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SciNode.DoubleClick
        ExtLoad.Checked = False
        IntLoad48.Checked = False
        IntLoad12.Checked = False
        IntLoad5.Checked = False
        OpenSciNode.Visible = True

    End Sub

    Private Sub ShoreStation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        PMACSshore.DefInstance.Show()

    End Sub

    ''' <summary>
    ''' GetUpperBound(0) is 0 exactly when one screen is attached; two screens give 1.
    ''' </summary>
    Private Sub ShoreStation_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ShoreStation.DoubleClick
        Dim ss As Screen()
        Dim i As Integer
        ss = Screen.AllScreens()
        i = ss.GetUpperBound(0)
        If i = 0 Then
            PMACSshore.DefInstance.Show()
        Else
            ' The MDI parent is cleared first so the window becomes top-level; while it is an MDI
            ' child its position is measured inside the parent's client area.
            PMACSshore.DefInstance.MdiParent = Nothing
            PMACSshore.DefInstance.Show()
            PMACSshore.DefInstance.Top = 1
            PMACSshore.DefInstance.Width = 1280
            PMACSshore.DefInstance.Height = 1023
            PMACSshore.DefInstance.WindowState = FormWindowState.Normal
            ' A Left of 1281 puts the window just past a first screen 1280 pixels wide, so with a
            ' second screen to its right the window opens there.
            PMACSshore.DefInstance.Left = 1281
        End If

    End Sub

    ''' <summary>
    ''' A single click does the same as the double click.
    ''' </summary>
    Private Sub SciNode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SciNode.Click
        ExtLoad.Checked = False
        IntLoad48.Checked = False
        IntLoad12.Checked = False
        IntLoad5.Checked = False
        OpenSciNode.Visible = True

    End Sub


    Public Sub mnuExit_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        mnuExit_Click(eventSender, eventArgs)
    End Sub
    Private Sub mnuClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClear.Click
        ' ClearDataGrid is called only from here on this form.
        Call ClearDataGrid()
    End Sub

    ''' <summary>
    ''' Pause and Restart swap their Enabled states, so only one of the two can be chosen at a time.
    ''' </summary>
    Private Sub mnuPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPause.Click
        mnuPause.Enabled = False
        mnuRestart.Enabled = True
    End Sub

    Private Sub mnuRestart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRestart.Click
        mnuRestart.Enabled = False
        mnuPause.Enabled = True
    End Sub

    Public Sub mnuFLRun_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFLRun.Click
        Dim locValue As Double

        MsgBox("Running Fault Location!")
        ' The fault location result goes into locValue, and the log is then recreated in Output
        ' mode, so each run replaces the file with one title line.
        locValue = FaultLocation(Variables.Shore)

        'Create log of events for export
        FileOpen(5, "C:\MARS PMACS 03_29_05\FaultLocationLog.txt", OpenMode.Output)
        PrintLine(5, "Fault Location Log")
        FileClose(5)

    End Sub

    Public Sub mnuFLRun_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFLRun.Popup
        mnuFLRun_Click(eventSender, eventArgs)
    End Sub


    Public Sub mnuSERun_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSERun.Click
        Dim numFile As Integer
        Dim i As Integer

        MsgBox("Running State Estimation!")

        'Create .txt file to log SE output
        FileOpen(3, "C:\MARS PMACS 03_29_05\StateEstimationLog.txt", OpenMode.Output)
        ' Output mode truncates any earlier log, so the file holds only this run.
        PrintLine(3, "State estimation Log")
        PrintLine(3, "Date             Time                SS Voltage          SS Current      SN Voltage      SN Current      Estimated Shore Voltage   Estimated Shore Current   Estimated Science Voltage   Estimated Science Current")


        ' The bound is inclusive, so SNSize + 1 rows are written; for SNSize = 9, rows 0 through
        ' 9.
        For numFile = 0 To SNSize
            ' StateEstimation leaves its result in the shared x_est array, so the three estimates
            ' must be read in this same pass, before the next call overwrites them.
            i = StateEstimation(SSV(numFile), SSI(numFile), SNV(numFile))
            ' SPC(n) writes n spaces between fields; "fixed" gives two decimals and "0.0000" gives
            ' four, so a voltage of 3.14159 prints as 3.14 and a current of 0.12345 as 0.1235.
            PrintLine(3, SSDate(numFile), SPC(4), SSTime(numFile), SPC(1), VB6.Format(SSV(numFile), "fixed"), SPC(13), VB6.Format(SSI(numFile), "0.0000"), SPC(12), VB6.Format(SNV(numFile), "fixed"), SPC(12), VB6.Format(SNI(numFile), "0.0000"), SPC(12), VB6.Format(x_est(0, 0), "fixed"), SPC(26), VB6.Format(x_est(1, 0), "0.0000"), SPC(30), VB6.Format(x_est(2, 0), "fixed"))
        Next
        FileClose(3)
        ' ShowData runs only after FileClose, so every row has been written to the log file by the
        ' time it is called.
        i = ShowData(3, 3)
    End Sub

    Public Sub mnuSERun_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSERun.Popup
        mnuSERun_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnuTIRun_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTIRun.Click
        Dim idvalue As Short

        MsgBox("Running Topology Identification!")
        ' Topology identification takes the Shore and Science values, and its log is rewritten
        ' with just the title line each time.
        idvalue = EMS.TopologyID(Shore, Science)

        FileOpen(7, "C:\MARS PMACS 03_29_05\TopologyIdentificationLog.txt", OpenMode.Output)
        PrintLine(7, "Topology Identification Log")
        FileClose(7)

    End Sub

    Public Sub mnuTIRun_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTIRun.Popup
        mnuTIRun_Click(eventSender, eventArgs)
    End Sub

    ''' <summary>
    ''' Both workers start here, so they run as soon as the form loads and keep running until
    ''' StopWorkerThreads raises their abort flags.
    ''' </summary>
    Private Sub PMACSmain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim excpt As Exception

        Try
            ' New threads are foreground threads by default, so the process stays alive until both
            ' have ended; this is why the exit path has to stop them.
            threadLoadData = New Thread(New ThreadStart(AddressOf LoadDataWorkerThread))
            threadGfMeasure = New Thread(New ThreadStart(AddressOf CheckGfWorkerThread))

            ' Data loading gets the highest priority, so the scheduler favours it over the
            ' ground-fault check and the user interface.
            threadLoadData.Priority = ThreadPriority.Highest
            threadGfMeasure.Priority = ThreadPriority.Normal


            threadLoadData.Start()
            threadGfMeasure.Start()

        Catch excpt
            Dim caption As String = ""
            ' The inner exception text, if there is one, becomes the message box caption; without
            ' one the caption is an empty string.
            If Not excpt.InnerException Is Nothing Then caption = excpt.InnerException.ToString
            MessageBox.Show(excpt.Message, caption, _
                             MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' RL is set only after both workers have started, so any worker code that reads RL right
        ' away can still see its previous value.
        Variables.RL = 60
    End Sub

    Public Sub mnuWhat_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuWhat.Popup
        mnuWhat_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnuWhat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuWhat.Click
        ' Narrows the state estimation log to make room for the help panel; at 96 DPI, 15 twips
        ' make a pixel, so 7455 twips is 497 pixels.
        SELog.Width = VB6.TwipsToPixelsX(7455)
        HelpContext.Visible = True
        HelpContent.Text = "Move mouse over desired object."
    End Sub
    ''' <summary>
    ''' The menu help panel is separate from the mouse-over panel; each Help item replaces its text,
    ''' and only MenuHelpClose hides it.
    ''' </summary>
    Private Sub mnuShoreHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShoreHelp.Click
        MenuHelp.Visible = True
        Dim SSHelp As String
        SSHelp = "This is the menu item for opening the Shore Power Supply."
        SSHelp = SSHelp + ControlChars.CrLf
        SSHelp = SSHelp + "Select the Shore Power Supply menu item to open the Shore Power Configuration."
        MenuHelpContent.Text = SSHelp
    End Sub

    Private Sub mnuSciHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSciHelp.Click
        MenuHelp.Visible = True
        Dim SciHelp As String
        SciHelp = "This is the menu item for opening the Science Node."
        SciHelp = SciHelp + ControlChars.CrLf
        SciHelp = SciHelp + "Select the External Load menu item to open the External Load Configuration." + ControlChars.CrLf
        SciHelp = SciHelp + "Select the 48V Internal Load menu item to open the 48V Internal Load Configuration." + ControlChars.CrLf
        SciHelp = SciHelp + "Select the 12V Internal Load menu item to open the 12V Internal Load Configuration." + ControlChars.CrLf
        SciHelp = SciHelp + "Select the 5V Internal Load menu item to open the 5V Internal Load Configuration." + ControlChars.CrLf
        SciHelp = SciHelp + "Select the Engineering Sensor Display menu item to view the Engineering Sensor Measurements." + ControlChars.CrLf
        SciHelp = SciHelp + "Select the Ground Fault Monitoring menu item to view the Ground Fault Current and Settings." + ControlChars.CrLf
        SciHelp = SciHelp + "Select the Operations Log menu item to view the previous operations and alarms."
        MenuHelpContent.Text = SciHelp
    End Sub

    Private Sub mnuDisconnectHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDisconnectHelp.Click
        MenuHelp.Visible = True
        Dim DisconnectHelp As String
        DisconnectHelp = "Selecing the 'Disconnect all External Loads' menu item would disconnect all the external loads." + ControlChars.CrLf
        DisconnectHelp = DisconnectHelp + "Selecing the 'Disconnect all Internal Loads' menu item would disconnect all the internal loads." + ControlChars.CrLf
        MenuHelpContent.Text = DisconnectHelp
    End Sub

    Private Sub ShoreStation_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ShoreStation.MouseMove
        ' Integer division turns the .NET flags into VB6-style codes: Left &H100000 gives 1, Right
        ' &H200000 gives 2, Middle &H400000 gives 4. Shift &H10000, Control &H20000 and Alt
        ' &H40000 give 1, 2 and 4. X and Y are converted from pixels to twips.
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Dim HelpStr As String
        HelpStr = "This is the Shore Station."
        HelpStr = HelpStr + ControlChars.CrLf
        HelpStr = HelpStr + "Double click to open the Shore Power Configuration"
        HelpContent.Text = HelpStr
        HelpContent.BackColor = System.Drawing.Color.Lime
        HelpContent.ForeColor = System.Drawing.Color.Black
    End Sub

    Private Sub SciNode_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SciNode.MouseMove
        ' The Science Node text uses red on yellow, so the panel's colours show which area the
        ' mouse is over.
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Dim HelpStr As String
        HelpStr = "This is the Science Node."
        HelpStr = HelpStr + ControlChars.CrLf
        HelpStr = HelpStr + "Double click to select the desired Load Configuration or Engineering Sensor display!"
        HelpContent.Text = HelpStr
        HelpContent.BackColor = System.Drawing.Color.Red
        HelpContent.ForeColor = System.Drawing.Color.Yellow
    End Sub


    Private Sub Shoredata_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ShoreData.MouseMove, DataGridDumHeaderFirstLine.MouseMove, DataGrid1.MouseMove
        ' One handler serves the shore data label, its header line and DataGrid1, so the whole
        ' shore data area shows the same help.
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Dim HelpStr As String
        HelpStr = "This is the Shore Station data Display."
        HelpStr = HelpStr + ControlChars.CrLf
        HelpStr = HelpStr + "Voltage and Current measurements at the Shore Station are shown"
        HelpContent.Text = HelpStr
        HelpContent.BackColor = System.Drawing.Color.Black
        HelpContent.ForeColor = System.Drawing.Color.Yellow
    End Sub


    Private Sub Scidata_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SciData.MouseMove, DataGridDumHeaderFirstLine2.MouseMove, DataGrid2.MouseMove

        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Dim HelpStr As String
        HelpStr = "This is the Science Node data Display."
        HelpStr = HelpStr + ControlChars.CrLf
        HelpStr = HelpStr + "Voltage and Current measurements at the Science Node are shown"
        HelpContent.Text = HelpStr
        HelpContent.BackColor = System.Drawing.Color.Blue
        HelpContent.ForeColor = System.Drawing.Color.White
    End Sub



    ''' <summary>
    ''' Covers the log, its grid and its header line, so the whole estimation area shows one help
    ''' text.
    ''' </summary>
    Private Sub SELog_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SELog.MouseMove, StateEstimationDataGrid.MouseMove, DataGridDumHeaderFirstLine3.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Dim HelpStr As String
        HelpStr = "This is the State Estimation output display."
        HelpStr = HelpStr + ControlChars.CrLf
        HelpStr = HelpStr + "At the menu, select [State Estimation --> Run] to perform State estimation"
        HelpStr = HelpStr + ControlChars.CrLf
        HelpStr = HelpStr + "Estimated Voltages and Currents at the Shore Station and Science Node are shown"
        HelpContent.Text = HelpStr
        HelpContent.BackColor = System.Drawing.Color.Lime
        HelpContent.ForeColor = System.Drawing.Color.Black

    End Sub


    ''' <summary>
    ''' Describes the selection box that SciNode's click handlers open and confirm_Click acts on.
    ''' </summary>
    Private Sub OpenSciNode_MouseMove1(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles OpenSciNode.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Dim HelpStr As String
        HelpStr = "This is the selection of Load Configuration or Engineering Sensor."
        HelpStr = HelpStr + ControlChars.CrLf
        HelpStr = HelpStr + "Choose the desired Internal/External Load or Engineering Sensor display"
        HelpStr = HelpStr + ControlChars.CrLf
        HelpStr = HelpStr + "Click [Confirm] to confirm your selection "
        HelpContent.Text = HelpStr
        HelpContent.BackColor = System.Drawing.Color.Blue
        HelpContent.ForeColor = System.Drawing.Color.Yellow
    End Sub
    ''' <summary>
    ''' This handler and SNVI_MouseMove have no Handles clause and are not attached in the
    ''' constructor, so they run only if attached somewhere else.
    ''' </summary>
    Private Sub SSVI_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Dim HelpStr As String
        HelpStr = "This is the Shore Station voltage and current Display."
        HelpStr = HelpStr + ControlChars.CrLf
        HelpStr = HelpStr + "The current measured and estimated values of Voltage and Current at the Shore Station are shown"
        HelpContent.Text = HelpStr
        HelpContent.BackColor = System.Drawing.Color.Blue
        HelpContent.ForeColor = System.Drawing.Color.White

    End Sub

    Private Sub SNVI_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Dim HelpStr As String
        HelpStr = "This is the Science Node voltage and current Display."
        HelpStr = HelpStr + ControlChars.CrLf
        HelpStr = HelpStr + "The current measured and estimated values of Voltage and Current at the Science Node are shown"
        HelpContent.Text = HelpStr
        HelpContent.BackColor = System.Drawing.Color.Black
        HelpContent.ForeColor = System.Drawing.Color.Yellow

    End Sub

    Private Sub HelpClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HelpClose.Click

        HelpContext.Visible = False
        ' Restores the width that mnuWhat_Click narrowed: 15165 twips is 1011 pixels at 96 DPI.
        SELog.Width = VB6.TwipsToPixelsX(15165)
    End Sub

    Private Sub MenuHelpClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuHelpClose.Click
        MenuHelp.Visible = False
    End Sub


    ''' <summary>
    ''' The same as double-clicking ShoreStation, except that Top is left unchanged and the height
    ''' is 900 instead of 1023.
    ''' </summary>
    Private Sub mnuOpenShore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpenShore.Click
        Dim ss As Screen()
        Dim i As Integer
        ss = Screen.AllScreens()
        i = ss.GetUpperBound(0)
        If i = 0 Then
            PMACSshore.DefInstance.Show()
        Else
            PMACSshore.DefInstance.MdiParent = Nothing
            PMACSshore.DefInstance.Show()
            PMACSshore.DefInstance.Width = 1280
            PMACSshore.DefInstance.Height = 900
            PMACSshore.DefInstance.WindowState = FormWindowState.Normal
            PMACSshore.DefInstance.Left = 1281
        End If
    End Sub

    ''' <summary>
    ''' Opens the external load screen modally on both paths, so this handler does not return until
    ''' that dialog is closed.
    ''' </summary>
    Private Sub mnuExtLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExtLoad.Click
        Dim ss As Screen()
        Dim i As Integer
        ss = Screen.AllScreens()
        i = ss.GetUpperBound(0)
        If i = 0 Then
            ' ShowDialog(Me) makes this form the dialog's owner, so the main window stays blocked
            ' while it is open.
            frm.ShowDialog(Me)
        Else
            PMACSextload.DefInstance.MdiParent = Nothing
            frm.Top = 1
            frm.Width = 1280
            frm.Height = 1023
            frm.WindowState = FormWindowState.Normal
            ' Manual start position makes ShowDialog use the Left and Top set here instead of
            ' placing the dialog itself.
            frm.StartPosition = FormStartPosition.Manual
            frm.Left = 500
            frm.ShowDialog(Me)

            ' These lines run only after frm's dialog is closed, because ShowDialog blocks until
            ' then.
            PMACSextload.DefInstance.Top = 1
            PMACSextload.DefInstance.Width = 1280
            PMACSextload.DefInstance.Height = 1023
            PMACSextload.DefInstance.WindowState = FormWindowState.Normal
            PMACSextload.DefInstance.Left = 1281


        End If
    End Sub

    ''' <summary>
    ''' The 48 V, 5 V, 12 V, general internal-load and sensor screens follow the shore pattern:
    ''' shown as MDI children on one screen, and moved to Left 1281 at 1280 by 1023 on two.
    ''' </summary>
    Private Sub mnuIntLoad48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIntLoad48.Click
        Dim ss As Screen()
        Dim i As Integer
        ss = Screen.AllScreens()
        i = ss.GetUpperBound(0)
        If i = 0 Then
            PMACS48Vintload.DefInstance.Show()
        Else
            PMACS48Vintload.DefInstance.MdiParent = Nothing
            PMACS48Vintload.DefInstance.Show()
            PMACS48Vintload.DefInstance.Top = 1
            PMACS48Vintload.DefInstance.Width = 1280
            PMACS48Vintload.DefInstance.Height = 1023
            PMACS48Vintload.DefInstance.WindowState = FormWindowState.Normal
            PMACS48Vintload.DefInstance.Left = 1281
        End If

    End Sub

    Private Sub mnuIntLoad5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIntLoad5.Click
        Dim ss As Screen()
        Dim i As Integer
        ss = Screen.AllScreens()
        i = ss.GetUpperBound(0)
        If i = 0 Then
            PMACS5Vintload.DefInstance.Show()
        Else
            PMACS5Vintload.DefInstance.MdiParent = Nothing
            PMACS5Vintload.DefInstance.Show()
            PMACS5Vintload.DefInstance.Top = 1
            PMACS5Vintload.DefInstance.Width = 1280
            PMACS5Vintload.DefInstance.Height = 1023
            PMACS5Vintload.DefInstance.WindowState = FormWindowState.Normal
            PMACS5Vintload.DefInstance.Left = 1281
        End If

    End Sub

    Private Sub mnuEngSensor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEngSensor.Click
        Dim ss As Screen()
        Dim i As Integer
        ss = Screen.AllScreens()
        i = ss.GetUpperBound(0)
        If i = 0 Then
            PMACSengsensor.DefInstance.Show()
        Else
            PMACSengsensor.DefInstance.MdiParent = Nothing
            PMACSengsensor.DefInstance.Show()
            PMACSengsensor.DefInstance.Top = 1
            PMACSengsensor.DefInstance.Width = 1280
            PMACSengsensor.DefInstance.Height = 1023
            PMACSengsensor.DefInstance.WindowState = FormWindowState.Normal
            PMACSengsensor.DefInstance.Left = 1281
        End If

    End Sub

    ''' <summary>
    ''' The ground-fault screen uses a height of 900 instead of 1023.
    ''' </summary>
    Private Sub mnuGF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGF.Click
        Dim ss As Screen()
        Dim i As Integer
        ss = Screen.AllScreens()
        i = ss.GetUpperBound(0)
        If i = 0 Then
            PMACSgroundfault.DefInstance.Show()
        Else
            PMACSgroundfault.DefInstance.MdiParent = Nothing
            PMACSgroundfault.DefInstance.Show()
            PMACSgroundfault.DefInstance.Top = 1
            PMACSgroundfault.DefInstance.Width = 1280
            PMACSgroundfault.DefInstance.Height = 900
            PMACSgroundfault.DefInstance.WindowState = FormWindowState.Normal
            PMACSgroundfault.DefInstance.Left = 1281
        End If


    End Sub


    Private Sub mnuIntLoad12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIntLoad12.Click
        Dim ss As Screen()
        Dim i As Integer
        ss = Screen.AllScreens()
        i = ss.GetUpperBound(0)
        If i = 0 Then
            PMACS12Vintload.DefInstance.Show()
        Else
            PMACS12Vintload.DefInstance.MdiParent = Nothing
            PMACS12Vintload.DefInstance.Show()
            PMACS12Vintload.DefInstance.Top = 1
            PMACS12Vintload.DefInstance.Width = 1280
            PMACS12Vintload.DefInstance.Height = 1023
            PMACS12Vintload.DefInstance.WindowState = FormWindowState.Normal
            PMACS12Vintload.DefInstance.Left = 1281
        End If
    End Sub

    Private Sub mnuAlarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAlarm.Click
        Dim ss As Screen()
        Dim i As Integer
        ss = Screen.AllScreens()
        i = ss.GetUpperBound(0)
        If i = 0 Then

            ' With one screen the alarm screen opens modally; with two it opens modelessly below,
            ' so the handler returns at once and both screens stay usable.
            frm1.ShowDialog(Me)
        Else
            PMACSalarm.DefInstance.MdiParent = Nothing
            frm1.MdiParent = Nothing
            frm1.Show()
            frm1.Top = 1
            frm1.Width = 1280
            frm1.Height = 1023
            frm1.WindowState = FormWindowState.Normal
            frm1.Left = 500

            ' These lines run right after frm1.Show, since Show does not wait for the window to
            ' close.
            PMACSalarm.DefInstance.Top = 1
            PMACSalarm.DefInstance.Width = 1280
            PMACSalarm.DefInstance.Height = 1023
            PMACSalarm.DefInstance.WindowState = FormWindowState.Normal
            PMACSalarm.DefInstance.Left = 1281

        End If
    End Sub

    Private Sub mnuIntload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIntload.Click
        Dim ss As Screen()
        Dim i As Integer
        ss = Screen.AllScreens()
        i = ss.GetUpperBound(0)
        If i = 0 Then
            PMACSintload.DefInstance.Show()
        Else
            PMACSintload.DefInstance.MdiParent = Nothing
            PMACSintload.DefInstance.Show()
            PMACSintload.DefInstance.Top = 1
            PMACSintload.DefInstance.Width = 1280
            PMACSintload.DefInstance.Height = 1023
            PMACSintload.DefInstance.WindowState = FormWindowState.Normal
            PMACSintload.DefInstance.Left = 1281

        End If
    End Sub

    ''' <summary>
    ''' Builds a fixed test message and sends it synchronously on the UI thread; an exception from
    ''' Send is not caught here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim message As System.Web.Mail.MailMessage = New System.Web.Mail.MailMessage

        message.From = "sender@mail.example" 'the sender of the mail message

        message.To = "recipient@mail.example" 'the person designated to receive the mail

        message.Subject = "Email Demo" 'the subject of the mail

        message.Body = "This is the main body of the email"

        System.Web.Mail.SmtpMail.Send(message)
    End Sub

    ''' <summary>
    ''' Wired in the constructor, and also run by mnuAboutMars_Popup when the menu opens.
    ''' </summary>
    Private Sub mnuAboutMars_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        MsgBox("The science node is an undersea observatory node. It takes power from the shore station over the cable, converts it in medium-voltage converter A or B and hands it on to the science loads on its 400 V and 48 V external buses and to its own 48 V, 12 V and 5 V internal loads.", MsgBoxStyle.Information, "About the Science Node")
    End Sub

    Private Sub mnuAboutPMACS_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        MsgBox("PMACS, the Power Monitoring and Control System, watches and switches the power of the science node: the shore power supply, the external and internal loads, the buses, the converters, the engineering sensors and the ground-fault detector. It also estimates the state of the cable and keeps an operations log.", MsgBoxStyle.Information, "About PMACS")
    End Sub

    ''' <summary>
    ''' Hides the selection box without opening any screen; the check boxes keep their state.
    ''' </summary>
    Private Sub close_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        OpenSciNode.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the screen chosen in the selection box as its Science Node menu item does. With no
    ''' choice made, the box stays open.
    ''' </summary>
    Private Sub confirm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' The chosen handler is held as a delegate, so the box can be hidden once before any of
        ' them runs. If several boxes are checked, the first in this order wins.
        Dim openScreen As EventHandler
        If ExtLoad.Checked Then
            openScreen = AddressOf mnuExtLoad_Click
        ElseIf IntLoad.Checked Then
            openScreen = AddressOf mnuIntload_Click
        ElseIf IntLoad48.Checked Then
            openScreen = AddressOf mnuIntLoad48_Click
        ElseIf IntLoad12.Checked Then
            openScreen = AddressOf mnuIntLoad12_Click
        ElseIf IntLoad5.Checked Then
            openScreen = AddressOf mnuIntLoad5_Click
        ElseIf EngSensor.Checked Then
            openScreen = AddressOf mnuEngSensor_Click
        Else
            MsgBox("Choose a load or the engineering sensor display first.", MsgBoxStyle.Exclamation, "Nothing Chosen")
            Exit Sub
        End If
        ' The box is hidden first, since the external loads screen opens modal.
        OpenSciNode.Visible = False
        ' The target handlers do not use sender or e, so passing confirm's arguments has no effect
        ' on their result.
        openScreen(eventSender, eventArgs)
    End Sub

    ''' <summary>
    ''' Closing the start-up window stops both worker threads (PMACSstartup_Closing) and ends the
    ''' program.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        PMACSstartup.DefInstance.Close()
    End Sub

    Private Sub mnuDisconnectExtLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' Y is never assigned, so the call receives 0, the default for an Integer; the
        ' internal-load handler below does the same.
        Dim Y As Integer
        DisconnectExtLoad(Y)
    End Sub

    Private Sub mnuDisconnectIntLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim Y As Integer
        DisconnectIntLoad(Y)
    End Sub

    ''' <summary>
    ''' Asks both workers to stop and waits for them. The wait keeps handling window messages,
    ''' because a worker may be waiting for this thread to run its screen work.
    ''' </summary>
    Public Sub StopWorkerThreads()
        ' Both flags are raised before any waiting, so the two workers wind down at the same time
        ' rather than one after the other.
        Variables.wantAbortGfCheckThread = True
        Variables.wantAbortLoadDataThread = True
        ' A thread that was never created is Nothing, and one that was never started is not alive;
        ' either way the loop moves on without waiting.
        For Each worker As Thread In New Thread() {threadLoadData, threadGfMeasure}
            While worker IsNot Nothing AndAlso worker.IsAlive
                Application.DoEvents()
                ' Sleeping 10 ms between checks keeps the wait from spinning the CPU. There is no
                ' timeout, so this returns only once both workers have ended.
                Thread.Sleep(10)
            End While
        Next
    End Sub

End Class
