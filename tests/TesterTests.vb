''' <summary>
''' The Config and Prog tabs, against the device stand-in started as a one-section tester on
''' /dev/ttyUSB-COM2 (a HW version that starts with a letter).
''' </summary>
<Collection("UI")>
Public Class TesterTests
    ''' <summary>
    ''' The constructor, the reconnects inside tests and the Complete Device log check all use this
    ''' port.
    ''' </summary>
    Private Const Port As String = "/dev/ttyUSB-COM2"
    Private ReadOnly UI As UI
    Private ReadOnly F As MainForm

    ''' <summary>
    ''' A connection to another port, for example one left by the System tab tests, is closed and
    ''' replaced. An open connection on this port is kept.
    ''' </summary>
    Public Sub New(ui As UI)
        Me.UI = ui
        F = ui.Form
        ui.Connect(Port)
    End Sub

    <Fact>
    Public Sub TesterSeesOnlyTheConfigAndProgTabs()
        UI.Run(Sub()
                   ' A tester connection must leave exactly these two pages, in this order.
                   Assert.Equal({"tabConfig", "tabProg"}, F.TabCtrl.TabPages.Cast(Of TabPage).Select(Function(t) t.Name))
                   Assert.Equal("1111111111", F.txtHDMOD1SerialNo.Text)
                   Assert.Equal("Q1 Tester", F.txtDevInfModel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ComposeAndApplyAllWritesTheDeviceInfoThatTheNextConnectReads()
        ' Now.Second makes the description change between runs, so the final assert can hardly
        ' pass on a value stored by an earlier run.
        UI.Run(Sub() F.txtDevInfDescription.Text = "Bench " & Now.Second)
        Dim description As String = UI.Run(Function() F.txtDevInfDescription.Text)
        UI.Click(F.cmdComposeAndApplyAll)
        UI.Run(Sub() Assert.Equal("Done", F.lblMainMSG.Text))
        ' Disconnecting, clearing the box and reconnecting leaves the connect's own read as the
        ' only source of the description.
        UI.Disconnect()
        UI.Run(Sub() F.txtDevInfDescription.Text = "")
        UI.Connect(Port)
        UI.Run(Sub() Assert.Equal(description, F.txtDevInfDescription.Text))
    End Sub

    <Fact>
    Public Sub GetAllAndDeComposeFillsTheFieldsFromTheDevice()
        UI.Run(Sub()
                   F.txtDeviceInfoString.Text = ""
                   F.txtDevInfModel.Text = ""
                   F.txtDevInfSections.Text = ""
               End Sub)
        UI.Click(F.cmdSystemGet)
        UI.Run(Sub()
                   ' The info string is checked only by length (184 characters) and by the model
                   ' and section count decomposed from it.
                   Assert.Equal(184, F.txtDeviceInfoString.Text.Length)
                   Assert.Equal("Q1 Tester", F.txtDevInfModel.Text)
                   Assert.Equal("1", F.txtDevInfSections.Text)
                   Assert.Equal("Done", F.lblMainMSG.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ModRegisterWriteThenReadAndModTest()
        ' Two values, the second with a zero high byte, are each written to LINK register D8B0.
        ' Each is read back as two bytes after the box is cleared.
        For Each value In {"1234", "00A5"}
            UI.Run(Sub()
                       F.cmbHDMOD1MODRegGroup.Text = "LINK"
                       F.txtHDMOD1MODRegAddress.Text = "D8B0"
                       F.txtHDMOD1MODRegValue.Text = value
                   End Sub)
            UI.Click(F.cmdHDMOD1MODRegWrite)
            UI.Run(Sub() F.txtHDMOD1MODRegValue.Text = "")
            UI.Click(F.cmdHDMOD1MODRegRead2Byte)
            UI.Run(Sub() Assert.Equal(value, F.txtHDMOD1MODRegValue.Text))
        Next
        ' After 00A5 was written, the one-byte read returns A5.
        UI.Click(F.cmdHDMOD1MODRegRead1Byte)
        UI.Run(Sub() Assert.Equal("A5", F.txtHDMOD1MODRegValue.Text))
        UI.Click(F.cmdHDMOD1MODTest)
        UI.Run(Sub() Assert.Equal("Done", F.lblMainMSG.Text))
    End Sub

    <Fact>
    Public Sub CalibrationStepsWriteTheRegisterThatGetReads()
        UI.Run(Sub()
                   F.cmbHDMOD1MODRegGroup.Text = "OFDM"
                   F.cmbHDMOD1_DC_Step.Text = "10"
                   F.cmbHDMOD1_Cx_Step.Text = "5"
                   F.txtHDMOD1_DC_I.Text = "5"
                   F.txtHDMOD1_C2.Text = "-1"
               End Sub)
        UI.Click(F.cmdHDMOD1_DC_I_Up)
        UI.Run(Sub() Assert.Equal("15", F.txtHDMOD1_DC_I.Text))
        UI.Click(F.cmdHDMOD1_DC_I_Down)
        UI.Click(F.cmdHDMOD1_DC_I_Down)
        UI.Click(F.cmdHDMOD1_C2_Down)
        UI.Run(Sub()
                   ' Both boxes are cleared so the Get clicks have to read -5 and -6 back from the
                   ' register.
                   F.txtHDMOD1_DC_I.Text = ""
                   F.txtHDMOD1_C2.Text = ""
               End Sub)
        UI.Click(F.cmdHDMOD1_DC_I_Get)
        UI.Click(F.cmdHDMOD1_Cx_Get)
        UI.Run(Sub()
                   Assert.Equal("-5", F.txtHDMOD1_DC_I.Text)
                   Assert.Equal("-6", F.txtHDMOD1_C2.Text)
               End Sub)
        For Each mode In {F.cmdHDMOD1_SineMode, F.cmdHDMOD1_COFDMMode}
            UI.Run(Sub() F.lblMainMSG.Text = "")
            UI.Click(mode)
            UI.Run(Sub() Assert.Equal("Done", F.lblMainMSG.Text))
        Next
        ' An empty DC Q value must give "Failed" without sending any command.
        UI.Run(Sub() F.txtHDMOD1_DC_Q.Text = "")
        Dim before As Integer = UI.Log().Length
        UI.Click(F.cmdHDMOD1_DC_Q_Apply)
        UI.Run(Sub() Assert.Equal("Failed", F.lblMainMSG.Text))
        Assert.DoesNotContain("Command sent", UI.Log().Substring(before))
    End Sub

    <Fact>
    Public Sub TableUploadThenTableVersions()
        UI.Run(Sub()
                   F.cmbHDMOD1_Upload_Table.Text = "Table 2"
                   F.cbxTableToENC1.Checked = True
                   F.txtENC1TableVer.Text = ""
               End Sub)
        ' OK confirms the encoder list box. The version read afterwards must be 2.0.0.
        Assert.StartsWith("The Table will be uploaded to the following Encoders:", UI.Answer(Sub() UI.Click(F.cmdHDMOD1_Upload_Table), DialogResult.OK))
        UI.Click(F.cmdGetTableVersionAll)
        UI.Run(Sub() Assert.Equal("2.0.0", F.txtENC1TableVer.Text))
    End Sub

    <Fact>
    Public Sub CompleteDeviceWritesTableInfoDefaultsAndSerialThenDisconnects()
        UI.Run(Sub()
                   F.cmbHDMOD1_Upload_Table.Text = "Table 5"
                   F.cbxTableToENC1.Checked = True
               End Sub)
        ' Each of the four commands must appear after this length, as literal text on this port.
        Dim before As Integer = UI.Log().Length
        UI.Click(F.cmdCompleteDevice)
        UI.Run(Sub()
                   Assert.Equal("Done", F.lblMainMSG.Text)
                   Assert.False(booCommAdapterClassIsOpen)
               End Sub)
        Dim log As String = UI.Log().Substring(before)
        For Each sent In {"0201AB8801000500000000", "02005C96", "0200008303", "02000C85" & String.Concat(Enumerable.Repeat("31", 10)) & "232303"}
            Assert.Contains("Command sent via Port " & Port & ": " & sent, log)
        Next
        ' Complete Device leaves the port closed, so a reconnect is needed before the table
        ' version, 5.0.0, can be read.
        UI.Connect(Port)
        UI.Click(F.cmdGetTableVersionAll)
        UI.Run(Sub() Assert.Equal("5.0.0", F.txtENC1TableVer.Text))
    End Sub

    <Fact>
    Public Sub EncoderStepsTurnTheirIndicatorsGreen()
        ' Selecting index 1 already turns the reset indicator green, before any button is clicked.
        UI.Run(Sub() F.cmbProgPointMOD.SelectedIndex = 1)
        UI.Run(Sub() Assert.Equal(Color.Green, F.indResetENC.BackColor))
        ' Six buttons are clicked in order. Four indicators are checked, and hold and release have
        ' none of their own.
        For Each button In {F.cmdResetENC, F.cmdHoldENC, F.cmdReleaseENC, F.cmdProgEDID, F.cmdProgENC, F.cmdGetENCActivity}
            UI.Click(button)
        Next
        UI.Run(Sub()
                   For Each indicator In {F.indResetENC, F.indProgEDID, F.indProgENC, F.indENCActivity}
                       Assert.Equal(Color.Green, indicator.BackColor)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub HostStepsRunTheirScriptsAndTurnTheirIndicatorsGreen()
        ' The six host buttons are clicked in order, and the four host indicators must all be
        ' green.
        For Each button In {F.cmdResetHost, F.cmdHoldHost, F.cmdReleaseHost, F.cmdProgHost, F.cmdEraseHost, F.cmdProgHostFactory}
            UI.Click(button)
        Next
        UI.Run(Sub()
                   For Each indicator In {F.indResetHost, F.indProgHost, F.indClearHost, F.indProgHostFactory}
                       Assert.Equal(Color.Green, indicator.BackColor)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ProgramAllRunsTheTickedStepsForTheTickedSectionAndTheHost()
        ' The two passes swap the EDID and activity steps. With edid True, EDID1 is green and
        ' activity 1 is gray, and with False the reverse. EDID2 stays gray in both passes.
        For Each edid In {True, False}
            UI.Run(Sub()
                       F.cbxProgEN_MOD1.Checked = True
                       F.cbxProgEN_EDID.Checked = edid
                       F.cbxProgEN_ENC.Checked = True
                       F.cbxProgEN_Activity.Checked = Not edid
                       F.cbxProgHostFW.Checked = True
                   End Sub)
            UI.Click(F.cmdProgAll)
            UI.Run(Sub()
                       For Each indicator In {F.indProgENC1, F.indProgHostFW}
                           Assert.Equal(Color.Green, indicator.BackColor)
                       Next
                       Assert.Equal(If(edid, Color.Green, Color.Gray), F.indProgEDID1.BackColor)
                       Assert.Equal(If(edid, Color.Gray, Color.Green), F.indProgENCActivity1.BackColor)
                       Assert.Equal(Color.Gray, F.indProgEDID2.BackColor)
                       Assert.Equal("Done", F.lblMainMSG.Text)
                   End Sub)
        Next
    End Sub

    <Fact>
    Public Sub CpuHexFileChooserFillsThePathBox()
        ' A one-line hex file is written to the temp folder, and its path goes into the chooser
        ' through UI.Answer. No message box may appear, and the path box must end up with the same
        ' path.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "modconfig-cpu.hex")
        IO.File.WriteAllText(path, ":00000001FF" & vbLf)
        Assert.Null(UI.Answer(Sub() UI.Click(F.cmdCPUHexFile), DialogResult.OK, path))
        UI.Run(Sub() Assert.Equal(path, F.txtCPUHexFilePath.Text))
    End Sub

    ''' <summary>A malformed table, and a short one that Complete Device then does not go on past.</summary>
    <Fact>
    Public Sub OtherTableThatIsMalformedOrShortIsReportedAndNotSent()
        ' Each row holds a table line, the button to click and the text expected just before the
        ' error. The malformed row needs another box text ahead of the error box.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "modconfig-table.txt")
        UI.Run(Sub() F.cmbHDMOD1_Upload_Table.Text = "Table Other")
        For Each c In {({"001   0000  00x0  0000", F.cmdHDMOD1_Upload_Table, vbLf}), ({"001   0000  0000  0000", F.cmdCompleteDevice, ""})}
            IO.File.WriteAllText(path, "Table Ver: 009 000 000" & vbLf & c(0) & vbLf)
            Dim before As Integer = UI.Log().Length
            Dim boxes As String = UI.Answer(Sub() UI.Click(c(1)), DialogResult.OK, path)
            Assert.EndsWith(c(2) & "Table Error in line 2: " & c(0), boxes)
            UI.Run(Sub() Assert.Equal("Failed", F.lblMainMSG.Text))
            Assert.DoesNotContain("Command sent", UI.Log().Substring(before))
            ' After either error the port stays open, whereas a successful Complete Device closes
            ' it.
            Assert.True(UI.Run(Function() booCommAdapterClassIsOpen))
        Next
    End Sub
End Class
