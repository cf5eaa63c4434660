Imports System.IO
Imports System.Threading.Tasks

''' <summary>
''' Replies that break the protocol, sent by the test itself on the far end of a second pty pair
''' (socat), each failing the transaction that DVBLOCKClass runs for HDMODClass.
''' </summary>
<Collection("UI")>
Public Class ProtocolTests
    Private ReadOnly UI As UI

    Private Shared ReadOnly Links As String() = {"/dev/ttyUSB-COM9", "/tmp/modconfig-peer"}

    Public Sub New(ui As UI)
        Me.UI = ui
    End Sub

    <Fact>
    Public Sub BadRepliesFailTheTransaction()
        UI.Disconnect()
        ' Stale links from an earlier run would end the wait below before socat has made the new
        ' pair.
        Array.ForEach(Links, AddressOf File.Delete)
        ' socat joins two raw, echo-free ptys: the program opens the ttyUSB end as its serial port
        ' while the test plays the device on the other end.
        Dim socat As Process = Process.Start("socat", "pty,link=/dev/ttyUSB-COM9,raw,echo=0 pty,link=/tmp/modconfig-peer,raw,echo=0")
        Try
            While Not (File.Exists("/dev/ttyUSB-COM9") And File.Exists("/tmp/modconfig-peer"))
                Threading.Thread.Sleep(100)
            End While
            ' A buffer size of 1 turns off FileStream buffering, so each reply reaches the pty at
            ' once.
            Using peer As New FileStream("/tmp/modconfig-peer", FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
                Dim hdmod As HDMODClass = UI.Run(Function()
                                                     strComPortName = "/dev/ttyUSB-COM9"
                                                     UARTDriver = New UARTClass
                                                     Dim h As New HDMODClass
                                                     Assert.True(h.SetAdapter())
                                                     Return h
                                                 End Function)
                ' Each reply breaks one rule of the 02, length, command, payload, 03 frame for the
                ' serial number request 85: start byte 03, end byte 04, echoed command 86, a
                ' nine-byte payload, or command FF.
                Dim cases = {({"0300008503", "Wrong Header in the Response"}),
                             ({"0200008504", "Wrong footer in the response"}),
                             ({"0200008603", "Command Echo Mismatch in the Response"}),
                             ({"0200098531323334353637383903", "Wrong Number of Arguments in the Response"}),
                             ({"020001FF8503", "Exception Packet Received"})}
                For Each c In cases
                    ' Only log text added during this case is searched, so earlier messages cannot
                    ' satisfy the check.
                    Dim before As Integer = UI.Log().Length
                    ' The peer answers on a worker task, since UI.Run does not return until
                    ' GetSerialNumber has finished.
                    Dim device As Task = Task.Run(Sub() Reply(peer, c(0)))
                    Assert.False(UI.Run(Function() hdmod.GetSerialNumber()))
                    ' Waiting lets each reply finish, and surfaces its exceptions, before the next
                    ' request goes out.
                    device.Wait()
                    Assert.Contains(c(1), UI.Log().Substring(before))
                Next
                ' Length 000A carries the ten bytes that the check below expects as the serial
                ' number.
                Dim good As Task = Task.Run(Sub() Reply(peer, "02000A853132333435363738393003"))
                Assert.True(UI.Run(Function() hdmod.GetSerialNumber()))
                good.Wait()
                Assert.Equal("1234567890", hdmod.SYSSettings.SerialNumber)
                ' Closing the port and clearing the globals makes the Connect click open the port
                ' from the combo box as a user would.
                UI.Run(Sub()
                           UARTDriver.EnableUART(False)
                           UARTDriver = Nothing
                           strComPortName = ""
                           UI.Form.cmbMainComPort.Text = "/dev/ttyUSB-COM9"
                       End Sub)
                ' Connect with no reply at all fails and closes the port again.
                Assert.Equal("No valid device has been detected on this serial port.", UI.Answer(Sub() UI.Click(UI.Form.cmdMainConnect), DialogResult.OK))
                Assert.False(UI.Run(Function() booCommAdapterClassIsOpen))
            End Using
        Finally
            socat.Kill()
            Array.ForEach(Links, AddressOf File.Delete)
        End Try
    End Sub

    ' Waits for the request to arrive, then answers it with the given hex bytes.
    Private Shared Sub Reply(peer As FileStream, hex As String)
        ' Reads until a chunk ends in 03, the frame's end byte; the request itself is never
        ' parsed.
        Dim request(63) As Byte
        Do
        Loop Until request(peer.Read(request, 0, request.Length) - 1) = &H3
        Dim bytes As Byte() = Enumerable.Range(0, hex.Length \ 2).Select(Function(i) Convert.ToByte(hex.Substring(2 * i, 2), 16)).ToArray()
        peer.Write(bytes, 0, bytes.Length)
        peer.Flush()
    End Sub
End Class
