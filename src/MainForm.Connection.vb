' Manages the serial connection to a modulator and brands the main form for the connected device's
' vendor. Connecting opens a UART adapter on the chosen COM port, then queries serial number,
' hardware version, device info, software version and serial number again, in that order. Each
' failing step falls back to the disconnect handler, so every exit leaves the ports closed and the
' tabs reset. Tab visibility is tracked in the booTab*Open flags, which ManageGUIRights keeps in
' step with TabCtrl.TabPages. After a successful connect, ApplyVendorLook switches on
' HDMOD.DeviceInfo.strVendorName to set titles, colours and logos.
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Text
Imports System.IO.Ports
Imports System.Runtime.Remoting.Metadata.W3cXsd2001
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Reflection.Emit
Imports System.Security.Policy
Imports System.Runtime.InteropServices
Imports System.Threading.Thread

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "General Methods"

    ''' <summary>
    ''' Picks a title, URL, three colours and at most one logo from the vendor name, then pushes the
    ''' colours onto the controls. The label is hidden first and logos are reset, so only the
    ''' matched case's extras stay visible.
    ''' </summary>
    Private Sub ApplyVendorLook()
        lblHDMOD1_LeftLabel.Visible = False
        ResetLogos()

        Select Case HDMOD.DeviceInfo.strVendorName
            Case "MIRONO Production"
                strFormTitle = "Vendor One. For Internal Use Only!"
                strVendorURL = "www.vendor-one.example"
                colButtonBackColor = Color.CornflowerBlue
                colButtonTextColor = Color.Black
                colAboutBackColor = Color.CornflowerBlue
                lblHDMOD1_LeftLabel.Visible = True
            Case "MIRONO"
                strFormTitle = "Vendor One"
                strVendorURL = "www.vendor-one.example"
                colButtonBackColor = Color.CornflowerBlue
                colButtonTextColor = Color.Black
                colAboutBackColor = Color.CornflowerBlue
                picboxLogo1.Visible = True
            Case "TERRA"
                strFormTitle = "VENDOR TWO"
                strVendorURL = "www.vendor-two.example"
                colButtonBackColor = Color.CadetBlue
                colButtonTextColor = Color.Black
                colAboutBackColor = Color.CadetBlue
                picboxLogo2.Visible = True
            Case "QM"
                strFormTitle = "VENDOR THREE"
                strVendorURL = "www.vendor-three.example"
                colButtonBackColor = Color.Khaki
                colButtonTextColor = Color.Black
                colAboutBackColor = Color.Transparent
                picboxLogo3.Visible = True
            Case "VISION"
                strFormTitle = "VENDOR FOUR"
                strVendorURL = "www.vendor-four.example"
                colButtonBackColor = Color.Khaki
                colButtonTextColor = Color.Black
                colAboutBackColor = Color.Transparent
                picboxLogo4.Visible = True
            Case "TALRADEX"
                strFormTitle = "VENDOR FIVE"
                strVendorURL = "www.vendor-five.example"
                colButtonBackColor = Color.DarkOrange
                colButtonTextColor = Color.Black
                colAboutBackColor = Color.Transparent
                picboxLogo5.Visible = True
            ' Besides branding, this case rewrites captions and the status strings in Italian. No
            ' other case assigns strMSGConnected, strDone, strWait or strFailed, so they keep
            ' whatever values they already hold.
            Case "TALROVEL ESSE"
                strFormTitle = "VENDOR SIX"
                strVendorURL = "www.vendor-six.example"
                colButtonBackColor = Color.FromArgb(255, 10, 10)
                colButtonTextColor = Color.Black
                colAboutBackColor = Color.Red
                picboxLogo6.Visible = True

                gbxHDMOD1_Tx.Text = "Impostazioni DVB-T"
                gbxHDMOD1_ENC.Text = "Impostazioni Encoder"
                gbxHDMOD1_MUX.Text = "Impostazioni Multiplexer"
                gbxHDMOD1_SYS.Text = "Sistema"

                lblHDMOD1NETNameComments.Text = "Nome (Max 16 Car)"
                lblHDMOD1ServiceName.Text = "Programma"
                lblHDMOD1PMTPID.Text = "PID PMT"
                lblHDMOD1VideoPID.Text = "PID Video"
                lblHDMOD1AudioPID.Text = "PID Audio"

                lblHDMOD1SysStatus.Text = "Stato"
                lblHDMOD1FWVer.Text = "Versione FW"
                lblHDMOD1SWVer.Text = "Versione SW"
                lblHDMOD1SerialNo.Text = "Lotto Numero"

                cmdHDMOD1_GetTx.Text = "Copia"
                cmdHDMOD1_GetATT.Text = "Copia"
                cmdHDMOD1_GetMedia.Text = "Copia"
                cmdHDMOD1_GetTS.Text = "Copia"

                cmdHDMOD1_ApplyTx.Text = "Conferma"
                cmdHDMOD1_ApplyATT.Text = "Conferma"
                cmdHDMOD1_ApplyMedia.Text = "Conferma"
                cmdHDMOD1_ApplyTS.Text = "Conferma"
                cmdComposeAndApplyAll.Text = "Conferma"
                cmdHDMOD1_FactorySettings.Text = "Impostazioni di Fabbrica"
                cmdHDMOD1_Reset.Text = "Ripristino Sistema"
                cmdHDMOD1_GetAll.Text = "Copia tutti i parametri"

                cmdMainConnect.Text = "Connetti"
                cmdMainDisconnect.Text = "Disconnetti"

                TabCtrl.TabPages("tabAbout").Text = " Info"

                strMSGConnected = "Connesso"
                strMSGNotConnected = "Non Connesso"
                strDone = "Fatto"
                strWait = "Attendere prego"
                strFailed = "Non riuscito"
            Case "CALVODEX"
                strFormTitle = "VENDOR SEVEN"
                strVendorURL = "www.vendor-seven.example"
                colButtonBackColor = Color.DodgerBlue
                colButtonTextColor = Color.Black
                colAboutBackColor = Color.Transparent
                picboxLogo7.Visible = True
            Case "PELROMEX"
                strFormTitle = "VENDOR EIGHT"
                strVendorURL = "www.vendor-eight.example"
                ' RGB packs the components in OLE order and FromOle unpacks them, giving a Color
                ' with red 0, green 176, blue 169.
                colButtonBackColor = ColorTranslator.FromOle(RGB(0, 176, 169))
                colButtonTextColor = Color.Black
                colAboutBackColor = ColorTranslator.FromOle(RGB(0, 176, 169))
                picboxLogo8.Visible = True
            Case "CYVOMEX"
                strFormTitle = "VENDOR NINE"
                strVendorURL = "www.vendor-nine.example"
                colButtonBackColor = ColorTranslator.FromOle(RGB(57, 49, 133))
                colButtonTextColor = Color.White
                colAboutBackColor = ColorTranslator.FromOle(RGB(57, 49, 133))
                picboxLogo9.Visible = True
            Case "NEUTRAL"
                strFormTitle = ""
                strVendorURL = ""
                colButtonBackColor = Color.CornflowerBlue
                colButtonTextColor = Color.Black
                colAboutBackColor = Color.CornflowerBlue
            Case "ZENVAREL"
                strFormTitle = "VENDOR TEN"
                strVendorURL = "www.vendor-ten.example"
                colButtonBackColor = ColorTranslator.FromOle(RGB(136, 157, 186))
                colButtonTextColor = Color.Black
                colAboutBackColor = ColorTranslator.FromOle(RGB(136, 157, 186))
                picboxLogo10.Visible = True
            Case "Space TV", "SPACE TV"
                strFormTitle = "VENDOR ELEVEN"
                strVendorURL = "www.vendor-eleven.example"
                colButtonBackColor = Color.CornflowerBlue
                colButtonTextColor = Color.Black
                colAboutBackColor = Color.CornflowerBlue
                picboxLogo11.Visible = True

            ' An unmatched name is reported and then given the same neutral look as the "NEUTRAL"
            ' case.
            Case Else
                AppErrMSG("No Vent Data")
                strFormTitle = ""
                strVendorURL = ""
                colButtonBackColor = Color.CornflowerBlue
                colButtonTextColor = Color.Black
                colAboutBackColor = Color.CornflowerBlue

        End Select

        ' With an empty strFormTitle, as in the "NEUTRAL" case, the caption ends in a bare " - ".
        Me.Text = "Modulator Graphics Interface" & " - " & strFormTitle
        lblAboutVendorURL.Text = strVendorURL

        cmdMainConnect.BackColor = colButtonBackColor ' Global Button
        lblAboutModel.ForeColor = colButtonTextColor ' About Tab
        lblAboutDescription.ForeColor = colButtonTextColor
        lblAboutVendorURL.ForeColor = colButtonTextColor
        gbxProductFeatures.ForeColor = colButtonTextColor
        lblAboutModel.BackColor = colAboutBackColor
        lblAboutDescription.BackColor = colAboutBackColor
        lblAboutVendorURL.BackColor = colAboutBackColor
        gbxProductFeatures.BackColor = colAboutBackColor

        Dim ctrl As Control

        ' Each loop recolours only direct children of one container whose type name matches
        ' exactly. Buttons nested deeper, or in containers not listed here, keep their old
        ' colours.
        For Each ctrl In Me.gbxProductFeatures.Controls
            If TypeName(ctrl) = "Label" Then
                ctrl.BackColor = colAboutBackColor
                ctrl.ForeColor = colButtonTextColor
            End If
        Next

        For Each ctrl In Me.Controls
            If TypeName(ctrl) = "Button" Then
                ctrl.BackColor = colButtonBackColor
                ctrl.ForeColor = colButtonTextColor
            End If
        Next

        For Each ctrl In Me.TabCtrl.TabPages(0).Controls
            If TypeName(ctrl) = "Button" Then
                ctrl.BackColor = colButtonBackColor
                ctrl.ForeColor = colButtonTextColor
            End If
        Next

        For Each ctrl In Me.gbxHDMOD1_Tx.Controls
            If TypeName(ctrl) = "Button" Then
                ctrl.BackColor = colButtonBackColor
                ctrl.ForeColor = colButtonTextColor
            End If
        Next

        For Each ctrl In Me.gbxHDMOD1_ENC.Controls
            If TypeName(ctrl) = "Button" Then
                ctrl.BackColor = colButtonBackColor
                ctrl.ForeColor = colButtonTextColor
            End If
        Next

        For Each ctrl In Me.gbxHDMOD1_MUX.Controls
            If TypeName(ctrl) = "Button" Then
                ctrl.BackColor = colButtonBackColor
                ctrl.ForeColor = colButtonTextColor
            End If
        Next

        For Each ctrl In Me.gbxHDMOD1_SYS.Controls
            If TypeName(ctrl) = "Button" Then
                ctrl.BackColor = colButtonBackColor
                ctrl.ForeColor = colButtonTextColor
            End If
        Next

        For Each ctrl In Me.gbxATT.Controls
            If TypeName(ctrl) = "Button" Then
                ctrl.BackColor = colButtonBackColor
                ctrl.ForeColor = colButtonTextColor
            End If
        Next

        For Each ctrl In Me.gbxHDMOD1_IRPower.Controls
            If TypeName(ctrl) = "Button" Then
                ctrl.BackColor = colButtonBackColor
                ctrl.ForeColor = colButtonTextColor
            End If
        Next

        ' ManageCommControls later overwrites this with the connected or not-connected text,
        ' according to the adapter state.
        lblMainAdapterStatus.Text = strMSGNotConnected
    End Sub

    ''' <summary>
    ''' Refills the port list from the names the system reports now, so the list is rebuilt every
    ''' time it is shown.
    ''' </summary>
    Private Sub ScanCOMPorts()
        cmbMainComPort.Items.Clear()

        For Each port As String In My.Computer.Ports.SerialPortNames
            cmbMainComPort.Items.Add(port)
        Next port
    End Sub

    ''' <summary>
    ''' Rescanning on each drop-down lets ports that appeared since start-up show up without
    ''' restarting.
    ''' </summary>
    Private Sub cmbMainComPort_DropDown(sender As Object, e As EventArgs) Handles cmbMainComPort.DropDown
        ScanCOMPorts()

        lblHDMOD1_LeftLabel.Text = "Please make sure that the com Port you have selected is the one the device is connected to and then press Connect!"
    End Sub

    ''' <summary>
    ''' BColor defaults to Nothing, which for a Color is Color.Empty, so the label takes its default
    ''' back colour. Refresh repaints at once so the text is seen even while the following calls
    ''' block the UI thread.
    ''' </summary>
    Public Sub MSG(strMessage As String, Optional strCurrentTask As String = "", Optional BColor As Color = Nothing, Optional booEN As Boolean = False)
        lblMainMSG.Text = strMessage
        lblMainMSG.BackColor = BColor
        lblMainMSG.Visible = True

        lblMainCurrentTask.Text = strCurrentTask

        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Runs the whole connect sequence synchronously. Every failure path calls the disconnect
    ''' handler first and then shows strFailed on a coral background, so the form always returns to
    ''' its unconnected state.
    ''' </summary>
    Private Sub cmdMainConnect_Click(sender As Object, e As EventArgs) Handles cmdMainConnect.Click
        booGlobalError = False
        OpenAndConfigureCommunicationAdapter(True, True) ' Open/Configure the communication adapter details

        If Not (booCommAdapterClassIsOpen And booCommAdapterIsConfigured) Then
            booGlobalError = True
            cmdMainDisconnect_Click(sender, e)
            MSG(strFailed, "", Color.Coral, False)
            Exit Sub
        End If

        ' Now request Serial Number. If this step succeeds, then the device will become authorised for basic and / or advanced mode, depending on the serial number.
        If Not HDMOD.GetSerialNumber() Then
            MsgBox("No valid device has been detected on this serial port.")
            booGlobalError = True
            cmdMainDisconnect_Click(sender, e)
            MSG(strFailed, "", Color.Coral, False)
            Exit Sub
        End If

        ' Without a reply, HWVer falls back to the fixed string "1010", which is also the value
        ' tested below to choose the fallback device-info string.
        If Not HDMOD.GetHWVersion() Then
            HDMOD.SYSSettings.HWVer = "1010"
        End If

        ' A non-digit first character marks a tester. For example, "1010" starts with "1", so it
        ' is not a tester, while "A010" would be one.
        If IsNumeric(Strings.Left(HDMOD.SYSSettings.HWVer, 1)) = False Then booDeviceIsTester = True

        ' With no device info from the device, a fixed hex string is loaded and decomposed, the
        ' encoder details fill in vendor and section fields, and the string is composed again from
        ' the edited fields.
        If Not HDMOD.GetDeviceInfo() Then
            MsgBox("The connected device, with HW version = " & HDMOD.SYSSettings.HWVer & ", is not fully supported by this application.")
            HDMOD.DeviceInfo.booDeviceWithOldFWVersion = True
            If HDMOD.SYSSettings.HWVer = "1010" Then
                txtDeviceInfoString.Text = "0000000003330300000000004E45555452414C000000000000000000556E6B6E6F776E000000000000000000050100000000000000000000000000004465766963652077697468206F6C642046572056657273696F6E000000000000"

            Else
                txtDeviceInfoString.Text = "000000003333333333333133556E6B6E6F776E000000000000000000556E6B6E6F776E000000000000000000010100000000000000000000000000004465766963652077697468206F6C642046572056657273696F6E000000000000"

            End If
            cmdDeComposeDeviceInfoString_Click(sender, e)
            If Not HDMOD.GetEncDetails() Then
                booGlobalError = True
                cmdMainDisconnect_Click(sender, e)
                MSG(strFailed, "", Color.Coral, False)
                Exit Sub
            End If
            txtDevInfVendorID.Text = Hex(HDMOD.SYSSettings.VendorID_fromENC)
            txtDevInfVendor.Text = VendorNameFromVendorID(HDMOD.SYSSettings.VendorID_fromENC)
            ' The section count is one more than the second character of HWVer. For example,
            ' "1010" gives Mid "0", so there is 1 section; "1210" would give 3.
            txtDevInfSections.Text = CInt(Mid(HDMOD.SYSSettings.HWVer, 2, 1)) + 1
            cmdComposeDeviceInfoString_Click(sender, e)

        Else
            HDMOD.DeviceInfo.booDeviceWithOldFWVersion = False
            txtDeviceInfoString.Text = HDMOD.DeviceInfo.strDeviceInfoString
        End If

        booGlobalError = False
        ' Decomposes whichever string the textbox now holds, either the device's own or the
        ' fallback rebuilt above, so the later steps see one consistent set of fields.
        cmdDeComposeDeviceInfoString_Click(sender, e)

        ' Only the fallback path overwrites the hardware version fields with the queried HWVer.
        If HDMOD.DeviceInfo.booDeviceWithOldFWVersion = True Then
            txtHDMOD1HWVer.Text = HDMOD.SYSSettings.HWVer
            txtHDMOD1HWVer_User.Text = HDMOD.SYSSettings.HWVer
        End If

        If Not HDMOD.GetSWVersion() Then
            booGlobalError = True
            cmdMainDisconnect_Click(sender, e)
            MSG(strFailed, "", Color.Coral, False)
            Exit Sub
        Else
            txtHDMOD1SWVer.Text = HDMOD.SYSSettings.SWVer
        End If

        ' Testers skip the second serial query and get a fixed placeholder serial. The tab index
        ' is set here, before ManageGUIRights rearranges the tabs for a tester.
        If Not (booDeviceIsTester) Then
            If Not HDMOD.GetSerialNumber() Then
                booGlobalError = True
                cmdMainDisconnect_Click(sender, e)
                MSG(strFailed, "", Color.Coral, False)
                Exit Sub
            Else
                txtHDMOD1SerialNo.Text = HDMOD.SYSSettings.SerialNumber
                txtHDMOD1SerialNo_User.Text = HDMOD.SYSSettings.SerialNumber
                txtHDMOD1SWVer_User.Text = HDMOD.SYSSettings.SWVer

            End If
        Else
            HDMOD.SYSSettings.SerialNumber = "1111111111"
            txtHDMOD1SerialNo.Text = HDMOD.SYSSettings.SerialNumber
            TabCtrl.SelectedIndex = 1
        End If

        ' Identify authorised access rights to Basic / Advanced GUI options
        Dim tmpbooAdvancedAccess As Boolean = booAdvancedAccess

        ' ApplyVendorLook must follow the decompose step above, because it switches on the
        ' decomposed vendor name.
        ApplyVendorLook()
        ManageCommControls(False)
        ManageGUIRights(False)
        TabCtrl.Visible = True

        If Not (booDeviceIsTester) Then
            cmbSelectSection_User.SelectedIndex = 0
        End If

        ' With the advanced checkbox ticked, this reuses the double-click handler, which grants
        ' advanced rights only when booQUIisAuthorisedforAdvancedMode is set.
        If cbxAdvancedMode.CheckState = CheckState.Checked Then lblMainAdapterStatus_DoubleClick(sender, e)

    End Sub
    ''' <summary>
    ''' Doubles as the cleanup routine for every failed connect step. It closes the adapter, clears
    ''' the tester and advanced flags, re-inserts all tabs via ManageGUIRights(True) and hides them,
    ''' so the next connect starts from the full tab set.
    ''' </summary>
    Private Sub cmdMainDisconnect_Click(sender As Object, e As EventArgs) Handles cmdMainDisconnect.Click
        OpenAndConfigureCommunicationAdapter(False, False) ' Close communication adaptor Class
        ManageCommControls(False)
        booAdvancedAccess = False
        booDeviceIsTester = False
        TabCtrl.Visible = False
        ManageGUIRights(True)
        ResetLogos()
    End Sub


    ''' <summary>
    ''' With booDisableAll True, all three controls are disabled. Otherwise Connect and the port
    ''' picker are enabled only while the adapter is closed, and Disconnect only while it is open.
    ''' </summary>
    Private Sub ManageCommControls(booDisableAll As Boolean)

        If booCommAdapterClassIsOpen Then
            lblMainAdapterStatus.Text = strMSGConnected
        Else
            lblMainAdapterStatus.Text = strMSGNotConnected
        End If

        cmdMainConnect.Enabled = Not booDisableAll And Not booCommAdapterClassIsOpen
        cmdMainDisconnect.Enabled = Not booDisableAll And booCommAdapterClassIsOpen
        cmbMainComPort.Enabled = Not booDisableAll And Not booCommAdapterClassIsOpen
    End Sub
    Private Sub TabCtrl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabCtrl.SelectedIndexChanged
    End Sub

#End Region

#Region "GUI Methods"
    ''' <summary>
    ''' Both arguments False means close: the adapter is released and both flags and names are
    ''' cleared. Any other combination opens the adapter if booOpen is set, then configures it only
    ''' when it is open and booConfigure is set.
    ''' </summary>
    Private Sub OpenAndConfigureCommunicationAdapter(booOpen As Boolean, booConfigure As Boolean)
        ' This sub opens and configures comms adapter.
        If Not (booOpen Or booConfigure) Then ' We are closing Adapter communication

            OpenCommAdapterClass(False)
            booCommAdapterClassIsOpen = False
            booCommAdapterIsConfigured = False
            strAdapterName = ""
            strComPortName = ""
        Else

            ' Only these four active blocks use the UART adapter. Any other value reports an error
            ' and leaves the open and configured flags as they were.
            Select Case strActiveBlock
                Case "tabBasic", "tabAbout", "tabProg", "tabConfig"
                    ' Identify Com Adapter and Open COMM Port
                    strAdapterName = "UART"
                    strComPortName = cmbMainComPort.Text
                    If booOpen Then booCommAdapterClassIsOpen = OpenCommAdapterClass(True)

                    If booConfigure And booCommAdapterClassIsOpen Then booCommAdapterIsConfigured = HDMOD.SetAdapter()

                Case Else
                    AppErrMSG("Unknown Tab")
            End Select

            ' Reports when either flag is still False after the attempt. cmdMainConnect_Click
            ' checks the same two flags to decide whether to abort.
            If Not (booCommAdapterClassIsOpen And booCommAdapterIsConfigured) Then AppErrMSG("Cannot Open / Configure Communication Port: " & strComPortName)

        End If

    End Sub

    ''' <summary>
    ''' Returns True only when the end is reached. An early Exit Function returns the default False.
    ''' Any runtime error, such as closing when UARTDriver is Nothing, jumps to OpenFailed and also
    ''' returns False.
    ''' </summary>
    Private Function OpenCommAdapterClass(En As Boolean) As Boolean
        On Error GoTo OpenFailed

        Select Case strAdapterName
            Case "UART"
                If En Then
                    ' A port name without "COM", such as an empty selection, ends the function
                    ' early, so UARTDriver is never created.
                    If InStr(strComPortName, "COM") = 0 Then Exit Function
                    UARTDriver = New UARTClass
                Else
                    ' Closing disables the UART and then drops the reference.
                    UARTDriver.EnableUART(False)
                    UARTDriver = Nothing
                End If
            Case ""
                Exit Function
            Case Else
                AppErrMSG("Unknown Adapter")
                Exit Function
        End Select

        Return True 'if we got this far we must be successful

OpenFailed:
        Return False
    End Function
    ''' <summary>
    ''' Advanced rights are granted only when booQUIisAuthorisedforAdvancedMode is already set;
    ''' otherwise the double-click does nothing.
    ''' </summary>
    Private Sub lblMainAdapterStatus_DoubleClick(sender As Object, e As EventArgs) Handles lblMainAdapterStatus.DoubleClick
        If booQUIisAuthorisedforAdvancedMode Then
            booAdvancedAccess = True
            ManageGUIRights(False)
        End If
    End Sub

    ''' <summary>
    ''' Inserts or removes each tab only when its flag shows the opposite state, so repeated calls
    ''' never add a page twice. Basic, About, Config and Prog are inserted at positions 0 to 3,
    ''' which keeps their order when they are added in sequence.
    ''' </summary>
    Private Sub ManageGUIRights(booOpenAllTabs As Boolean)

        If booOpenAllTabs Then
            If Not booTabBasicOpen Then
                TabCtrl.TabPages.Insert(0, tabBasic)
                booTabBasicOpen = True
            End If
            If Not booTabAboutOpen Then
                TabCtrl.TabPages.Insert(1, tabAbout)
                booTabAboutOpen = True
            End If
            If Not booTabConfigOpen Then
                TabCtrl.TabPages.Insert(2, tabConfig)
                booTabConfigOpen = True
            End If
            If Not booTabProgOPEN Then
                TabCtrl.TabPages.Insert(3, tabProg)
                booTabProgOPEN = True
            End If

        Else

            ' A tester sees only Config and Prog. Basic and About are removed after Config and
            ' Prog are inserted.
            If booDeviceIsTester Then ' Hide all tabs except from programming tabs
                If Not booTabConfigOpen Then
                    TabCtrl.TabPages.Insert(2, tabConfig)
                    booTabConfigOpen = True
                End If
                If Not booTabProgOPEN Then
                    TabCtrl.TabPages.Insert(3, tabProg)
                    booTabProgOPEN = True
                End If

                If booTabBasicOpen Then
                    TabCtrl.TabPages.Remove(tabBasic)
                    booTabBasicOpen = False
                End If

                If booTabAboutOpen Then
                    TabCtrl.TabPages.Remove(tabAbout)
                    booTabAboutOpen = False
                End If

            Else
                ' Advanced users get all four tabs, while basic users keep only Basic and About.
                If booAdvancedAccess Then
                    If Not booTabBasicOpen Then
                        TabCtrl.TabPages.Insert(0, tabBasic)
                        booTabBasicOpen = True
                    End If
                    If Not booTabAboutOpen Then
                        TabCtrl.TabPages.Insert(1, tabAbout)
                        booTabAboutOpen = True
                    End If
                    If Not booTabConfigOpen Then
                        TabCtrl.TabPages.Insert(2, tabConfig)
                        booTabConfigOpen = True
                    End If
                    If Not booTabProgOPEN Then
                        TabCtrl.TabPages.Insert(3, tabProg)
                        booTabProgOPEN = True
                    End If
                Else

                    If Not booTabBasicOpen Then
                        TabCtrl.TabPages.Insert(0, tabBasic)
                        booTabBasicOpen = True
                    End If
                    If Not booTabAboutOpen Then
                        TabCtrl.TabPages.Insert(1, tabAbout)
                        booTabAboutOpen = True
                    End If
                    If booTabConfigOpen Then
                        TabCtrl.TabPages.Remove(tabConfig)
                        booTabConfigOpen = False
                    End If

                    If booTabProgOPEN Then
                        TabCtrl.TabPages.Remove(tabProg)
                        booTabProgOPEN = False
                    End If
                End If

                ' From here on, errors are ignored, so a failed assignment does not stop the later
                ' ones. These controls are shown or enabled only with advanced access.
                On Error Resume Next
                HDMOD1ENCPlatform.Visible = booAdvancedAccess
                txtHDMOD1ENCPlatform.Visible = booAdvancedAccess

                cmdHDMOD1_Reboot_Defaults.Visible = booAdvancedAccess
                cmdHDMOD1_Reboot_Update.Visible = booAdvancedAccess
                lblHDMOD1MODGain.Enabled = booAdvancedAccess
                cmbHDMOD1MODGain.Enabled = booAdvancedAccess


            End If

        End If


    End Sub

    ''' <summary>
    ''' Marks a control as edited with red text and a "Changed" tag, or clears both. This keeps the
    ''' edited state readable from Tag without comparing colours.
    ''' </summary>
    Public Sub ControlChanged(ByRef FC As Control, ByRef En As Boolean)

        If En Then
            FC.ForeColor = Color.Red
            FC.Tag = "Changed"
        Else
            FC.ForeColor = Color.Black
            FC.Tag = ""
        End If

    End Sub

    ''' <summary>
    ''' Multi-section devices are addressed by the section chosen in the combo box, where index 0
    ''' means modulator 1. For example, index 1 with the device pointing at 1 calls PointMOD(2); if
    ''' it already points at 2, nothing is sent. A single-section device returns True without any
    ''' query.
    ''' </summary>
    Private Function GoToSelectedModulator() As Boolean
        Dim intSelectedModulator As Integer
        Dim intPointedModulator As Integer

        If HDMOD.DeviceInfo.intSections > 1 Then
            intSelectedModulator = cmbSelectSection_User.SelectedIndex + 1
            If Not HDMOD.GetPointedModulator(intPointedModulator) Then GoTo SelectFailed
            If intSelectedModulator <> intPointedModulator Then
                If Not HDMOD.PointMOD(intSelectedModulator) Then GoTo SelectFailed
            End If

        End If

        Return True
SelectFailed:
        Return False
    End Function

    ''' <summary>
    ''' The open and close buttons toggle each other's Enabled state, so only one of them is active
    ''' at a time.
    ''' </summary>
    Private Sub cmdMainOpenLogForm_Click(sender As Object, e As EventArgs) Handles cmdMainOpenLogForm.Click
        LogForm.Show()
        cmdMainOpenLogForm.Enabled = False
        cmdMainCloseLogForm.Enabled = True
    End Sub

    Private Sub cmdMainCloseLogForm_Click(sender As Object, e As EventArgs) Handles cmdMainCloseLogForm.Click
        LogForm.Close()
        cmdMainOpenLogForm.Enabled = True
        cmdMainCloseLogForm.Enabled = False
    End Sub

#End Region

End Class
