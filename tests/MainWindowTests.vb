Imports System.Reflection

''' <summary>
''' Shares the "UI" collection, so xUnit runs these tests one at a time against the single form held
''' by the injected UI fixture.
''' </summary>
<Collection("UI")>
Public Class MainWindowTests
    Private ReadOnly UI As UI
    Private ReadOnly F As MainForm

    Public Sub New(ui As UI)
        Me.UI = ui
        F = ui.Form
    End Sub

    <Fact>
    Public Sub StartShowsWelcomeAndHidesLogos()
        UI.Run(Sub()
                   Assert.StartsWith("Welcome!", F.lblHDMOD1_LeftLabel.Text)
                   Assert.False(F.picboxLogo1.Visible)
                   Assert.False(F.cbxAdvancedMode.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub PortDropDownListsTheSerialPorts()
        UI.Run(Sub()
                   ' OnDropDown is protected, so reflection raises the drop-down as a user's click
                   ' would; the port list fills then, and the label asks the user to check the
                   ' port.
                   GetType(ComboBox).GetMethod("OnDropDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(F.cmbMainComPort, {EventArgs.Empty})
                   Assert.Contains("/dev/ttyUSB-COM1", F.cmbMainComPort.Items.Cast(Of String))
                   Assert.StartsWith("Please make sure that the com Port", F.lblHDMOD1_LeftLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnknownPortFailsWithTheCodesMessage()
        ' After Disconnect the click takes the connect path; a path with no device behind it must
        ' raise the error box, whose text Answer returns after pressing OK, and leave the status
        ' at Failed.
        UI.Disconnect()
        UI.Run(Sub() F.cmbMainComPort.Text = "/dev/ttyS0")
        Assert.Equal("Cannot Open / Configure Communication Port: /dev/ttyS0", UI.Answer(Sub() UI.Click(F.cmdMainConnect), DialogResult.OK))
        UI.Run(Sub() Assert.Equal("Failed", F.lblMainMSG.Text))
    End Sub

    <Fact>
    Public Sub LogWindowShowsReportedLinesAndOpensAndCloses()
        UI.Click(F.cmdMainOpenLogForm)
        UI.Run(Sub()
                   ' The reported text must end the log window's box with a line break, and the
                   ' open button stays disabled until that window is closed.
                   ReportLine("a reported line")
                   Dim log As LogForm = ModConfig.My.MyProject.Forms.LogForm
                   Assert.True(log.Visible)
                   Assert.EndsWith("a reported line" & vbCrLf, log.txtLogBox.Text)
                   Assert.False(F.cmdMainOpenLogForm.Enabled)
               End Sub)
        UI.Click(F.cmdMainCloseLogForm)
        UI.Run(Sub()
                   Assert.False(ModConfig.My.MyProject.Forms.LogForm.Visible)
                   Assert.True(F.cmdMainOpenLogForm.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ModelPresetComposesAndDecomposesTheDeviceInfo()
        UI.Disconnect()
        UI.Run(Sub()
                   F.cmbDevInfDevice2Set.Text = "MIRONO HDMOD-6F"
                   Dim record As String = F.txtDeviceInfoString.Text
                   ' 184 hex digits make the 92 bytes of a record; the prefix is four zero bytes,
                   ' four bytes of 33 and four zero bytes, then the vendor text from byte 12.
                   Assert.Equal(184, record.Length)
                   Assert.StartsWith("0000000033333333000000004D49524F4E4F", record)
                   ' Clearing the fields first means the checks below pass only if decomposing the
                   ' text refills them.
                   F.ResetDevInfData()
                   F.txtDeviceInfoString.Text = record
               End Sub)
        UI.Click(F.cmdDeComposeDeviceInfoString)
        UI.Run(Sub()
                   Assert.Equal("MIRONO", F.txtDevInfVendor.Text)
                   Assert.Equal("HDMOD-6F", F.txtDevInfModel.Text)
                   Assert.Equal("HD DVB-T Modulator", F.txtDevInfDescription.Text)
                   Assert.Equal("00", F.txtDevInfVendorID.Text)
                   Assert.Equal("1", F.txtDevInfSections.Text)
                   Assert.True(F.cbxDevInfA08.Checked And F.cbxDevInfB08.Checked)
                   Assert.False(F.cbxDevInfA09.Checked)
               End Sub)
        ' A record with full-length texts, a hex vendor ID and single flags survives Decompose and Compose.
        Dim ascii As Func(Of String, String) = Function(s) String.Concat(s.Select(Function(c) Hex(AscW(c))))
        ' Traced: 12 header bytes, then 15-character vendor and model texts each ending in a zero
        ' byte at 12 and 28, vendor ID 1A and one section at 44, 14 zero bytes, and a 31-character
        ' description with its zero at 60, 92 bytes in all.
        Dim full As String = "000000001233333300000000" & ascii("VENDOR ONE LONG") & "00" & ascii("MODEL FIFTEEN 1") & "00" & "1A01" &
            New String("0"c, 28) & ascii("A description of 31 characters.") & "00"
        UI.Run(Sub() F.txtDeviceInfoString.Text = full)
        UI.Click(F.cmdDeComposeDeviceInfoString)
        Assert.Null(UI.Answer(Sub() UI.Click(F.cmdComposeDeviceInfoString), DialogResult.OK))
        UI.Run(Sub() Assert.Equal(full, F.txtDeviceInfoString.Text))
        ' Every preset in the list must compose a full 184-digit record without a message box.
        For i As Integer = 0 To UI.Run(Function() F.cmbDevInfDevice2Set.Items.Count) - 1
            ' The local copy gives the lambda this pass's index rather than the shared loop
            ' variable.
            Dim index As Integer = i
            Assert.Null(UI.Answer(Sub() F.cmbDevInfDevice2Set.SelectedIndex = index, DialogResult.OK))
            UI.Run(Sub() Assert.Equal(184, F.txtDeviceInfoString.Text.Length))
        Next
    End Sub
End Class
