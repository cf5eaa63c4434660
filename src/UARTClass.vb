Imports System.IO.Ports

''' <summary>
''' Wraps one SerialPort; SetUART must run before EnableUART opens the port.
''' </summary>
Public Class UARTClass

    Private UART As SerialPort

    Public Sub New()
        MyBase.New()

        UART = New SerialPort()

    End Sub

    ' Receives UART Setup parameters and initializes the UART protocol.
    Public Function SetUART(strPortName As String, intBR As Integer,
                            intDataBits As Integer, STB As System.IO.Ports.StopBits,
                            Par As System.IO.Ports.Parity) As Boolean

        ' Any failure returns False, leaving the settings applied before the failing one in place.
        On Error GoTo xError

        ' SerialPort refuses a new port name while open, so calling this on an open port returns
        ' False.
        UART.PortName = strPortName
        UART.BaudRate = intBR
        UART.DataBits = intDataBits
        UART.StopBits = STB
        UART.Parity = Par

        SetUART = True

        Exit Function

xError:
        Exit Function

    End Function

    ''' <summary>
    ''' Exceptions from Open or Close, such as a port in use, are not caught here.
    ''' </summary>
    Public Function EnableUART(booEn As Boolean) As Boolean

        If booEn = True Then
            UART.Open()
        Else
            UART.Close()
        End If

        EnableUART = True

    End Function

    Public Sub ClearRxBuff()
        UART.DiscardInBuffer()
    End Sub

    ' Receives a string and sends it thru the UART, byte per byte
    ' Bytes to be sent are coded in HEX
    Public Function WriteUART(strData As String, strType As String) As Boolean

        Dim BytArr(1000) As Byte
        Dim lngLenLoop As Long
        Dim byteWriteByte As Byte

        Dim ii As Long

        On Error GoTo xError

        ' An empty type means strData is hex text with two characters per byte; "str" writes text
        ' as is; any other type sends nothing but still returns True.
        Select Case strType
            Case ""
                lngLenLoop = Len(strData)

                ' For "0AFF" this converts bytes 0A and FF. More than 1001 bytes raises an error
                ' before anything is sent, returning False.
                For ii = 0 To lngLenLoop / 2 - 1

                    byteWriteByte = CByte("&H" & Mid(strData, 2 * ii + 1, 2))
                    BytArr(ii) = byteWriteByte

                Next

                ' After the loop ii equals the number of bytes converted, 2 in the example.
                UART.Write(BytArr, 0, ii)

            Case "str"
                UART.Write(strData)
            Case Else
                ' no action
        End Select

        WriteUART = True

        Exit Function

xError:

    End Function

    ' Receives a string variable to be filled with the data read from the Rx Buffer
    Public Function ReadUART(ByRef strData As String, strType As String) As Boolean

        Dim BytArr(1000) As Byte

        Dim lngLenLoop As Long, ii As Long

        On Error GoTo xError

        ' Received data is appended to strData, so the caller must clear it first.
        Select Case strType
            Case ""

                Array.Clear(BytArr, 0, BytArr.Length) ' Initialize pin Array
                ' At most one array's worth is read; the rest waits for the next call.
                lngLenLoop = Math.Min(UART.BytesToRead(), BytArr.Length)
                If lngLenLoop > 0 Then UART.Read(BytArr, 0, lngLenLoop)


                For ii = 0 To lngLenLoop - 1
                    strData = strData & FormatHexInBytes(Hex(BytArr(ii)))

                Next
            Case "str"
                strData = strData & UART.ReadExisting()

            Case Else
                ' no action
        End Select

        ReadUART = True

        Exit Function

xError:

    End Function

    ''' <summary>
    ''' Returns False when reading fails, such as on a closed port.
    ''' </summary>
    Public Function FlushUart() As Boolean

        On Error GoTo xError

        If UART.BytesToRead > 0 Then UART.ReadExisting()

        FlushUart = True

        Exit Function

xError:

        FlushUart = False

    End Function

End Class
