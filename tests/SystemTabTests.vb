''' <summary>
''' Drives the main form through the shared UI object against the device on the default port. It
''' checks that each System-tab button sends, reads back or refuses the expected values. Every body
''' that touches controls goes through UI.Run, UI.Click or UI.Answer, so it runs on the forms'
''' thread. UI.Connect returns at once when that port is already open, so the tests share one
''' connection unless a test disconnects or changes port. Settings are cleared before the matching
''' Get click, so a passing assert shows that the value came back from the device.
''' </summary>
<Collection("UI")>
Public Class SystemTabTests
    Private ReadOnly UI As UI
    Private ReadOnly F As MainForm

    ''' <summary>
    ''' xUnit builds a new instance for each test and passes the one UI shared by the "UI"
    ''' collection, so this connect runs before every test. It only reconnects when an earlier test
    ''' left the port closed or open on another port.
    ''' </summary>
    Public Sub New(ui As UI)
        Me.UI = ui
        F = ui.Form
        ui.Connect()
    End Sub

    <Fact>
    Public Sub ConnectFillsTheSystemAndAboutTabsFromTheDevice()
        ' Form.Invoke carries an assertion failure thrown inside the lambda back to the test
        ' thread, so the test fails normally.
        UI.Run(Sub()
                   Assert.Equal("2026000001", F.txtHDMOD1SerialNo.Text)
                   Assert.Equal("1020", F.txtHDMOD1HWVer.Text)
                   Assert.Equal("SW 2.15", F.txtHDMOD1SWVer.Text)
                   Assert.Equal("Model HDMOD-6F", F.lblAboutModel.Text)
                   Assert.Equal("HD DVB-T Modulator", F.lblAboutDescription.Text)
                   Assert.Equal("www.vendor-one.example", F.lblAboutVendorURL.Text)
                   Assert.Equal("Modulator Graphics Interface - Vendor One", F.Text)
                   Assert.True(F.picboxLogo1.Visible)
                   ' The page names must match exactly and in order, so any extra page left after
                   ' connecting fails the test.
                   Assert.Equal({"tabBasic", "tabAbout"}, F.TabCtrl.TabPages.Cast(Of TabPage).Select(Function(t) t.Name))
                   Assert.Equal("474", F.lblHDMOD1TxFrequency.Text)
               End Sub)
        ' This check stays outside UI.Run because UI.Log already marshals to the forms' thread.
        ' The command text is compared literally.
        Assert.Contains("Command sent via Port /dev/ttyUSB-COM1: 0200008503", UI.Log())
    End Sub

    <Fact>
    Public Sub DisconnectClosesThePortAndHidesTheTabs()
        ' Afterwards booCommAdapterClassIsOpen is false, so the next test's constructor
        ' reconnects.
        UI.Click(F.cmdMainDisconnect)
        UI.Run(Sub()
                   Assert.False(booCommAdapterClassIsOpen)
                   Assert.False(F.TabCtrl.Visible)
                   Assert.Equal("Not Connected", F.lblMainAdapterStatus.Text)
                   Assert.True(F.cmdMainConnect.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub MonitorRunsReadEverythingAndCount()
        ' The same button starts the timer and, on a second click, stops it. WaitFor polls every
        ' 200 ms for up to 30 seconds until the counter shows 1.
        UI.Click(F.cmdMainStartMonitorTimer)
        UI.WaitFor(Function() F.txtMainMonitorCounter.Text = "1", 30)
        UI.Click(F.cmdMainStartMonitorTimer)
        UI.Run(Sub() Assert.Equal("0", F.txtMainMonitorErrorCounter.Text))
        ' Only log text appended after this length is searched, so an earlier "Resp3 = " line
        ' cannot end the wait.
        Dim before As Integer = UI.Log().Length
        UI.Click(F.cmdMainStartMonitorTimer_38400)
        UI.WaitFor(Function() ModConfig.My.MyProject.Forms.LogForm.txtLogBox.Text.Substring(before).Contains("Resp3 = "), 30)
        ' Stopping the 38400 timer here keeps it from sending during later tests.
        UI.Click(F.cmdMainStartMonitorTimer_38400)
    End Sub

    <Fact>
    Public Sub SectionChoiceReadsEverythingBack()
        ' SelectedIndex -1 fires the change handler with no channel. UI.Answer clicks OK on the
        ' box, returns its text, and the handler leaves "Failed".
        Assert.Equal("Channel 0 is not supported.", UI.Answer(Sub() F.cmbSelectSection.SelectedIndex = -1, DialogResult.OK))
        UI.Run(Sub()
                   Assert.Equal("Failed", F.lblMainMSG.Text)
                   ' TSID and the note board are cleared first, so selecting index 0 has to refill
                   ' them from the device.
                   F.txtTSID.Text = ""
                   F.txtNoteBoard.Text = ""
                   F.cmbSelectSection.SelectedIndex = 0
                   Assert.Equal("1", F.txtTSID.Text)
                   Assert.Equal("Channel 1", F.cmbSelectSection_User.Text)
                   Assert.StartsWith("A valid device has been detected.", F.txtNoteBoard.Text)
                   Assert.Equal("Done", F.lblMainMSG.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub DvbtApplyThenReadReturnsTheAppliedValues()
        ' Each row holds channel, bandwidth, mode, modulation and the expected frequency label.
        ' For example, channel 45 at 8MHz must read back 666. With two different rows, the second
        ' apply has to overwrite the first.
        For Each setting In {({"45", "8MHz", "4k", "QAM-16", "666"}), ({"8", "7MHz", "2k", "QPSK", "198.5"})}
            UI.Run(Sub()
                       F.cmbHDMOD1TxChannel.Text = setting(0)
                       F.cmbHDMOD1Bandwidth.Text = setting(1)
                       F.cmbHDMOD1Mode.Text = setting(2)
                       F.cmbHDMOD1Modulation.Text = setting(3)
                   End Sub)
            UI.Click(F.cmdHDMOD1_ApplyTx)
            UI.Run(Sub()
                       ' Channel and mode are emptied and modulation is set to a value used by
                       ' neither row, so the asserts pass only if Get overwrites them.
                       F.cmbHDMOD1TxChannel.SelectedIndex = -1
                       F.cmbHDMOD1Mode.SelectedIndex = -1
                       F.cmbHDMOD1Modulation.Text = "QAM-64"
                   End Sub)
            UI.Click(F.cmdHDMOD1_GetTx)
            UI.Run(Sub()
                       Assert.Equal(setting(0), F.cmbHDMOD1TxChannel.Text)
                       Assert.Equal(setting(1), F.cmbHDMOD1Bandwidth.Text)
                       Assert.Equal(setting(2), F.cmbHDMOD1Mode.Text)
                       Assert.Equal(setting(3), F.cmbHDMOD1Modulation.Text)
                       Assert.Equal(setting(4), F.lblHDMOD1TxFrequency.Text)
                   End Sub)
        Next
        ' With mode empty, Apply must refuse with "Please fill all parameters." before anything is
        ' sent.
        UI.Run(Sub() F.cmbHDMOD1Mode.SelectedIndex = -1)
        Dim before As Integer = UI.Log().Length
        Assert.Equal("Please fill all parameters.", UI.Answer(Sub() UI.Click(F.cmdHDMOD1_ApplyTx), DialogResult.OK))
        UI.Run(Sub()
                   F.cmbHDMOD1Mode.Text = "2k"
                   ' A non-numeric gain is refused as "Invalid Entry".
                   F.cmbHDMOD1MODGain.Text = "abc"
               End Sub)
        Assert.Equal("Invalid Entry", UI.Answer(Sub() UI.Click(F.cmdHDMOD1_ApplyTx), DialogResult.OK))
        ' Neither refusal may reach the port: no "Command sent" line may appear after the recorded
        ' length.
        Assert.DoesNotContain("Command sent", UI.Log().Substring(before))
        ' A numeric gain is put back so later applies pass the same check.
        UI.Run(Sub() F.cmbHDMOD1MODGain.Text = "0")
    End Sub

    <Fact>
    Public Sub ChannelPresetAppliesItsChannel()
        ' The CH60 preset applies channel 60 with no other input. Reading back gives 786 and 8MHz.
        UI.Click(F.cmdHDMOD1_ApplyTxCH60)
        UI.Click(F.cmdHDMOD1_GetTx)
        UI.Run(Sub()
                   Assert.Equal("60", F.cmbHDMOD1TxChannel.Text)
                   Assert.Equal("786", F.lblHDMOD1TxFrequency.Text)
                   Assert.Equal("8MHz", F.cmbHDMOD1Bandwidth.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AttenuatorApplyAndLoopReadBack()
        UI.Run(Sub() F.cmbHDMOD1ATT.Text = "20")
        UI.Click(F.cmdHDMOD1_ApplyATT)
        ' The box is cleared so that Get alone can bring back 20.
        UI.Run(Sub() F.cmbHDMOD1ATT.SelectedIndex = -1)
        UI.Click(F.cmdHDMOD1_GetATT)
        UI.Run(Sub() Assert.Equal("20", F.cmbHDMOD1ATT.Text))
        ' The loop apply is followed by a read of 0, even though 20 was set just before.
        UI.Click(F.cmdHDMOD1_ApplyATTLoop)
        UI.Click(F.cmdHDMOD1_GetATT)
        UI.Run(Sub() Assert.Equal("0", F.cmbHDMOD1ATT.Text))
    End Sub

    <Fact>
    Public Sub EncoderApplyThenReadReturnsTheAppliedValues()
        UI.Run(Sub()
                   F.cmbHDMOD1AudioBR.Text = "128"
                   F.cmbHDMOD1MaxVideoBR.Text = "8000"
                   F.cmbHDMOD1Source.Text = "CVBS"
                   F.cmbHDMOD1OutVideoRes.Text = "1280x720"
                   F.cmbHDMOD1HDCPMode.Text = "ON"
                   F.cmbHDMOD1AudioMode.Text = "AC3"
               End Sub)
        ' No Get click follows, so the asserts check that Apply itself leaves the applied values,
        ' "Done", and the status and platform texts in place.
        UI.Click(F.cmdHDMOD1_ApplyMedia)
        UI.Run(Sub()
                   Assert.Equal("Done", F.lblMainMSG.Text)
                   Assert.Equal("128", F.cmbHDMOD1AudioBR.Text)
                   Assert.Equal("8000", F.cmbHDMOD1MaxVideoBR.Text)
                   Assert.Equal("CVBS", F.cmbHDMOD1Source.Text)
                   Assert.Equal("1280x720", F.cmbHDMOD1OutVideoRes.Text)
                   Assert.Equal("ON", F.cmbHDMOD1HDCPMode.Text)
                   Assert.Equal("AC3", F.cmbHDMOD1AudioMode.Text)
                   Assert.Equal("Playing...", F.txtHDMOD1SysStatus.Text)
                   Assert.Equal("ENC-HD01", F.txtHDMOD1ENCPlatform.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub MultiplexerApplyThenReadAndOutOfRangeValuesListed()
        UI.Run(Sub()
                   F.txtNETName.Text = "CITYNET"
                   F.txtServiceName.Text = "News HD"
                   F.txtLCN.Text = "42"
                   F.txtHDMOD1VideoPID.Text = "1001"
                   F.cmbLCNProvider.Text = "Nordig"
               End Sub)
        UI.Click(F.cmdHDMOD1_ApplyTS)
        ' These values are out of range: LCN 1000 and PMT PID 20 must be listed on the note board
        ' one per line, in that order. Video PID 1001 is unchanged and must not be listed.
        UI.Run(Sub()
                   F.txtNETName.Text = "x"
                   F.txtLCN.Text = "1000"
                   F.txtHDMOD1PMTPID.Text = "20"
               End Sub)
        Dim before As Integer = UI.Log().Length
        UI.Click(F.cmdHDMOD1_ApplyTS)
        UI.Run(Sub()
                   Assert.Contains("Invalid LCN." & vbNewLine & "Invalid PMT PID.", F.txtNoteBoard.Text)
                   Assert.DoesNotContain("Invalid Video PID.", F.txtNoteBoard.Text)
               End Sub)
        Assert.DoesNotContain("Command sent", UI.Log().Substring(before))
        ' Get must return the first apply's values, and the PMT PID must read 256, not the refused
        ' 20. This shows the second apply changed nothing.
        UI.Click(F.cmdHDMOD1_GetTS)
        UI.Run(Sub()
                   Assert.Equal("CITYNET", F.txtNETName.Text)
                   Assert.Equal("News HD", F.txtServiceName.Text)
                   Assert.Equal("42", F.txtLCN.Text)
                   Assert.Equal("1001", F.txtHDMOD1VideoPID.Text)
                   Assert.Equal("256", F.txtHDMOD1PMTPID.Text)
                   Assert.Equal("Nordig", F.cmbLCNProvider.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub IRPowerApplyThenReadReturnsTheAppliedValue()
        ' ON comes before OFF, so the read-back has to follow a change in both directions.
        For Each power In {"9V ON", "9V OFF"}
            UI.Run(Sub() F.cmbHDMOD1IRPower.Text = power)
            UI.Click(F.cmdHDMOD1_ApplyIRPower)
            UI.Run(Sub() F.cmbHDMOD1IRPower.SelectedIndex = -1)
            UI.Click(F.cmdHDMOD1_GetIRPower)
            UI.Run(Sub() Assert.Equal(power, F.cmbHDMOD1IRPower.Text))
        Next
    End Sub

    <Fact>
    Public Sub GetAllReadsEverySetting()
        UI.Run(Sub()
                   ' The fields are emptied so the asserts show that GetAll refilled them. The
                   ' three combos only need a non-empty value because earlier tests set them
                   ' differently.
                   F.cmbHDMOD1TxChannel.SelectedIndex = -1
                   F.cmbHDMOD1ATT.SelectedIndex = -1
                   F.cmbHDMOD1IRPower.SelectedIndex = -1
                   F.txtHDMOD1FWVer.Text = ""
                   F.txtTSID.Text = ""
               End Sub)
        UI.Click(F.cmdHDMOD1_GetAll)
        UI.Run(Sub()
                   Assert.NotEqual("", F.cmbHDMOD1TxChannel.Text)
                   Assert.NotEqual("", F.cmbHDMOD1ATT.Text)
                   Assert.NotEqual("", F.cmbHDMOD1IRPower.Text)
                   Assert.Equal("1.0.85 - 01.05", F.txtHDMOD1FWVer.Text)
                   Assert.Equal("1", F.txtTSID.Text)
                   Assert.Equal("Done", F.lblMainMSG.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetRebootAndFactoryDefaultsSucceed()
        ' The label is cleared before each click, so a "Done" left by the previous button cannot
        ' pass.
        For Each button In {F.cmdHDMOD1_Reset, F.cmdHDMOD1_Reboot_Defaults, F.cmdHDMOD1_Reboot_Update}
            UI.Run(Sub() F.lblMainMSG.Text = "")
            UI.Click(button)
            UI.Run(Sub() Assert.Equal("Done", F.lblMainMSG.Text))
        Next
        ' Attenuator 10 is applied so the factory reset has something to undo: after OK on the
        ' confirmation, Get reads 0. This reset reports "Done!" with an exclamation mark.
        UI.Run(Sub() F.cmbHDMOD1ATT.Text = "10")
        UI.Click(F.cmdHDMOD1_ApplyATT)
        Assert.StartsWith("Are you sure", UI.Answer(Sub() UI.Click(F.cmdHDMOD1_FactorySettings), DialogResult.OK))
        UI.Run(Sub() Assert.Equal("Done!", F.lblMainMSG.Text))
        UI.Click(F.cmdHDMOD1_GetATT)
        UI.Run(Sub() Assert.Equal("0", F.cmbHDMOD1ATT.Text))
    End Sub

    <Fact>
    Public Sub AdvancedModeStaysLockedWithoutItsFile()
        UI.Run(Sub()
                   ' OnDoubleClick is protected, so reflection calls it to raise DoubleClick on
                   ' the status label as a user would. Afterwards the page list must be unchanged
                   ' and the defaults reboot button hidden.
                   GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F.lblMainAdapterStatus, {EventArgs.Empty})
                   Assert.Equal({"tabBasic", "tabAbout"}, F.TabCtrl.TabPages.Cast(Of TabPage).Select(Function(t) t.Name))
                   Assert.False(F.cmdHDMOD1_Reboot_Defaults.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub SWUpdateDisconnectsAndLaunchesTheBootloader()
        ' Every box is answered with OK, and the texts come back joined by line feeds. The first
        ' must be the update warning, and none may say "was not found".
        Dim boxes As String = UI.Answer(Sub() UI.Click(F.cmdHDMOD1_SWUpdate), DialogResult.OK)
        Assert.StartsWith("You are about to perform a SW update.", boxes)
        Assert.DoesNotContain("was not found", boxes)
        UI.Run(Sub()
                   Assert.StartsWith("SW Update Instructions", F.txtNoteBoard.Text)
                   Assert.False(booCommAdapterClassIsOpen)
               End Sub)
    End Sub

    <Fact>
    Public Sub OldFirmwareGetsTheFixedRecordWithTheEncodersVendorUntilTheNextConnect()
        ' This connect goes through the button inside UI.Answer rather than through UI.Connect,
        ' because this port raises a box. UI.Connect would block on that box with no one to answer
        ' it.
        UI.Disconnect()
        UI.Run(Sub() F.cmbMainComPort.Text = "/dev/ttyUSB-COM3")
        Assert.Equal("The connected device, with HW version = 1010, is not fully supported by this application.", UI.Answer(Sub() UI.Click(F.cmdMainConnect), DialogResult.OK))
        UI.Run(Sub()
                   Assert.Equal("MIRONO", F.txtDevInfVendor.Text)
                   Assert.Equal("Model Unknown", F.lblAboutModel.Text)
                   Assert.Equal("1010", F.txtHDMOD1HWVer.Text)
                   Assert.StartsWith("A device with old FW version has been detected.", F.txtNoteBoard.Text)
               End Sub)
        ' UI.Connect finds COM3 open instead of COM1, so it disconnects and reconnects. The model
        ' and notice must then come from the device again.
        UI.Connect()
        UI.Run(Sub()
                   Assert.Equal("Model HDMOD-6F", F.lblAboutModel.Text)
                   Assert.StartsWith("A valid device has been detected.", F.txtNoteBoard.Text)
               End Sub)
    End Sub
End Class
