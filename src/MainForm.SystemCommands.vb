' Event handlers on the main form that send commands to the device through the HDMOD object. They
' read and apply IR power, reload every setting for a chosen channel, reset, reboot and restore
' factory defaults, launch an external bootloader, and read or write MOD registers. Most handlers
' follow one pattern: a CheckAdapter guard, a "wait" MSG, a Boolean HDMOD call, then either a
' "done" MSG or a GoTo to a label that shows the failure. The shared flag booGlobalError carries a
' failure from one chained handler to the next. The flag booBreakSelectSectionLoop stops the two
' section combos from re-triggering each other while they are kept in step.
Imports System.ComponentModel
Imports System.IO
Imports System.IO.Ports
Imports System.Threading.Thread

Partial Public Class MainForm
    Inherits Form

#Region "HDMOD POST"
#Region "IR Power"
    ''' <summary>
    ''' Reads the IR power status from the device and shows it in the combo. A failed read sets
    ''' booGlobalError, so cmdHDMOD1_GetAll_Click skips the reads that would come after it.
    ''' </summary>
    Private Sub cmdHDMOD1_GetIRPower_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_GetIRPower.Click
        MSG(strWait, "Reading IR Power Settings", Color.Coral, True)
        If Not HDMOD.GetIRPowerSettings() Then GoTo GetIRPowerFailed
        ' "0" maps to "9V OFF" and "1" to "9V ON". Any other code is shown after an "Error:"
        ' prefix and the call still ends with the done message.
        Select Case HDMOD.IRPowerSettings.IRPowerStatus
            Case "0"
                cmbHDMOD1IRPower.Text = "9V OFF"
            Case "1"
                cmbHDMOD1IRPower.Text = "9V ON"
            Case Else
                cmbHDMOD1IRPower.Text = "Error:  " & HDMOD.IRPowerSettings.IRPowerStatus
        End Select

        MSG(strDone, , Color.YellowGreen, True)
        Exit Sub

GetIRPowerFailed:
        booGlobalError = True
        MSG(strFailed, , Color.Coral, False)
    End Sub

    Private Sub cmdHDMOD1_ApplyIRPower_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_ApplyIRPower.Click
        If Not CheckAdapter() Then Exit Sub
        MSG(strWait, "Applying IR Power Settings", Color.Coral, True)
        ' The combo text is the only input. Any unrecognised text, such as an "Error:" value left
        ' by a read, is reset to "9V OFF" with status "0", so a valid code is always sent.
        Select Case cmbHDMOD1IRPower.Text
            Case "9V OFF"
                HDMOD.IRPowerSettings2Apply.IRPowerStatus = "0"
            Case "9V ON"
                HDMOD.IRPowerSettings2Apply.IRPowerStatus = "1"
            Case Else
                cmbHDMOD1IRPower.Text = "9V OFF"
                HDMOD.IRPowerSettings2Apply.IRPowerStatus = "0"
        End Select

        ' ApplyIRPowerSettings takes its value from IRPowerSettings2Apply, which the Select block
        ' above has just filled in.
        If Not HDMOD.ApplyIRPowerSettings() Then GoTo ApplyIRPowerFailed

        MSG(strDone, , Color.YellowGreen, True)
        Exit Sub

ApplyIRPowerFailed:
        booGlobalError = True
        MSG(strFailed, , Color.Coral, False)
    End Sub
#End Region

#Region "GetAll"
    ''' <summary>
    ''' Runs the individual getters in turn, and each one shows its own status message. The flag is
    ''' cleared first so that an error from an earlier action does not block this run.
    ''' </summary>
    Private Sub cmdHDMOD1_GetAll_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_GetAll.Click
        If Not CheckAdapter() Then Exit Sub
        booGlobalError = False

        ' Tx, attenuator and IR power are read only when DeviceInfo reports that part. Each of
        ' these reads is skipped once booGlobalError has been set.
        If HDMOD.DeviceInfo.booHasModulator Then
            If Not booGlobalError Then cmdHDMOD1_GetTx_Click(sender, e)
        End If
        If HDMOD.DeviceInfo.booHasRFAttenuator Then
            If Not booGlobalError Then cmdHDMOD1_GetATT_Click(sender, e)
        End If
        If HDMOD.DeviceInfo.booHasIRPower Then
            If Not booGlobalError Then cmdHDMOD1_GetIRPower_Click(sender, e)
        End If
        ' The Media and TS reads run whatever the flag says, even after an earlier failure.
        cmdHDMOD1_GetMedia_Click(sender, e)
        cmdHDMOD1_GetTS_Click(sender, e)

        If Not booGlobalError Then
            MSG(strDone, , Color.YellowGreen, True)
        End If
    End Sub

    ''' <summary>
    ''' Handles both section combos. When booBreakSelectSectionLoop is True the handler returns at
    ''' once, so a change event caused by copying the text into the other combo does not start a
    ''' second selection.
    ''' </summary>
    Private Sub cmbSelectSection_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbSelectSection.SelectedValueChanged, cmbSelectSection_User.SelectedValueChanged
        Dim intSelect As Integer
        If booBreakSelectSectionLoop Then Exit Sub
        If Not CheckAdapter() Then Exit Sub

        If sender.Equals(cmbSelectSection_User) Then
            ' SelectedIndex counts from zero, so the first item is channel 1. With nothing
            ' selected (-1) the result is 0, which the range check below rejects.
            intSelect = cmbSelectSection_User.SelectedIndex + 1
        ElseIf sender.Equals(cmbSelectSection) Then
            intSelect = cmbSelectSection.SelectedIndex + 1
        Else
            booBreakSelectSectionLoop = False
            AppErrMSG("Invalid SelectSection Sender")
            Exit Sub
        End If
        MSG(strWait, "Selecting Channel " & intSelect, Color.Coral, True)

        ' The channel must lie in 1..intSections. For example, with intSections = 2, a third item
        ' (index 2) gives channel 3 and is refused.
        If intSelect < 1 Or intSelect > HDMOD.DeviceInfo.intSections Then
            AppErrMSG("Channel " & intSelect & " is not supported.")
            GoTo SelectSectionFailed
        End If

        ' Because the operator is And, PointMOD is always called. Its failure aborts only when the
        ' device has more than one section; with intSections = 1 a False result is ignored and the
        ' handler carries on.
        If Not HDMOD.PointMOD(intSelect) And HDMOD.DeviceInfo.intSections > 1 Then GoTo SelectSectionFailed

        ' The flag stays True only while the other combo's text is copied, and is cleared right
        ' after.
        booBreakSelectSectionLoop = True
        If sender.Equals(cmbSelectSection_User) Then
            cmbSelectSection.Text = cmbSelectSection_User.Text
        ElseIf sender.Equals(cmbSelectSection) Then
            cmbSelectSection_User.Text = cmbSelectSection.Text
        Else
            booBreakSelectSectionLoop = False
            AppErrMSG("Invalid SelectSection Sender")
            booBreakSelectSectionLoop = False
            Exit Sub
        End If
        booBreakSelectSectionLoop = False

        ' Once the channel is pointed, every setting is reloaded.
        ' AdaptGUIControlAccordingtoCollectedData runs only when GetAll left booGlobalError False.
        cmdHDMOD1_GetAll_Click(sender, e)
        If booGlobalError Then GoTo SelectSectionFailed
        AdaptGUIControlAccordingtoCollectedData()

        MSG(strDone, , Color.YellowGreen, True)
        Exit Sub

SelectSectionFailed:
        MSG(strFailed, , Color.Coral, False)
    End Sub
#End Region

#Region "Reset"
    Private Sub cmdHDMOD1_Reset_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_Reset.Click
        If Not CheckAdapter() Then Exit Sub
        MSG(strWait, "Applying Tx Settings", Color.Coral, True)

        ' No GoToSelectedModulator call comes first here; the reboot handlers below do make that
        ' call.
        If Not HDMOD.ApplyReset() Then GoTo ResetFailed

        MSG(strDone, , Color.YellowGreen, True)
        Exit Sub

ResetFailed:
        MSG(strFailed, , Color.Coral, False)
    End Sub

    Private Sub cmdHDMOD1_Reboot_Defaults_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_Reboot_Defaults.Click
        If Not CheckAdapter() Then Exit Sub
        MSG(strWait, "Applying Reboot Defaults", Color.Coral, True)

        ' The reboot is sent only if GoToSelectedModulator succeeds. Otherwise the handler returns
        ' without calling ApplyReboot.
        If Not GoToSelectedModulator() Then Exit Sub
        ' The two reboot handlers differ only in the REBOOT value they pass: DEFAULTS here and
        ' UPDATE below.
        If Not HDMOD.ApplyReboot(REBOOT.DEFAULTS) Then GoTo RebootDefaultsFailed

        MSG(strDone, , Color.YellowGreen, True)
        Exit Sub

RebootDefaultsFailed:
        MSG(strFailed, , Color.Coral, False)
    End Sub

    Private Sub cmdHDMOD1_Reboot_Update_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_Reboot_Update.Click
        If Not CheckAdapter() Then Exit Sub
        MSG(strWait, "Applying Reboot Update", Color.Coral, True)

        If Not GoToSelectedModulator() Then Exit Sub
        If Not HDMOD.ApplyReboot(REBOOT.UPDATE) Then GoTo RebootUpdateFailed

        MSG(strDone, , Color.YellowGreen, True)
        Exit Sub

RebootUpdateFailed:
        MSG(strFailed, , Color.Coral, False)
    End Sub

    Private Sub cmdHDMOD1_FactorySettings_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_FactorySettings.Click
        Dim intDialogResult As Integer
        If Not CheckAdapter() Then Exit Sub

        ' The confirmation is skipped when the call comes from cmdCompleteDevice, so that flow can
        ' apply defaults without a prompt. Cancel returns before anything is sent to the device.
        If Not sender.Equals(cmdCompleteDevice) Then
            'Apply warning message...
            intDialogResult = MsgBox("Are you sure you want default parameters to be uploaded to the device?" & vbNewLine &
                                     "All existing parameters will be overwritten!", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, "Warning")
            'Abort actions?
            If intDialogResult = MsgBoxResult.Cancel Then Exit Sub
        End If

        MSG(strWait, "Applying Factory Defaults. This action takes some time to complete.", Color.Coral, True)

        If Not HDMOD.ApplyFactoryDefaults() Then GoTo FactorySettingsFailed

        MSG("Done!", , Color.YellowGreen, True)
        Exit Sub

FactorySettingsFailed:
        ' Setting booGlobalError lets a caller that chains this handler detect the failure.
        booGlobalError = True
        MSG(strFailed, , Color.Coral, False)
    End Sub

    Private Sub cmdHDMOD1_SWUpdate_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_SWUpdate.Click
        Dim intDialogResult As Integer
        Dim intProcessID As Integer = 0

        ' The instructions are written to the notes board before the prompt appears, so they stay
        ' visible whether the user confirms or cancels.
        txtNoteBoard.Text = "SW Update Instructions
-----------------------

Make sure that the version of available update file is higher than the current version already installed into the device.

Take a note of the device current operating setting (e.g. Channel, Program Name e.t.c.).

Turn-off the device.

If not already connected, connect the device to this computer by means of  a USB cable.

Turn-on the device while pressing the Profile button for at least 3 sec.

Tick the 'Enable' checkbox in the USB pane of the Bootloader Application.

Press the 'Connect' and then the 'Load Hex File' soft bottons.

After selecting the update file, press the 'Erase - Program - Verify' soft button.

When the SW update is succesfully completed, close the Bootloader Application.

Turn-off and then on the device.

Press the 'Connect' soft button of the main application and apply 'Factory Defaults.'

Restore the desirable operating settings."

        'Apply warning message...
        intDialogResult = MsgBox("You are about to perform a SW update." & vbNewLine &
                                 "If you proceed, the Bootloader Application will be launched." & vbNewLine &
                                 "Please follow the instructions found in the Notes Board, at the right side of main window.", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel + MsgBoxStyle.DefaultButton1, "SW Update")

        ' Nothing happens unless the user picks OK. The port is disconnected before the bootloader
        ' is started.
        If intDialogResult = MsgBoxResult.Ok Then
            'Disconnect from the com port...
            cmdMainDisconnect_Click(sender, e)

            'Launch the Bootloader application...
            On Error Resume Next
            ' Shell raises an error when the file cannot be started. Under On Error Resume Next
            ' that error leaves intProcessID at the 0 it was given at declaration, and that
            ' triggers the not-found message below.
            intProcessID = Shell(strBootloaderPathName, AppWinStyle.NormalFocus)
            If intProcessID = 0 Then
                MsgBox("The PIC32 Bootloader Application (PIC32UBL.exe) was not found!" & vbNewLine &
                       "Please make sure that this file exists in the same folded with the main application.",
                       vbCritical, Nothing)
            End If
        End If
    End Sub
#End Region

#Region "MOD"
    ''' <summary>
    ''' Both read buttons share this handler, and the sender decides whether 1 or 2 bytes are read.
    ''' Group, address and the returned value are passed and shown exactly as text.
    ''' </summary>
    Private Sub cmdHDMOD1MODRegRead_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1MODRegRead1Byte.Click, cmdHDMOD1MODRegRead2Byte.Click
        Dim intNoOfBytestoRead As Integer
        Dim strRegisterVal As String = ""

        If Not CheckAdapter() Then Exit Sub

        MSG(strWait, "Reading a MOD Register.", Color.Coral, True)
        If sender.Equals(cmdHDMOD1MODRegRead1Byte) Then
            intNoOfBytestoRead = 1
        ElseIf sender.Equals(cmdHDMOD1MODRegRead2Byte) Then
            intNoOfBytestoRead = 2
        End If

        If Not HDMOD.ReadModRegister(cmbHDMOD1MODRegGroup.Text, txtHDMOD1MODRegAddress.Text, intNoOfBytestoRead, strRegisterVal) Then GoTo ModRegReadFailed
        txtHDMOD1MODRegValue.Text = strRegisterVal

        MSG(strDone, , Color.YellowGreen, True)
        Exit Sub

ModRegReadFailed:
        MSG(strFailed, , Color.Coral, False)
    End Sub

    Private Sub cmdHDMOD1MODRegWrite_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1MODRegWrite.Click
        If Not CheckAdapter() Then Exit Sub
        MSG(strWait, "Writing a MOD Register.", Color.Coral, True)

        ' Group, address and value are passed to WriteModRegister as typed.
        If Not HDMOD.WriteModRegister(cmbHDMOD1MODRegGroup.Text, txtHDMOD1MODRegAddress.Text, txtHDMOD1MODRegValue.Text) Then GoTo ModRegWriteFailed

        MSG(strDone, , Color.YellowGreen, True)
        Exit Sub

ModRegWriteFailed:
        MSG(strFailed, , Color.Coral, False)
    End Sub

    Private Sub cmdHDMOD1MODTest_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1MODTest.Click
        If Not CheckAdapter() Then Exit Sub
        MSG(strWait, "Testing MOD.", Color.Coral, True)

        If Not HDMOD.TestMOD(3000) Then GoTo ModTestFailed

        MSG(strDone, , Color.YellowGreen, True)
        Exit Sub

ModTestFailed:
        MSG(strFailed, , Color.Coral, False)
    End Sub

    ''' <summary>
    ''' Reuses the per-register handler by passing each C button as the sender, because that handler
    ''' picks the register from the sender's Name. Each call runs its own guard and messages, and a
    ''' failure in one does not stop the next.
    ''' </summary>
    Private Sub cmdHDMOD1_Cx_Get_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_Cx_Get.Click
        cmdHDMOD1_DC_I_Get_Click(cmdHDMOD1_C1_Get, e)
        cmdHDMOD1_DC_I_Get_Click(cmdHDMOD1_C2_Get, e)
        cmdHDMOD1_DC_I_Get_Click(cmdHDMOD1_C3_Get, e)
    End Sub

    ''' <summary>
    ''' Reads two bytes from the register chosen by the button name and shows the value as a signed
    ''' integer.
    ''' </summary>
    Private Sub cmdHDMOD1_DC_I_Get_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_DC_I_Get.Click, cmdHDMOD1_DC_Q_Get.Click, cmdHDMOD1_C2_Get.Click, cmdHDMOD1_C1_Get.Click, cmdHDMOD1_C3_Get.Click
        Dim strRegister, strRegisterVal As String
        Dim cmbtn As Button
        Dim intHighLim, intRegValue As Integer

        strRegisterVal = ""
        If Not CheckAdapter() Then Exit Sub
        MSG(strWait, "Reading a MOD Register.", Color.Coral, True)
        cmbtn = CType(sender, Button)
        Select Case cmbtn.Name
            Case "cmdHDMOD1_DC_I_Get"
                strRegister = "0F763" : intHighLim = &H100
            Case "cmdHDMOD1_DC_Q_Get"
                strRegister = "0F765" : intHighLim = &H100
            Case "cmdHDMOD1_C1_Get"
                strRegister = "0F752" : intHighLim = &H400
            Case "cmdHDMOD1_C2_Get"
                strRegister = "0F754" : intHighLim = &H400
            Case "cmdHDMOD1_C3_Get"
                strRegister = "0F756" : intHighLim = &H400
            Case Else
                AppErrMSG("Unknown sender in DC calibration")
                Exit Sub
        End Select

        If Not HDMOD.ReadModRegister(cmbHDMOD1MODRegGroup.Text, strRegister, 2, strRegisterVal) Then GoTo ReadCxFailed
        ' The register value comes back as a hex string, and the "&H" prefix lets CInt parse it.
        intRegValue = CInt("&H" & strRegisterVal)
        If intRegValue >= intHighLim Then intRegValue = intRegValue - 2 * intHighLim

        ' A second Select on the same button name sends the converted value to the text box that
        ' matches the register read.
        Select Case cmbtn.Name
            Case "cmdHDMOD1_DC_I_Get"
                txtHDMOD1_DC_I.Text = intRegValue
            Case "cmdHDMOD1_DC_Q_Get"
                txtHDMOD1_DC_Q.Text = intRegValue
            Case "cmdHDMOD1_C1_Get"
                txtHDMOD1_C1.Text = intRegValue
            Case "cmdHDMOD1_C2_Get"
                txtHDMOD1_C2.Text = intRegValue
            Case "cmdHDMOD1_C3_Get"
                txtHDMOD1_C3.Text = intRegValue
        End Select
        MSG(strDone, , Color.YellowGreen, True)
        Exit Sub

ReadCxFailed:
        MSG(strFailed, , Color.Coral, False)
    End Sub
#End Region
#End Region
End Class
