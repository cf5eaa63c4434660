' Button handlers for reading and writing a modulator device's transmit, attenuator, encoder,
' transport stream and system settings through the HDMOD object, plus a timer-driven monitor. A
' Get handler checks the adapter and usually selects the modulator, then asks HDMOD to read and
' copies HDMOD's settings structures into the form controls. An Apply handler validates the
' controls, fills the matching ...2Apply structure, calls HDMOD's apply method and usually
' re-reads. Handlers call one another and pass the sender along. Each compares the sender with its
' own button, so it shows Done or refreshes only when pressed directly. State is shared through
' booGlobalError, which callers test after each step, and failures are written to txtNoteBoard
' through HDMOD.strMessages.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ProgressBar
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window

Partial Public Class MainForm
    Inherits Form

#Region "HDMOD1 Buttons"

    ''' <summary>
    ''' Dispatches on MonitorType, which the two start buttons set before toggling MonitorTimer. Any
    ''' other value does nothing. The incoming sender is forwarded, so the Get handlers it calls
    ''' never match their own button and skip their Done messages.
    ''' </summary>
    Private Sub MonitorTimerEvent(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        Select Case MonitorType
            Case = "Full" 'Full Monitor
                Call cmdHDMOD1_GetAll_Click(myObject, myEventArgs)
                ' intMonitorCounter counts Full ticks only. The error counter is reset by the
                ' start button and only displayed here.
                intMonitorCounter += 1
                txtMainMonitorCounter.Text = intMonitorCounter
                txtMainMonitorErrorCounter.Text = intGlobalErrorCounter

            Case = "Normal" 'Simple Monitor
                ' GetTS clears booGlobalError when it starts, so a GetTx failure does not survive
                ' in the flag after this tick.
                Call cmdHDMOD1_GetTx_Click(myObject, myEventArgs)
                Call cmdHDMOD1_GetTS_Click(myObject, myEventArgs)

            Case = "38400"
                ' Monitor38400 is always given four empty strings here.
                Call HDMOD.Monitor38400("", "", "", "")

        End Select
    End Sub

    ''' <summary>
    ''' A single button both starts and stops the timer. Both counters are reset on every press,
    ''' including the press that stops monitoring.
    ''' </summary>
    Private Sub cmdMainStartMonitorTimer_Click(sender As Object, e As EventArgs) Handles cmdMainStartMonitorTimer.Click
        MonitorType = "Full"

        intMonitorCounter = 0
        intGlobalErrorCounter = 0

        ' 10000 ms gives one monitor tick every 10 seconds.
        MonitorTimer.Interval = 10000
        MonitorTimer.Enabled = Not MonitorTimer.Enabled
        ' The message is chosen after the toggle, so it reports the new state.
        MSG(IIf(MonitorTimer.Enabled, "Run Monitor", "Stop Monitor"), "Normal Monitoring", Color.Coral, True)
    End Sub

    ''' <summary>
    ''' SetAdapter38400 runs on every press, including the one that stops the timer. The counters
    ''' are not reset in this mode.
    ''' </summary>
    Private Sub cmdMainStartMonitorTimer_38400_Click(sender As Object, e As EventArgs) Handles cmdMainStartMonitorTimer_38400.Click
        MonitorType = "38400"
        HDMOD.SetAdapter38400()
        MonitorTimer.Interval = 10000
        MonitorTimer.Enabled = Not MonitorTimer.Enabled
        MSG(IIf(MonitorTimer.Enabled, "Run Monitor", "Stop Monitor"), "Monitoring @ 38400", Color.Coral, True)
    End Sub

    ''' <summary>
    ''' Non-numeric text, such as an empty box while typing, shows "---". Int truncates, so "21.7"
    ''' is treated as channel 21.
    ''' </summary>
    Private Sub cmbHDMOD1TxChannel_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbHDMOD1TxChannel.SelectedValueChanged
        If IsNumeric(cmbHDMOD1TxChannel.Text) Then
            lblHDMOD1TxFrequency.Text = Channel2Frequency(Int(cmbHDMOD1TxChannel.Text))
        Else
            lblHDMOD1TxFrequency.Text = "---"
        End If
    End Sub

    ''' <summary>
    ''' booGlobalError is cleared only after the adapter check passes. If the modulator cannot be
    ''' selected, the handler exits with the flag still False.
    ''' </summary>
    Private Sub cmdHDMOD1_GetTx_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_GetTx.Click
        If Not CheckAdapter() Then Exit Sub 'Check Connection, if fails abort
        booGlobalError = False

        MSG(strWait, "Reading Tx Settings", Color.Coral, True)
        If Not GoToSelectedModulator() Then Exit Sub

        If HDMOD.GetTxSettings = False Then
            booGlobalError = True
            MSG(strFailed, "", Color.Coral, False)
            HDMOD.strMessages = "The execution of your last Operation Failed" & vbCrLf & "Please make sure that a device Is switched ON."
            txtNoteBoard.Text = HDMOD.strMessages
            Exit Sub
        End If

        cmbHDMOD1MODGain.Text = HDMOD.TxSettings.Gain
        cmbHDMOD1TxChannel.Text = HDMOD.TxSettings.Channel
        lblHDMOD1TxFrequency.Text = HDMOD.TxSettings.FrequencyMHz
        cmbHDMOD1Modulation.Text = HDMOD.TxSettings.Modulation
        cmbHDMOD1Mode.Text = HDMOD.TxSettings.Mode
        cmbHDMOD1GuardInterval.Text = HDMOD.TxSettings.GuardInterval
        cmbHDMOD1CodeRate.Text = HDMOD.TxSettings.CodeRate
        cmbHDMOD1Bandwidth.Text = HDMOD.TxSettings.Bandwidth
        ' NoRF = 0 means RF is on, so the box is checked. The apply handler reverses this mapping.
        cbxEnableRF.CheckState = IIf(HDMOD.TxSettings.NoRF = 0, CheckState.Checked, CheckState.Unchecked)

        ' When ApplyTx calls this for a refresh, the sender is cmdHDMOD1_ApplyTx, so Done is left
        ' to ApplyTx.
        If sender.Equals(cmdHDMOD1_GetTx) Then MSG(strDone, "", Color.YellowGreen, True)
    End Sub

    ''' <summary>
    ''' Four preset buttons share this handler. Index 0 of cmbTestSelectCH applies the preset base
    ''' channel to the one user-selected section; the combo index is 0-based and sections are
    ''' 1-based. Index 1 applies to sections 1 to intSections, stepping the channel per section. For
    ''' example, CH21 with 3 sections gives channels 21, 22 and 23 on sections 1, 2 and 3.
    ''' </summary>
    Private Sub cmdHDMOD1_ApplyTxCHx_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_ApplyTxCH21.Click, cmdHDMOD1_ApplyTxCH8.Click, cmdHDMOD1_ApplyTxCH45.Click, cmdHDMOD1_ApplyTxCH60.Click
        Dim intStartFrom As Integer
        Dim intStopAt As Integer

        Select Case cmbTestSelectCH.SelectedIndex
            Case = 0
                intStartFrom = cmbSelectSection_User.SelectedIndex + 1
                intStopAt = cmbSelectSection_User.SelectedIndex + 1

            Case = 1
                intStartFrom = 1
                intStopAt = HDMOD.DeviceInfo.intSections

            Case Else
                Call AppErrMSG("Internal Error")
                Exit Sub
        End Select

        ' If intSections is below 1 in mode 1, the loop body never runs.
        For intSectionIndex = intStartFrom To intStopAt
            ' PointMOD selects the section before the controls are filled. Its failure abandons
            ' the remaining sections.
            If Not HDMOD.PointMOD(intSectionIndex) Then GoTo ApplyError
            If sender.Equals(cmdHDMOD1_ApplyTxCH8) Then
                cmbHDMOD1TxChannel.Text = 8 + IIf(cmbTestSelectCH.SelectedIndex = 0, 0, intSectionIndex - 1)
                cmbHDMOD1Bandwidth.Text = "7MHz"
            ElseIf sender.Equals(cmdHDMOD1_ApplyTxCH21) Then
                cmbHDMOD1TxChannel.Text = 21 + IIf(cmbTestSelectCH.SelectedIndex = 0, 0, intSectionIndex - 1)
                cmbHDMOD1Bandwidth.Text = "8MHz"
            ElseIf sender.Equals(cmdHDMOD1_ApplyTxCH45) Then
                cmbHDMOD1TxChannel.Text = 45 + IIf(cmbTestSelectCH.SelectedIndex = 0, 0, intSectionIndex - 1)
                cmbHDMOD1Bandwidth.Text = "8MHz"
            ElseIf sender.Equals(cmdHDMOD1_ApplyTxCH60) Then
                cmbHDMOD1TxChannel.Text = 60 + IIf(cmbTestSelectCH.SelectedIndex = 0, 0, intSectionIndex - 1)
                cmbHDMOD1Bandwidth.Text = "8MHz"
            End If
            ' The preset button is passed as sender, so ApplyTx skips GoToSelectedModulator, which
            ' would replace the section chosen by PointMOD. It also skips the GetTx re-read. A
            ' failure inside ApplyTx does not stop this loop.
            Call cmdHDMOD1_ApplyTx_Click(sender, e)
        Next

        Select Case cmbTestSelectCH.SelectedIndex
            Case = 0

            Case = 1
                ' After a run over all sections, the user selector returns to the first section.
                cmbSelectSection_User.SelectedIndex = 0

            Case Else
                Call AppErrMSG("Internal Error")
        End Select

        Exit Sub

' Reached only when PointMOD fails.
ApplyError:
        booGlobalError = True
        MSG(strFailed, "", Color.Coral, False)
        HDMOD.strMessages = "The execution of your last Operation Failed" & vbCrLf & "Please make sure that a device Is switched ON."
        txtNoteBoard.Text = HDMOD.strMessages

    End Sub


    ''' <summary>
    ''' Only a direct press selects the modulator here. Any other caller must point the device
    ''' first, as the preset handler does with PointMOD.
    ''' </summary>
    Private Sub cmdHDMOD1_ApplyTx_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_ApplyTx.Click
        If Not CheckAdapter() Then Exit Sub 'Check Connection, if fails abort

        If sender.Equals(cmdHDMOD1_ApplyTx) Then If Not GoToSelectedModulator() Then Exit Sub

        'check if values are filled
        If cmbHDMOD1TxChannel.Text = "" Or cmbHDMOD1Mode.Text = "" Or cmbHDMOD1Modulation.Text = "" Or cmbHDMOD1GuardInterval.Text = "" Or cmbHDMOD1CodeRate.Text = "" Or cmbHDMOD1Bandwidth.Text = "" Or cmbHDMOD1MODGain.Text = "" Then
            ' All seven transmit fields must be non-empty before anything is sent.
            Call AppErrMSG("Please fill all parameters.")
            Exit Sub
        End If
        ' The gain box can be typed into, and only a number can be applied.
        If Not IsNumeric(cmbHDMOD1MODGain.Text) Then
            Call UserErrMSG("Invalid Entry")
            Exit Sub
        End If

        MSG(strWait, "Applying Tx Settings", Color.Coral, True)
        ' Int truncates downward, so "12.5" becomes 12 and "-3.5" becomes -4.
        HDMOD.TxSettings2Apply.Channel = Int(cmbHDMOD1TxChannel.Text)
        HDMOD.TxSettings2Apply.Mode = cmbHDMOD1Mode.Text
        HDMOD.TxSettings2Apply.Modulation = cmbHDMOD1Modulation.Text
        HDMOD.TxSettings2Apply.GuardInterval = cmbHDMOD1GuardInterval.Text
        HDMOD.TxSettings2Apply.CodeRate = cmbHDMOD1CodeRate.Text
        HDMOD.TxSettings2Apply.Bandwidth = cmbHDMOD1Bandwidth.Text
        HDMOD.TxSettings2Apply.Gain = Int(cmbHDMOD1MODGain.Text)
        ' A checked box sends NoRF 0, the reverse of the read mapping in GetTx.
        HDMOD.TxSettings2Apply.NoRF = IIf(cbxEnableRF.CheckState = CheckState.Checked, 0, 1)

        ' The settings are applied before any splitter reset. A failure in either step goes to the
        ' same error label.
        If HDMOD.ApplyTxSettings = False Then GoTo ApplyTxSettingsError

        'If switch present and modulator selector is on wrong modulator
        If HDMOD.DeviceInfo.booHasHDMISplitter Then
            If Not HDMOD.ResetHDMISplitter Then GoTo ApplyTxSettingsError
        End If

        If sender.Equals(cmdHDMOD1_ApplyTx) Then Call cmdHDMOD1_GetTx_Click(sender, e) 'get settings only if it is not part of a bigger task

        ' booGlobalError can only have been set by the GetTx re-read. Clearing it afterwards keeps
        ' the flag from reaching the next operation.
        If Not booGlobalError Then MSG(strDone, "", Color.YellowGreen, True)
        booGlobalError = False
        Exit Sub

ApplyTxSettingsError:
        MSG(strFailed, "", Color.Coral, False)
        HDMOD.strMessages = "The execution of your last Operation Failed" & vbCrLf & "Please make sure that a device Is switched ON."
        txtNoteBoard.Text = HDMOD.strMessages

    End Sub

    ''' <summary>
    ''' This read does not select a modulator first. A failure sets booGlobalError but writes
    ''' nothing to txtNoteBoard.
    ''' </summary>
    Private Sub cmdHDMOD1_GetATT_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_GetATT.Click
        If Not CheckAdapter() Then Exit Sub 'Check Connection, if fails abort
        booGlobalError = False

        MSG(strWait, "Reading Attenuator Settings", Color.Coral, True)
        If Not HDMOD.GetATTSettings Then
            booGlobalError = True
            MSG(strFailed, "", Color.Coral, False)
            Exit Sub
        End If

        cmbHDMOD1ATT.Text = HDMOD.TxSettings.Attenuation

        If sender.Equals(cmdHDMOD1_GetATT) Then
            MSG(strDone, "", Color.YellowGreen, True)
        End If

    End Sub

    ''' <summary>
    ''' Applies 10, then 20, then 0, waiting 2 s after each step, about 6 s in total. The ApplyATT
    ''' button is passed as sender, so every step shows its own Done. A failed step does not stop
    ''' the loop.
    ''' </summary>
    Private Sub cmdHDMOD1_ApplyATTLoop_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_ApplyATTLoop.Click
        Dim strAttenuations(3) As String
        strAttenuations = New String() {"10", "20", "0"}

        For i = 0 To 2
            cmbHDMOD1ATT.Text = strAttenuations(i)
            Call cmdHDMOD1_ApplyATT_Click(cmdHDMOD1_ApplyATT, e)
            InsertDelay(2000)
        Next
    End Sub

    ''' <summary>
    ''' The attenuation text is handed to HDMOD as typed, without the empty or numeric checks the Tx
    ''' apply performs. No modulator is selected first.
    ''' </summary>
    Private Sub cmdHDMOD1_ApplyATT_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_ApplyATT.Click
        If Not CheckAdapter() Then Exit Sub 'Check Connection, if fails abort
        booGlobalError = False

        MSG(strWait, "Applying Attenuator Settings", Color.Coral, True)
        HDMOD.TxSettings2Apply.Attenuation = cmbHDMOD1ATT.Text

        If Not HDMOD.ApplyATTSettings Then GoTo ApplyATTError

        If sender.Equals(cmdHDMOD1_ApplyATT) Then MSG(strDone, "", Color.YellowGreen, True)
        Exit Sub

ApplyATTError:
        booGlobalError = True
        MSG(strFailed, "", Color.Coral, False)
        HDMOD.strMessages = "The execution of your last Operation Failed" & vbCrLf & "Please make sure that a device Is switched ON."
        txtNoteBoard.Text = HDMOD.strMessages
    End Sub

    ''' <summary>
    ''' Makes two device reads, GetMediaSettings and GetEncDetails, which share one error label. If
    ''' the second read fails, the controls already filled by the first read keep their new values.
    ''' </summary>
    Private Sub cmdHDMOD1_GetMedia_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_GetMedia.Click
        If Not CheckAdapter() Then Exit Sub 'Check Connection, if fails abort
        booGlobalError = False

        MSG(strWait, "Reading Encoder Settings", Color.Coral, True)
        If Not GoToSelectedModulator() Then Exit Sub

        If HDMOD.GetMediaSettings = False Then GoTo GetMediaError

        cmbHDMOD1AspectRatio.Text = HDMOD.MediaSettings.AspectRatio
        cmbHDMOD1AudioBR.Text = HDMOD.MediaSettings.AudioBR
        cmbHDMOD1AudioGain.Text = HDMOD.MediaSettings.AudioGain
        cmbHDMOD1Source.Text = HDMOD.MediaSettings.Source
        cmbHDMOD1AvrVideoBR.Text = HDMOD.MediaSettings.AvrVideoBR
        cmbHDMOD1ENCMode.Text = HDMOD.MediaSettings.EncMode
        cmbHDMOD1MaxVideoBR.Text = HDMOD.MediaSettings.MaxVideoBR
        cmbHDMOD1AudioMode.Text = HDMOD.MediaSettings.AudioMode

        ' Maps mode, width and height back to one of the five entries that ApplyMedia accepts. For
        ' example, Manual with 1280 and 720 gives "1280x720". Manual with any other size, or an
        ' unknown mode, blanks the box and posts a note, but the read still counts as successful.
        If HDMOD.MediaSettings.VideoEncodingResMode = "Auto" Then
            cmbHDMOD1OutVideoRes.Text = "Auto"
        ElseIf HDMOD.MediaSettings.VideoEncodingResMode = "Manual" And HDMOD.MediaSettings.VideoEncodingResWidth = 1920 And HDMOD.MediaSettings.VideoEncodingResHeight = 1080 Then
            cmbHDMOD1OutVideoRes.Text = "1920x1080"
        ElseIf HDMOD.MediaSettings.VideoEncodingResMode = "Manual" And HDMOD.MediaSettings.VideoEncodingResWidth = 1280 And HDMOD.MediaSettings.VideoEncodingResHeight = 720 Then
            cmbHDMOD1OutVideoRes.Text = "1280x720"
        ElseIf HDMOD.MediaSettings.VideoEncodingResMode = "Manual" And HDMOD.MediaSettings.VideoEncodingResWidth = 768 And HDMOD.MediaSettings.VideoEncodingResHeight = 576 Then
            cmbHDMOD1OutVideoRes.Text = "768x576"
        ElseIf HDMOD.MediaSettings.VideoEncodingResMode = "Manual" And HDMOD.MediaSettings.VideoEncodingResWidth = 640 And HDMOD.MediaSettings.VideoEncodingResHeight = 480 Then
            cmbHDMOD1OutVideoRes.Text = "640x480"
        Else
            cmbHDMOD1OutVideoRes.Text = ""
            HDMOD.strMessages = "A non valid Output Video Resolution has been acquired."
            txtNoteBoard.Text = HDMOD.strMessages
        End If

        ' HDCP_EN 0 shows "OFF" and 1 shows "ON". Any other value blanks the box.
        Select Case HDMOD.MediaSettings.HDCP_EN
            Case = 0
                cmbHDMOD1HDCPMode.Text = "OFF"
            Case = 1
                cmbHDMOD1HDCPMode.Text = "ON"
            Case Else
                cmbHDMOD1HDCPMode.Text = ""
        End Select

        If HDMOD.GetEncDetails = False Then GoTo GetMediaError

        txtHDMOD1SysStatus.Text = HDMOD.SYSSettings.CurrentMode
        txtHDMOD1ENCPlatform.Text = HDMOD.SYSSettings.ENCModel

        ' Both firmware parts are shown as one text joined by " - ".
        txtHDMOD1FWVer.Text = HDMOD.SYSSettings.FWVer1 & " - " & HDMOD.SYSSettings.FWVer2

        If sender.Equals(cmdHDMOD1_GetMedia) Then MSG(strDone, "", Color.YellowGreen, True)
        Exit Sub

GetMediaError:

        booGlobalError = True
        MSG(strFailed, "", Color.Coral, False)
        HDMOD.strMessages = "The execution of your last Operation Failed" & vbCrLf & "Please make sure that a device Is switched ON."
        txtNoteBoard.Text = HDMOD.strMessages
    End Sub

    ''' <summary>
    ''' Only audio bitrate, source and maximum video bitrate are required. A blank resolution is
    ''' treated as Auto and a blank HDCP box is ignored.
    ''' </summary>
    Private Sub cmdHDMOD1_ApplyMedia_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_ApplyMedia.Click
        If Not CheckAdapter() Then Exit Sub 'Check Connection, if fails abort

        If cmbHDMOD1AudioBR.Text = "" Or cmbHDMOD1Source.Text = "" Or cmbHDMOD1MaxVideoBR.Text = "" Then
            Call AppErrMSG("Please fill all parameters.")
            Exit Sub
        End If

        MSG(strWait, "Applying Media Settings", Color.Coral, True)
        If Not GoToSelectedModulator() Then Exit Sub

        HDMOD.MediaSettings2Apply.AudioBR = cmbHDMOD1AudioBR.Text
        HDMOD.MediaSettings2Apply.Source = cmbHDMOD1Source.Text
        HDMOD.MediaSettings2Apply.MaxVideoBR = cmbHDMOD1MaxVideoBR.Text

        Select Case cmbHDMOD1OutVideoRes.Text
            ' Auto still sends 1920x1080 as the width and height.
            Case = "Auto", ""        ' Make Auto
                HDMOD.MediaSettings2Apply.VideoEncodingResMode = "Auto"
                HDMOD.MediaSettings2Apply.VideoEncodingResWidth = 1920
                HDMOD.MediaSettings2Apply.VideoEncodingResHeight = 1080
            Case = "1920x1080"
                HDMOD.MediaSettings2Apply.VideoEncodingResMode = "Manual"
                HDMOD.MediaSettings2Apply.VideoEncodingResWidth = 1920
                HDMOD.MediaSettings2Apply.VideoEncodingResHeight = 1080
            Case = "1280x720"
                HDMOD.MediaSettings2Apply.VideoEncodingResMode = "Manual"
                HDMOD.MediaSettings2Apply.VideoEncodingResWidth = 1280
                HDMOD.MediaSettings2Apply.VideoEncodingResHeight = 720
            Case = "768x576"
                HDMOD.MediaSettings2Apply.VideoEncodingResMode = "Manual"
                HDMOD.MediaSettings2Apply.VideoEncodingResWidth = 768
                HDMOD.MediaSettings2Apply.VideoEncodingResHeight = 576
            Case = "640x480"
                HDMOD.MediaSettings2Apply.VideoEncodingResMode = "Manual"
                HDMOD.MediaSettings2Apply.VideoEncodingResWidth = 640
                HDMOD.MediaSettings2Apply.VideoEncodingResHeight = 480
            Case Else
                ' This exit happens after the Wait message and GoToSelectedModulator have already
                ' run, so no Done or Failed message follows.
                Call AppErrMSG(cmbHDMOD1OutVideoRes.Text & " Is Not a valid Video Encoding Resolution")
                Exit Sub
        End Select

        Select Case cmbHDMOD1HDCPMode.Text
            Case = "ON"
                HDMOD.MediaSettings2Apply.HDCP_EN = 1
            Case = "OFF"
                HDMOD.MediaSettings2Apply.HDCP_EN = 0
            ' For any other text, HDCP_EN is not assigned here and keeps whatever value
            ' MediaSettings2Apply already held.
            Case Else

        End Select

        HDMOD.MediaSettings2Apply.AudioMode = cmbHDMOD1AudioMode.Text
        If Not HDMOD.ApplyMediaSettings Then GoTo ApplyMediaSettingsError
        ' The re-read gets this handler's sender, so GetMedia suppresses its Done. A failed
        ' re-read sets booGlobalError, which blocks the Done below.
        Call cmdHDMOD1_GetMedia_Click(sender, e)

        If Not booGlobalError Then MSG(strDone, "", Color.YellowGreen, True)
        booGlobalError = False

        Exit Sub
ApplyMediaSettingsError:
        MSG(strFailed, "", Color.Coral, False)
        HDMOD.strMessages = "The execution of your last Operation Failed" & vbCrLf & "Please make sure that a device Is switched ON."
        txtNoteBoard.Text = HDMOD.strMessages
    End Sub

    ''' <summary>
    ''' Shows the decimal forms of the network, stream, service and PID values.
    ''' </summary>
    Private Sub cmdHDMOD1_GetTS_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_GetTS.Click
        If Not CheckAdapter() Then Exit Sub 'Check Connection, if fails abort
        booGlobalError = False

        MSG(strWait, "Reading TS Settings", Color.Coral, True)
        If Not GoToSelectedModulator() Then Exit Sub

        If HDMOD.GetTSSettings = False Then GoTo GetTSError

        txtONetID.Text = HDMOD.TSSettings.ONETIDdec
        txtNetID.Text = HDMOD.TSSettings.NETIDdec
        txtTSID.Text = HDMOD.TSSettings.TSIDdec
        txtServiceID.Text = HDMOD.TSSettings.ServiceIDdec
        txtLCN.Text = HDMOD.TSSettings.LCN
        cmbLCNEn.Text = HDMOD.TSSettings.LCNEN
        cmbLCNProvider.Text = HDMOD.TSSettings.LCNProvider
        txtHDMOD1PMTPID.Text = HDMOD.TSSettings.PMTPIDdec
        txtHDMOD1VideoPID.Text = HDMOD.TSSettings.VideoPIDdec
        txtHDMOD1AudioPID.Text = HDMOD.TSSettings.AudioPIDdec
        txtServiceName.Text = HDMOD.TSSettings.ServiceName
        txtNETName.Text = HDMOD.TSSettings.NETName
        txtProviderName.Text = HDMOD.TSSettings.ProviderName
        txtNITVersion.Text = HDMOD.TSSettings.NITVersion

        If sender.Equals(cmdHDMOD1_GetTS) Then MSG(strDone, "", Color.YellowGreen, True)
        Exit Sub

GetTSError:
        booGlobalError = True
        MSG(strFailed, "", Color.Coral, False)
        HDMOD.strMessages = "The execution of your last Operation Failed" & vbCrLf & "Please make sure that a device Is switched ON."
        txtNoteBoard.Text = HDMOD.strMessages

    End Sub

    Private Sub cmdHDMOD1_ApplyTS_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_ApplyTS.Click
        If Not CheckAdapter() Then Exit Sub 'Check Connection, if fails abort

        ' All fourteen transport stream fields must be non-empty. Values are copied as text, and
        ' conversion is left to HDMOD.
        If txtONetID.Text = "" Or txtNetID.Text = "" Or txtTSID.Text = "" Or txtServiceID.Text = "" Or txtLCN.Text = "" Or cmbLCNEn.Text = "" Or cmbLCNProvider.Text = "" Or txtNITVersion.Text = "" Or txtHDMOD1PMTPID.Text = "" Or txtHDMOD1VideoPID.Text = "" Or txtHDMOD1AudioPID.Text = "" Or txtServiceName.Text = "" Or txtNETName.Text = "" Or txtProviderName.Text = "" Then
            Call AppErrMSG("Please fill all parameters.")
            Exit Sub
        End If

        MSG(strWait, "Applying TS Settings", Color.Coral, True)
        If Not GoToSelectedModulator() Then Exit Sub

        HDMOD.TSSettings2Apply.ONETIDdec = txtONetID.Text
        HDMOD.TSSettings2Apply.NETIDdec = txtNetID.Text
        HDMOD.TSSettings2Apply.TSIDdec = txtTSID.Text
        HDMOD.TSSettings2Apply.ServiceIDdec = txtServiceID.Text
        HDMOD.TSSettings2Apply.LCN = txtLCN.Text
        HDMOD.TSSettings2Apply.LCNEN = cmbLCNEn.Text
        HDMOD.TSSettings2Apply.LCNProvider = cmbLCNProvider.Text
        HDMOD.TSSettings2Apply.NITVersion = txtNITVersion.Text
        HDMOD.TSSettings2Apply.PMTPIDdec = txtHDMOD1PMTPID.Text
        HDMOD.TSSettings2Apply.VideoPIDdec = txtHDMOD1VideoPID.Text
        HDMOD.TSSettings2Apply.AudioPIDdec = txtHDMOD1AudioPID.Text
        HDMOD.TSSettings2Apply.ServiceName = txtServiceName.Text
        HDMOD.TSSettings2Apply.NETName = txtNETName.Text
        HDMOD.TSSettings2Apply.ProviderName = txtProviderName.Text

        ' Cleared so that ApplyTSSettings can leave a specific reason. If the reason stays empty,
        ' the generic text is used instead.
        HDMOD.strMessages = ""
        If Not HDMOD.ApplyTSSettings Then GoTo ApplyTSError
        cmdHDMOD1_GetTS_Click(sender, e)

        If Not booGlobalError Then MSG(strDone, "", Color.YellowGreen, True)
        booGlobalError = False
        Exit Sub

ApplyTSError:

        MSG(strFailed, "", Color.Coral, False)
        If HDMOD.strMessages = "" Then HDMOD.strMessages = "The execution of your last Operation Failed" & vbCrLf & "Please make sure that a device Is switched ON."
        txtNoteBoard.Text = HDMOD.strMessages

    End Sub

    ''' <summary>
    ''' Builds the device-info string through cmdComposeDeviceInfoString_Click, then writes it to
    ''' the device. A failure in either write sets booGlobalError and shows Failed, with no note
    ''' text.
    ''' </summary>
    Private Sub cmdComposeAndApplyAll_Click(sender As Object, e As EventArgs) Handles cmdComposeAndApplyAll.Click
        'Check Connection, if fails abort
        If Not CheckAdapter() Then Exit Sub

        MSG(strWait, "Applying SYS Settings", Color.Coral, True)
        Call cmdComposeDeviceInfoString_Click(sender, e)

        If Not HDMOD.ApplyDeviceInfo Then GoTo ApplyDevInfoError

        ' The serial number is written and the connection closed only for a non-tester device when
        ' this is not a step of cmdCompleteDevice. That sequence writes the serial itself after
        ' the factory reset.
        If Not booDeviceIsTester And Not sender.Equals(cmdCompleteDevice) Then
            'Write Serial Number
            HDMOD.SYSSettings.SerialNumber = txtHDMOD1SerialNo.Text
            If Not HDMOD.ApplySerialNumber Then GoTo ApplySerialNoError

            Call cmdMainDisconnect_Click(sender, e)
        End If

        MSG(strDone, "", Color.YellowGreen, True)
        Exit Sub

ApplyDevInfoError:
ApplySerialNoError:

        booGlobalError = True
        MSG(strFailed, "", Color.Coral, False)
    End Sub

    ''' <summary>
    ''' On a successful read, shows the raw device-info string and then splits it into the controls
    ''' through cmdDeComposeDeviceInfoString_Click. A failed read does not set booGlobalError.
    ''' </summary>
    Private Sub cmdSystemGet_Click(sender As Object, e As EventArgs) Handles cmdSystemGet.Click
        'Check Connection, if fails abort
        If Not CheckAdapter() Then Exit Sub

        MSG(strWait, "Reading SYS Settings", Color.Coral, True)
        If Not HDMOD.GetDeviceInfo Then
            MSG(strFailed, "", Color.Coral, False)
            Exit Sub
        End If
        txtDeviceInfoString.Text = HDMOD.DeviceInfo.strDeviceInfoString
        Call cmdDeComposeDeviceInfoString_Click(sender, e)

        MSG(strDone, "", Color.YellowGreen, True)
    End Sub

    ''' <summary>
    ''' Runs the production sequence in order: upload the selected table, compose and apply the
    ''' system settings, factory reset, write the serial number, then disconnect. The flag is
    ''' cleared first so that a stale failure cannot stop the run, and booGlobalError is checked
    ''' after each called step.
    ''' </summary>
    Private Sub cmdCompleteDevice_Click(sender As Object, e As EventArgs) Handles cmdCompleteDevice.Click
        booGlobalError = False

        'Download Parameters 
        If cmbHDMOD1_Upload_Table.Text = "" Then
            Call AppErrMSG("No valid table has been selected")
            Exit Sub
        End If
        ' The check above stops the run before any device call if no table is selected.
        Call cmdHDMOD1_Upload_Table_Click(sender, e)
        If booGlobalError Then Exit Sub

        'Compose and Apply All SYS Settings
        Call cmdComposeAndApplyAll_Click(sender, e)
        If booGlobalError Then Exit Sub


        'Rest Factory
        Call cmdHDMOD1_FactorySettings_Click(sender, e)
        If booGlobalError Then Exit Sub

        'Write Serial Number
        HDMOD.SYSSettings.SerialNumber = txtHDMOD1SerialNo.Text
        ' Only a serial number failure reaches the label below. The earlier steps set
        ' booGlobalError and report through their own messages, and the sequence stops there.
        If Not HDMOD.ApplySerialNumber Then GoTo ApplySerialNoError

        ' Disconnects only after the serial number has been written.
        Call cmdMainDisconnect_Click(sender, e)
        MSG(strDone, "", Color.YellowGreen, True)
        Exit Sub

ApplySerialNoError:

        MSG(strFailed, "", Color.Coral, False)
        Exit Sub
    End Sub

#End Region

End Class
