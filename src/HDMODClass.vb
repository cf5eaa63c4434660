' Reads and writes a serial-attached device's transmitter, media encoder, transport-stream and
' system settings as hex-string command frames, building on DVBLOCKClass. Each operation fills a
' DeviceCommParams timing structure, sends a two-hex-digit command code and a hex payload through
' DeviceTransaction, checks the reply's length and status byte with CheckResponse, then decodes
' fixed character positions into public structures. Settings are kept in pairs: the Get methods
' fill TxSettings, MediaSettings, TSSettings and the like, while the Apply methods read the
' matching *2Apply structure. ApplyTxSettings, ApplyMediaSettings and ApplyTSSettings read the
' current block, patch bytes at fixed offsets, write it back under another command code and then
' call ApplyReboot. Any Exit Function taken before the result is assigned returns False.
Imports System.IO.Ports

Public Class HDMODClass
    Inherits DVBLOCKClass
    ''' <summary>
    ''' Only SetAdapter uses these two constants; SetAdapter38400 passes 38400 and StopBits.One
    ''' directly.
    ''' </summary>
    Private Const intBaudRate As Integer = 57600
    Private Const intStopBits As Integer = StopBits.One

    ''' <summary>
    ''' These delays are given to DeviceParam.lonW2RDelay or to InsertDelay.
    ''' UploadTableResponseDelay is reported as "msec" just before InsertDelay uses it, so the
    ''' values are read as milliseconds.
    ''' </summary>
    Private Const ApplyTxResponseDelay As Integer = 5000
    Private Const ApplyMediaResponseDelay As Integer = 5000
    Private Const ApplyTSResponseDelay As Integer = 5000
    ''' <summary>
    ''' Despite its name, ApplySNResponseDelay (200) is also the write-to-read delay for device info
    ''' writes and for both transport-stream reads.
    ''' </summary>
    Private Const ApplySNResponseDelay As Integer = 200
    Private Const InternalCommandResponseDelay As Integer = 20
    Private Const ApplyCalibrationResponseDelay As Integer = 200
    ''' <summary>
    ''' ApplyReboot picks one of these three by reboot mode 0, 1 or 2.
    ''' </summary>
    Private Const RebootResponseDelay0 As Integer = 2500
    Private Const RebootResponseDelay1 As Integer = 8000
    Private Const RebootResponseDelay2 As Integer = 8000
    Private Const ResetResponseDelay As Integer = 16000

    ''' <summary>
    ''' ApplyFactoryDefaults waits the _INT value before its first read attempt.
    ''' </summary>
    Private Const ApplyFactoryDefaultsResponseDelay_INT As Integer = 15000
    Private Const ApplyFactoryDefaultsResponseDelay_EXT As Integer = 19000
    ''' <summary>
    ''' The same 2000 value is the pause between the read and the write in ApplyTSSettings and
    ''' ApplyMediaSettings, and the write-to-read delay of UpLoadTable.
    ''' </summary>
    Private Const UploadTableResponseDelay As Integer = 2000

    Private MyNumber As New AnyNumBase

    Public ProductName As String
    ''' <summary>
    ''' GetTxSettings writes a "Please Note!" text here when a decoded value is invalid.
    ''' ApplyTSSettings writes its validation list here through Me., because it declares a local
    ''' variable with the same name.
    ''' </summary>
    Public strMessages As String
    ''' <summary>
    ''' Each settings pair splits the roles: the plain field holds what was last decoded from the
    ''' device, and the *2Apply field holds what an Apply method will encode and send.
    ''' </summary>
    Public TxSettings As DVBSettings_Struct
    Public TxSettings2Apply As DVBSettings_Struct
    Public MediaSettings As MediaSettings_Struct
    Public MediaSettings2Apply As MediaSettings_Struct
    Public TSSettings As TSSettings_Struct
    Public TSSettings2Apply As TSSettings_Struct
    Public IRPowerSettings As IRPowerSettings_Struct
    Public IRPowerSettings2Apply As IRPowerSettings_Struct
    Public SYSSettings As SYSSettings_Struct
    Public SYSSettings2Apply As SYSSettings_Struct
    Public CalibrSettings As Calibration_Struct
    ''' <summary>
    ''' In this class, only intSections, booHasRFAttenuator, booHasIRPower and strDeviceInfoString
    ''' of DeviceInfo are read or written.
    ''' </summary>
    Public DeviceInfo As Device_Info_Struct

    ' *************************************************************************************
    ' Public Structures
    ' *************************************************************************************
    Structure DVBSettings_Struct
        ''' <summary>
        ''' Gain is a signed value stored on the device as one byte in two's complement, so it must
        ''' stay between -128 and 127 to encode correctly.
        ''' </summary>
        Dim Gain As Integer
        ''' <summary>
        ''' FrequencyMHz is set only when the frequency read back agrees with Channel2Frequency of
        ''' the channel byte. ApplyTxSettings never reads this field, because it derives the
        ''' frequency from Channel.
        ''' </summary>
        Dim FrequencyMHz As Double
        ''' <summary>
        ''' Channel is sent as one byte, and the transmitted frequency is computed from it on every
        ''' write.
        ''' </summary>
        Dim Channel As Integer
        Dim Modulation As String
        Dim Mode As String
        Dim SymbolRate As Double 'Not in Use
        Dim CodeRate As String
        Dim GuardInterval As String
        Dim Bandwidth As String
        ''' <summary>
        ''' Attenuation holds the attenuator byte as decimal text. An empty string means the device
        ''' has no attenuator, and ApplyATTSettings then refuses to send.
        ''' </summary>
        Dim Attenuation As String
        ''' <summary>
        ''' NoRF is written to and read from byte 23 of the transmitter block without any range
        ''' check.
        ''' </summary>
        Dim NoRF As Integer
    End Structure

    ''' <summary>
    ''' String members such as Source, EncMode and AudioMode must hold exactly the labels used by
    ''' the Select Case blocks in GetMediaSettings and ApplyMediaSettings. A label that is not there
    ''' makes ApplyMediaSettings exit before writing.
    ''' </summary>
    Structure MediaSettings_Struct
        Dim Source As String
        Dim VideoEncodingResMode As String
        Dim VideoEncodingResWidth As Integer
        Dim VideoEncodingResHeight As Integer
        Dim AvrVideoBR As Integer
        Dim AspectRatio As String
        Dim AudioBR As Integer
        Dim AudioGain As Integer
        ''' <summary>
        ''' Details receives the text of the last media field that could not be decoded. Later
        ''' decode failures overwrite earlier ones.
        ''' </summary>
        Dim Details As String
        Dim EncMode As String
        Dim MaxVideoBR As Integer
        ''' <summary>
        ''' HDCP_EN holds 0 or 1. ApplyMediaSettings rejects any other value, and GetMediaSettings
        ''' forces an invalid reading to 0.
        ''' </summary>
        Dim HDCP_EN As Integer
        Dim AudioMode As String
    End Structure

    ''' <summary>
    ''' The numeric identifiers are kept as decimal text. ApplyTSSettings checks them with IsNumeric
    ''' and a range before Hex() turns them into fixed-width fields.
    ''' </summary>
    Structure TSSettings_Struct
        Dim ONETIDdec As String
        Dim NETIDdec As String
        Dim TSIDdec As String
        Dim NETName As String
        Dim LCN As String
        Dim LCNEN As String
        Dim LCNProvider As String
        Dim ServiceIDdec As String
        Dim ServiceName As String
        Dim ProviderName As String
        Dim PMTPIDdec As String
        Dim VideoPIDdec As String
        Dim AudioPIDdec As String
        ''' <summary>
        ''' Details is cleared at the start of ApplyTSSettings and receives a message when an LCN
        ''' status or provider cannot be mapped.
        ''' </summary>
        Dim Details As String
        Dim NITVersion As String
    End Structure
    Structure IRPowerSettings_Struct
        ''' <summary>
        ''' IRPowerStatus holds one device byte as decimal text. An empty value means the feature is
        ''' absent or there is nothing to apply.
        ''' </summary>
        Dim IRPowerStatus As String
    End Structure

    ''' <summary>
    ''' GetEncDetails, GetSWVersion, GetHWVersion and GetSerialNumber fill this structure from
    ''' separate device commands.
    ''' </summary>
    Structure SYSSettings_Struct
        Dim ENCModel As String
        ''' <summary>
        ''' ApplySerialNumber appends "##" to this field itself before encoding it, so the stored
        ''' value changes after the call.
        ''' </summary>
        Dim SerialNumber As String
        Dim FWVer1 As String
        Dim FWVer2 As String
        Dim SWVer As String
        Dim HWVer As String
        Dim CurrentMode As String
        Dim VendorID_fromENC As Integer
        Dim ENCFWVer As Integer
    End Structure

    Structure Calibration_Struct
        Dim DC_I As Integer
        Dim DC_Q As Integer
        Dim PH_I As Integer
        Dim PH_Q As Integer
    End Structure

    ''' <summary>
    ''' Fields not listed for DeviceInfo above are declared here but are not read anywhere in this
    ''' class.
    ''' </summary>
    Structure Device_Info_Struct
        Dim booDeviceWithOldFWVersion As Boolean
        Dim strDeviceInfoString As String
        Dim strHWVersion As String
        Dim shexHWConfiguration As String
        Dim strVendorName As String
        Dim strVendorModel As String
        Dim shexVendorID As String
        Dim intSections As Integer
        Dim strDeviceDescription As String
        Dim Reserved As String
        Dim booHasHDMISplitter As Boolean
        Dim booHasEEPROM As Boolean
        Dim booHasAnalogInput As Boolean
        Dim booHasModulator As Boolean
        Dim booHasRFAttenuator As Boolean
        Dim booHasRFLoopThrough As Boolean
        Dim booHasIRTx As Boolean
        Dim booHasIRPower As Boolean
    End Structure


    ''' <summary>
    ''' Sends three fixed frames straight through UARTDriver, bypassing DeviceTransaction, and
    ''' returns the raw replies through the ByRef arguments. It returns False only if a write or
    ''' read fails; replies that differ from the expected frames are logged but still count as
    ''' success.
    ''' </summary>
    Function Monitor38400(ByRef Resp1 As String, ByRef Resp2 As String, ByRef Resp3 As String, ByRef ErrorCode As String) As Boolean
        'Monitor Type 38400 Baud
        If Not UARTDriver.WriteUART("2304000400080D", "") Then Exit Function
        ' The 250 ms pause after each write gives the device time to answer before ReadUART is
        ' called.
        InsertDelay(250)
        If Not UARTDriver.ReadUART(Resp1, "") Then Exit Function
        If Not UARTDriver.WriteUART("230E00030000000000000000F75206600D", "") Then Exit Function
        InsertDelay(250)
        If Not UARTDriver.ReadUART(Resp2, "") Then Exit Function
        If Not UARTDriver.WriteUART("2304000000040D", "") Then Exit Function
        InsertDelay(250)
        If Not UARTDriver.ReadUART(Resp3, "") Then Exit Function
        ' Two different Resp1 frames are accepted, and each reply is compared as a whole hex
        ' string.
        If Resp1 <> "232D0084000000000014430300010000000000000000495439393139000001750000000000000000000000000000FB0D" And
           Resp1 <> "232D0084000000000014430300020000000000000000495439393139000001750000000000000000000000000000FC0D" Then ReportLine("Resp1 = " & Resp1)
        If Resp2 <> "230F0083000000000006830229007F02C70D" Then ReportLine("Resp2 = " & Resp2)
        If Resp3 <> "23240080000800075AD0020102020200001600000000000195070000000000000000000000990D" Then ReportLine("Resp3 = " & Resp3)
        ' The comparisons only log, so the result is True whenever all six UART calls succeeded.
        Return True
    End Function
    ''' <summary>
    ''' Sets the port to 38400 baud, 8 data bits, one stop bit and no parity by disabling the UART,
    ''' reconfiguring it and enabling it again.
    ''' </summary>
    Function SetAdapter38400() As Boolean
        On Error GoTo L_ErrHandler    'Setting the UART to 38400
        ' VB's And does not short-circuit, so EnableUART(True) still runs even if SetUART failed;
        ' the result is True only if all three calls return True.
        SetAdapter38400 = UARTDriver.EnableUART(False) And
                          UARTDriver.SetUART(strComPortName, 38400, 8, StopBits.One, Parity.None) And
                          UARTDriver.EnableUART(True)
' Both the error path and the normal path reach this label. An error raised before the assignment
' leaves the result at False.
L_ErrHandler:
        Exit Function
    End Function
    ''' <summary>
    ''' Same disable, configure and enable sequence as SetAdapter38400, but using intBaudRate
    ''' (57600) and intStopBits from the class constants.
    ''' </summary>
    Function SetAdapter() As Boolean
        On Error GoTo L_ErrHandler    'Setting the UART to 57600
        SetAdapter = UARTDriver.EnableUART(False) And
                     UARTDriver.SetUART(strComPortName, intBaudRate, 8, intStopBits, Parity.None) And
                     UARTDriver.EnableUART(True)
L_ErrHandler:
        Exit Function
    End Function

    ''' <summary>
    ''' Clears the fields GetTxSettings decodes, so a channel/frequency mismatch leaves no partial
    ''' reading. Attenuation and NoRF are not touched.
    ''' </summary>
    Private Sub ResetTxStruct(ByRef Struct2Reset As DVBSettings_Struct)
        Struct2Reset.Gain = 0
        Struct2Reset.FrequencyMHz = 0
        Struct2Reset.Channel = 0
        Struct2Reset.Modulation = ""
        Struct2Reset.Mode = ""
        Struct2Reset.SymbolRate = 0
        Struct2Reset.CodeRate = ""
        Struct2Reset.GuardInterval = ""
        Struct2Reset.Bandwidth = ""
    End Sub
    ''' <summary>
    ''' Clears the media fields shown; resolution mode, width, height, HDCP_EN and AudioMode keep
    ''' their previous values.
    ''' </summary>
    Private Sub ResetMediaStruct(ByRef Struct2Reset As MediaSettings_Struct)
        Struct2Reset.AspectRatio = ""
        Struct2Reset.AudioBR = 0
        Struct2Reset.AudioGain = 0
        Struct2Reset.Details = ""
        Struct2Reset.Source = ""
        Struct2Reset.AvrVideoBR = 0
        Struct2Reset.EncMode = ""
        Struct2Reset.MaxVideoBR = 0
    End Sub
    ''' <summary>
    ''' Empties every transport-stream string except NITVersion.
    ''' </summary>
    Private Sub ResetTSStruct(ByRef Struct2Reset As TSSettings_Struct)
        Struct2Reset.AudioPIDdec = ""
        Struct2Reset.Details = ""
        Struct2Reset.LCN = ""
        Struct2Reset.LCNEN = ""
        Struct2Reset.LCNProvider = ""
        Struct2Reset.NETIDdec = ""
        Struct2Reset.NETName = ""
        Struct2Reset.ONETIDdec = ""
        Struct2Reset.PMTPIDdec = ""
        Struct2Reset.ProviderName = ""
        Struct2Reset.ServiceIDdec = ""
        Struct2Reset.ServiceName = ""
        Struct2Reset.TSIDdec = ""
        Struct2Reset.VideoPIDdec = ""
    End Sub
    Private Sub ResetIRPowerStruct(ByRef Struct2Reset As IRPowerSettings_Struct)
        Struct2Reset.IRPowerStatus = ""
    End Sub
    ''' <summary>
    ''' SerialNumber, VendorID_fromENC and ENCFWVer are not cleared here.
    ''' </summary>
    Private Sub ResetSYSStruct(ByRef Struct2Reset As SYSSettings_Struct)
        Struct2Reset.ENCModel = ""
        Struct2Reset.CurrentMode = ""
        Struct2Reset.FWVer1 = ""
        Struct2Reset.FWVer2 = ""
        Struct2Reset.SWVer = ""
        Struct2Reset.HWVer = ""
    End Sub
    Private Sub ResetCalibrStruct(ByRef Struct2Reset As Calibration_Struct)
        Struct2Reset.DC_I = 0
        Struct2Reset.DC_Q = 0
        Struct2Reset.PH_I = 0
        Struct2Reset.PH_Q = 0
    End Sub
    ''' <summary>
    ''' Gives the settings pairs known starting values before any device read fills them.
    ''' </summary>
    Sub New()
        'Reseting TX Struct
        ResetTxStruct(TxSettings)
        ResetTxStruct(TxSettings2Apply)
        'Reseting MEDIA Struct
        ResetMediaStruct(MediaSettings)
        ResetMediaStruct(MediaSettings2Apply)
        'Reseting TS Struct
        ResetTSStruct(TSSettings)
        ResetTSStruct(TSSettings2Apply)
        'Reseting IRPower Struct
        ResetIRPowerStruct(IRPowerSettings)
        ResetIRPowerStruct(IRPowerSettings2Apply)
        'Reseting SYS Struct
        ResetSYSStruct(SYSSettings2Apply)
    End Sub
    ''' <summary>
    ''' Reads which modulator section is selected. Command 87 with an empty payload returns a
    ''' one-byte value without a status byte, so CheckResponse is told not to test the first byte.
    ''' </summary>
    Function GetPointedModulator(ByRef intMOD As Integer) As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ReportAction("Get Pointed Modulator")
        'Assign Device Parameters
        'Get Pointed Modulator
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = 100
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = 800
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("87", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, False) Then Exit Function
        'Return Values
        If Not CheckNumericString(strResponse, "INT", True) Then Exit Function
        ' The "&H" prefix makes VB convert the hex text to an Integer on assignment; for example,
        ' a reply of "02" gives intMOD = 2.
        intMOD = "&H" & strResponse
        GetPointedModulator = True
    End Function
    ''' <summary>
    ''' Selects a modulator section using the same command 87, now with a one-byte payload, and
    ''' expects a one-byte status reply where 00 means success.
    ''' </summary>
    Function PointMOD(intMOD As Integer) As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ' A single-section device has nothing to select, so the call succeeds without sending
        ' anything.
        If DeviceInfo.intSections = 1 Then Return True
        ReportAction("Point Modulator " & intMOD)
        'Assign Device Parameters
        'Point Modulator
        strRequest = FormatRegister(Hex(intMOD), "Hex", 1)
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        ' The 800 ms write-to-read wait is longer than GetPointedModulator's 100 ms.
        DeviceParam.lonW2RDelay = 800
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = 1000
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("87", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        PointMOD = True
    End Function
    ''' <summary>
    ''' Command 82 with no payload. The 14-second wait before the first read allows for the device
    ''' resetting before it answers with a one-byte status.
    ''' </summary>
    Function ApplyReset() As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ReportAction("Apply System Reset")
        'Assign Device Parameters
        'Applly System Reset
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = 14000
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = 3000
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("82", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        ApplyReset = True
    End Function
    ''' <summary>
    ''' Sends command 45 with a six-byte payload. The write-to-read delay depends on the reboot
    ''' mode.
    ''' </summary>
    Function ApplyReboot(intRebootMode As Integer) As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ReportAction("Reboot " & intRebootMode)
        'Assign Device Parameters
        'Applly Reboot
        Dim shexRebootMode = FormatRegister(Hex(intRebootMode), "Hex", 1)
        ' The mode sits in the second byte of the payload; for example, mode 1 gives
        ' "000100000000".
        strRequest = "00" & shexRebootMode & "00000000"
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 500
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = 3000
        DeviceParam.lonIntercommandDelay = 50
        ' For any mode other than 0, 1 or 2, AppErrMSG is raised but the command is still sent,
        ' with lonW2RDelay left at the structure's default.
        Select Case intRebootMode
            Case 0
                DeviceParam.lonW2RDelay = RebootResponseDelay0
            Case 1
                DeviceParam.lonW2RDelay = RebootResponseDelay1
            Case 2
                DeviceParam.lonW2RDelay = RebootResponseDelay2
            Case Else
                AppErrMSG("Invalid Reboot Mode")
        End Select

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("45", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        ApplyReboot = True
    End Function
    ''' <summary>
    ''' Command 83 with no payload. After the 15-second initial wait, up to 30 read retries spaced
    ''' 3000 ms apart are allowed for the one-byte status.
    ''' </summary>
    Function ApplyFactoryDefaults() As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ReportLine("Send Device Factory Defaults")
        'Assign Device Parameters
        'Apply Factory Defaults
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = ApplyFactoryDefaultsResponseDelay_INT
        DeviceParam.lonReadRetryDelay = 3000
        DeviceParam.intReadRetries = 30
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("83", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        ApplyFactoryDefaults = True
    End Function


    ''' <summary>
    ''' Sends command 04 with payload "00" and decodes a 42-byte reply, whose first byte is the
    ''' status, into firmware, vendor, model and run-state fields of SYSSettings.
    ''' </summary>
    Function GetEncDetails() As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ReportAction("Get the Encoder Details")
        'Assign Device Parameters
        'Get the Encoder Details
        strRequest = "00"
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = DVCommParam.DVBLOCKResponseDelaySerial
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("04", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(42, strResponse, True) Then Exit Function
        'Return Values
        Dim ENCFwNumber As String
        Dim intVendorID As Integer
        Dim ENCFWVersion As String
        ' Characters 11 and 12 are single hex digits used as one number each; characters 13-14 are
        ' read as decimal, not hex.
        ENCFwNumber = Int("&H" & Mid(strResponse, 11, 1))
        intVendorID = Int("&H" & Mid(strResponse, 12, 1))
        ENCFWVersion = Int(Mid(strResponse, 13, 2))

        ' For example, if characters 11-14 are "1205", FWVer1 becomes "1.2.5", VendorID_fromENC
        ' becomes 2 and ENCFWVer becomes 5.
        SYSSettings.FWVer1 = ENCFwNumber & "." & intVendorID & "." & ENCFWVersion
        ' FWVer2 joins characters 53-54 and 55-56 exactly as they appear in the hex text, without
        ' converting them.
        SYSSettings.FWVer2 = Mid(strResponse, 53, 2) & "." & Mid(strResponse, 55, 2)
        SYSSettings.VendorID_fromENC = intVendorID
        SYSSettings.ENCFWVer = ENCFWVersion
        ' The model comes from characters 37-52, which are bytes 18 to 25 of the reply.
        SYSSettings.ENCModel = ChangeASCII2String(Mid(strResponse, 37, 16), -1)

        'Encoder Current Status
        Select Case CInt("&H" & Mid(strResponse, 19, 2))
            ' The run state is byte 9 (characters 19-20). Only codes 0, 1, 2 and 9 have names; any
            ' other code becomes "Unknown Status".
            Case 0
                SYSSettings.CurrentMode = "Initialize..."
            Case 1
                SYSSettings.CurrentMode = "No Video Input!"
            Case 2
                SYSSettings.CurrentMode = "Playing..."
            Case 9
                SYSSettings.CurrentMode = "System Error!"
            Case Else
                SYSSettings.CurrentMode = "Unknown Status"
        End Select


        'Return TRUE
        GetEncDetails = True
    End Function
    ''' <summary>
    ''' Command 80 with no payload. The reply is not checked for length or status; all of it is
    ''' passed to ChangeASCII2String.
    ''' </summary>
    Function GetSWVersion() As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ReportAction("Get the Software Version")
        'Assign Device Parameters
        'Reading Software Version
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = DVCommParam.DVBLOCKResponseDelaySerial
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("80", strRequest, strResponse, DeviceParam)) Then Exit Function

        SYSSettings.SWVer = ChangeASCII2String(strResponse, -1)

        'Return TRUE
        GetSWVersion = True
    End Function
    ''' <summary>
    ''' The Boolean result of DeviceTransaction is discarded here, so success depends only on
    ''' CheckResponse accepting exactly 4 bytes with no status test.
    ''' </summary>
    Function GetHWVersion() As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ReportAction("Get the Hardware Version")
        'Assign Device Parameters
        'Reading Hardware Version
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = DVCommParam.DVBLOCKResponseDelaySerial
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        Call DeviceTransaction("84", strRequest, strResponse, DeviceParam)
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(4, strResponse, False) Then Exit Function
        SYSSettings.HWVer = ChangeASCII2String(strResponse, -1)

        'Return TRUE
        GetHWVersion = True
    End Function

    ''' <summary>
    ''' Writes the device info block typed into MainForm.txtDeviceInfoString, using command 96 with
    ''' that text as the payload.
    ''' </summary>
    Function ApplyDeviceInfo() As Boolean
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams

        'GET DATA FROM FORM
        Dim strDeviceInfoString As String = MainForm.txtDeviceInfoString.Text

        ' The text must be 184 hex characters (92 bytes), the same size GetDeviceInfo reads back.
        If Len(strDeviceInfoString) <> 92 * 2 Then
            AppErrMSG("Please enter a 60-byte long value")
            Exit Function
        End If

        ReportAction("Apply Device Info Data")
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = ApplySNResponseDelay
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("96", strDeviceInfoString, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        ApplyDeviceInfo = True
    End Function
    ''' <summary>
    ''' Command 96 with an empty payload reads the 92-byte device info block. As in GetHWVersion,
    ''' the transaction result is ignored and the length check decides.
    ''' </summary>
    Function GetDeviceInfo() As Boolean
        Dim strCommand As String = "96"
        Dim intResponseLen As Integer = 92
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams

        ReportAction("Get Device Info Data")
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = DVCommParam.DVBLOCKResponseDelaySerial
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50
        'SEND COMMAND TO DEVICE
        Call DeviceTransaction(strCommand, strRequest, strResponse, DeviceParam)

        ' On a bad length the stored info string is emptied, so stale data is not kept after a
        ' failed read.
        If CheckResponse(intResponseLen, strResponse, False) Then
            DeviceInfo.strDeviceInfoString = strResponse
            Return True
        Else
            DeviceInfo.strDeviceInfoString = ""
            Return False
        End If

    End Function
    ''' <summary>
    ''' Command 85 with no payload returns 10 bytes without a status byte; all 10 bytes are
    ''' converted to text.
    ''' </summary>
    Function GetSerialNumber() As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ReportAction("Get the Serial Number")
        'Assign Device Parameters
        'Get Device Serial Number
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = DVCommParam.DVBLOCKResponseDelaySerial
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("85", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(10, strResponse, False) Then Exit Function
        SYSSettings.SerialNumber = ChangeASCII2String(strResponse, -1)
        'Return TRUE
        GetSerialNumber = True
    End Function

    ''' <summary>
    ''' Writes SYSSettings.SerialNumber with the same command 85 used to read it, as a fixed 12-byte
    ''' (96-bit) payload.
    ''' </summary>
    Function ApplySerialNumber() As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams

        'RIGHT JUSTIFY AND ZERO PAD STRING TO 96 bits
        If Microsoft.VisualBasic.Right(SYSSettings.SerialNumber, 2) <> "##" Then SYSSettings.SerialNumber += "##"
        strRequest = ChangeStringToASCII(SYSSettings.SerialNumber, -1)
        ' The hex text is grown from the left in "30" byte steps until it has at least 24
        ' characters. For example, a 12-character result gets six prefixes; text already 24 or
        ' longer is left as it is.
        Do Until Len(strRequest) >= 96 / 4
            strRequest = "30" & strRequest
        Loop
        ' FormatRegister is asked for a 12-byte (96 \ 8) field.
        strRequest = FormatRegister(strRequest, "Hex", 96 \ 8)

        ReportAction("Apply the Serial Number")
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = ApplySNResponseDelay
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("85", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        ApplySerialNumber = True
    End Function
    ''' <summary>
    ''' Validates TSSettings2Apply and stops with a note-board message if anything is wrong.
    ''' Otherwise it reads the 139-byte transport-stream block (command 02), waits, patches the
    ''' changed fields at fixed byte offsets, writes the block with command 42 and reboots with
    ''' REBOOT.UPDATE. Offsets match the character positions decoded by GetTSSettings.
    ''' </summary>
    Function ApplyTSSettings() As Boolean
        'Apply TS settings to the device

        'Global Variables
        Dim strRequest As String = ""           'Require commands string to the device
        Dim strResponse As String = ""          'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        Dim intReturnCode As Integer          'Response Code from Device
        'Local Variables
        Dim shex2Replace As String
        Dim intNBytes As Integer
        Dim i As Integer
        ' This local strMessages hides the class field of the same name; the field is reached
        ' later through Me.
        Dim strMessages As String = ""
        Dim isValueValid As Boolean

        'Data Checking
        If Len(TSSettings2Apply.NETName) > 16 Then strMessages += ("Network Name too long." & vbNewLine)
        If Len(TSSettings2Apply.ServiceName) > 16 Then strMessages += ("Program Name too long." & vbNewLine)
        If Len(TSSettings2Apply.ProviderName) > 16 Then strMessages += ("Provider Name too long." & vbNewLine)

        ' IsNumeric is checked first so Int never sees non-numeric text. The 0-65535 range matches
        ' the two-byte fields the IDs are written into.
        isValueValid = IsNumeric(TSSettings2Apply.NETIDdec)
        If isValueValid Then isValueValid = (Int(TSSettings2Apply.NETIDdec) >= 0) And (Int(TSSettings2Apply.NETIDdec) <= 65535)
        If Not isValueValid Then strMessages += "Invalid Network ID." & vbNewLine
        isValueValid = IsNumeric(TSSettings2Apply.ONETIDdec)
        If isValueValid Then isValueValid = (Int(TSSettings2Apply.ONETIDdec) >= 0) And (Int(TSSettings2Apply.ONETIDdec) <= 65535)
        If Not isValueValid Then strMessages += "Invalid Orig. Network ID." & vbNewLine
        isValueValid = IsNumeric(TSSettings2Apply.TSIDdec)
        If isValueValid Then isValueValid = (Int(TSSettings2Apply.TSIDdec) >= 0) And (Int(TSSettings2Apply.TSIDdec) <= 65535)
        If Not isValueValid Then strMessages += "Invalid TS ID." & vbNewLine
        isValueValid = IsNumeric(TSSettings2Apply.ServiceIDdec)
        If isValueValid Then isValueValid = (Int(TSSettings2Apply.ServiceIDdec) >= 0) And (Int(TSSettings2Apply.ServiceIDdec) <= 65535)
        If Not isValueValid Then strMessages += "Invalid Program ID." & vbNewLine
        isValueValid = IsNumeric(TSSettings2Apply.LCN)
        ' LCN must be 1-999, which fits the two-byte field at offset 42.
        If isValueValid Then isValueValid = (Int(TSSettings2Apply.LCN) >= 1) And (Int(TSSettings2Apply.LCN) <= 999)
        If Not isValueValid Then strMessages += "Invalid LCN." & vbNewLine
        isValueValid = IsNumeric(TSSettings2Apply.PMTPIDdec)
        ' Each PID must be between 31 and 8100; the same range is used for the PMT, video and
        ' audio PIDs.
        If isValueValid Then isValueValid = (Int(TSSettings2Apply.PMTPIDdec) >= 31) And (Int(TSSettings2Apply.PMTPIDdec) <= 8100)
        If Not isValueValid Then strMessages += "Invalid PMT PID." & vbNewLine
        isValueValid = IsNumeric(TSSettings2Apply.VideoPIDdec)
        If isValueValid Then isValueValid = (Int(TSSettings2Apply.VideoPIDdec) >= 31) And (Int(TSSettings2Apply.VideoPIDdec) <= 8100)
        If Not isValueValid Then strMessages += "Invalid Video PID." & vbNewLine
        isValueValid = IsNumeric(TSSettings2Apply.AudioPIDdec)
        If isValueValid Then isValueValid = (Int(TSSettings2Apply.AudioPIDdec) >= 31) And (Int(TSSettings2Apply.AudioPIDdec) <= 8100)
        If Not isValueValid Then strMessages += "Invalid Audio PID." & vbNewLine
        'If error messages exist, report error and exit function.
        If strMessages <> "" Then
            ' All failed checks are reported together, and nothing is sent to the device.
            Me.strMessages = "Please Note! " & vbNewLine & vbNewLine & strMessages
            MainForm.txtNoteBoard.Text = Me.strMessages
            Exit Function
        End If

        'Reading the Current Transport Stream Settings - for returning the status code of the response
        TSSettings.Details = ""
        ReportAction("Read the Transport Stream Settings")
        'Assign Device Parameters
        'Get Current Transport Stream Settings
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = ApplySNResponseDelay
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("02", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(139, strResponse, True) Then Exit Function
        'RETURN VALUE
        intReturnCode = Int("&H" & Left(strResponse, 1))
        ' Only the first hex digit of the status byte is examined here; a nonzero value stops the
        ' method before anything is written.
        If intReturnCode > 0 Then
            ReportLine("Error! Return Code = " & intReturnCode)
            Exit Function
        End If

        'Apply Tx Settings
        ReportLine("Insert Dealy " & UploadTableResponseDelay & "msec")
        ' The pause separates reading the block from writing the patched block back.
        InsertDelay(UploadTableResponseDelay)

        ' The reply becomes the template for the write, so every byte not patched below, including
        ' the leading status byte, is sent back as it was read.
        strRequest = strResponse
        'Assign Device Parameters

        'Input
        shex2Replace = "00"
        ' Byte 125 of the block is always forced to 00 on write.
        strRequest = ReplaceBytesInshexString(strRequest, shex2Replace, 125)

        'Transport Stream Original NetWork ID 
        shex2Replace = FormatRegister(Hex(TSSettings2Apply.ONETIDdec), "Hex", 2)
        ' The byte offset passed to ReplaceBytesInshexString is zero-based. Offset 1 here matches
        ' GetTSSettings reading characters 3-6, since byte n starts at character 2n+1.
        strRequest = ReplaceBytesInshexString(strRequest, shex2Replace, 1)

        'Transport Stream NetWork ID-
        shex2Replace = FormatRegister(Hex(TSSettings2Apply.NETIDdec), "Hex", 2)
        strRequest = ReplaceBytesInshexString(strRequest, shex2Replace, 3)

        'Transport Stream ID - Byte 5-6
        shex2Replace = FormatRegister(Hex(TSSettings2Apply.TSIDdec), "Hex", 2)
        strRequest = ReplaceBytesInshexString(strRequest, shex2Replace, 5)

        'Service ID (Program ID)
        shex2Replace = FormatRegister(Hex(TSSettings2Apply.ServiceIDdec), "Hex", 2)
        strRequest = ReplaceBytesInshexString(strRequest, shex2Replace, 39)

        'LCN Code
        shex2Replace = FormatRegister(Hex(TSSettings2Apply.LCN), "Hex", 2)
        ' LCN takes bytes 42-43 and the enable flag takes byte 41, so these writes do not overlap.
        strRequest = ReplaceBytesInshexString(strRequest, shex2Replace, 42)

        'LCN ENABLED
        Select Case TSSettings2Apply.LCNEN
            ' An unrecognised LCN enable value records the problem in TSSettings.Details (the
            ' read-back structure) and exits before any write.
            Case "Disable"
                shex2Replace = "00"
            Case "Enable"
                shex2Replace = "01"
            Case Else
                TSSettings.Details = "Unknown LCN status"
                Exit Function
        End Select
        strRequest = ReplaceBytesInshexString(strRequest, shex2Replace, 41)

        'LCN Provider
        Select Case TSSettings2Apply.LCNProvider
            Case "Disable"
                shex2Replace = "00000000"
            Case "Nordig"
                shex2Replace = "00000029"
            Case "ITC/UK"
                shex2Replace = "0000233A"
            Case "EICTA/Europe"
                shex2Replace = "00000028"
            Case "New Zealand"
                shex2Replace = "00000027"
            Case Else
                TSSettings.Details = "Unknown LCN Provider " & TSSettings2Apply.LCNProvider
                Exit Function
        End Select
        ' The provider code is four bytes at offsets 118-121, the same eight characters
        ' GetTSSettings reads from position 237.
        strRequest = ReplaceBytesInshexString(strRequest, shex2Replace, 118)

        'NITVersion
        shex2Replace = FormatRegister(Hex(TSSettings2Apply.NITVersion), "Hex", 1)
        ' NITVersion is one byte at offset 122 and has no range check of its own, so a value above
        ' 255 would not fit one byte.
        strRequest = ReplaceBytesInshexString(strRequest, shex2Replace, 122)

        'PMT PID
        shex2Replace = FormatRegister(Hex(TSSettings2Apply.PMTPIDdec), "Hex", 2)
        ' The three PIDs occupy consecutive two-byte fields at offsets 108, 110 and 112.
        strRequest = ReplaceBytesInshexString(strRequest, shex2Replace, 108)

        'Video PID
        shex2Replace = FormatRegister(Hex(TSSettings2Apply.VideoPIDdec), "Hex", 2)
        strRequest = ReplaceBytesInshexString(strRequest, shex2Replace, 110)

        'Audio PID
        shex2Replace = FormatRegister(Hex(TSSettings2Apply.AudioPIDdec), "Hex", 2)
        strRequest = ReplaceBytesInshexString(strRequest, shex2Replace, 112)

        'Service Name
        shex2Replace = ChangeStringToASCII(TSSettings2Apply.ServiceName, 100)
        ' The encoded name is padded with "0" characters up to 64 hex characters (32 bytes). For
        ' example, a 10-character encoding gets 54 zeros appended, so the fixed field is filled
        ' exactly.
        intNBytes = Len(shex2Replace)
        If intNBytes > 64 Then
            AppErrMSG("Program Name too Long")
            Exit Function
        Else
            For i = 1 To 64 - intNBytes
                shex2Replace = shex2Replace & "0"
            Next
        End If
        ' The service name field spans bytes 44-75.
        strRequest = ReplaceBytesInshexString(strRequest, shex2Replace, 44)

        'Provider Name
        shex2Replace = ChangeStringToASCII(TSSettings2Apply.ProviderName, 100)
        intNBytes = Len(shex2Replace)
        If intNBytes > 64 Then
            AppErrMSG("Provider Name too Long")
            Exit Function
        Else
            For i = 1 To 64 - intNBytes
                shex2Replace = shex2Replace & "0"
            Next
        End If
        ' The provider name field spans bytes 76-107.
        strRequest = ReplaceBytesInshexString(strRequest, shex2Replace, 76)

        'Network Name
        shex2Replace = ChangeStringToASCII(TSSettings2Apply.NETName, 100)
        intNBytes = Len(shex2Replace)
        If intNBytes > 64 Then
            AppErrMSG("Provider Name too Long")
            Exit Function
        Else
            For i = 1 To 64 - intNBytes
                shex2Replace = shex2Replace & "0"
            Next
        End If
        ' The network name field spans bytes 7-38, between the TS ID and the service ID.
        strRequest = ReplaceBytesInshexString(strRequest, shex2Replace, 7)

        'REPORT ACTION
        ReportAction("Apply the Transport Stream Settings")
        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        ' The write waits 5000 ms before its first read, compared with 200 ms for the read that
        ' produced the template.
        DeviceParam.lonW2RDelay = ApplyTSResponseDelay
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("42", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        'RETURN VALUE
        intReturnCode = Int("&H" & strResponse)
        ' The one-byte reply is read again as a whole number; any nonzero code stops the method
        ' before the reboot.
        If intReturnCode > 0 Then
            ReportLine("Error! Return Code = " & intReturnCode)
            Exit Function
        End If

        ' If the reboot fails, the method returns False even though the write was accepted.
        If Not (ApplyReboot(REBOOT.UPDATE)) Then Exit Function
        'Return TRUE
        ApplyTSSettings = True
    End Function
    ''' <summary>
    ''' Sends command 02 with payload "00", requires 139 bytes with a zero status, and decodes fixed
    ''' character positions into TSSettings. Each two-byte field becomes decimal text.
    ''' </summary>
    Function GetTSSettings() As Boolean
        'READ TRANSPORT STREAM SETTINGS FROM THE DVB DEVICE

        'Global Variables
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams

        'REPORT ACTION
        ReportAction("Get the TS Settings")
        'Assign Device Parameters
        strRequest = "00"
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = ApplySNResponseDelay
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("02", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(139, strResponse, True) Then Exit Function

        ' Int returns a number that is stored as text in the string field; for example, "0001" at
        ' characters 3-6 gives ONETIDdec "1".
        TSSettings.ONETIDdec = Int("&H" & Mid(strResponse, 3, 4))
        TSSettings.NETIDdec = Int("&H" & Mid(strResponse, 7, 4))
        TSSettings.TSIDdec = Int("&H" & Mid(strResponse, 11, 4))
        TSSettings.ServiceIDdec = Int("&H" & Mid(strResponse, 79, 4))
        'LCN Code
        TSSettings.LCN = Int("&H" & Mid(strResponse, 85, 4))
        'LCN Enabled
        Select Case CInt("&H" & Mid(strResponse, 83, 2))
            ' An LCN enable byte other than 0 or 1 leaves LCNEN with its previous value and writes
            ' a note to Details.
            Case 0
                TSSettings.LCNEN = "Disable"
            Case 1
                TSSettings.LCNEN = "Enable"
            Case Else
                TSSettings.Details = "Unknown LCN status"
        End Select
        'LCN Provider
        Select Case Mid(strResponse, 237, 8)
            ' The eight characters at position 237 are compared as text, so the letter case must
            ' match, for example "0000233A".
            Case "00000000"
                TSSettings.LCNProvider = "Disable"
            Case "00000029"
                TSSettings.LCNProvider = "Nordig"
            Case "0000233A"
                TSSettings.LCNProvider = "ITC/UK"
            Case "00000028"
                TSSettings.LCNProvider = "EICTA/Europe"
            Case "00000027"
                TSSettings.LCNProvider = "New Zealand"
            Case Else
                TSSettings.LCNProvider = "Unknown"
                TSSettings.Details = "Unknown LCN Provider " & Mid(strResponse, 237, 8)
        End Select

        'NITVersion
        TSSettings.NITVersion = Int("&H" & (Mid(strResponse, 245, 2)))
        'PMT PID
        TSSettings.PMTPIDdec = Int("&H" & Mid(strResponse, 217, 4))
        'Video PID
        TSSettings.VideoPIDdec = Int("&H" & Mid(strResponse, 221, 4))
        'Audio PID
        TSSettings.AudioPIDdec = Int("&H" & Mid(strResponse, 225, 4))
        'Name
        TSSettings.NETName = ChangeASCII2String(Mid(strResponse, 15, 64), 100)
        'Program Name
        TSSettings.ServiceName = ChangeASCII2String(Mid(strResponse, 89, 64), 100)
        'Provider Name
        TSSettings.ProviderName = ChangeASCII2String(Mid(strResponse, 153, 64), 100)

        ' The result is True even when Details or LCNProvider reports an unknown value.
        Return True
    End Function
    ''' <summary>
    ''' Sends command 01 with payload "00", requires a 46-byte reply with a zero status, and decodes
    ''' fixed byte positions into MediaSettings. Byte n starts at character 2n+1.
    ''' </summary>
    Function GetMediaSettings() As Boolean
        'Global Variables
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams

        ReportAction("Get the Media Settings")
        'Assign Device Parameters
        strRequest = "00"
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = DVCommParam.DVBLOCKResponseDelaySerial
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("01", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(46, strResponse, True) Then Exit Function

        Dim intVal As Integer

        'Video Encoding Mode
        intVal = Int("&H" & Mid(strResponse, 35, 2))
        Debug.Print("Video Encoding Mode: " & intVal & "( " & Mid(strResponse, 35, 2) & ")")
        ' Byte 17 (characters 35-36) holds the resolution mode: 0 is Auto and 1 is Manual.
        Select Case intVal
            Case 0
                MediaSettings.VideoEncodingResMode = "Auto"
            Case 1
                MediaSettings.VideoEncodingResMode = "Manual"
            Case Else
                MediaSettings.Details = "Invalid Video Encoding Resolution Mode"
        End Select

        'Video Encoding Resolution Width
        intVal = Int("&H" & Mid(strResponse, 9, 4))
        ' Width comes from bytes 4-5 read as one number, most significant byte first; for example,
        ' "0780" gives 1920.
        MediaSettings.VideoEncodingResWidth = intVal
        Debug.Print("Video Encoding Resolution Width: " & intVal & "( " & Mid(strResponse, 9, 4) & ")")

        'Video Encoding Resolution Height
        intVal = Int("&H" & Mid(strResponse, 13, 4))
        MediaSettings.VideoEncodingResHeight = intVal
        Debug.Print("Video Encoding Resolution Height: " & intVal & "( " & Mid(strResponse, 13, 4) & ")")

        'Aspect Ratio
        intVal = Int("&H" & Mid(strResponse, 29, 2))
        ' Byte 14 (characters 29-30) holds the aspect ratio: 0 is 16:9 and 1 is 4:3.
        Select Case intVal
            Case 0
                MediaSettings.AspectRatio = "16:9"
            Case 1
                MediaSettings.AspectRatio = "4:3"
            Case Else
                MediaSettings.Details = "Invalid Aspect Ratio"
        End Select

        'Audio Bite Rate
        intVal = Int("&H" & Mid(strResponse, 73, 4))
        ' The audio bit rate takes bytes 36-37, the same offset ApplyMediaSettings writes.
        MediaSettings.AudioBR = intVal
        'Audio Gain
        intVal = Int("&H" & Mid(strResponse, 77, 2))
        ' The audio gain is a single byte at offset 38, read without sign handling.
        MediaSettings.AudioGain = intVal

        'Video Source
        intVal = Int("&H" & Mid(strResponse, 3, 2))
        ' Byte 1 (characters 3-4) holds the input source: 0 is AUTO, 1 is HDMI and 2 is CVBS.
        Select Case intVal
            Case 0
                MediaSettings.Source = "AUTO"
            Case 1
                MediaSettings.Source = "HDMI"
            Case 2
                MediaSettings.Source = "CVBS"
            Case Else
                MediaSettings.Details = "Invalid Source"
        End Select

        'Avr Video Bite Rate
        intVal = Int("&H" & Mid(strResponse, 23, 4))
        ' The average video bit rate takes bytes 11-12. ApplyMediaSettings does not patch these
        ' bytes, so they are written back unchanged.
        MediaSettings.AvrVideoBR = intVal

        'Encoding Mode
        intVal = Int("&H" & Mid(strResponse, 17, 2))
        ' Byte 8 (characters 17-18) holds the encoding mode; ApplyMediaSettings carries this byte
        ' over unchanged.
        Select Case intVal
            Case 0
                MediaSettings.EncMode = "CBR"
            Case 1
                MediaSettings.EncMode = "VBR"
            Case 2
                MediaSettings.EncMode = "Fixed QP"
            Case 3
                MediaSettings.EncMode = "CVBR"
            Case Else
                MediaSettings.Details = "Invalid Enc Mode"
        End Select

        'Max Video Bit Rate
        intVal = Int("&H" & Mid(strResponse, 19, 4))
        ' The maximum video bit rate takes bytes 9-10.
        MediaSettings.MaxVideoBR = intVal

        ' Byte 25 holds HDCP enable. Only 0 and 1 are kept; anything else is stored as 0.
        intVal = Int("&H" & Mid(strResponse, 51, 2))
        Select Case intVal
            Case 1, 0
                MediaSettings.HDCP_EN = intVal
            Case Else
                MediaSettings.HDCP_EN = 0
                ' The warning is appended to the note board, with a blank line in between when the
                ' board already has text.
                MainForm.txtNoteBoard.Text &= IIf(MainForm.txtNoteBoard.Text = "", "", vbCrLf & vbCrLf) & "Not a valid HDCP status returned."
        End Select

        ' Byte 35 holds the audio mode. An unknown code shows a modal MsgBox, which blocks until
        ' it is dismissed.
        intVal = Int("&H" & Mid(strResponse, 71, 2))
        Select Case intVal
            Case 0
                MediaSettings.AudioMode = "AAC"
            Case 1
                MediaSettings.AudioMode = "AC3"
            Case 2
                MediaSettings.AudioMode = "MPEG2"
            Case Else
                MediaSettings.AudioMode = "Invalid"
                MsgBox("Not a valid Audio Mode returned")
        End Select

        ' The result is True even when some fields were reported invalid.
        Return True
    End Function

    ''' <summary>
    ''' Reads the 46-byte media block with command 01, patches the fields taken from
    ''' MediaSettings2Apply, writes it with command 41 and reboots with REBOOT.UPDATE. Byte offsets
    ''' are the ones GetMediaSettings decodes.
    ''' </summary>
    Function ApplyMediaSettings() As Boolean
        'Global Variables
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams

        'Read Media Settings
        ReportAction("Read the Encoder Settings")
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = DVCommParam.DVBLOCKResponseDelaySerial
        ' This read allows 10 retries, compared with 4 in GetMediaSettings.
        DeviceParam.intReadRetries = 10
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("01", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(46, strResponse, True) Then Exit Function

        'Start Applying Media Settings

        ReportLine("Delay " & UploadTableResponseDelay & "msec")
        ' The pause separates the read from the write.
        InsertDelay(UploadTableResponseDelay)

        ' Bytes not patched below, such as aspect ratio, encoding mode, average bit rate and audio
        ' gain, are written back as read.
        strRequest = strResponse
        'Assign Device Parameters

        'Video Encoding Mode Init
        Dim shexValue As String
        ' An unknown resolution mode falls back silently to Auto ("00") instead of stopping,
        ' unlike the source, HDCP and audio checks below.
        Select Case MediaSettings2Apply.VideoEncodingResMode
            Case "Auto"
                shexValue = "00"
            Case "Manual"
                shexValue = "01"
            Case Else
                shexValue = "00"
        End Select
        'Video Encoding Mode Applying
        strRequest = ReplaceBytesInshexString(strRequest, shexValue, 17)

        'Video Encoding Width Init
        shexValue = FormatRegister(Hex(MediaSettings2Apply.VideoEncodingResWidth), "Hex", 2)
        'Video Encoding Width Applying
        strRequest = ReplaceBytesInshexString(strRequest, shexValue, 4)

        'Video Encoding Hight Init
        shexValue = FormatRegister(Hex(MediaSettings2Apply.VideoEncodingResHeight), "Hex", 2)
        'Video Encoding Hight Applying
        strRequest = ReplaceBytesInshexString(strRequest, shexValue, 6)
        'Video Input Source
        Select Case MediaSettings2Apply.Source
            Case "AUTO"
                shexValue = "00"
            Case "HDMI"
                shexValue = "01"
            Case "CVBS"
                shexValue = "02"
            Case Else
                ReportLine("Invalid Source")
                Exit Function

        End Select
        ' The source byte at offset 1 is written only after width and height, but the fields do
        ' not overlap, so the order does not matter.
        strRequest = ReplaceBytesInshexString(strRequest, shexValue, 1)


        'Audio Bit Rate
        shexValue = FormatRegister(Hex(MediaSettings2Apply.AudioBR), "Hex", 2)
        ' The bit rate is a two-byte field; for example, 128 becomes "0080" at offsets 36-37.
        strRequest = ReplaceBytesInshexString(strRequest, shexValue, 36)

        'Max Video Bit Rate
        shexValue = FormatRegister(Hex(MediaSettings2Apply.MaxVideoBR), "Hex", 2)
        ' MaxVideoBR takes offsets 9-10, the field GetMediaSettings reads from characters 19-22.
        strRequest = ReplaceBytesInshexString(strRequest, shexValue, 9)

        ' HDCP_EN becomes a single byte, "00" or "01", at offset 25.
        Select Case MediaSettings2Apply.HDCP_EN
            Case 1, 0
                shexValue = FormatRegister(Hex(MediaSettings2Apply.HDCP_EN), "Hex", 1)
            Case Else
                ReportLine("Invalid HDCP Mode")
                Exit Function
        End Select
        strRequest = ReplaceBytesInshexString(strRequest, shexValue, 25)

        'Audio Mode
        Select Case MediaSettings2Apply.AudioMode
            Case "AAC"
                shexValue = "00"
            Case "AC3"
                shexValue = "01"
            Case "MPEG2"
                shexValue = "02"
            Case Else
                ReportLine("Invalid Audio Mode")
                Exit Function
        End Select
        ' The audio mode code goes to offset 35.
        strRequest = ReplaceBytesInshexString(strRequest, shexValue, 35)

        'REPORT ACTION
        ReportAction("Apply the Encoder Settings")
        'Assign Device Parameters
        'Apply Media Settings
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        ' The write waits 5000 ms before its first read attempt.
        DeviceParam.lonW2RDelay = ApplyMediaResponseDelay
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("41", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function

        ' If the reboot fails, the method returns False even though the media write was accepted.
        If Not (ApplyReboot(REBOOT.UPDATE)) Then Exit Function
        Return True
    End Function

    ''' <summary>
    ''' Reads the 33-byte transmitter block with command 00, replaces the frequency, channel,
    ''' bandwidth, mode, constellation, guard interval, code rate, NoRF and gain fields from
    ''' TxSettings2Apply, writes it with command 40 and reboots. Any unrecognised label exits before
    ''' writing.
    ''' </summary>
    Function ApplyTxSettings() As Boolean
        'Global Variables
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        Dim value As String

        'Reading Settings
        ReportAction("Read the Tx Settings")
        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = 800
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = 1000
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("00", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(33, strResponse, True) Then Exit Function

        ' The frequency is computed from the channel, not from TxSettings2Apply.FrequencyMHz, and
        ' stored as MHz times 1000 in a four-byte field at offset 2. For example, if
        ' Channel2Frequency returned 474, then 474000 gives "00073B90".
        strRequest = strResponse

        'Frequeny
        value = FormatRegister(Hex(1000 * Channel2Frequency(TxSettings2Apply.Channel)), "Hex", 4)
        'Apply Frequency
        strRequest = ReplaceBytesInshexString(strRequest, value, 2)

        'Channel
        value = FormatRegister(Hex(TxSettings2Apply.Channel), "Hex", 1)
        'Apply Channel
        strRequest = ReplaceBytesInshexString(strRequest, value, 13)

        'Bandwidth
        Select Case TxSettings2Apply.Bandwidth
            ' The bandwidth label maps to byte 1; "7 / 8MHz" is code 00 and the single values 1-8
            ' MHz are codes 01-08.
            Case "7 / 8MHz"
                value = "00"
            Case "1MHz"
                value = "01"
            Case "2MHz"
                value = "02"
            Case "3MHz"
                value = "03"
            Case "4MHz"
                value = "04"
            Case "5MHz"
                value = "05"
            Case "6MHz"
                value = "06"
            Case "7MHz"
                value = "07"
            Case "8MHz"
                value = "08"
            Case Else
                ReportLine("Invalid Bandwidth")
                Exit Function
        End Select
        'Apply Bandwidth
        strRequest = ReplaceBytesInshexString(strRequest, value, 1)

        'Mode
        Select Case TxSettings2Apply.Mode
            ' The mode codes are not in size order: 2k is 00, 8k is 01 and 4k is 02, matching
            ' GetTxSettings.
            Case "2k"
                value = "00"
            Case "4k"
                value = "02"
            Case "8k"
                value = "01"
            Case Else
                ReportLine("Invalid Mode")
                Exit Function
        End Select
        'Apply Mode
        strRequest = ReplaceBytesInshexString(strRequest, value, 7)

        'Constellation
        Select Case TxSettings2Apply.Modulation
            ' The constellation code goes to byte 6.
            Case "QPSK"
                value = "00"
            Case "QAM-16"
                value = "01"
            Case "QAM-64"
                value = "02"
            Case Else
                ReportLine("Invalid Modulation")
                Exit Function
        End Select
        'Apply Constellation
        strRequest = ReplaceBytesInshexString(strRequest, value, 6)

        'Guard Interval
        Select Case TxSettings2Apply.GuardInterval
            ' The guard interval code goes to byte 9.
            Case "1/32"
                value = "00"
            Case "1/16"
                value = "01"
            Case "1/8"
                value = "02"
            Case "1/4"
                value = "03"
            Case Else
                ReportLine("Invalid Guard Interval")
                Exit Function
        End Select
        'Apply Guard Interval
        strRequest = ReplaceBytesInshexString(strRequest, value, 9)

        'Code Rate (FEC)
        Select Case TxSettings2Apply.CodeRate
            ' The code rate goes to byte 8, between the constellation and the guard interval.
            Case "1/2"
                value = "00"
            Case "2/3"
                value = "01"
            Case "3/4"
                value = "02"
            Case "5/6"
                value = "03"
            Case "7/8"
                value = "04"
            Case Else
                ReportLine("Invalid Code Rate")
                Exit Function
        End Select
        'Apply Code Rate
        strRequest = ReplaceBytesInshexString(strRequest, value, 8)

        'Mute
        value = FormatRegister(Hex(TxSettings2Apply.NoRF), "Hex", 1)
        ' NoRF is written as one byte at offset 23.
        strRequest = ReplaceBytesInshexString(strRequest, value, 23)

        'OUTPUT GAIN - Signed Integer
        If TxSettings2Apply.Gain >= 0 Then
            ' A negative gain is stored as two's complement; for example, -3 becomes 256 - 3 = 253
            ' = "FD". Gains outside -128 to 127 do not fit one byte.
            value = FormatRegister(Hex(TxSettings2Apply.Gain), "Hex", 1)
        Else
            value = FormatRegister(Hex(256 + TxSettings2Apply.Gain), "Hex", 1)
        End If
        strRequest = ReplaceBytesInshexString(strRequest, value, 10)

        'REPORT ACTION
        ReportAction("Apply the Tx Settings")
        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        ' The write waits 5000 ms before its first read, compared with 800 ms for the read.
        DeviceParam.lonW2RDelay = ApplyTxResponseDelay
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = 1000
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("40", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function

        ' If the reboot fails, the method returns False even though the transmitter write was
        ' accepted.
        If Not (ApplyReboot(REBOOT.UPDATE)) Then Exit Function
        'Return TRUE
        ApplyTxSettings = True
    End Function

    ''' <summary>
    ''' Reads the 33-byte transmitter block with command 00 and decodes it into TxSettings. Unknown
    ''' codes become "Invalid", and most of them also set the class strMessages field.
    ''' </summary>
    Function GetTxSettings() As Boolean
        'READ TX SETTINGS FROM THE DVB DEVICE AND RETURN THE RESULTS IN THE STRUCTURE TXSETTINGS
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams

        'REPORT ACTION
        ReportAction("Get the Tx Settings")
        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = 800
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = 1000
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("00", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(33, strResponse, True) Then Exit Function

        'Channel
        TxSettings.Channel = Int("&H" & Mid(strResponse, 27, 2))
        'Frequency
        Dim intFrequency As Integer
        ' Characters 5-12 (bytes 2-5) hold the frequency times 1000.
        intFrequency = Int("&H" & Mid(strResponse, 5, 8))
        Dim intChannelFrequency As Double

        intChannelFrequency = Channel2Frequency(TxSettings.Channel)
        ' The frequency computed from the channel must equal the stored value divided by 1000. For
        ' example, 474000 matches only if Channel2Frequency returns 474; any mismatch clears
        ' TxSettings and returns False.
        If intChannelFrequency = (intFrequency / 1000) Then
            TxSettings.FrequencyMHz = intChannelFrequency
        Else
            ReportLine("Channel / Frequency Mismatch")
            ResetTxStruct(TxSettings)
            Exit Function
        End If


        'Bandwidth
        Dim intVal As Integer

        ' Byte 1 (characters 3-4) holds the bandwidth code.
        intVal = Int("&H" & Mid(strResponse, 3, 2))
        Select Case intVal
            Case 0
                TxSettings.Bandwidth = "7 / 8MHz"
            Case 1
                TxSettings.Bandwidth = "1MHz"
            Case 2
                TxSettings.Bandwidth = "2MHz"
            Case 3
                TxSettings.Bandwidth = "3MHz"
            Case 4
                TxSettings.Bandwidth = "4MHz"
            Case 5
                TxSettings.Bandwidth = "5MHz"
            Case 6
                TxSettings.Bandwidth = "6MHz"
            Case 7
                TxSettings.Bandwidth = "7MHz"
            Case 8
                TxSettings.Bandwidth = "8MHz"
            Case Else
                TxSettings.Bandwidth = "Invalid"
                ' Each invalid field overwrites strMessages, so only the last problem found is
                ' kept. An invalid Mode sets no message.
                strMessages = ("Please Note!" & vbNewLine & "An invalid bandwidth has been aquired from the device.")
        End Select

        'GAIN AMPLITUDE - SIGNED INTEGER VALUE
        intVal = Int("&H" & Mid(strResponse, 21, 2))
        ' Values above 127 are negative in two's complement; for example, "FD" = 253 gives -(256 -
        ' 253) = -3.
        If intVal <= 127 Then
            TxSettings.Gain = intVal
        Else
            TxSettings.Gain = -(256 - intVal)
        End If

        'Contellation
        intVal = Int("&H" & Mid(strResponse, 13, 2))
        Select Case intVal
            Case 0
                TxSettings.Modulation = "QPSK"
            Case 1
                TxSettings.Modulation = "QAM-16"
            Case 2
                TxSettings.Modulation = "QAM-64"
            Case Else
                TxSettings.Modulation = "Invalid"
                strMessages = ("Please Note!" & vbNewLine & "An invalid Modulation (constellation) has been aquired from the device.")
        End Select

        'Mode
        intVal = Int("&H" & Mid(strResponse, 15, 2))
        Select Case intVal
            Case 0
                TxSettings.Mode = "2k"
            Case 1
                TxSettings.Mode = "8k"
            Case 2
                TxSettings.Mode = "4k"
            Case Else
                TxSettings.Mode = "Invalid"
        End Select

        'Code Rate (FEC)
        intVal = Int("&H" & Mid(strResponse, 17, 2))
        Select Case intVal
            Case 0
                TxSettings.CodeRate = "1/2"
            Case 1
                TxSettings.CodeRate = "2/3"
            Case 2
                TxSettings.CodeRate = "3/4"
            Case 3
                TxSettings.CodeRate = "5/6"
            Case 4
                TxSettings.CodeRate = "7/8"
            Case Else
                TxSettings.CodeRate = "Invalid"
                strMessages = ("Please Note!" & vbNewLine & "An invalid Code Rate has been aquired from the device.")
        End Select

        'Guard Interval
        intVal = Int("&H" & Mid(strResponse, 19, 2))
        Select Case intVal
            Case 0
                TxSettings.GuardInterval = "1/32"
            Case 1
                TxSettings.GuardInterval = "1/16"
            Case 2
                TxSettings.GuardInterval = "1/8"
            Case 3
                TxSettings.GuardInterval = "1/4"
            Case Else
                TxSettings.GuardInterval = "Invalid"
                strMessages = ("Please Note!" & vbNewLine & "An invalid Guard Interval has been aquired from the device.")
        End Select
        'Mute
        TxSettings.NoRF = Int("&H" & Mid(strResponse, 47, 2))

        ' The result is True even when some fields decoded as "Invalid".
        Return True
    End Function

    ''' <summary>
    ''' Sends the attenuation as a single byte with command 86. The same command with an empty
    ''' payload reads it back in GetATTSettings.
    ''' </summary>
    Function ApplyATTSettings() As Boolean
        Dim strRequest As String = ""           'Require commands string to the device
        Dim strResponse As String = ""          'Response from device to be returned
        Dim DeviceParam As DeviceCommParams

        'CHECK SETTINGS STRUCT FOR ATTENUATION SETTINGS
        ReportAction("Apply the Attenuator Settings")
        ' The action is reported before this check, so an empty Attenuation logs the action and
        ' then returns False without sending.
        If Len(TxSettings2Apply.Attenuation) = 0 Then Exit Function
        'FORMAT DATA
        strRequest = FormatRegister(Hex(TxSettings2Apply.Attenuation), "hex", 1)

        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = DVCommParam.DVBLOCKResponseDelaySerial
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("86", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function

        ApplyATTSettings = True
    End Function
    ''' <summary>
    ''' Reads the attenuator byte with command 86, or returns an empty value without contacting the
    ''' device when DeviceInfo says there is no attenuator.
    ''' </summary>
    Function GetATTSettings() As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams

        ' A device without an attenuator counts as a successful read with an empty value.
        If Not DeviceInfo.booHasRFAttenuator Then
            TxSettings.Attenuation = ""
            Return True
        End If

        'REPORT ACTION
        ReportAction("Get the Attenuator Settings")
        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = DVCommParam.DVBLOCKResponseDelaySerial
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("86", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, False) Then Exit Function
        ' The one-byte reply is stored as decimal text; for example, "0A" becomes "10".
        TxSettings.Attenuation = Int("&H" & strResponse).ToString
        Return (True)
    End Function
    ''' <summary>
    ''' Sends IRPowerStatus as one byte with command 87, the same code PointMOD uses to select a
    ''' section. An empty status returns False without sending.
    ''' </summary>
    Function ApplyIRPowerSettings() As Boolean
        Dim strRequest As String = ""           'Require commands string to the device
        Dim strResponse As String = ""          'Response from device to be returned
        Dim DeviceParam As DeviceCommParams

        'CHECK SETTINGS STRUCT FOR IR POWER SETTINGS
        ReportAction("Apply IR Power Settings")
        If Len(IRPowerSettings2Apply.IRPowerStatus) = 0 Then Exit Function
        'FORMAT DATA
        strRequest = FormatRegister(Hex(IRPowerSettings2Apply.IRPowerStatus), "hex", 1)

        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = DVCommParam.DVBLOCKResponseDelaySerial
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("87", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function

        ApplyIRPowerSettings = True
    End Function
    ''' <summary>
    ''' Reads the IR power byte with command 87 and an empty payload. A device without IR power
    ''' returns True with an empty status.
    ''' </summary>
    Function GetIRPowerSettings() As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams

        If Not DeviceInfo.booHasIRPower Then
            IRPowerSettings.IRPowerStatus = ""
            Return True
        End If

        'REPORT ACTION
        ReportAction("Get the IR Power Settings")
        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = DVCommParam.DVBLOCKResponseDelaySerial
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("87", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, False) Then Exit Function
        ' The reply byte is stored as decimal text, in the same way as the attenuator value.
        IRPowerSettings.IRPowerStatus = Int("&H" & strResponse).ToString
        Return (True)
    End Function
    ''' <summary>
    ''' Command 95 with no payload; success requires a one-byte reply with a zero status.
    ''' </summary>
    Function ResetHDMISplitter() As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ReportAction("Reset HDMI Splitter")
        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = DVCommParam.DVBLOCKResponseDelaySerial
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("95", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        Return True
    End Function

    ''' <summary>
    ''' Sends command 90 with an empty payload and expects a zero status byte. CalibrSettings is not
    ''' used in building the request.
    ''' </summary>
    Function SetCalibrationData() As Boolean
        'Global Variables
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams

        'Set Calibration Data
        ReportAction("Set Calibration Data")
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = ApplyCalibrationResponseDelay
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("90", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        Return True

    End Function
    ''' <summary>
    ''' Builds a command-03 read of intBytes2Read bytes from a register in the OFDM or LINK group
    ''' and returns the value through shexRegValue. An unknown group reports an error and sends
    ''' nothing.
    ''' </summary>
    Function ReadModRegister(strRegGroup As String, shexRegAddress As String, intBytes2Read As Integer, ByRef shexRegValue As String) As Boolean
        Dim intResponseByteLen As Integer = 6 + 1
        Dim DeviceParam As DeviceCommParams
        Dim strRegAddress As String
        Dim shexBytesCount As String
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""       'Response from device to be returned
        Dim shexRegGroup As String

        'Cehck the Reg Group
        Select Case strRegGroup
            Case "OFDM"
                shexRegGroup = "00"
            Case "LINK"
                shexRegGroup = "08"
            Case Else
                ReportError("MOD Reg Group Unknown: " & strRegGroup)
                Exit Function
        End Select

        'Format Parameters and Assign Command Parameters
        shexBytesCount = FormatRegister(Hex(intBytes2Read), "HEX", 1)
        shexRegValue = ""                       'RESET REGISTER VALUE
        strRegAddress = FormatRegister(shexRegAddress, "Hex", 4)
        ' The frame is five zero bytes, one group byte, a four-byte address field and one count
        ' byte.
        strRequest = "0000000000" & shexRegGroup & strRegAddress & shexBytesCount

        'REPORT ACTION
        ReportAction("Read a Mod Register")
        'Assign Device Parameters
        'Reading Mod Register
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = DVCommParam.DVBLOCKResponseDelaySerial
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("03", strRequest, strResponse, DeviceParam)) Then Exit Function
        ' The expected reply is a six-byte header plus the requested bytes, so reading 2 bytes
        ' requires exactly 8 bytes back.
        intResponseByteLen = 6 + intBytes2Read
        If Not CheckResponse(intResponseByteLen, strResponse, True) Then Exit Function
        ' The value is taken from characters 13-16 (the two bytes after the header) and its byte
        ' order is reversed with ChangeEndian.
        shexRegValue = ChangeEndian(Mid(strResponse, 13, 4))
        ReadModRegister = True

    End Function
    ''' <summary>
    ''' Writes a register with command 43, using the same frame layout as ReadModRegister followed
    ''' by the byte-reversed value.
    ''' </summary>
    Function WriteModRegister(strRegGroup As String, shexRegAddress As String, shexRegValue As String) As Boolean
        Dim DeviceParam As DeviceCommParams
        Dim shexBytesCount As String
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""       'Response from device to be returned
        Dim strRegAddress As String
        Dim shexWriteValue As String
        Dim shexRegGroup As String
        'Cehck the Reg Group
        Select Case strRegGroup
            Case "OFDM"
                shexRegGroup = "00"
            Case "LINK"
                shexRegGroup = "08"
            Case Else
                ReportError("MOD Reg Group Unknown: " & strRegGroup)
                Exit Function
        End Select

        'Format Parameters and Assign Command Parameters
        shexBytesCount = FormatRegister(Hex(Len(shexRegValue) / 2), "HEX", 1)
        strRegAddress = FormatRegister(shexRegAddress, "Hex", 4)
        shexWriteValue = ChangeEndian(FormatRegister(shexRegValue, "Hex", Len(shexRegValue) / 2))
        ' For example, writing "FE" to OFDM register FB25 sends five zero bytes, group 00, the
        ' four-byte address field, count 01, then the reversed value.
        strRequest = "0000000000" & shexRegGroup & strRegAddress & shexBytesCount & shexWriteValue

        'REPORT ACTION
        ReportAction("Write a Mod Register")
        'Assign Device Parameters
        'Writing Mod Register
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = DVCommParam.DVBLOCKResponseDelaySerial
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("43", strRequest, strResponse, DeviceParam)) Then Exit Function
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        WriteModRegister = True

    End Function
    ''' <summary>
    ''' Writes a fixed set of registers to enter a test state, holds it for lonDelay, then writes
    ''' the exit values. Any failed write returns False at once, leaving every earlier write in
    ''' effect.
    ''' </summary>
    Function TestMOD(lonDelay As Long) As Boolean
        'Initialize MOD for Internal Test
        ReportAction("Set Calibration Data")
        ' The entry writes run in a fixed order: LINK DDAB, then OFDM F702, FB24 and FB25.
        If Not WriteModRegister("LINK", "DDAB", "01") Then Exit Function
        If Not WriteModRegister("OFDM", "F702", "01") Then Exit Function
        If Not WriteModRegister("OFDM", "FB24", "01") Then Exit Function
        'TEST CONSTANT DATA OUTPUTOFDM 0XFB25 = 0xFE
        If Not WriteModRegister("OFDM", "FB25", "FE") Then Exit Function
        ' Writing LINK D8B7 as 00 and then 01 gives the register a low-then-high transition.
        If Not WriteModRegister("LINK", "D8B7", "00") Then Exit Function
        If Not WriteModRegister("LINK", "D8B7", "01") Then Exit Function
        ' The test state lasts for lonDelay before the exit writes begin.
        InsertDelay(lonDelay)
        'END OF TEST OPERATIONS
        If Not WriteModRegister("OFDM", "FB24", "00") Then Exit Function
        If Not WriteModRegister("OFDM", "FB25", "FC") Then Exit Function
        If Not WriteModRegister("OFDM", "F702", "00") Then Exit Function
        If Not WriteModRegister("LINK", "DDAB", "00") Then Exit Function

        TestMOD = True
    End Function
    ''' <summary>
    ''' Sends command 88 with the target and table data joined into one payload, waits 2000 ms, and
    ''' expects a zero status byte.
    ''' </summary>
    Function UpLoadTable(shexTarget As String, shexTableData As String) As Boolean
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams

        ReportAction("UpLoadTable")
        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = UploadTableResponseDelay
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("88", shexTarget & shexTableData, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        Return True

    End Function
    ''' <summary>
    ''' Reads three two-byte version numbers with command 88 and returns them as text, e.g. "1.2.3".
    ''' There is no status byte in the six-byte reply.
    ''' </summary>
    Function ReadTableVersion(shexTarget As String, ByRef strTableVersion As String) As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ReportAction("Get Table Version")
        'Assign Device Parameters
        'Get Table Version
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = DVCommParam.DVBLOCKResponseDelaySerial
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = DVCommParam.DVBLOCKResponseLoopDelaySerial
        DeviceParam.lonIntercommandDelay = 50
        'SEND COMMAND TO DEVICE
        strRequest = shexTarget
        ' A single-section device is sent an empty payload instead of the target.
        If DeviceInfo.intSections = 1 Then strRequest = ""

        If Not (DeviceTransaction("88", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(6, strResponse, False) Then Exit Function
        ' Each four-character group is converted from hex; for example, "000100020003" becomes
        ' "1.2.3".
        strTableVersion = CInt("&H" & Mid(strResponse, 1, 4)) & "." _
                        & CInt("&H" & Mid(strResponse, 5, 4)) & "." _
                        & CInt("&H" & Mid(strResponse, 9, 4))

        Return True

    End Function
    ''' <summary>
    ''' Replaces bytes in a hex string, starting at the zero-based byte offset intWeight, without
    ''' changing the string's length. The replacement and the data must both have an even number of
    ''' characters; otherwise it reports an error and returns "".
    ''' </summary>
    Private Function ReplaceBytesInshexString(shexData As String, shexBytes As String, intWeight As Integer) As String
        'Replace bytes in a hex string at the given byte offset
        Dim intBytesData As Integer       'Number of bytes Shex Data
        Dim intbyte2Replace As Integer   'Number of bytes Shex Bytes 
        Dim shexLeftPart As String
        Dim shexRightPart As String

        intBytesData = Len(shexData)
        intbyte2Replace = Len(shexBytes)
        ' Both lengths are counted in hex characters, so an odd count means a broken byte.
        If Not (intbyte2Replace Mod 2 = 0) Or Not (intBytesData Mod 2 = 0) Then
            ReplaceBytesInshexString = ""
            AppErrMSG("Replace Bytes in String Error")
            Exit Function
        Else
            shexLeftPart = Left(shexData, 2 * intWeight)
            ' For example, data "AABBCCDD" with "11" at offset 1 gives left "AA" and right
            ' Right(data, 8 - 2 - 2) = "CCDD", so the result is "AA11CCDD".
            shexRightPart = Right(shexData, intBytesData - intbyte2Replace - 2 * intWeight)
            ReplaceBytesInshexString = shexLeftPart & shexBytes & shexRightPart
            Exit Function
        End If
    End Function
    ''' <summary>
    ''' Passes only if the reply is exactly twice intResponseByteLen hex characters long and, when
    ''' booCheckStatusByte is set, its first byte is 00. Every device method in this class relies on
    ''' it before decoding.
    ''' </summary>
    Private Function CheckResponse(intResponseByteLen As Integer, strResponse As String, booCheckStatusByte As Boolean) As Boolean
        'CHECK THAT DEVICE RESPONSE IS THE EXPECTED SIZE AND STATUS INDICATES SUCCESS

        Const OK As Boolean = True
        Dim intReturnCode As Integer

        ' For example, an expected 33-byte reply must be 66 characters, and an empty reply always
        ' fails here.
        If Len(strResponse) <> 2 * intResponseByteLen Then
            'WRONG RESPONSE LENGTH - DEVICE DID NOT EXECUTE COMMAND
            ReportError("Wrong Number of Arguments in the Response")
            Exit Function
        End If

        ' OK is the constant True, so this Select chooses between skipping the status test and
        ' reading byte 0; for example, "03" fails with return code 3.
        Select Case booCheckStatusByte
            Case False
                intReturnCode = 0
            Case OK
                intReturnCode = Int("&H" & Left(strResponse, 2))
        End Select

        'VERIFY CONCURRENT BYTE AMONG SIZE AND CHECKSTATUS CODE
        If intReturnCode <> 0 Then
            'DEVICE REPORTED AN ERROR 
            ReportLine("Error! Return Code = " & intReturnCode)
            Exit Function
        End If
        'EXIT OK - NO ERRORS
        CheckResponse = True
    End Function
    ''' <summary>
    ''' Sends a one-byte mode with command 88, the code UpLoadTable and ReadTableVersion also use.
    ''' It allows only 3 retries spaced 500 ms apart.
    ''' </summary>
    Function ResetENC(intMode As Integer) As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams

        ReportAction("Reset ENC")
        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = 500
        DeviceParam.intReadRetries = 3
        DeviceParam.lonReadRetryDelay = 500
        DeviceParam.lonIntercommandDelay = 50
        strRequest = FormatRegister(Hex(intMode), "Hex", 1)

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("88", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        Return True

    End Function
    ''' <summary>
    ''' Command 8B with no payload waits 2000 ms and then allows 6 read retries for a one-byte
    ''' status.
    ''' </summary>
    Function ProgEDID() As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ReportAction("Program EDID")
        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = 2000
        DeviceParam.intReadRetries = 6
        DeviceParam.lonReadRetryDelay = 1000
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("8B", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        Return True

    End Function
    ''' <summary>
    ''' Command 8C waits 28 seconds before the first read and then allows 8 retries spaced 1000 ms
    ''' apart.
    ''' </summary>
    Function ProgENC() As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ReportAction("Program ENC")
        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = 28000
        DeviceParam.intReadRetries = 8
        DeviceParam.lonReadRetryDelay = 1000
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("8C", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        Return True
    End Function
    ''' <summary>
    ''' Reads one byte with command 90 and no status test, returning it through intActivity.
    ''' </summary>
    Function GetENCActivity(ByRef intActivity As Integer) As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ReportAction("Read ENC Activity")

        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = 5000
        DeviceParam.intReadRetries = 4
        DeviceParam.lonReadRetryDelay = 500
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("90", strRequest, strResponse, DeviceParam)) Then Exit Function

        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, False) Then Exit Function
        ' A reply that is not valid hex still returns True, but with intActivity set to -1, so
        ' callers must check that value.
        If CheckNumericString(strResponse, "Hex", True) Then
            intActivity = "&H" & strResponse
        Else
            intActivity = -1
        End If

        'EXIT OK
        GetENCActivity = True

    End Function
    ''' <summary>
    ''' Sends a one-byte mode with command 89, using the same timing as ResetENC.
    ''' </summary>
    Function ResetHost(intMode As Integer) As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ReportAction("Reset Host")
        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = 500
        DeviceParam.intReadRetries = 3
        DeviceParam.lonReadRetryDelay = 500
        DeviceParam.lonIntercommandDelay = 50
        strRequest = FormatRegister(Hex(intMode), "Hex", 1)

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("89", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        Return True

    End Function
    ''' <summary>
    ''' Command 8A waits 5000 ms and then allows 10 read retries spaced 2000 ms apart for a one-byte
    ''' status.
    ''' </summary>
    Function ProgFactory() As Boolean
        Dim strRequest As String = ""       'Require commands string to the device
        Dim strResponse As String = ""      'Response from device to be returned
        Dim DeviceParam As DeviceCommParams
        ReportAction("Program Factory Defaults")
        'Assign Device Parameters
        DeviceParam.strTransactionType = "WR"
        DeviceParam.intTransactionRetries = 1
        DeviceParam.lonTransactionRetryDelay = 2000
        DeviceParam.lonW2RDelay = 5000
        DeviceParam.intReadRetries = 10
        DeviceParam.lonReadRetryDelay = 2000
        DeviceParam.lonIntercommandDelay = 50

        'SEND COMMAND TO DEVICE
        If Not (DeviceTransaction("8A", strRequest, strResponse, DeviceParam)) Then Exit Function
        'VERIFY RESPONSE LENGTH AND STATUS CODE>
        If Not CheckResponse(1, strResponse, True) Then Exit Function
        Return True


    End Function


End Class
