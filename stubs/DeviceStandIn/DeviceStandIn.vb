' Device stand-in, not part of ModConfig: a plain replacement for the HD DVB-T modulator, so
' that the program can be run and tested without the hardware. It reads request frames from
' standard input and writes reply frames to standard output, framed as DVBLOCKClass frames them
' (02, payload length in 2 bytes, command, payload, 03; the reply echoes the command), and keeps
' the settings that the Apply commands write so that the matching Get reads them back.
' Start: DeviceStandIn.exe [HW version [device info record in hex [serial number]]], "-" keeping
' the stand-in's own value; a record of "tester" is a one-section tester's, and "none" makes an old
' firmware that has no device info.
Imports System.Collections.Generic
Imports System.IO
Imports System.Text

Module DeviceStandIn
    Private HWVersion As String = "1020"
    Private SerialNumber As String = "2026000001"
    Private Const SWVersion As String = "SW 2.15"
    Private DeviceInfo As Byte()
    Private Tx, Media, TS As Byte()
    Private Attenuation, Pointer As Byte
    Private Registers As New Dictionary(Of String, Byte)
    Private TableHeaders As New Dictionary(Of Integer, Byte())

    Sub Main(args As String())
        If args.Length > 0 AndAlso args(0) <> "-" Then HWVersion = args(0)
        Select Case If(args.Length > 1, args(1), "-")
            Case "-", "tester" : DeviceInfo = DeviceInfoRecord(args.Length > 1 AndAlso args(1) = "tester")
            Case "none" : DeviceInfo = Nothing
            Case Else : DeviceInfo = FromHex(args(1))
        End Select
        If args.Length > 2 AndAlso args(2) <> "-" Then SerialNumber = args(2)
        FactoryDefaults()
        Dim input As Stream = Console.OpenStandardInput()
        Dim output As Stream = Console.OpenStandardOutput()
        Do
            Dim b As Integer = input.ReadByte()
            If b < 0 Then Exit Do
            If b <> &H2 Then Continue Do ' bytes outside a frame are ignored
            Dim head As Byte() = ReadBytes(input, 3)
            If head Is Nothing Then Exit Do
            Dim payload As Byte() = ReadBytes(input, head(0) * 256 + head(1))
            Dim footer As Byte() = ReadBytes(input, 1)
            If payload Is Nothing Or footer Is Nothing Then Exit Do
            If footer(0) <> &H3 Then Continue Do
            Dim cmd As Byte = head(2)
            Dim reply As Byte() = Answer(cmd, payload)
            If reply Is Nothing Then
                cmd = &HFF
                reply = New Byte() {head(2)}
            End If
            Dim frame As New List(Of Byte) From {&H2, CByte(reply.Length \ 256), CByte(reply.Length Mod 256), cmd}
            frame.AddRange(reply)
            frame.Add(&H3)
            output.Write(frame.ToArray(), 0, frame.Count)
            output.Flush()
        Loop
    End Sub

    ' The reply payload for one request, or Nothing for a command the device does not know.
    Private Function Answer(cmd As Byte, p As Byte()) As Byte()
        Dim ok As Byte() = {0}
        Select Case cmd
            Case &H0 : Return Tx
            Case &H40 : Tx = p : Return ok
            Case &H1 : Return Media
            Case &H41 : Media = p : Return ok
            Case &H2 : Return TS
            Case &H42 : TS = p : Return ok
            Case &H3, &H43
                ' 5 zero bytes, group, address (4 bytes), count, then for 43 the value.
                Dim key As String = p(5) & ":" & (CLng(p(6)) << 24 Or CLng(p(7)) << 16 Or CLng(p(8)) << 8 Or p(9))
                Dim count As Integer = p(10)
                Dim result As New List(Of Byte) From {0, 0, 0, 0, 0, 0}
                For i As Integer = 0 To count - 1
                    Dim k As String = key & "+" & i
                    If cmd = &H43 Then
                        Registers(k) = p(11 + i)
                    Else
                        result.Add(If(Registers.ContainsKey(k), Registers(k), CByte(0)))
                    End If
                Next
                Return If(cmd = &H43, ok, result.ToArray())
            Case &H4 : Return EncoderDetails()
            Case &H45, &H82, &H89, &H8A, &H8B, &H8C, &H90, &H95 : Return ok
            Case &H80 : Return Encoding.ASCII.GetBytes(SWVersion)
            Case &H83 : FactoryDefaults() : Return ok
            Case &H84 : Return Encoding.ASCII.GetBytes(HWVersion)
            Case &H85
                If p.Length = 0 Then Return Encoding.ASCII.GetBytes(SerialNumber)
                Dim written As String = Encoding.ASCII.GetString(p).Replace("#", "")
                SerialNumber = written.Substring(Math.Max(0, written.Length - 10)).PadLeft(10, "0"c)
                Return ok
            Case &H86
                If p.Length = 0 Then Return New Byte() {Attenuation}
                Attenuation = p(0) : Return ok
            Case &H87
                If p.Length = 0 Then Return New Byte() {Pointer}
                Pointer = p(0) : Return ok
            Case &H88
                If p.Length > 1 Then ' table upload: target mask, then the table
                    For target As Integer = 0 To 3
                        If (p(0) >> target And 1) = 1 Then TableHeaders(target) = p.Skip(1).Take(6).ToArray()
                    Next
                    Return ok
                End If
                If p.Length = 1 And Not Char.IsDigit(HWVersion(0)) Then Return ok ' a tester's encoder reset
                Dim section As Integer = 0 ' table version of the target, section 1 when none is given
                If p.Length = 1 Then section = CInt(Math.Log(Math.Max(1, CInt(p(0))), 2))
                Return If(TableHeaders.ContainsKey(section), TableHeaders(section), New Byte(5) {})
            Case &H96
                If DeviceInfo Is Nothing Then Return Nothing
                If p.Length = 0 Then Return DeviceInfo
                DeviceInfo = p : Return ok
        End Select
        Return Nothing
    End Function

    ' Settings as they leave the factory: channel 21 (474 MHz), 8 MHz, QAM-64, 8k, 3/4, 1/32.
    Private Sub FactoryDefaults()
        Tx = New Byte(32) {}
        Tx(1) = 8 : Put(Tx, 2, 474000, 4) : Tx(6) = 2 : Tx(7) = 1 : Tx(8) = 2 : Tx(13) = 21
        Media = New Byte(45) {}
        Media(1) = 1 : Put(Media, 4, 1920, 2) : Put(Media, 6, 1080, 2) : Put(Media, 9, 12000, 2)
        Put(Media, 11, 8000, 2) : Put(Media, 36, 192, 2) : Media(38) = 100
        TS = New Byte(138) {}
        Put(TS, 1, 1, 2) : Put(TS, 3, 1, 2) : Put(TS, 5, 1, 2) : PutName(TS, 7, "MODNET")
        Put(TS, 39, 1, 2) : TS(41) = 1 : Put(TS, 42, 1, 2) : PutName(TS, 44, "HD Channel")
        PutName(TS, 76, "Provider") : Put(TS, 108, 256, 2) : Put(TS, 110, 257, 2) : Put(TS, 112, 258, 2)
        Put(TS, 118, &H28, 4) : TS(122) = 1
        Attenuation = 0 : Pointer = 0
        Registers.Clear()
    End Sub

    ' A single-section MIRONO record: a modulator with all features present and enabled, or a
    ' tester with none (the "HDMOD-Q1 Tester" preset with one section).
    Private Function DeviceInfoRecord(tester As Boolean) As Byte()
        Dim info(91) As Byte
        Encoding.ASCII.GetBytes(HWVersion).CopyTo(info, 0)
        For i As Integer = 4 To 7 : info(i) = If(tester, CByte(0), CByte(&H33)) : Next
        Encoding.ASCII.GetBytes("MIRONO").CopyTo(info, 12)
        Encoding.ASCII.GetBytes(If(tester, "Q1 Tester", "HDMOD-6F")).CopyTo(info, 28)
        info(44) = 0 : info(45) = 1
        Encoding.ASCII.GetBytes(If(tester, "HDMOD-Q1 Tester", "HD DVB-T Modulator")).CopyTo(info, 60)
        Return info
    End Function

    ' Encoder FW 1 with the record's vendor ID (00 without a record), encoder FW version 85, playing.
    Private Function EncoderDetails() As Byte()
        Dim details(41) As Byte
        details(5) = CByte(&H10 Or If(DeviceInfo Is Nothing, 0, DeviceInfo(44) And &HF))
        details(6) = &H85 : details(9) = 2
        Encoding.ASCII.GetBytes("ENC-HD01").CopyTo(details, 18)
        details(26) = 1 : details(27) = 5
        Return details
    End Function

    Private Sub Put(block As Byte(), offset As Integer, value As Long, count As Integer)
        For i As Integer = 0 To count - 1
            block(offset + i) = CByte((value >> (8 * (count - 1 - i))) And &HFF)
        Next
    End Sub

    Private Sub PutName(block As Byte(), offset As Integer, name As String)
        For i As Integer = 0 To name.Length - 1 : block(offset + 2 * i) = CByte(AscW(name(i))) : Next
    End Sub

    Private Function FromHex(hex As String) As Byte()
        Return Enumerable.Range(0, hex.Length \ 2).Select(Function(i) Convert.ToByte(hex.Substring(2 * i, 2), 16)).ToArray()
    End Function

    Private Function ReadBytes(input As Stream, count As Integer) As Byte()
        Dim data(count - 1) As Byte
        Dim got As Integer = 0
        While got < count
            Dim n As Integer = input.Read(data, got, count - got)
            If n <= 0 Then Return Nothing
            got += n
        End While
        Return data
    End Function
End Module
