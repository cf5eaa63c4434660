' Drives a connected board through HDMOD: holding, releasing or resetting the host controller,
' running external programming scripts, programming EDID and encoder per section, and applying
' factory defaults. Most operations check the adapter first, colour a status label orange while
' working and green when done, and report through MSG. A second group packs and unpacks a 92-byte
' device info record written as 184 hex characters. Compose builds the record from the
' configuration tab controls. Decompose parses it into HDMOD.DeviceInfo and back into those
' controls through AnalyzeHWConfigurationNibble. The section count and capability flags that
' decompose stores then shape the section lists, the channel list, the group boxes and the
' per-section loops in cmdProgAll.
Imports System.IO.Ports
Imports System.ComponentModel


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Commands Processing Methods"

    ''' <summary>
    ''' The three buttons share one handler, and the sender picks the op code passed to
    ''' HDMOD.ResetHost: 1 for hold, 0 for release, 2 for reset. indResetHost is orange while the
    ''' call runs, then green on success or red on failure.
    ''' </summary>
    Private Sub cmdResetHost_Click(sender As Object, e As EventArgs) Handles cmdReleaseHost.Click, cmdHoldHost.Click, cmdResetHost.Click

        Dim intOP As Integer

        If Not CheckAdapter() Then Exit Sub

        MSG(strWait, "Holding / Releasing Host Controller ", Color.Coral, True)

        ' parse invoker...
        If sender.Equals(cmdHoldHost) Then
            intOP = 1
        ElseIf sender.Equals(cmdReleaseHost) Then
            intOP = 0
        ElseIf sender.Equals(cmdResetHost) Then
            intOP = 2
        Else
            ' A sender matching none of the buttons is reported and takes the failure path, so the
            ' indicator turns red without any call to the board.
            AppErrMSG("Internal Error")
            GoTo ResetHostFailed
        End If
        indResetHost.BackColor = Color.Orange

        If HDMOD.ResetHost(intOP) Then
            indResetHost.BackColor = Color.Green
            MSG(strDone, "", Color.YellowGreen, True)
            Exit Sub
        End If

ResetHostFailed:
        indResetHost.BackColor = Color.Red
        MSG(strFailed, "", Color.Coral, False)

    End Sub

    ' Program Elements
    Private Sub cmdProgHost_Click(sender As Object, e As EventArgs) Handles cmdProgHost.Click, cmdEraseHost.Click

        Dim IndProg As Label
        Dim ProgRoutine As String = "PIC Program.cmd"
        Dim shellOut As Integer

        ' Parse invoker...
        If sender.equals(cmdProgHost) Then
            ' The indicator is found by name on the programming tab, so the labels must keep the
            ' names indProgHost and indClearHost for this lookup to return them.
            IndProg = CType(TabCtrl.TabPages("tabProg").Controls("indProgHost"), Label)
            ProgRoutine = "PIC Program.cmd"
        ElseIf sender.equals(cmdEraseHost) Then
            IndProg = CType(TabCtrl.TabPages("tabProg").Controls("indClearHost"), Label)
            ProgRoutine = "PIC Erase.cmd"
        Else : Exit Sub
        End If

        IndProg.BackColor = Color.Orange

        ' The host is released with op code 0, the same code the release button sends. If that
        ' call fails, the script is never started.
        If HDMOD.ResetHost(0) = False Then GoTo ProgHostFailed
        ' With Wait set to True, the click handler blocks the UI thread for up to 10000 ms while
        ' the batch file runs in a focused window.
        shellOut = Shell(ProgRoutine, AppWinStyle.NormalFocus, True, 10000)
        ' Shell returns 0 once the script has ended, and its process ID when the wait ran out.
        If shellOut <> 0 Then GoTo ProgHostFailed

        ' All done
        IndProg.BackColor = Color.Green
        MSG(strDone, "", Color.YellowGreen, True)
        Exit Sub

ProgHostFailed:
        MSG(strFailed, "Process Terminated due to an Internal Error.", Color.Coral, False)

    End Sub

    ''' <summary>
    ''' Programs EDID and encoder for each checked section, then reads encoder activity, then
    ''' optionally the host firmware. InternalError ends on communication failures or unexpected
    ''' values, TargetBoardImpairment when a section fails to program.
    ''' </summary>
    Private Sub cmdProgAll_Click(sender As Object, e As EventArgs) Handles cmdProgAll.Click

        ' ENCActivity is reused for every section, and only the values 0 and 1 are accepted after
        ' each read.
        Dim ENCActivity As Integer = 0
        Dim ProgRoutine As String
        Dim intCurrentSection As Integer
        Dim CurrentProgENC As Label
        Dim CurrentProgENCActivity As Label
        Dim CurrentProgEDID As Label
        Dim CurrentProgEnSection As CheckBox
        Dim IndProg As Label
        ' ShellOutHost keeps Shell's result so that a script that finished (0) can be told apart
        ' from a wait that ran out.
        Dim ShellOutHost As Integer = 0

        If Not CheckAdapter() Then Exit Sub

        MSG(strWait, "Programming All", Color.Coral, True)

        ' All indicators go gray first, so colours from an earlier run do not mix with this one.
        ResetAllProgIndicators()

        ' Pointing at module 0 and calling ResetENC with 1 come before any per-section work. If
        ' either fails, the run aborts as an internal error before any indicator changes.
        If Not HDMOD.PointMOD(0) Then GoTo InternalError
        If Not HDMOD.ResetENC(1) Then GoTo InternalError


        ' programming the EDIDs and the Encoders
        For intCurrentSection = 1 To HDMOD.DeviceInfo.intSections
            ' The controls are looked up by names built from the section number. For example,
            ' section 2 reads cbxProgEN_MOD2, indProgEDID2 and indProgENC2. The loop count comes
            ' from DeviceInfo.intSections, which is filled by decompose.
            CurrentProgEnSection = TabCtrl.TabPages("tabProg").Controls("cbxProgEN_MOD" & intCurrentSection)
            CurrentProgEDID = TabCtrl.TabPages("tabProg").Controls("indProgEDID" & intCurrentSection)
            CurrentProgENC = TabCtrl.TabPages("tabProg").Controls("indProgENC" & intCurrentSection)
            ' Unchecked sections are skipped and keep their gray indicators. For each checked
            ' section, the global EDID and encoder boxes decide which of the two steps run.
            If CurrentProgEnSection.CheckState = CheckState.Checked Then
                ' PointMOD selects the section before ProgEDID and ProgENC are called, and neither
                ' of those takes a section argument.
                If Not HDMOD.PointMOD(intCurrentSection) Then GoTo InternalError
                If cbxProgEN_EDID.CheckState = CheckState.Checked Then
                    MSG(strWait, "Programming EDID " & intCurrentSection, Color.Coral, True)
                    CurrentProgEDID.BackColor = Color.Orange
                    If Not HDMOD.ProgEDID Then
                        CurrentProgEDID.BackColor = Color.Red
                        ' The first failing EDID or encoder stops the whole run, so later sections
                        ' keep the gray set by ResetAllProgIndicators.
                        GoTo TargetBoardImpairment
                    End If
                    CurrentProgEDID.BackColor = Color.Green
                End If
                If cbxProgEN_ENC.CheckState = CheckState.Checked Then
                    MSG(strWait, "Programming Encoder " & intCurrentSection, Color.Coral, True)
                    CurrentProgENC.BackColor = Color.Orange
                    If Not HDMOD.ProgENC Then
                        CurrentProgENC.BackColor = Color.Red
                        GoTo TargetBoardImpairment
                    End If
                    CurrentProgENC.BackColor = Color.Green
                End If
            End If
        Next

        ' Pointing back at 0 restores the state set before the loop, between the programming pass
        ' and the activity pass.
        If Not HDMOD.PointMOD(0) Then GoTo InternalError
        ' Activity is read only when its box is ticked, and only for the sections checked above.
        If cbxProgEN_Activity.CheckState = CheckState.Checked Then
            ' reading ENC Activity
            For intCurrentSection = 1 To HDMOD.DeviceInfo.intSections
                CurrentProgEnSection = TabCtrl.TabPages("tabProg").Controls("cbxProgEN_MOD" & intCurrentSection)
                CurrentProgENCActivity = TabCtrl.TabPages("tabProg").Controls("indProgENCActivity" & intCurrentSection)
                If CurrentProgEnSection.CheckState = CheckState.Checked Then
                    If Not HDMOD.PointMOD(intCurrentSection) Then GoTo InternalError
                    MSG(strWait, "Reading Encoder " & intCurrentSection & " Activity", Color.Coral, True)
                    CurrentProgENCActivity.BackColor = Color.Orange
                    ' ENCActivity is passed to GetENCActivity and tested after the call returns. A
                    ' False return aborts before any colour is set, so the indicator stays orange.
                    If Not HDMOD.GetENCActivity(ENCActivity) Then GoTo InternalError
                    ' 0 shows green and 1 shows red. A red result does not stop the loop. Any
                    ' other value aborts through InternalError.
                    Select Case ENCActivity
                        Case 0
                            CurrentProgENCActivity.BackColor = Color.Green
                        Case 1
                            CurrentProgENCActivity.BackColor = Color.Red
                        Case Else
                            AppErrMSG("Unknown ENC Activity: " & ENCActivity & " Returned")
                            GoTo InternalError
                    End Select
                End If
            Next
        End If

        ' The host firmware step runs after the section passes whether or not any section was
        ' checked. A red activity result does not prevent it.
        IndProg = TabCtrl.TabPages("tabProg").Controls("indProgHostFW")
        If cbxProgHostFW.CheckState = CheckState.Checked Then
            IndProg.BackColor = Color.Orange
            ' Programming Bridge PIC
            If HDMOD.ResetHost(0) = False Then GoTo InternalError
            ProgRoutine = "PIC Program.cmd"
            ' This uses the same script and 10000 ms wait as cmdProgHost, and a nonzero result
            ' means the wait ran out.
            ShellOutHost = Shell(ProgRoutine, AppWinStyle.NormalFocus, True, 10000)
            If ShellOutHost <> 0 Then GoTo InternalError
            IndProg.BackColor = Color.Green
        End If

        MSG(strDone, "", Color.YellowGreen, True)
        Exit Sub

' The two failure labels differ only in their message. Indicator colours stay as they were at the
' moment of the jump.
InternalError:
        MSG(strFailed, "Process Terminated due to an Internal Error.", Color.Coral, False)
        Exit Sub

TargetBoardImpairment:
        MSG(strFailed, "Process Terminated due to a Target Board  Impairment.", Color.Coral, False)

    End Sub

    ''' <summary>
    ''' Factory defaults are a single HDMOD.ProgFactory call. indProgHostFactory turns orange, then
    ''' green on success, and stays orange when the failure message is shown.
    ''' </summary>
    Private Sub cmdProgFactory_Click(sender As Object, e As EventArgs) Handles cmdProgHostFactory.Click

        If Not CheckAdapter() Then Exit Sub

        MSG(strWait, "Applying Factory Defaults", Color.Coral, True)

        indProgHostFactory.BackColor = Color.Orange

        If HDMOD.ProgFactory() Then
            indProgHostFactory.BackColor = Color.Green
            MSG(strDone, "", Color.YellowGreen, True)
            Exit Sub
        End If

        MSG(strFailed, "Process Terminated due to an Internal Error.", Color.Coral, False)

    End Sub

#End Region

#Region "Global Methods..."

    ''' <summary>
    ''' Grays the EDID, encoder and activity labels for sections 1 to 4, plus the two host labels.
    ''' The bound is fixed at 4 rather than taken from intSections, so these twelve section labels
    ''' must exist on the programming tab.
    ''' </summary>
    Private Sub ResetAllProgIndicators()

        Dim intCurrentSection As Integer
        Dim CurrentProgENC As Label
        Dim CurrentProgEDID As Label
        Dim CurrentProgENCActivity As Label

        For intCurrentSection = 1 To 4
            CurrentProgEDID = TabCtrl.TabPages("tabProg").Controls("indProgEDID" & intCurrentSection)
            CurrentProgENC = TabCtrl.TabPages("tabProg").Controls("indProgENC" & intCurrentSection)
            CurrentProgENCActivity = TabCtrl.TabPages("tabProg").Controls("indProgENCActivity" & intCurrentSection)
            CurrentProgEDID.BackColor = Color.Gray
            CurrentProgENC.BackColor = Color.Gray
            CurrentProgENCActivity.BackColor = Color.Gray
        Next

        indProgHostFW.BackColor = Color.Gray
        indProgHostFactory.BackColor = Color.Gray

    End Sub


#End Region


    Private Sub cmdCPUHexFile_Click(sender As Object, e As EventArgs) Handles cmdCPUHexFile.Click

        ' Fills the path box from a file picker filtered to .hex files.
        txtCPUHexFilePath.Text = GetFile2Open("(*.hex)|*.hex")

    End Sub

    ''' <summary>
    ''' Builds the device info string in a fixed order: 4 reserved bytes, 16 configuration nibbles
    ''' (8 bytes), vendor and model (16 bytes each), vendor ID, section count, 14 reserved bytes and
    ''' description (32 bytes). Decompose reads back the same offsets.
    ''' </summary>
    Private Sub cmdComposeDeviceInfoString_Click(sender As Object, e As EventArgs) Handles cmdComposeDeviceInfoString.Click
        Dim strDevInfo As String = "00000000" ' reserved bytes
        Dim intBitNo As Integer
        Dim strBitNo As String
        Dim CurrentCMBHWVersion As ComboBox
        Dim CurrentCBXHWPresent As CheckBox
        Dim CurrentCBXHWEnabled As CheckBox
        Dim intHWVersion As Integer
        Dim intHWPresent As Integer
        Dim intHWEnabled As Integer
        Dim intDevInfoNibbleValue As Integer
        Dim strDevInfoNibbleValue As String

        ' composing the Device Info Data Structure String;

        For intBitNo = 1 To 16
            ' The two-digit number matches the control names. For example, 7 becomes "07" to give
            ' cmbDevInfV07, while 12 stays "12".
            strBitNo = IIf(intBitNo < 10, "0" & intBitNo.ToString, intBitNo.ToString)
            CurrentCMBHWVersion = TabCtrl.TabPages("tabConfig").Controls("cmbDevInfV" & strBitNo)
            CurrentCBXHWEnabled = TabCtrl.TabPages("tabConfig").Controls("cbxDevInfA" & strBitNo)
            CurrentCBXHWPresent = TabCtrl.TabPages("tabConfig").Controls("cbxDevInfB" & strBitNo)
            ' The version combo text is parsed as an Integer, and text that is not a number throws
            ' here. A version of 4 or more pushes the nibble value past 15, Hex then adds a second
            ' digit, and the final length check rejects the string.
            intHWVersion = CType(CurrentCMBHWVersion.Text, Integer)
            intHWEnabled = IIf(CurrentCBXHWEnabled.CheckState = CheckState.Checked, 1, 0)
            intHWPresent = IIf(CurrentCBXHWPresent.CheckState = CheckState.Checked, 1, 0)
            ' Nibble layout: bit 0 enabled, bit 1 present, bits 2-3 version, as
            ' AnalyzeHWConfigurationNibble reads it. Example: version 2, enabled and present gives
            ' 1 + 2 + 8 = 11, written as "B".
            intDevInfoNibbleValue = 2 ^ 0 * intHWEnabled + 2 ^ 1 * intHWPresent + 2 ^ 2 * intHWVersion
            ' For values 0 to 15, Hex gives one upper-case digit, so each of the 16 components
            ' adds exactly one character.
            strDevInfoNibbleValue = Hex(intDevInfoNibbleValue)
            strDevInfo = strDevInfo & strDevInfoNibbleValue
        Next

        ' Vendor
        Dim LenVendor As Integer = 15
        Dim strVendorFromGUI As String = txtDevInfVendor.Text
        ' The output is treated as two hex characters per text character, so halving its length
        ' gives the character count.
        Dim strVendorASCII As String = ChangeStringToASCII(strVendorFromGUI, -1)
        Dim intLenVendorActualChars As Integer = Len(strVendorASCII) / 2

        ' The vendor field holds 15 characters. Longer text is cut to 30 hex digits, and shorter
        ' text gets one "00" per missing character. For example, "ACME" gives 8 digits, which is 4
        ' characters, so 11 pads bring it to 30 digits.
        If intLenVendorActualChars >= LenVendor Then  ' trim...
            strVendorASCII = Strings.Left(strVendorASCII, 2 * LenVendor)
        Else  ' pad
            Dim intnoOfPadZeros As Integer = LenVendor - intLenVendorActualChars
            For intnextNo As Integer = 1 To intnoOfPadZeros
                strVendorASCII += "00"
            Next
        End If
        ' The extra "00" makes a 16-byte field (32 hex digits) that always ends in a zero byte.
        strDevInfo = strDevInfo + strVendorASCII + "00"

        ' Model
        Dim LenModel As Integer = 15
        Dim strModelFromGUI As String = txtDevInfModel.Text
        Dim strModelASCII As String = ChangeStringToASCII(strModelFromGUI, -1)
        Dim intLenModelActualChars As Integer = Len(strModelASCII) / 2

        ' The model uses the same 15-character trim or pad and the same trailing zero as the
        ' vendor, so it also fills 32 hex digits.
        If intLenModelActualChars >= LenModel Then  ' trim...
            strModelASCII = Strings.Left(strModelASCII, 2 * LenModel)
        Else  ' pad
            Dim intnoOfPadZeros As Integer = LenModel - intLenModelActualChars
            For intnextNo As Integer = 1 To intnoOfPadZeros
                strModelASCII += "00"
            Next
        End If

        strDevInfo = strDevInfo + strModelASCII + "00"

        ' Vendor ID, hex text as decompose writes it
        Dim strVendorIDFromGUI As String = FormatRegister(txtDevInfVendorID.Text, "hex", 1)
        strDevInfo += strVendorIDFromGUI

        'Number of devices...
        Dim strSectionsFromGUI As String = FormatRegister(Hex(txtDevInfSections.Text), "hex", 1)
        strDevInfo += strSectionsFromGUI

        ' Reserved bytes...
        For intBitNo = 1 To 14
            strDevInfo += "00"
        Next

        ' Description
        Dim LenDescription As Integer = 31
        Dim strDescriptionFromGUI As String = txtDevInfDescription.Text
        Dim strDescriptionASCII As String = ChangeStringToASCII(strDescriptionFromGUI, -1)
        Dim intLenDescriptionActualChars As Integer = Len(strDescriptionASCII) / 2

        ' The description is trimmed or padded to 31 characters, and the zero byte below brings it
        ' to 64 hex digits, filling the string to its end.
        If intLenDescriptionActualChars >= LenDescription Then  ' trim...
            strDescriptionASCII = Strings.Left(strDescriptionASCII, 2 * LenDescription)
        Else  ' pad
            Dim intnoOfPadZeros As Integer = LenDescription - intLenDescriptionActualChars
            For intnextNo As Integer = 1 To intnoOfPadZeros
                strDescriptionASCII += "00"
            Next
        End If

        strDevInfo = strDevInfo + strDescriptionASCII + "00"

        ' 4 * 23 * 2 = 184 hex characters, or 92 bytes. On a mismatch only the error is shown, and
        ' txtDeviceInfoString keeps its previous contents.
        If Not Len(strDevInfo) = (4 * 23 * 2) Then
            AppErrMSG("Invalid Device Info String")
        Else
            txtDeviceInfoString.Text = strDevInfo
        End If

    End Sub

    ''' <summary>
    ''' Refills combos and enables group boxes from HDMOD.DeviceInfo, so it must run after decompose
    ''' has filled it. Items are cleared first, so repeated calls do not add duplicates.
    ''' </summary>
    Private Sub AdaptGUIControlAccordingtoDeviceInfo()

        Dim i As Integer

        ' source selection
        cmbHDMOD1Source.Items.Clear()
        cmbHDMOD1Source.Items.AddRange(New Object() {"AUTO", "HDMI", "CVBS"})

        ' checking modulator TX channels...
        cmbHDMOD1TxChannel.Items.Clear()
        ' The channel list gets 5 to 12, then 21 to 69, for 57 entries in all, stored as integers.
        For i = 5 To 12
            cmbHDMOD1TxChannel.Items.Add(i)
        Next
        For i = 21 To 69
            cmbHDMOD1TxChannel.Items.Add(i)
        Next

        ' adjustments according to the number of sections
        Dim strNewSectionName As String

        ' Text is cleared along with Items, so no earlier selection stays on show after the list
        ' changes.
        cmbSelectSection_User.Text = ""
        cmbSelectSection_User.Items.Clear()
        cmbSelectSection.Text = ""
        cmbSelectSection.Items.Clear()
        ' For example, intSections = 2 gives "Channel 1" and "Channel 2" in both section combos.
        For i = 1 To HDMOD.DeviceInfo.intSections
            strNewSectionName = "Channel " & i
            cmbSelectSection_User.Items.Add(strNewSectionName)
            cmbSelectSection.Items.Add(strNewSectionName)
        Next

        ' These flags are set at the end of decompose from the enabled and present boxes of
        ' nibbles 04, 05 and 08.
        gbxHDMOD1_Tx.Enabled = HDMOD.DeviceInfo.booHasModulator
        gbxATT.Enabled = HDMOD.DeviceInfo.booHasRFAttenuator
        gbxHDMOD1_IRPower.Enabled = HDMOD.DeviceInfo.booHasIRPower

    End Sub

    ''' <summary>
    ''' Writes the notice into txtNoteBoard and enables options by encoder firmware version from
    ''' HDMOD.SYSSettings. It reads shexVendorID and booHasAnalogInput, so the device info must
    ''' already be decomposed.
    ''' </summary>
    Private Sub AdaptGUIControlAccordingtoCollectedData()

        Dim strBoardNotification As String

        If Not HDMOD.DeviceInfo.booDeviceWithOldFWVersion Then
            strBoardNotification = "A valid device has been detected." & vbCrLf & vbCrLf & "Consult the 'About' tab for details."
        Else
            strBoardNotification = "A device with old FW version has been detected." & vbCrLf & vbCrLf & _
                "Please update device FW." & vbCrLf & vbCrLf & "This application does not fully support this device."
        End If
        ' The vendor ID text is parsed as hex, so "1A" becomes 26, and compared with the ID read
        ' from the encoder. A mismatch only appends a warning line and blocks nothing.
        If Not HDMOD.SYSSettings.VendorID_fromENC = CType("&H" & HDMOD.DeviceInfo.shexVendorID, Integer) Then
            strBoardNotification += vbCrLf + "!!!!! Vendor Mismatch !!!!"
        End If

        txtNoteBoard.Text = strBoardNotification

        ' Adjust the GUI according to obtained device information
        Dim booENCFWGreaterThan43 As Boolean
        Dim booENCFWGreaterThan55 As Boolean
        Dim booENCFWGreaterThan75 As Boolean
        Dim booENCFWGreaterThan85 As Boolean

        ' Each comparison uses >=, so version 43 itself enables the first group. For example,
        ' ENCFWVer = 60 enables HDCP mode and output resolution but leaves NIT version, source and
        ' RF enable disabled.
        booENCFWGreaterThan43 = (HDMOD.SYSSettings.ENCFWVer >= 43)
        booENCFWGreaterThan55 = (HDMOD.SYSSettings.ENCFWVer >= 55)
        booENCFWGreaterThan75 = (HDMOD.SYSSettings.ENCFWVer >= 75)
        booENCFWGreaterThan85 = (HDMOD.SYSSettings.ENCFWVer >= 85)

        ' enabling / disabling the required options
        lblHDMOD1HDCPMode.Enabled = booENCFWGreaterThan43
        cmbHDMOD1HDCPMode.Enabled = booENCFWGreaterThan43
        cmbHDMOD1OutVideoRes.Enabled = booENCFWGreaterThan55
        lblHDMOD1OutVideoRes.Enabled = booENCFWGreaterThan55
        lblNITVersion.Enabled = booENCFWGreaterThan75
        txtNITVersion.Enabled = booENCFWGreaterThan75
        ' Source selection needs both firmware 75 or later and the analog input flag from the
        ' device info.
        lblHDMOD1Source.Enabled = booENCFWGreaterThan75 And HDMOD.DeviceInfo.booHasAnalogInput
        cmbHDMOD1Source.Enabled = booENCFWGreaterThan75 And HDMOD.DeviceInfo.booHasAnalogInput
        cbxEnableRF.Enabled = booENCFWGreaterThan85

    End Sub

    ''' <summary>
    ''' Parses txtDeviceInfoString into HDMOD.DeviceInfo and the configuration controls, then adapts
    ''' the GUI. A string of the wrong length sets booGlobalError and returns with no message and
    ''' DeviceInfo unchanged.
    ''' </summary>
    Private Sub cmdDeComposeDeviceInfoString_Click(sender As Object, e As EventArgs) Handles cmdDeComposeDeviceInfoString.Click
        Dim strHWConfigurationNibble As String

        If Not Len(txtDeviceInfoString.Text) = (4 * 23 * 2) Then
            booGlobalError = True
            Exit Sub
        End If

        With HDMOD.DeviceInfo

            .strDeviceInfoString = txtDeviceInfoString.Text

            ' from the device info string, take the necessary information
            .strHWVersion = ChangeASCII2String(Mid(.strDeviceInfoString, 4 * 2 * 0 + 1, 8), -1)
            .strVendorName = ChangeASCII2String(Mid(.strDeviceInfoString, 4 * 2 * 2 + 9, 16 * 2), -1)
            .strVendorModel = ChangeASCII2String(Mid(.strDeviceInfoString, 4 * 2 * 6 + 9, 16 * 2), -1)
            .shexVendorID = Mid(.strDeviceInfoString, 4 * 2 * 10 + 9, 1 * 2)
            ' The section count is read as hex, so "04" gives 4 and "0C" gives 12. Characters that
            ' are not hex throw here.
            .intSections = CType("&H" & Mid(.strDeviceInfoString, 4 * 2 * 10 + 11, 1 * 2), Integer)
            .strDeviceDescription = ChangeASCII2String(Mid(.strDeviceInfoString, 4 * 2 * 12 + 25, 16 * 2 * 2), -1)

            ' decomposing HW Configuration Nibble ...

            ' 1. Splitter...
            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 1 + 8, 1)
            ' A failure jumps to DecomposeFailed with the fields above already written to DeviceInfo,
            ' and the GUI is not adapted.
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "01") Then GoTo DecomposeFailed

            ' 2. EEPROM...
            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 2 + 8, 1)
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "02") Then GoTo DecomposeFailed

            ' 3. Analog inputs...
            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 3 + 8, 1)
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "03") Then GoTo DecomposeFailed

            ' 4. modulators...
            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 4 + 8, 1)
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "04") Then GoTo DecomposeFailed

            ' 5. RF Attenuators...
            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 5 + 8, 1)
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "05") Then GoTo DecomposeFailed

            ' 6. RF Loop Though...
            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 6 + 8, 1)
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "06") Then GoTo DecomposeFailed

            ' 7. IR Transmitters...
            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 7 + 8, 1)
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "07") Then GoTo DecomposeFailed

            ' 8 IR Power...
            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 8 + 8, 1)
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "08") Then GoTo DecomposeFailed

            ' 9. - 16. remaining HW configuration nibbles...
            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 9 + 8, 1)
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "09") Then GoTo DecomposeFailed

            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 10 + 8, 1)
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "10") Then GoTo DecomposeFailed

            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 11 + 8, 1)
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "11") Then GoTo DecomposeFailed

            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 12 + 8, 1)
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "12") Then GoTo DecomposeFailed

            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 13 + 8, 1)
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "13") Then GoTo DecomposeFailed

            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 14 + 8, 1)
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "14") Then GoTo DecomposeFailed

            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 15 + 8, 1)
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "15") Then GoTo DecomposeFailed

            strHWConfigurationNibble = Mid(.strDeviceInfoString, 4 * 2 * 0 + 16 + 8, 1)
            If Not AnalyzeHWConfigurationNibble(strHWConfigurationNibble, "16") Then GoTo DecomposeFailed

            ' all required HW flags extracted.

            txtHDMOD1HWVer.Text = .strHWVersion
            txtHDMOD1HWVer_User.Text = .strHWVersion
            txtDevInfVendor.Text = .strVendorName
            txtDevInfModel.Text = .strVendorModel
            lblAboutModel.Text = "Model " & .strVendorModel
            txtDevInfVendorID.Text = .shexVendorID
            txtDevInfSections.Text = .intSections
            txtUserDevInfSections.Text = .intSections
            txtDevInfDescription.Text = .strDeviceDescription
            lblAboutDescription.Text = .strDeviceDescription

            Debug.Print(.strDeviceInfoString)
            ' Checked converts to 1, so a sum of 2 means both boxes are checked. The boxes were
            ' just set from bits 0 and 1 by AnalyzeHWConfigurationNibble. Only nibbles 01 to 08
            ' become DeviceInfo flags, while 09 to 16 only update controls.
            .booHasHDMISplitter = (cbxDevInfA01.CheckState + cbxDevInfB01.CheckState = 2)
            .booHasEEPROM = (cbxDevInfA02.CheckState + cbxDevInfB02.CheckState = 2)
            .booHasAnalogInput = (cbxDevInfA03.CheckState + cbxDevInfB03.CheckState = 2)
            .booHasModulator = (cbxDevInfA04.CheckState + cbxDevInfB04.CheckState = 2)
            .booHasRFAttenuator = (cbxDevInfA05.CheckState + cbxDevInfB05.CheckState = 2)
            .booHasRFLoopThrough = (cbxDevInfA06.CheckState + cbxDevInfB06.CheckState = 2)
            .booHasIRTx = (cbxDevInfA07.CheckState + cbxDevInfB07.CheckState = 2)
            .booHasIRPower = (cbxDevInfA08.CheckState + cbxDevInfB08.CheckState = 2)

        End With

        ' adaptation of the GUI
        AdaptGUIControlAccordingtoDeviceInfo()

        Exit Sub

' Reached after a failed nibble, with only the string fields of DeviceInfo updated.
DecomposeFailed:

        AppErrMSG("Error while decomposing Device Info")

    End Sub

    ''' <summary>
    ''' Decodes one hex digit into the enabled box (bit 0), the present box (bit 1) and the version
    ''' combo index (bits 3 and 2). Unless booDeviceIsTester is set, it then mirrors
    ''' enabled-and-present onto the about tab. Taking bit n as weight 2^n, "B" = 1011 gives
    ''' enabled, present and version 2*1 + 0 = 2, the reverse of compose's 1 + 2 + 8. It returns
    ''' False only when the input is not one character.
    ''' </summary>
    Public Function AnalyzeHWConfigurationNibble(ByVal shexNibble As String, ByVal strNibbleNo As String) As Boolean

        ' analyzes a HEX nibble (1 HEX character) of HWConfiguration
        ' places neccesary information in the controls according to the HexNo
        ' Returns True on success or False otherwise

        If Not (Len(shexNibble) = 1) Then Return False

        Dim intctrlvariable As Integer

        Dim CbxDevInfA As CheckBox
        Dim CmbDevInfV As ComboBox
        Dim CbxDevInfB As CheckBox

        ' grabbing relevant controls...
        CmbDevInfV = TabCtrl.TabPages("tabConfig").Controls("cmbDevInfV" & strNibbleNo)
        CbxDevInfA = TabCtrl.TabPages("tabConfig").Controls("cbxDevInfA" & strNibbleNo)
        CbxDevInfB = TabCtrl.TabPages("tabConfig").Controls("cbxDevInfB" & strNibbleNo)

        ' Assigning a value to the controls while placing information...
        ' first the enabled flag
        intctrlvariable = PickBitFromHex(shexNibble, 0)
        ' A bit of 0 or 1 cast to CheckState gives Unchecked or Checked.
        CbxDevInfA.CheckState = CType(intctrlvariable, CheckState)

        ' second the present flag
        intctrlvariable = PickBitFromHex(shexNibble, 1)
        CbxDevInfB.CheckState = CType(intctrlvariable, CheckState)

        ' third the version flag...
        intctrlvariable = 2 ^ 1 * PickBitFromHex(shexNibble, 3) + 2 ^ 0 * PickBitFromHex(shexNibble, 2) ' setting version
        ' The resulting index is 0 to 3, and the combo needs more items than that index or the
        ' assignment throws.
        CmbDevInfV.SelectedIndex = intctrlvariable

        ' placing information on the aboutform

        If Not booDeviceIsTester Then
            Dim CmbAboutDevInf As CheckBox
            ' If no about checkbox exists for this nibble number, the lookup yields Nothing. The
            ' Try below then swallows the resulting exception, and the nibble still counts as
            ' decoded.
            CmbAboutDevInf = TabCtrl.TabPages("tabAbout").Controls("gbxProductFeatures").Controls("cbxAboutDevInfA" & strNibbleNo)
            Try
                ' The value is 1 (Checked) when both configuration boxes are checked, and 0
                ' otherwise.
                CmbAboutDevInf.CheckState = CType(IIf((CbxDevInfA.CheckState + CbxDevInfB.CheckState = 2), 1, 0), Integer)
            Catch ex As Exception
                ' Silent Reject
            End Try
        End If

        Return True

    End Function

    ''' <summary>
    ''' Writes identity values into the text boxes that compose reads. DeviceInfo changes only when
    ''' a composed string is later decomposed.
    ''' </summary>
    Private Sub SetDeviceIdentity(ByVal strVendor As String, ByVal strVendorID As String, ByVal strModel As String, ByVal strDescription As String, ByVal intSections As Integer)

        ' setting device identity flags

        txtDevInfVendor.Text = strVendor
        txtDevInfVendorID.Text = strVendorID
        txtDevInfModel.Text = strModel
        txtDevInfDescription.Text = strDescription
        ' The integer is converted to decimal text, which compose later turns into hex.
        txtDevInfSections.Text = intSections

    End Sub

    ''' <summary>
    ''' Sets the nibble 01 controls that compose reads. intEnabled and intPresent are cast straight
    ''' to CheckState, so 0 gives Unchecked and 1 gives Checked.
    ''' </summary>
    Private Sub SetHDMISplitterFlags(ByVal intVersion As Integer, ByVal intEnabled As Integer, ByVal intPresent As Integer)

        ' setting FW version...
        cmbDevInfV01.SelectedIndex = 0

        ' Setting the enabled flag
        cbxDevInfA01.CheckState = CType(intEnabled, CheckState)

        ' Setting the present flag
        cbxDevInfB01.CheckState = CType(intPresent, CheckState)

    End Sub

    ''' <summary>
    ''' Same pattern as SetHDMISplitterFlags, applied to the nibble 02 controls behind booHasEEPROM.
    ''' </summary>
    Private Sub SetEEPROMFlags(ByVal intVersion As Integer, ByVal intEnabled As Integer, ByVal intPresent As Integer)

        ' setting FW version...
        cmbDevInfV02.SelectedIndex = 0

        ' Setting the enabled flag
        cbxDevInfA02.CheckState = CType(intEnabled, CheckState)

        ' Setting the present flag
        cbxDevInfB02.CheckState = CType(intPresent, CheckState)

    End Sub

    ''' <summary>
    ''' Same pattern, applied to the nibble 03 controls behind booHasAnalogInput, which also gates
    ''' source selection.
    ''' </summary>
    Private Sub SetAnalogInputFlags(ByVal intVersion As Integer, ByVal intEnabled As Integer, ByVal intPresent As Integer)

        ' setting FW version...
        cmbDevInfV03.SelectedIndex = 0

        ' Setting the enabled flag
        cbxDevInfA03.CheckState = CType(intEnabled, CheckState)

        ' Setting the present flag
        cbxDevInfB03.CheckState = CType(intPresent, CheckState)

    End Sub

    ''' <summary>
    ''' Same pattern, applied to the nibble 04 controls behind booHasModulator, which enables the Tx
    ''' group box.
    ''' </summary>
    Private Sub SetModulatorFlags(ByVal intVersion As Integer, ByVal intEnabled As Integer, ByVal intPresent As Integer)

        ' setting FW version...
        cmbDevInfV04.SelectedIndex = 0

        ' Setting the enabled flag
        cbxDevInfA04.CheckState = CType(intEnabled, CheckState)

        ' Setting the present flag
        cbxDevInfB04.CheckState = CType(intPresent, CheckState)

    End Sub

    ''' <summary>
    ''' Same pattern, applied to the nibble 05 controls behind booHasRFAttenuator, which enables the
    ''' attenuator group box.
    ''' </summary>
    Private Sub SetRFAttenuatorFlags(ByVal intVersion As Integer, ByVal intEnabled As Integer, ByVal intPresent As Integer)

        ' setting FW version...
        cmbDevInfV05.SelectedIndex = 0

        ' Setting the enabled flag
        cbxDevInfA05.CheckState = CType(intEnabled, CheckState)

        ' Setting the present flag
        cbxDevInfB05.CheckState = CType(intPresent, CheckState)

    End Sub

    ''' <summary>
    ''' Same pattern, applied to the nibble 06 controls behind booHasRFLoopThrough.
    ''' </summary>
    Private Sub SetRFLoopThroughFlags(ByVal intVersion As Integer, ByVal intEnabled As Integer, ByVal intPresent As Integer)

        ' setting FW version...
        cmbDevInfV06.SelectedIndex = 0

        ' Setting the enabled flag
        cbxDevInfA06.CheckState = CType(intEnabled, CheckState)

        ' Setting the present flag
        cbxDevInfB06.CheckState = CType(intPresent, CheckState)

    End Sub

    ''' <summary>
    ''' Same pattern, applied to the nibble 07 controls behind booHasIRTx.
    ''' </summary>
    Private Sub SetIRTxFlags(ByVal intVersion As Integer, ByVal intEnabled As Integer, ByVal intPresent As Integer)

        ' setting FW version...
        cmbDevInfV07.SelectedIndex = 0

        ' Setting the enabled flag
        cbxDevInfA07.CheckState = CType(intEnabled, CheckState)

        ' Setting the present flag
        cbxDevInfB07.CheckState = CType(intPresent, CheckState)

    End Sub

    ''' <summary>
    ''' Same pattern, applied to the nibble 08 controls behind booHasIRPower, which enables the IR
    ''' power group box.
    ''' </summary>
    Private Sub SetIRPowerFlags(ByVal intVersion As Integer, ByVal intEnabled As Integer, ByVal intPresent As Integer)

        ' setting FW version...
        cmbDevInfV08.SelectedIndex = 0

        ' Setting the enabled flag
        cbxDevInfA08.CheckState = CType(intEnabled, CheckState)

        ' Setting the present flag
        cbxDevInfB08.CheckState = CType(intPresent, CheckState)

    End Sub

End Class
