''' <summary>
''' Runs hex-text command and response exchanges with a serial device. DeviceTransaction checks the
''' transaction type and, inside a retry loop, calls DeviceWrite, DeviceRead or both. DeviceWrite
''' frames the command with ComposeCOMMPacket and sends it through UARTDriver. DeviceRead keeps
''' reading and passes the growing text to AnalyseResponse until a whole "02", length, command,
''' payload, "03" frame arrives. Every wait goes through InsertDelay, using values from one
''' DeviceCommParams.
''' </summary>
Public Class DVBLOCKClass
    Private MyNumber As New AnyNumBase()
    ''' <summary>
    ''' Timing and retry settings for one transaction; each delay is passed to InsertDelay and
    ''' logged as milliseconds.
    ''' </summary>
    Public Structure DeviceCommParams
        ''' <summary>
        ''' "W" only writes and "R" only reads. "WR" writes, waits lonW2RDelay, then reads. Any
        ''' other value makes DeviceTransaction fail at once.
        ''' </summary>
        Public strTransactionType As String
        Public lonW2RDelay As Long
        ''' <summary>
        ''' Number of ReadUART polls per read; it also multiplies lonReadRetryDelay for the long
        ''' wait after a malformed response.
        ''' </summary>
        Public intReadRetries As Integer
        Public lonReadRetryDelay As Long
        Public intTransactionRetries As Integer
        Public lonTransactionRetryDelay As Long
        Public lonIntercommandDelay As Long
    End Structure
    ''' <summary>
    ''' Returns True as soon as one attempt succeeds, then waits the intercommand delay. If
    ''' intTransactionRetries is zero or less, the loop never runs and the result is False. Only the
    ''' read types fill shexDataIn.
    ''' </summary>
    Public Function DeviceTransaction(ByVal shexCMD As String, ByVal shexDataOut As String, ByRef shexDataIn As String, ByVal DCP As DeviceCommParams) As Boolean
        Dim intT As Integer
        Dim rc As Boolean
        Select Case DCP.strTransactionType
            Case "W", "WR", "R"
            Case Else
                ReportError("Transaction Type " & DCP.strTransactionType & " is not supported.")
                Return False
        End Select
        For intT = 1 To DCP.intTransactionRetries
            ' Every retry after the first waits the transaction retry delay.
            If intT > 1 Then
                ReportLine("Inserting Transaction Retry Delay = " & DCP.lonTransactionRetryDelay & "msec")
                InsertDelay(DCP.lonTransactionRetryDelay)
            End If
            If DCP.strTransactionType = "W" Or DCP.strTransactionType = "WR" Then
                If Not DeviceWrite(shexCMD, shexDataOut) Then
                    rc = False
                    ' A failed write skips the write-to-read delay and the read, and goes straight
                    ' to the next attempt.
                    Continue For
                Else
                    rc = True
                End If
            End If
            If DCP.strTransactionType = "WR" Then
                ReportLine("Inserting Delay " & DCP.lonW2RDelay & "msec")
                InsertDelay(DCP.lonW2RDelay)
            End If

            If DCP.strTransactionType = "R" Or DCP.strTransactionType = "WR" Then
                If Not DeviceRead(shexCMD, shexDataIn, DCP) Then
                    rc = False
                Else
                    rc = True
                End If
            End If
            ' For "WR", rc ends up holding the read result. So a good write followed by a failed
            ' read repeats the whole attempt, write included.
            If rc Then Exit For
        Next

        If rc Then
            ReportLine("Inserting InterCommand Delay = " & DCP.lonIntercommandDelay & "msec")
            InsertDelay(DCP.lonIntercommandDelay)
        Else

        End If
        Return rc
    End Function
    ''' <summary>
    ''' Returns False if the command cannot be framed, the flush fails or the write fails; the UART
    ''' is flushed before every send.
    ''' </summary>
    Public Function DeviceWrite(ByVal shexCMD As String, ByVal shexDataOut As String) As Boolean
        Dim shexOutPacket As String = ""
        Dim rc As Boolean
        If Not ComposeCOMMPacket(shexCMD, shexDataOut, shexOutPacket) Then
            GoTo EXIT_RC
        End If
        If Not UARTDriver.FlushUart() Then
            GoTo EXIT_RC
        End If
        ReportLine("Command sent via Port " & strComPortName & ": " & shexOutPacket)
        If Not UARTDriver.WriteUART(shexOutPacket, "") Then
            GoTo EXIT_RC
        End If
        rc = True
EXIT_RC:
        DeviceWrite = rc
    End Function
    ''' <summary>
    ''' Text from each ReadUART call is appended, so a frame split across several reads is judged as
    ''' a whole. Only statuses 4 and 5 (incomplete) lead to another poll.
    ''' </summary>
    Public Function DeviceRead(ByVal shexCMD As String, ByRef shexDataIn As String, ByVal DCP As DeviceCommParams) As Boolean
        Dim shexRespStream As String = ""
        Dim intT As Integer
        Dim rc As Boolean
        Dim shexTemp As String
        Dim intResponseStatus As Integer
        Dim lonRespDataLen As Long
        Dim bolPacketOK As Boolean
        For intT = 1 To DCP.intReadRetries
            shexTemp = ""
            If Not UARTDriver.ReadUART(shexTemp, "") Then
                GoTo EXIT_RC
            End If
            shexRespStream = shexRespStream & shexTemp
            intResponseStatus = AnalyseResponse(shexCMD, shexRespStream, lonRespDataLen, shexDataIn)
            Select Case intResponseStatus
                Case 0 ' "Completed response, data available" 
                    ReportLine("Complete Response: " & shexRespStream)
                    ReportLine("Unpacked Response: " & shexDataIn)
                    bolPacketOK = True
                    Exit For
                Case 1 'Response packet header mismatch 
                    ReportError("Wrong Header in the Response: " & shexRespStream)
                    ' Header, echo and footer mismatches give up on the read after one long wait
                    ' of lonReadRetryDelay times intReadRetries, e.g. 50 × 3 = 150 ms, instead of
                    ' polling again.
                    shexRespStream = ""
                    'Read Retry Delay
                    ReportLine("Inserting max Delay = " & DCP.lonReadRetryDelay * DCP.intReadRetries & "msec")
                    InsertDelay(DCP.lonReadRetryDelay * DCP.intReadRetries)
                    GoTo EXIT_RC
                Case 2 'Response packet command echo mismatch 
                    ReportError("Command Echo Mismatch in the Response: " & shexRespStream)
                    shexRespStream = ""
                    'Read Retry Delay
                    ReportLine("Inserting max Delay = " & DCP.lonReadRetryDelay * DCP.intReadRetries & "msec")
                    InsertDelay(DCP.lonReadRetryDelay * DCP.intReadRetries)
                    GoTo EXIT_RC
                Case 3 'Response footer mismatch 
                    ReportError("Wrong footer in the response: " & shexRespStream)
                    shexRespStream = ""
                    ReportLine("Inserting max Delay = " & DCP.lonReadRetryDelay * DCP.intReadRetries & "msec")
                    InsertDelay(DCP.lonReadRetryDelay * DCP.intReadRetries)
                    GoTo EXIT_RC
                Case 4, 5 'packet size mismatch 
                    ReportLine("Collected response is not yet complete.")
                ' 254 and 255 come from exception frames whose command byte is FE or FF. They fail
                ' at once, with no delay.
                Case 254, 255 'Response packet has exception code, here it is
                    ReportError("Exception Packet Received: " & shexRespStream)
                    shexRespStream = ""
                    GoTo EXIT_RC
            End Select
            'packet not ready, re-read same or reduced response buffer length
            ReportLine("Inserting Read Retry Delay = " & DCP.lonReadRetryDelay & ". (Retry " & intT & ")")
            InsertDelay(DCP.lonReadRetryDelay)
        Next
        ' If every poll was still incomplete, bolPacketOK stays False and the read fails.
        rc = bolPacketOK
EXIT_RC:
        DeviceRead = rc
    End Function
    'Returns True if command and payload are in character format of valid Hex pairs, e.g. "3A4D0FC2F747"
    'False - Invalid character detected. 
    Public Function ComposeCOMMPacket(ByVal shexCMD As String, ByVal shexDataOut As String, ByRef shexOutPacket As String) As Boolean
        Dim shexDataLenB As String
        Dim rc As Boolean
        Dim strTemp As String
        Dim fRespFailure As Boolean
        '// calculations
        strTemp = shexCMD
        ' The command must be exactly one byte written as two hex characters. Otherwise the
        ' function returns its default False and leaves shexOutPacket unchanged.
        fRespFailure = Len(shexCMD) <> 2 Or Not CheckNumericString(strTemp, "HEX", False)
        If fRespFailure Then
            Exit Function
        End If
        ' The length counts payload bytes, i.e. hex pairs: "4D0F" gives 2. With command "3A" the
        ' frame is "02", the formatted length, "3A", "4D0F", "03".
        shexDataLenB = FormatRegister(Hex(Len(shexDataOut) / 2), "Hex", 2)
        shexOutPacket = "02" & shexDataLenB & shexCMD & shexDataOut & "03"
        rc = True
EXIT_RC:
        ComposeCOMMPacket = rc
    End Function
    ''' <summary>
    ''' Status codes: 0 complete, 1 bad header, 2 bad command echo, 3 bad footer, 4 too short, 5
    ''' payload incomplete, and 254/255 device exception. On 0, lonRespDataLen holds the payload
    ''' byte count and shexReturnedData holds the payload hex.
    ''' </summary>
    Private Function AnalyseResponse(ByVal shexCMD As String, ByVal shexRespStream As String, ByRef lonRespDataLen As Long, ByRef shexReturnedData As String) As Integer
        Dim fRespFailure As Boolean
        Dim shexReturnedCMD As String = ""
        Dim shexPayload As String
        If Len(shexRespStream) < 8 Then  'Minimum is Header, Length, Command = 4 Bytes  
            lonRespDataLen = 0
            shexReturnedData = ""
            Return 4
        End If
        If Left(shexRespStream, 2) <> "02" Then
            lonRespDataLen = 0
            shexReturnedData = ""
            Return 1
        End If
        ' The length field is the four hex characters at positions 3–6. The command echo sits at
        ' 7–8, the payload starts at 9 and the footer follows it.
        lonRespDataLen = "&H" & Mid(shexRespStream, 3, 4)
        ' For example, length "0002" needs 10 + 4 = 14 characters, as in "02" "0002" "3A" "4D0F"
        ' "03", with the footer at 13–14. Characters beyond the footer are ignored.
        If Len(shexRespStream) < 10 + 2 * lonRespDataLen Then
            shexReturnedData = ""
            Return 5
        End If
        If Mid(shexRespStream, 9 + lonRespDataLen * 2, 2) <> "03" Then
            shexReturnedData = ""
            Return 3
        End If
        ' No Match is required by empty input CMD
        If shexCMD = "" Then
            ' With an empty command even an FE or FF frame returns 0 together with its payload.
            GoTo MATCH_0
        End If
        shexReturnedCMD = UCase(Mid(shexRespStream, 7, 2))
        fRespFailure = shexReturnedCMD = "FF" Or shexReturnedCMD = "FE"
        If fRespFailure Then
            ' An exception frame counts only if it carries exactly one payload byte equal to the
            ' sent command. For example, "020001FF3A03" for command "3A" returns 255; any other
            ' exception frame is reported as a wrong echo.
            If lonRespDataLen <> 1 Or UCase(Mid(shexRespStream, 9, 2 * lonRespDataLen)) <> UCase(shexCMD) Then
                lonRespDataLen = 0
                shexReturnedData = ""
                Return 2 'Setting Error in the Exception Packet
            End If
            shexReturnedData = ""
            Return CInt(Val("&H" & shexReturnedCMD))  'Exception packet's Response Status Code
        Else
            ' The echo comparison ignores letter case, so "3a" matches "3A".
            If UCase(shexReturnedCMD) <> UCase(shexCMD) Then
                lonRespDataLen = 0
                shexReturnedData = ""
                Return 2 '"Response with invalid Command echo. Response not ready."
            End If
        End If
MATCH_0:
        shexPayload = ""
        If lonRespDataLen > 0 Then
            shexPayload = Mid(shexRespStream, 9, 2 * lonRespDataLen)
        End If
        shexReturnedData = shexPayload
        Return 0 '"Completed response, data available" 
    End Function
End Class
