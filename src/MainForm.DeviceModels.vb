' Fills the device-information controls for a model picked from a combo box, maps numeric vendor
' IDs to vendor names, and reads a settings file that can turn on advanced mode. Picking a model
' first clears every field through ResetDevInfData, then sets the vendor, ID, model, description,
' channel count and eight groups of feature flags, and finally runs the compose handler so the
' info string matches the new values. ReadGUIData sets the shared form flag
' booQUIisAuthorisedforAdvancedMode from the file ModConfig.dat. The clearing loop depends on
' controls named with a two-digit suffix from 01 to 16.
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Each supported model sets the same eight flag groups after its identity, each as (0, 1,
        ''' 1) or (0, 0, 0), so a new model needs all nine calls to leave no group at its cleared
        ''' state.
        ''' </summary>
        Private Sub cmbDevInfDevice2Set_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDevInfDevice2Set.SelectedIndexChanged

            ' Clearing comes before any Set call, so values left from the previously chosen model
            ' never carry over to the next one.
            ResetDevInfData()
            ' Matching is on the exact combo text, so the case strings must equal the list entries
            ' character for character.
            Select Case cmbDevInfDevice2Set.Text
                Case "MIRONO HDMOD-6F"
                    ' The two-digit ID is the one VendorNameFromVendorID maps to the same vendor
                    ' name (00 MIRONO, 03 PELROMEX, 08 SPACE TV), so the two must be kept in
                    ' step. The last argument is the channel count: 1 for single models, 4 for
                    ' quad models.
                    SetDeviceIdentity("MIRONO", "00", "HDMOD-6F", "HD DVB-T Modulator", 1)
                    SetHDMISplitterFlags(0, 1, 1)
                    SetEEPROMFlags(0, 1, 1)
                    SetAnalogInputFlags(0, 1, 1)
                    SetModulatorFlags(0, 1, 1)
                    SetRFAttenuatorFlags(0, 1, 1)
                    SetRFLoopThroughFlags(0, 1, 1)
                    SetIRTxFlags(0, 1, 1)
                    SetIRPowerFlags(0, 1, 1)
                Case "MIRONO HDMOD-6S"
                    SetDeviceIdentity("MIRONO", "00", "HDMOD-6S", "HD DVB-T Modulator", 1)
                    SetHDMISplitterFlags(0, 1, 1)
                    SetEEPROMFlags(0, 1, 1)
                    SetAnalogInputFlags(0, 0, 0)
                    SetModulatorFlags(0, 1, 1)
                    SetRFAttenuatorFlags(0, 1, 1)
                    SetRFLoopThroughFlags(0, 1, 1)
                    SetIRTxFlags(0, 1, 1)
                    SetIRPowerFlags(0, 1, 1)
                Case "MIRONO HDMOD-6L"
                    SetDeviceIdentity("MIRONO", "00", "HDMOD-6L", "HD DVB-T Modulator", 1)
                    SetHDMISplitterFlags(0, 1, 1)
                    SetEEPROMFlags(0, 1, 1)
                    SetAnalogInputFlags(0, 0, 0)
                    SetModulatorFlags(0, 1, 1)
                    SetRFAttenuatorFlags(0, 1, 1)
                    SetRFLoopThroughFlags(0, 0, 0)
                    SetIRTxFlags(0, 0, 0)
                    SetIRPowerFlags(0, 0, 0)
                Case "MIRONO HDMOD-Q1"
                    SetDeviceIdentity("MIRONO", "00", "HDMOD-Q1", "Quad HD DVB-T Modulator", 4)
                    ' Quad models here turn off the HDMI splitter, analog input, loop-through and
                    ' both IR groups, and keep only the EEPROM, modulator and attenuator groups.
                    SetHDMISplitterFlags(0, 0, 0)
                    SetEEPROMFlags(0, 1, 1)
                    SetAnalogInputFlags(0, 0, 0)
                    SetModulatorFlags(0, 1, 1)
                    SetRFAttenuatorFlags(0, 1, 1)
                    SetRFLoopThroughFlags(0, 0, 0)
                    SetIRTxFlags(0, 0, 0)
                    SetIRPowerFlags(0, 0, 0)

                Case "PELROMEX 287544"
                    SetDeviceIdentity("PELROMEX", "03", "287544", "HMODTV-LT", 1)
                    SetHDMISplitterFlags(0, 1, 1)
                    SetEEPROMFlags(0, 1, 1)
                    SetAnalogInputFlags(0, 1, 1)
                    SetModulatorFlags(0, 1, 1)
                    SetRFAttenuatorFlags(0, 1, 1)
                    SetRFLoopThroughFlags(0, 1, 1)
                    SetIRTxFlags(0, 0, 0)
                    SetIRPowerFlags(0, 0, 0)
                Case "PELROMEX 287546"
                    SetDeviceIdentity("PELROMEX", "03", "287546", "HMODTV-LT MINI", 1)
                    SetHDMISplitterFlags(0, 1, 1)
                    SetEEPROMFlags(0, 1, 1)
                    SetAnalogInputFlags(0, 0, 0)
                    SetModulatorFlags(0, 1, 1)
                    SetRFAttenuatorFlags(0, 1, 1)
                    SetRFLoopThroughFlags(0, 1, 1)
                    SetIRTxFlags(0, 0, 0)
                    SetIRPowerFlags(0, 0, 0)

                Case "HDMOD-Q1 Tester"
                SetDeviceIdentity("MIRONO", "00", "Q1 Tester", "HDMOD-Q1 Tester", 4)
                SetHDMISplitterFlags(0, 0, 0)
                ' The tester turns off all eight flag groups and only sets its identity, with four
                ' channels.
                SetEEPROMFlags(0, 0, 0)
                SetAnalogInputFlags(0, 0, 0)
                SetModulatorFlags(0, 0, 0)
                SetRFAttenuatorFlags(0, 0, 0)
                SetRFLoopThroughFlags(0, 0, 0)
                SetIRTxFlags(0, 0, 0)
                SetIRPowerFlags(0, 0, 0)

                Case "SPACE MOD-HDMI L"
                SetDeviceIdentity("SPACE TV", "08", "MOD-HDMI L", "Full HD DVB-T modulator", 1)
                SetHDMISplitterFlags(0, 1, 1)
                SetEEPROMFlags(0, 1, 1)
                SetAnalogInputFlags(0, 1, 1)
                SetModulatorFlags(0, 1, 1)
                SetRFAttenuatorFlags(0, 1, 1)
                SetRFLoopThroughFlags(0, 1, 1)
                SetIRTxFlags(0, 0, 0)
                SetIRPowerFlags(0, 0, 0)
            Case "SPACE MOD-HDMI Q"
                SetDeviceIdentity("SPACE TV", "08", "MOD-HDMI Q", "Quad Full HD DVB-T modulator", 4)
                SetHDMISplitterFlags(0, 0, 0)
                SetEEPROMFlags(0, 1, 1)
                SetAnalogInputFlags(0, 0, 0)
                SetModulatorFlags(0, 1, 1)
                SetRFAttenuatorFlags(0, 1, 1)
                SetRFLoopThroughFlags(0, 0, 0)
                SetIRTxFlags(0, 0, 0)
                SetIRPowerFlags(0, 0, 0)

            Case Else
                ' An unknown model still leaves the fields cleared by ResetDevInfData, and the
                ' exit skips composing the info string.
                AppErrMSG("Device not Supported")
                Exit Sub
        End Select

        ' The compose handler is reused with the same sender and arguments to rebuild the info
        ' string from the values just set.
        cmdComposeDeviceInfoString_Click(sender, e)

    End Sub

    Public Sub ResetDevInfData()

        Dim cmbV As ComboBox
        Dim cbxA As CheckBox
        Dim cbxB As CheckBox
        Dim cbxDevInfA As CheckBox

        txtDevInfVendor.Text = ""
        txtDevInfModel.Text = ""

        txtDevInfModel.Text = ""
        txtDevInfDescription.Text = ""

        For i As Integer = 1 To 16
            ' The index is padded to two digits to match the control names, so i = 7 gives "07"
            ' and looks up cmbDevInfV07.
            Dim si As String = IIf(i < 10, "0" & i.ToString, i.ToString)
            cmbV = CType(TabCtrl.TabPages("tabConfig").Controls("cmbDevInfV" & si), ComboBox)
            cbxA = CType(TabCtrl.TabPages("tabConfig").Controls("cbxDevInfA" & si), CheckBox)
            cbxB = CType(TabCtrl.TabPages("tabConfig").Controls("cbxDevInfB" & si), CheckBox)
            ' Index 0 is taken as the blank or default entry of each value combo.
            cmbV.SelectedIndex = 0
            cbxA.CheckState = CheckState.Unchecked
            cbxB.CheckState = CheckState.Unchecked

            ' In tester mode the checkboxes on the About tab are left as they are.
            If Not booDeviceIsTester Then
                cbxDevInfA = CType(TabCtrl.TabPages("tabAbout").Controls("cbxAboutDevInfA" & si), CheckBox)
                ' A missing About checkbox makes the cast return Nothing and the assignment throw,
                ' and that error is swallowed so the loop can go on.
                Try
                    cbxDevInfA.CheckState = CheckState.Unchecked
                Catch ex As Exception

                End Try
            End If


        Next
    End Sub

    ''' <summary>
    ''' Returns True whenever the file could be opened, whether or not the marker line was found. If
    ''' the file can't be opened, it returns the default False.
    ''' </summary>
    Private Function ReadGUIData() As Boolean

        Dim st As StreamReader
        Dim strFileName As String
        Dim strLine As String

        ' The flag is reset before the file is read, so a missing file or a file without the
        ' marker leaves advanced mode off.
        booQUIisAuthorisedforAdvancedMode = False ' Reset AccessAuth Flags

        ' A bare file name is resolved against the process's current working directory.
        strFileName = "ModConfig.dat"
        Try
            st = My.Computer.FileSystem.OpenTextFileReader(strFileName)
        Catch ex As Exception
            Exit Function
        End Try

        While st.EndOfStream <> True
            strLine = st.ReadLine()
            strLine = Trim(strLine)
            ' Lines are trimmed before they are compared, so leading or trailing spaces around the
            ' marker still match. The first match ends the scan.
            If strLine = "Mode: 787473554C454D434F" Then
                booQUIisAuthorisedforAdvancedMode = True
                Exit While
            Else

            End If
        End While

        ReadGUIData = True

    End Function

    ''' <summary>
    ''' The parameter has no type, so it arrives as Object, and Select Case compares its value
    ''' against each integer.
    ''' </summary>
    Private Function VendorNameFromVendorID(intVendorID) As String

        Select Case intVendorID
            Case 0
                VendorNameFromVendorID = "MIRONO"
            Case 1
                VendorNameFromVendorID = "GENERIC"
            Case 2
                VendorNameFromVendorID = "QM"
            Case 3
                VendorNameFromVendorID = "PELROMEX"
            Case 4
                VendorNameFromVendorID = "TERRA"
            Case 5
                VendorNameFromVendorID = "NEUTRAL"
            Case 6
                VendorNameFromVendorID = "ZENVAREL"
            Case 7
                VendorNameFromVendorID = "EMME ESSE"
            Case 8
                VendorNameFromVendorID = "SPACE TV"
            Case 9
                VendorNameFromVendorID = "IT CONCEPT"
            Case 10
                VendorNameFromVendorID = "ELTELIX"
            Case 11
                VendorNameFromVendorID = "FTE"
            Case 12
                VendorNameFromVendorID = "TALRADEX"
            ' For an ID outside 0 to 12 nothing is assigned, so the function returns Nothing.
            Case Else
        End Select


    End Function

End Class
