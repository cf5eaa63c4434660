''' <summary>
''' Shared helper routines for the GUI: timer-based waits that keep the message loop running,
''' conversions between hex, binary, character-code and text strings, validation of typed numbers,
''' and reporting to the log window. Module-level state ties several of them together. TD and TDFlag
''' are shared by both delay functions, which work only after AuxMain has attached the Tick handler.
''' LastPath carries the last chosen file across open dialogs, and the two adapter flags gate
''' CheckAdapter. Padding goes through FormatRegister and FormatHexInBytes, and every report helper
''' funnels into ReportLine.
''' </summary>
Module AuxModule
    ''' <summary>
    ''' Set True by DelayEvent when the timer fires; the delay loops spin until it turns True.
    ''' </summary>
    Private TDFlag As Boolean
    ''' <summary>
    ''' One timer shared by InsertDelay and PlaceDelayHidden, so their waits must not overlap; its
    ''' Tick handler is attached only in AuxMain.
    ''' </summary>
    Private TD As New Timer
    ''' <summary>
    ''' Full path of the last file picked in GetFile2Open, reused as the dialog's starting location;
    ''' a cancelled dialog resets it to empty.
    ''' </summary>
    Private LastPath As String
    Public Declare Function timeGetTime Lib "winmm.dll" () As Long

    Public UARTDriver As UARTClass
    Public strQuery As String
    Public strResponse As String
    Public Tmsec As Long
    Public booCancelAction As Boolean
    Public strActiveBlock As String = ""
    Public strAdapterName As String = ""
    Public strComPortName As String = ""

    ''' <summary>
    ''' CheckAdapter passes only when this flag and booCommAdapterIsConfigured are both True.
    ''' </summary>
    Public booCommAdapterClassIsOpen As Boolean = False
    Public booCommAdapterIsConfigured As Boolean = False
    Public Structure DVBLOCKCommParams
        Public DVBLOCKResponseDelaySerial As Integer
        Public DVBLOCKResponseLoopDelaySerial As Integer
    End Structure
    Public DVCommParam As DVBLOCKCommParams

    ''' <summary>
    ''' Fills the shared DVCommParam with fixed values: 200 for the response delay and 500 for the
    ''' loop delay.
    ''' </summary>
    Public Sub ApplyDVBlockComSettings()
        DVCommParam.DVBLOCKResponseDelaySerial = 200
        DVCommParam.DVBLOCKResponseLoopDelaySerial = 500
    End Sub
    ''' <summary>
    ''' Must run once before any delay call: it stops the timer, clears the flag and attaches
    ''' DelayEvent, without which TDFlag never turns True.
    ''' </summary>
    Public Sub AuxMain()
        TD.Enabled = False
        TDFlag = False
        AddHandler TD.Tick, AddressOf DelayEvent
    End Sub
    ''' <summary>
    ''' Fires once per delay: disabling the timer first keeps it from ticking again, and setting
    ''' TDFlag releases the waiting loop.
    ''' </summary>
    Private Sub DelayEvent(ByVal myObject As Object, ByVal myEventArgs As System.EventArgs)
        TD.Enabled = False
        TDFlag = True
    End Sub
    ''' <summary>
    ''' Waits lonmSEC milliseconds without freezing the UI by pumping messages with DoEvents until
    ''' the tick sets TDFlag, so other event handlers can run during the wait. Zero returns at once;
    ''' any other value must fit an Integer and be a valid timer interval. The result is always
    ''' True.
    ''' </summary>
    Public Function InsertDelay(ByVal lonmSEC As Long) As Boolean
        If lonmSEC = 0 Then
            InsertDelay = True
        Else
            ' The flag is cleared before the timer is enabled so a tick from an earlier wait
            ' cannot end this one early.
            TDFlag = False
            TD.Interval = CInt(lonmSEC)
            TD.Enabled = True
            While (Not TDFlag)
                Application.DoEvents()
            End While
            InsertDelay = True
            Debug.Print("Delay " & lonmSEC & " msec")
        End If
    End Function
    ''' <summary>
    ''' Same wait as InsertDelay, using the same timer and flag.
    ''' </summary>
    Public Function PlaceDelayHidden(ByVal lonmSEC As Long) As Boolean
        If lonmSEC = 0 Then
            PlaceDelayHidden = True
        Else
            TDFlag = False
            TD.Interval = CInt(lonmSEC)
            TD.Enabled = True
            While (Not TDFlag)
                Application.DoEvents()
            End While
            PlaceDelayHidden = True
            Debug.Print("Delay " & lonmSEC & " msec")
        End If
    End Function
    ''' <summary>
    ''' Reverses byte order two hex digits at a time, padding odd lengths with a leading "0":
    ''' "12345" becomes "012345", then 01, 23 and 45 are each prepended in turn to give "452301".
    ''' Empty input returns "".
    ''' </summary>
    Public Function ChangeEndian(ByVal Data As String) As String
        Dim strAuxData1 As String
        Dim strAuxData2 As String
        Dim k As Long
        Dim i As Long
        strAuxData2 = ""
        strAuxData1 = Data
        If Len(strAuxData1) Mod 2 <> 0 Then strAuxData1 = "0" & strAuxData1
        k = Len(strAuxData1)
        For i = 1 To k / 2
            strAuxData2 = Mid$(strAuxData1, (2 * i) - 1, 2) & strAuxData2
        Next
        ChangeEndian = strAuxData2
    End Function
    ''' <summary>
    ''' Left-pads RegData with zeros to the width of RegLenInBytes bytes, 8 digits per byte for
    ''' binary and 2 for hex; "1F" as a 2-byte hex register gets two zeros and becomes "001F".
    ''' </summary>
    Public Function FormatRegister(ByVal RegData As String, ByVal BaseN As String, ByVal RegLenInBytes As Short) As String
        Dim FormatBitWeight As Short
        Dim PaddingZero As Short
        Select Case BaseN
            Case "Bin", "bin", "BIN"
                FormatBitWeight = 8
            Case "Hex", "hex", "HEX"
                FormatBitWeight = 2
            Case Else
                MsgBox("Internal Error on Format Register")
        End Select

        PaddingZero = RegLenInBytes * FormatBitWeight - Len(RegData)
        ' Input that is too long is cut from the left after an information box: "12345" as a
        ' 2-byte hex register keeps the rightmost four digits, "2345".
        If PaddingZero < 0 Then
            MsgBox("The lenght of the provided Data: " & RegData & " is bigger than the lenght of the target register." & vbCr & "Data Bytes have been left trimmed.", MsgBoxStyle.Information)
            FormatRegister = Microsoft.VisualBasic.Right(RegData, CShort(RegLenInBytes * FormatBitWeight))
        ElseIf PaddingZero = 0 Then
            FormatRegister = RegData
        Else
            FormatRegister = New String("0", PaddingZero) & RegData
        End If
    End Function
    ''' <summary>
    ''' Returns True only when every character of strData is in the set chosen by strModeN. Empty
    ''' text returns False without a message, and an unknown mode gives an empty set, so any
    ''' non-empty text fails. MsgEN decides whether the user sees an error box.
    ''' </summary>
    Public Function CheckNumericString(ByVal strData As String, ByRef strModeN As String, ByRef MsgEN As Boolean) As Boolean
        Dim NumStr As String
        Dim intCharPosition As Short
        Dim tmpIA As String
        Dim StringLen As Long

        CheckNumericString = False
        Select Case strModeN
            Case "Bin", "bin", "BIN"
                NumStr = "01"
            Case "Hex", "hex", "HEX"
                NumStr = "0123456789ABCDEFabcdef"
            Case "Int", "int", "INT"
                NumStr = "+-01234567890"
            Case "IntNoSign"
                NumStr = "0123456789"
            Case "Dec", "dec", "DEC"
                NumStr = "-01234567890.,"
            Case "DecNoSign"
                NumStr = "01234567890.,"
            Case Else
                NumStr = ""
        End Select

        StringLen = Len(strData)
        If StringLen = 0 Then Exit Function
        For intCharPosition = 1 To StringLen
            tmpIA = Mid(strData, intCharPosition, 1)
            ' In the exact modes "Int" and "Dec", a sign ("+" or "-") is only accepted in the
            ' first position.
            If InStr(1, NumStr, tmpIA) = 0 Or ((strModeN = "Int" Or strModeN = "Dec") And (InStr(1, "+-", tmpIA) > 0 And intCharPosition > 1)) Then
                CheckNumericString = False
                If MsgEN Then UserErrMSG("Invalid Entry")
                Exit Function
            End If
        Next intCharPosition
        CheckNumericString = True
    End Function
    ''' <summary>
    ''' Validates the text box in place: an empty box is set to "0" and accepted, and other text is
    ''' upper-cased before checking against the mode's character set.
    ''' </summary>
    Public Function CheckNumericControl(ByRef NC As TextBox, ByRef strModeN As String, ByRef MsgEN As Boolean) As Boolean
        Dim NumStr As String
        Dim intCharPosition As Short
        Dim tmpIA As String
        Dim StrLen As Long
        Dim CC As Short

        If NC.Text = "" Then
            NC.Text = 0
            CheckNumericControl = True
            Exit Function
        End If
        ' Saving and restoring SelectionStart keeps the caret where the user was typing, because
        ' reassigning Text would move it.
        CC = CShort(NC.SelectionStart)
        NC.Text = UCase(NC.Text)
        NC.SelectionStart = CC
        Select Case strModeN
            Case "Bin"
                NumStr = "01"
            Case "Int", "Dec"
                ' A lone "-" is refused without a message so the user can go on typing a negative
                ' number.
                If NC.Text = "-" Then
                    CheckNumericControl = False
                    Exit Function
                Else
                    ' In "Dec" a decimal point is allowed when the whole text is a number.
                    NumStr = "-01234567890" & IIf(strModeN = "Dec" And IsNumeric(NC.Text), ".", "")
                End If
            Case "IntNoSign"
                NumStr = "0123456789"
            Case "Hex"
                NumStr = "0123456789ABCDEF"
            Case Else
                NumStr = ""
        End Select

        StrLen = Len(NC.Text)
        For intCharPosition = 1 To StrLen
            tmpIA = Mid(NC.Text, intCharPosition, 1)
            ' In "Int" and "Dec" the first character of NumStr is "-", so InStr returning 1 at any
            ' later position rejects a minus inside the number, as in "12-3".
            If InStr(1, NumStr, tmpIA) = 0 Or ((strModeN = "Int" Or strModeN = "Dec") And (InStr(1, NumStr, tmpIA) = 1 And intCharPosition > 1)) Then
                CheckNumericControl = False
                If MsgEN Then UserErrMSG("Invalid Entry")
                Exit Function
            End If
        Next intCharPosition
        ' A valid decimal is rewritten as the text of its Double value.
        If strModeN = "Dec" Then NC.Text = CDbl(NC.Text)
        CheckNumericControl = True
    End Function
    ''' <summary>
    ''' En True paints the text red (OLE colour &amp;HFF, low byte red) and sets Tag to "Changed";
    ''' False restores black and clears Tag.
    ''' </summary>
    Public Sub ControlChanged(ByRef FC As Control, ByRef En As Boolean)
        FC.ForeColor = ColorTranslator.FromOle(CInt(IIf(En, &HFF, 0)))
        FC.Tag = IIf(En, "Changed", "")
    End Sub
    ''' <summary>
    ''' Odd-length hex gets one leading "0" and is upper-cased, so "abc" becomes "0ABC"; the halving
    ''' test on a Single detects the odd length. Empty input returns "".
    ''' </summary>
    Public Function FormatHexInBytes(ByVal HexValue As String) As String
        Dim CC As Long
        Dim tmpResult As Single
        CC = Len(HexValue)
        If CC = 0 Then
            FormatHexInBytes = ""
            Exit Function
        End If
        tmpResult = CC / 2
        If tmpResult > Int(tmpResult) Then HexValue = "0" & HexValue
        FormatHexInBytes = UCase(HexValue)
    End Function
    ''' <summary>
    ''' Returns byte ByteWeight counted from the right, 0 being the last: "1234" with weight 0 gives
    ''' "34", weight 1 gives "12", and weight 2 gives "" because six digits would be needed.
    ''' </summary>
    Public Function PickByteFromHex(ByVal HexValue As String, ByVal ByteWeight As Short) As String
        Dim BinDataLenght As Long
        Dim tmpHVal As String
        tmpHVal = FormatHexInBytes(HexValue)
        BinDataLenght = Len(tmpHVal)
        If BinDataLenght = 0 Or BinDataLenght < (ByteWeight + 1) * 2 Then
            PickByteFromHex = ""
        Else
            PickByteFromHex = Mid(tmpHVal, BinDataLenght - ((2 * ByteWeight) + 1), 2)
        End If
    End Function
    ''' <summary>
    ''' Tests one bit by masking the parsed value: "80" with bit 7 gives 1, with bit 0 gives 0.
    ''' </summary>
    Public Function PickBitFromHex(ByVal strValue As String, ByVal intBitWeight As Integer) As Integer
        Dim decBitValue As Double

        decBitValue = Val("&H" & strValue)
        PickBitFromHex = CInt(IIf((decBitValue And 1 << (intBitWeight)) = 0, 0, 1))
    End Function
    ''' <summary>
    ''' Sets (intBitValue non-zero) or clears (zero) one bit by rewriting only the hex digit that
    ''' holds it, copying the other digits unchanged. For "1234" and bit 5, the digit is second from
    ''' the right (position 3, "3"), the bit inside it is 5 Mod 4 = 1, and clearing gives 3 And Not
    ''' 2 = 1, so the result is "1214".
    ''' </summary>
    Public Function ChangeBitInHex(ByVal strValue As String, ByVal intBitWeight As Integer, ByVal intBitValue As Integer) As String
        Dim strDigit As String
        Dim bytOriginalLocationData As Byte
        Dim strLeftStringValue As String
        Dim strRightStringValue As String
        Dim intStringLen As Long
        Dim intStringLenInBits As Long
        Dim intDigitt As Integer
        Dim intDigitLen As Integer

        intStringLen = Len(strValue)
        intStringLenInBits = intStringLen * 4
        intDigitLen = CInt(Fix(intBitWeight / 4 + 1))
        intDigitt = intStringLen - intDigitLen + 1
        intBitWeight = intBitWeight Mod 4
        bytOriginalLocationData = CType("&H" & Mid(strValue, intDigitt, 1), Byte)

        strLeftStringValue = Left(strValue, intDigitt - 1)
        strRightStringValue = Microsoft.VisualBasic.Right(strValue, intDigitLen - 1)

        Select Case intBitValue
            Case 0
                strDigit = Hex(bytOriginalLocationData And Not (1 << (intBitWeight)))
            Case Else
                strDigit = Hex(bytOriginalLocationData Or (1 << (intBitWeight)))
        End Select

        ChangeBitInHex = strLeftStringValue & strDigit & strRightStringValue

    End Function
    ''' <summary>
    ''' Turns each character into its two-digit character code in hex, so "AB" becomes "4142";
    ''' ChangeSHEXtoHex reverses it.
    ''' </summary>
    Public Function ChangeHEXtoSHEX(ByVal hexString As String) As String
        Dim tmpLen As Long
        Dim m As Long
        ChangeHEXtoSHEX = ""
        tmpLen = Len(hexString)
        For m = 1 To tmpLen
            ChangeHEXtoSHEX = ChangeHEXtoSHEX & FormatHexInBytes(Hex(Asc(Mid(hexString, m, 1))))
        Next
    End Function
    ''' <summary>
    ''' Reads two hex digits at a time and appends the matching character, so "4142" gives "AB";
    ''' each code is also written to debug output.
    ''' </summary>
    Public Function ChangeSHEXtoHex(ByVal shexString As String) As String
        Dim i As Long
        Dim tmpIADecVal As Integer
        Dim k As Long
        ChangeSHEXtoHex = ""
        k = Len(shexString)
        For i = 1 To k Step 2
            tmpIADecVal = CInt("&H" & Mid(shexString, i, 2))
            ChangeSHEXtoHex = ChangeSHEXtoHex & Chr(tmpIADecVal)
            Debug.Print(CStr(tmpIADecVal))
        Next
    End Function
    ''' <summary>
    ''' Format -1 appends each code in hex without padding, so codes below &amp;H10 give one digit;
    ''' 0 appends decimal codes ("AB" gives "6566"); 100 appends hex plus "00" ("A" gives "4100").
    ''' Other formats yield "".
    ''' </summary>
    Public Function ChangeStringToASCII(ByVal strString As String, ByVal intFormat As Integer) As String
        Dim i As Long
        Dim FC As String
        ChangeStringToASCII = ""
        Dim StringLen As Long
        StringLen = Len(strString)
        If StringLen > 0 Then
            For i = 1 To StringLen
                FC = Mid(strString, i, 1)
                Select Case intFormat
                    Case -1
                        ChangeStringToASCII = ChangeStringToASCII & Hex$(Asc(FC))
                    Case 0
                        ChangeStringToASCII = ChangeStringToASCII & Asc(FC).ToString
                    Case 100
                        ChangeStringToASCII = ChangeStringToASCII & Hex$(Asc(FC)) & "00"
                End Select
            Next i
        Else
            ChangeStringToASCII = ""
        End If
    End Function
    ''' <summary>
    ''' Reverse of ChangeStringToASCII for the same format codes: -1 reads two hex digits per
    ''' character, 0 reads two decimal digits, and 100 reads two hex digits then skips the following
    ''' "00" pair.
    ''' </summary>
    Public Function ChangeASCII2String(ByVal strASCII As String, ByVal intFormat As Integer) As String
        Dim StrLen As Long
        Dim AN As String
        Dim i As Long
        Dim intIncrement As Integer
        Dim strHexMark As String

        ChangeASCII2String = ""
        Select Case intFormat
            Case -1
                intIncrement = 2
                strHexMark = "&H"
            Case 0
                intIncrement = 2
                strHexMark = ""
            Case 100
                intIncrement = 4
                strHexMark = "&H"
            Case Else
                AppErrMSG("Wrong ChangeASCII2String Call")
                ChangeASCII2String = ""
                Exit Function
        End Select

        StrLen = Len(strASCII)
        If StrLen = 0 Then
            ChangeASCII2String = ""
            Exit Function
        End If
        For i = 1 To StrLen Step intIncrement
            AN = Mid(strASCII, i, 2)
            ' Only printable codes &H20 to &H7E become characters; others are dropped, so "410A42"
            ' with format -1 gives "AB".
            If CInt(strHexMark & AN) >= &H20 And CInt(strHexMark & AN) <= &H7E Then
                ChangeASCII2String = ChangeASCII2String & Chr(CInt(strHexMark & AN))
            End If
        Next
    End Function
    ''' <summary>
    ''' Rewrites a text file line by line into a second file, overwriting it. Only lines longer than
    ''' 19 characters without "SaD1" are kept. For each one, the text before "STOP" is split into
    ''' 5-character fields, and the 3rd and 4th characters of each are written space-separated,
    ''' followed by "S". Both files are closed in Finally even if a read fails, and True is returned
    ''' after the completion box.
    ''' </summary>
    Public Function ChangeFileFormat(ByVal strCalibreFileName As String, ByVal strDVGUIFileName As String) As Boolean
        Dim strRecord As IO.StreamReader
        Dim strNewRecord As IO.StreamWriter
        Dim strFrame As String
        Dim strAuxFrame As String
        Dim intStart As Long
        Dim Len_Frame As Long
        Dim ii As Long
        Dim strNewLine As String
        Dim strReverseData As String

        strRecord = My.Computer.FileSystem.OpenTextFileReader(strCalibreFileName)
        strNewRecord = My.Computer.FileSystem.OpenTextFileWriter(strDVGUIFileName, False)
        Try
        Do Until strRecord.EndOfStream
            strFrame = strRecord.ReadLine
            Len_Frame = Len(strFrame)
            If Len_Frame > 19 And InStr(strFrame, "SaD1") = 0 Then
                intStart = InStr(strFrame, "STOP")
                strAuxFrame = Left(strFrame, intStart - 1)
                Len_Frame = Len(strAuxFrame)
                strNewLine = ""
                ' Example: "00A0 0011 " before "STOP" gives fields "00A0 " and "0011 ", so the
                ' line becomes "A0 11 S" and, after the first byte is halved, "50 11 S".
                For ii = 1 To Len_Frame / 5
                    strNewLine = strNewLine & Mid(strAuxFrame, (ii - 1) * 5 + 3, 2) & " "
                Next
                strNewLine = strNewLine & "S"
                strReverseData = "&H" & Left(strNewLine, 2)
                ' The first byte is halved to two digits, so "A0" becomes "50" and "11" becomes "08".
                strReverseData = Right("0" & Hex(CInt(strReverseData) \ 2), 2)
                strNewLine = Mid(strNewLine, 3)
                strNewLine = strReverseData & strNewLine
                strNewRecord.WriteLine(strNewLine)
            End If
        Loop
        Finally
        strRecord.Close()
        strNewRecord.Close()
        End Try
        MsgBox("Change Format Completed")
        ChangeFileFormat = True
    End Function
    ''' <summary>
    ''' Reads two hex digits as a signed byte: bit 7 set means negative, and inverting the bits then
    ''' adding one gives the magnitude, so "FF" gives -1, "80" gives -128 and "7F" gives 127.
    ''' </summary>
    Public Function TwoComplByteToDec(ByVal strTwoComplByte As String) As Integer
        Dim Data As Byte
        Dim B0ModeData As Byte
        Data = Val("&H" & strTwoComplByte)
        B0ModeData = PickBitFromHex(strTwoComplByte, 7)
        If B0ModeData Then
            Data = Data Xor Byte.MaxValue

            TwoComplByteToDec = (-1 * (Data + 1))
        Else
            TwoComplByteToDec = CInt(Data)
        End If
    End Function
    ''' <summary>
    ''' Applies no sign step of its own; the result is whatever Val yields for the "&amp;H" literal,
    ''' converted to Integer.
    ''' </summary>
    Public Function TwoComplWord2Dec(ByVal strTwoComplByte As String) As Integer
        Dim Data As Integer
        Data = Val("&H" & strTwoComplByte)
        TwoComplWord2Dec = CInt(Data)
    End Function
    ''' <summary>
    ''' Builds a four-digit two's complement word. Multiplication binds tighter than Xor, so a
    ''' negative value is negated, inverted within 16 bits and incremented: -1 gives 1 Xor
    ''' &amp;HFFFF = &amp;HFFFE, plus one &amp;HFFFF, shown as "FFFF". 26 gives "001A".
    ''' </summary>
    Public Function TwoComplDec2Word(ByVal intDec As Integer) As String
        Dim DecData As Integer
        If intDec < 0 Then
            DecData = -1 * intDec Xor &HFFFF
            DecData += 1
        Else
            DecData = intDec
        End If
        TwoComplDec2Word = FormatRegister(Hex(DecData), "Hex", 2)
    End Function
    ''' <summary>
    ''' Looks up a value from fixed lists for channels 5 to 12 and 21 to 69; other channels,
    ''' including 13 to 20, return 0. Each entry is five characters plus one separator, so channel 7
    ''' reads from position (7 - 5) * 6 + 1 = 13 and returns 191.5.
    ''' </summary>
    Public Function Channel2Frequency(ByVal intChannel As Integer) As Double
        Dim strChannelList As String
        Dim intOffset As Integer

        If intChannel >= 5 And intChannel <= 12 Then
            strChannelList = "177.5 184.5 191.5 198.5 205.5 212.5 219.5 226.5"
            intOffset = 5
        ElseIf intChannel >= 21 And intChannel <= 69 Then
            strChannelList = "474.0 482.0 490.0 498.0 506.0 514.0 522.0 530.0 538.0 546.0 554.0 562.0 570.0 578.0 586.0 594.0 602.0 610.0 618.0 626.0 634.0 642.0 650.0 658.0 666.0 674.0 682.0 690.0 698.0	706.0 714.0 722.0 730.0 738.0 746.0 754.0 762.0 770.0 778.0 786.0 794.0 802.0 810.0 818.0 826.0 834.0 842.0 850.0 858.0"
            intOffset = 21
        Else
            Channel2Frequency = 0
            Exit Function
        End If

        Channel2Frequency = Val(Mid(strChannelList, ((intChannel - intOffset) * 6) + 1, 5))
    End Function
    ''' <summary>
    ''' Shows a single-file open dialog that starts at the last chosen path and accepts only
    ''' existing files; cancelling returns "" and also clears LastPath.
    ''' </summary>
    Public Function GetFile2Open(ByVal strFilter As String) As String
        Dim [OF] As New OpenFileDialog

        If LastPath <> "" Then
            [OF].InitialDirectory = LastPath
        End If

        [OF].CheckPathExists = True
        [OF].CheckFileExists = True

        [OF].Filter = strFilter
        [OF].Multiselect = False
        [OF].AddExtension = True
        [OF].ValidateNames = True

        [OF].ShowDialog()
        LastPath = [OF].FileName
        GetFile2Open = [OF].FileName
    End Function

#Region "Report Routines"
    '
    ' This routine print a formated string containing the name of
    ' the command executed in the center of the Log trace, to ease
    ' the reading
    '
    Public Sub ReportActionHeader(ByVal Action As String)
        ReportLine("")
        ReportLine(">>> " & Action & " <<<")
        ReportLine("")
    End Sub

    '
    ' This routine print a formated string used to identify each task
    ' perfromed inside a command
    '
    Public Sub ReportAction(ByVal strAction As String)
        ' Empty actions add nothing to the log.
        If strAction = "" Then Exit Sub
        ReportLine("")
        ReportLine("--- " & strAction & " ---")
    End Sub

    '
    ' This routine print a commentary text
    '
    Public Sub ReportNotes(ByVal strText As String)
        If strText = "" Then Exit Sub
        ReportLine("(" & strText & ")")
    End Sub

    '
    ' This routine report an error with a special coding to
    ' easy the recognition of the error
    '
    Public Sub ReportError(ByVal strErrorMessage As String)
        ReportLine("")
        ReportLine("!!! " & strErrorMessage & " !!!")
        ReportLine("")
    End Sub

    '
    ' This routine is used to report a text in a strandard way.
    '
    Public Sub ReportLine(ByVal strLineText As String)
        ' Every report helper ends here: the text goes to debug output and onto the log form's
        ' box, then the caret moves to the end and is scrolled into view so the newest line stays
        ' visible.
        Debug.Print(strLineText)
        LogForm.txtLogBox.Text &= strLineText & vbCrLf
        LogForm.txtLogBox.SelectionStart = LogForm.txtLogBox.Text.Length
        LogForm.txtLogBox.ScrollToCaret()

    End Sub
#End Region
    Public Sub UserErrMSG(ByVal ErrMessage As String)
        MsgBox(ErrMessage, MsgBoxStyle.Critical, "Invalid Parameter Entry")
    End Sub
    Public Sub AppErrMSG(ByRef ErrorText As String)
        MsgBox(ErrorText, MsgBoxStyle.Critical, "Error Report")
    End Sub
    ''' <summary>
    ''' Returns True only when the port class is open and configured; otherwise it asks the user to
    ''' enter a communication port and returns False.
    ''' </summary>
    Public Function CheckAdapter() As Boolean
        CheckAdapter = booCommAdapterClassIsOpen And booCommAdapterIsConfigured
        If Not CheckAdapter Then
            AppErrMSG("Please enter communication port first.")
        End If
    End Function
    Public Function ChangeIPtoHex(ByVal strIPAddress) As String
        Dim strIPAdHex As String
        Dim tmpSL As String
        Dim intPeriod As Integer
        Dim tmplen As Integer
        Dim i As Integer
        ChangeIPtoHex = ""
        strIPAdHex = ""
        strIPAddress &= "."
        For i = 0 To 3
            tmplen = Len(strIPAddress)
            intPeriod = InStr(strIPAddress, ".")
            ' Each part needs one to three characters before its period; an empty or longer part
            ' shows an error and returns "". Text after the fourth part is ignored.
            If intPeriod > 1 And intPeriod <= 4 Then
                tmpSL = Microsoft.VisualBasic.Left(strIPAddress, intPeriod - 1)
                strIPAddress = Microsoft.VisualBasic.Right(strIPAddress, tmplen - intPeriod)
                strIPAdHex &= FormatRegister(Hex(Int(tmpSL)), "Hex", 1)
            Else
                AppErrMSG("Invalid IP Address format " & strIPAddress)
                Exit Function
            End If
        Next
        ChangeIPtoHex = strIPAdHex
    End Function
End Module
