' Handles the form's modulator calibration, table upload and encoder controls. Every handler
' except the mode switch first calls CheckAdapter. Each shows a wait status through MSG, calls
' HDMOD methods and usually ends with a done or failed status. The DC and coefficient buttons turn
' a box value plus an optional step into hex text for WriteModRegister. The upload parses a fixed
' 72-line file into one string and sends it to encoders picked by a bit mask; the version read
' uses masks matching the same bits. The channel combo targets a channel through PointMOD, and the
' later encoder handlers act without passing a channel.
Imports System.IO
Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Fifteen buttons share this handler: Apply, Up and Down for each of DC I, DC Q, C1, C2 and
    ''' C3. The button name picks the register, full scale and source box. Up or Down then shifts
    ''' the value by the step in cmbHDMOD1_DC_Step for DC or cmbHDMOD1_Cx_Step for C1 to C3. The box
    ''' is updated, and the register is written in the group shown in cmbHDMOD1MODRegGroup.
    ''' </summary>
    Private Sub cmdHDMOD1_DC_I_Apply_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_DC_I_Down.Click, cmdHDMOD1_DC_I_Up.Click, cmdHDMOD1_DC_I_Apply.Click, cmdHDMOD1_DC_Q_Up.Click, cmdHDMOD1_DC_Q_Down.Click, cmdHDMOD1_DC_Q_Apply.Click, cmdHDMOD1_C3_Up.Click, cmdHDMOD1_C3_Down.Click, cmdHDMOD1_C3_Apply.Click, cmdHDMOD1_C2_Up.Click, cmdHDMOD1_C2_Down.Click, cmdHDMOD1_C2_Apply.Click, cmdHDMOD1_C1_Up.Click, cmdHDMOD1_C1_Down.Click, cmdHDMOD1_C1_Apply.Click

        Dim intVal As Integer
        Dim strModReg As String
        Dim strRegValue As String
        Dim intFullScale As Integer

        'First Check that there is at least one adapter connected.
        If Not CheckAdapter() Then
            Exit Sub
        End If

        MSG(strWait, "Writing a MOD Register.", Color.Coral, True)
        ' A box or step that is not a number ends in the failure status.
        On Error GoTo Read_ErrTag

        Dim cmdDC_Button As Button = sender

        ' Chooses register, full scale and starting value; intFullScale is only used below to
        ' encode negative values.
        Select Case cmdDC_Button.Name
            Case "cmdHDMOD1_DC_I_Apply",
                     "cmdHDMOD1_DC_I_Up",
                     "cmdHDMOD1_DC_I_Down"
                strModReg = "0F763"
                intFullScale = 256
                intVal = Int(txtHDMOD1_DC_I.Text)

            Case "cmdHDMOD1_DC_Q_Apply",
                     "cmdHDMOD1_DC_Q_Up",
                     "cmdHDMOD1_DC_Q_Down"
                strModReg = "0F765"
                intFullScale = 256
                intVal = Int(txtHDMOD1_DC_Q.Text)

            Case "cmdHDMOD1_C1_Apply",
                     "cmdHDMOD1_C1_Up",
                     "cmdHDMOD1_C1_Down"
                strModReg = "0F752"
                intFullScale = 1024
                intVal = Int(txtHDMOD1_C1.Text)

            Case "cmdHDMOD1_C2_Apply",
                     "cmdHDMOD1_C2_Up",
                     "cmdHDMOD1_C2_Down"
                strModReg = "0F754"
                intFullScale = 1024
                intVal = Int(txtHDMOD1_C2.Text)

            Case "cmdHDMOD1_C3_Apply",
                     "cmdHDMOD1_C3_Up",
                     "cmdHDMOD1_C3_Down"
                strModReg = "0F756"
                intFullScale = 1024
                intVal = Int(txtHDMOD1_C3.Text)

            ' A sender not listed above exits with an error message and no done or failed status.
            Case Else
                AppErrMSG("Unknown sender in DC calibration")
                Exit Sub
        End Select

        ' Apply buttons match no case here, so they write the box value unchanged.
        Select Case cmdDC_Button.Name

            Case "cmdHDMOD1_DC_I_Down",
                     "cmdHDMOD1_DC_Q_Down"
                intVal -= Int(cmbHDMOD1_DC_Step.Text)

            Case "cmdHDMOD1_DC_I_Up",
                     "cmdHDMOD1_DC_Q_Up"
                intVal += Int(cmbHDMOD1_DC_Step.Text)

            Case "cmdHDMOD1_C1_Down",
                     "cmdHDMOD1_C2_Down",
                     "cmdHDMOD1_C3_Down"
                intVal -= Int(cmbHDMOD1_Cx_Step.Text)

            Case "cmdHDMOD1_C1_Up",
                     "cmdHDMOD1_C2_Up",
                     "cmdHDMOD1_C3_Up"
                intVal += Int(cmbHDMOD1_Cx_Step.Text)

        End Select

        If intVal >= 0 Then
            strRegValue = FormatRegister(Hex(intVal), "Hex", 2)
        Else
            strRegValue = FormatRegister(Hex(2 * intFullScale + intVal), "Hex", 2)
        End If

        ' The new value goes back into its box before the write, so repeated Up or Down clicks
        ' accumulate from the shown value even if the write then fails.
        Select Case cmdDC_Button.Name

            Case "cmdHDMOD1_DC_I_Up",
                     "cmdHDMOD1_DC_I_Down",
                     "cmdHDMOD1_DC_I_Apply"
                txtHDMOD1_DC_I.Text = intVal

            Case "cmdHDMOD1_DC_Q_Up",
                     "cmdHDMOD1_DC_Q_Down",
                     "cmdHDMOD1_DC_Q_Apply"
                txtHDMOD1_DC_Q.Text = intVal

            Case "cmdHDMOD1_C1_Down",
                     "cmdHDMOD1_C1_Up",
                     "cmdHDMOD1_C1_Apply"
                txtHDMOD1_C1.Text = intVal

            Case "cmdHDMOD1_C2_Down",
                     "cmdHDMOD1_C2_Up",
                     "cmdHDMOD1_C2_Apply"
                txtHDMOD1_C2.Text = intVal

            Case "cmdHDMOD1_C3_Down",
                     "cmdHDMOD1_C3_Up",
                     "cmdHDMOD1_C3_Apply"
                txtHDMOD1_C3.Text = intVal

        End Select

        ' Repaints the form so the updated box is visible while the register write runs.
        Me.Refresh()

        ' A false result joins the same failure status as a non-numeric box or step.
        If Not HDMOD.WriteModRegister(cmbHDMOD1MODRegGroup.Text, strModReg, strRegValue) Then
            GoTo Read_ErrTag
        End If

        MSG(strDone, "", Color.YellowGreen, True)
        Exit Sub

Read_ErrTag:
        MSG(strFailed, "", Color.Coral, False)
    End Sub

    ''' <summary>
    ''' Switches mode by writing 0001 for sine or 0000 for COFDM to register F751 in the OFDM group;
    ''' this handler does not call CheckAdapter first.
    ''' </summary>
    Private Sub cmdHDMOD1_SineMode_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_COFDMMode.Click, cmdHDMOD1_SineMode.Click
        Dim strModReg As String
        Dim strRegValue As String
        Dim cmdMode_Button As Button = sender

        Select Case cmdMode_Button.Name
            Case "cmdHDMOD1_SineMode"
                strRegValue = "0001"
            Case "cmdHDMOD1_COFDMMode"
                strRegValue = "0000"
            Case Else
                AppErrMSG("Unknown Mod Mode")
                Exit Sub
        End Select

        strModReg = "F751"
        If Not HDMOD.WriteModRegister("OFDM", strModReg, strRegValue) Then
            GoTo ErrTag
        End If

        'I only need to restore calibration when going into COFDM mode.
        If cmdMode_Button.Name = "cmdHDMOD1_COFDMMode" Then
            ' Calibration is restored only after the mode register write has succeeded; either
            ' step failing shows the failed status.
            If Not HDMOD.SetCalibrationData() Then
                GoTo ErrTag
            End If
        End If

        MSG(strDone, "", Color.YellowGreen, True)
        Exit Sub

ErrTag:
        MSG(strFailed, "", Color.Coral, False)
    End Sub

    ''' <summary>
    ''' Builds one string from a calibration table file and uploads it to the selected encoders. The
    ''' file must have exactly 72 lines of 22 characters: a version header, 70 rows of three values
    ''' and an end marker line.
    ''' </summary>
    Private Sub cmdHDMOD1_Upload_Table_Click(sender As Object, e As EventArgs) Handles cmdHDMOD1_Upload_Table.Click
        Dim intDestENC As Integer
        Dim strFilename As String
        Dim objFile As StreamReader
        Dim strReadLine As String
        Dim intLineCntr As Integer = 0
        Dim strFromCh As String
        Dim strToCh As String
        Dim strStepCh As String
        Dim intFromCh As Integer
        Dim intToCh As Integer
        Dim intStepCh As Integer
        Dim strTableString As String = ""
        Dim strTableError As String = ""

        'First Check that there is at least one adapter connected.
        If Not CheckAdapter() Then
            Exit Sub
        End If

        MSG(strWait, "Uploading RF Calibration Data.", Color.Coral, True)

        'Determine the filename of the Table Environment Variable
        'This is done in a separate block so that the txt descriptors can vary.
        Select Case cmbHDMOD1_Upload_Table.Text
            ' Tables 1 to 7 open fixed file names with no directory, so they are looked up
            ' relative to the current directory; Table Other asks for a file.
            Case "Table 1"
                strFilename = "HDMOD1 Table 1.txt"
            Case "Table 2"
                strFilename = "HDMOD1 Table 2.txt"
            Case "Table 3"
                strFilename = "HDMOD1 Table 3.txt"
            Case "Table 4"
                strFilename = "HDMOD1 Table 4.txt"
            Case "Table 5"
                strFilename = "HDMOD1 Table 5.txt"
            Case "Table 6"
                strFilename = "HDMOD1 Table 6.txt"
            Case "Table 7"
                strFilename = "HDMOD1 Table 7.txt"
            Case "Table Other"
                strFilename = GetFile2Open("*.txt|*.txt")
            Case Else
                MsgBox("Not a valid Table Name.")
                Exit Sub
        End Select

            'Inform the user where the Table is being sent
            Dim strSendingTable As String = "The Table will be uploaded to the following Encoders:" & ControlChars.NewLine

            ' A checked encoder counts only if the device reports enough sections, and adds bit 2
            ' ^ (n - 1). With ENC1 and ENC3 checked on a four-section device the mask is 1 + 4 =
            ' 5.
            If cbxTableToENC1.CheckState = CheckState.Checked And HDMOD.DeviceInfo.intSections >= 1 Then
                strSendingTable &= "ENC1" & ControlChars.NewLine
                intDestENC += 2 ^ 0
            End If
            If cbxTableToENC2.CheckState = CheckState.Checked And HDMOD.DeviceInfo.intSections >= 2 Then
                strSendingTable &= "ENC2" & ControlChars.NewLine
                intDestENC += 2 ^ 1
            End If
            If cbxTableToENC3.CheckState = CheckState.Checked And HDMOD.DeviceInfo.intSections >= 3 Then
                strSendingTable &= "ENC3" & ControlChars.NewLine
                intDestENC += 2 ^ 2
            End If
            If cbxTableToENC4.CheckState = CheckState.Checked And HDMOD.DeviceInfo.intSections >= 4 Then
                strSendingTable &= "ENC4" & ControlChars.NewLine
                intDestENC += 2 ^ 3
            End If

            ' The prompt is shown even when no encoder is selected. In that case the list is empty
            ' and the mask is 0.
        ' When sender is cmdCompleteDevice there is no confirmation.
        If Not sender.Equals(cmdCompleteDevice) Then
            ' Cancel leaves before any file is read, without a done or failed status.
            Dim intUserSel As Integer = MsgBox(strSendingTable, MsgBoxStyle.OkCancel)
            If intUserSel = MsgBoxResult.Cancel Then
                Exit Sub
            End If

        End If

        'The user was queried which Table Upload path should be used.
        On Error GoTo TableError

        ' From the On Error above, a runtime error here or anywhere later in this method jumps to
        ' TableError.
        objFile = My.Computer.FileSystem.OpenTextFileReader(strFilename)

        'Time to read in Table Data
        While Not objFile.EndOfStream

            strReadLine = objFile.ReadLine

            intLineCntr += 1
            ' A 73rd line ends the parse as an error, so the file can hold at most 72 lines.
            If intLineCntr > 72 Then GoTo TableFly 'Table File is too big or incorrect.
            If Not Len(strReadLine) = 22 Then GoTo TableFly '22 characters per line expected.

            'First line has the Verision number
            If intLineCntr = 1 Then
                ' The header must begin with the 11-character text Table Ver: , so its three
                ' 3-character fields start at columns 12, 16 and 20. A field that
                ' CheckNumericString rejects fails the table.
                If Not InStr(strReadLine, "Table Ver: ") = 1 Then GoTo TableFly
                strFromCh = Mid(strReadLine, 12, 3)
                strToCh = Mid(strReadLine, 16, 3)
                strStepCh = Mid(strReadLine, 20, 3)
                If Not (CheckNumericString(strFromCh, "int", False) And
                        CheckNumericString(strToCh, "int", False) And
                        CheckNumericString(strStepCh, "int", False)) Then
                    GoTo TableFly
                End If
                intFromCh = CInt(strFromCh)
                intToCh = CInt(strToCh)
                intStepCh = CInt(strStepCh)
                ' Header values go through Hex and FormatRegister, for example 70 gives Hex 46,
                ' while the row values below go through TwoComplDec2Word.
                strTableString = FormatRegister(Hex(intFromCh), "hex", 2) &
                    FormatRegister(Hex(intToCh), "hex", 2) &
                    FormatRegister(Hex(intStepCh), "hex", 2)
            End If

            'At this point check whether the last line of the table has been reached.
            'This may be on every line, but would slow the process.
            If intLineCntr = 72 AndAlso InStr(strReadLine, "**** End of Table ****") = 0 Then GoTo TableFly

            ' Rows 2 to 71, 70 in all, hold three 4-character fields at columns 7, 13 and 19. Each
            ' is checked, converted and appended in row order after the header's three fields.
            If intLineCntr > 1 And intLineCntr < 72 Then
                strFromCh = Mid(strReadLine, 7, 4)
                strToCh = Mid(strReadLine, 13, 4)
                strStepCh = Mid(strReadLine, 19, 4)
                If Not (CheckNumericString(strFromCh, "int", False) And
                        CheckNumericString(strToCh, "int", False) And
                        CheckNumericString(strStepCh, "int", False)) Then
                    GoTo TableFly
                End If
                intFromCh = CInt(strFromCh)
                intToCh = CInt(strToCh)
                intStepCh = CInt(strStepCh)
                strTableString &= TwoComplDec2Word(intFromCh) &
                                TwoComplDec2Word(intToCh) &
                                TwoComplDec2Word(intStepCh)
            End If

        End While
        ' A table that ends before its 72nd line lacks the end marker.
        If intLineCntr < 72 Then GoTo TableFly

        ' The file is closed here on success and at TableFly on a parse error.
        objFile.Close()

        ' The mask becomes hex text, formatted with width 1: all four encoders give 15, Hex F.
        ' With none selected it is 0.
        Dim strTableDest As String = FormatRegister(Hex(intDestENC), "Hex", 1)

        ' An upload failure skips the message box and goes straight to ErrTag.
        If Not HDMOD.UpLoadTable(strTableDest, strTableString) Then
            GoTo ErrTag
        End If

        MSG(strDone, "", Color.YellowGreen, True)
        Exit Sub

' Reports the line count and the last line read. For a file shorter than 72 lines that is the
' final line; for an empty file the count is 0.
TableFly:
        strTableError &= "Table Error in line " & intLineCntr & ": " & strReadLine
        objFile.Close()
        GoTo ErrTag2

' Also reached by any other runtime error after On Error, such as a conversion or upload
' exception; the text still names the file.
TableError:
        strTableError = "File not found: " & strFilename

' The labels fall through into ErrTag, so a message box appears only when error text was built.
' booGlobalError is set on every failure path of the upload.
ErrTag2:
        If Not strTableError = "" Then MsgBox(strTableError)

ErrTag:
        booGlobalError = True
        MSG(strFailed, "", Color.Coral, False)

    End Sub

    ''' <summary>
    ''' Reads the version of each present encoder, passing masks 01, 02, 04 and 08, the same bits
    ''' the upload sets per encoder. The first failed read stops the rest, and boxes already filled
    ''' keep their new text.
    ''' </summary>
    Private Sub cmdGetTableVersionAll_Click(sender As Object, e As EventArgs) Handles cmdGetTableVersionAll.Click
        Dim strTableVersion As String = ""

        'First Check that there is at least one adapter connected.
        If Not CheckAdapter() Then
            Exit Sub
        End If

        MSG(strWait, "Reading Table Version.", Color.Coral, True)

        If HDMOD.DeviceInfo.intSections >= 1 Then
            If Not HDMOD.ReadTableVersion("01", strTableVersion) Then
                GoTo Read_ErrTag
            Else
                txtENC1TableVer.Text = strTableVersion
            End If
        End If

        If HDMOD.DeviceInfo.intSections >= 2 Then
            If Not HDMOD.ReadTableVersion("02", strTableVersion) Then
                GoTo Read_ErrTag
            Else
                txtENC2TableVer.Text = strTableVersion
            End If
        End If

        If HDMOD.DeviceInfo.intSections >= 3 Then
            If Not HDMOD.ReadTableVersion("04", strTableVersion) Then
                GoTo Read_ErrTag
            Else
                txtENC3TableVer.Text = strTableVersion
            End If
        End If

        If HDMOD.DeviceInfo.intSections >= 4 Then
            If Not HDMOD.ReadTableVersion("08", strTableVersion) Then
                GoTo Read_ErrTag
            Else
                txtENC4TableVer.Text = strTableVersion
            End If
        End If

        MSG(strDone, "", Color.YellowGreen, True)
        Exit Sub

Read_ErrTag:
        MSG(strFailed, "", Color.Coral, False)
    End Sub

    ''' <summary>
    ''' Calls PointMOD(0), then PointMOD with the selected index. It then sets the EDID and ENC
    ''' indicators to gray and the reset indicator to green. Indices 0 to intSections are accepted.
    ''' </summary>
    Private Sub cmbProgPointMOD_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbProgPointMOD.SelectedIndexChanged
        Dim intChannel As Integer

        'First Check that there is at least one adapter connected.
        If Not CheckAdapter() Then
            Exit Sub
        End If

        intChannel = cmbProgPointMOD.SelectedIndex

        MSG(strWait, "Selecting Channel " & intChannel, Color.Coral, True)

        ' An index above intSections shows an error and falls through to the failed status,
        ' leaving the indicators unchanged.
        If intChannel < 0 Or intChannel > HDMOD.DeviceInfo.intSections Then
            AppErrMSG("Channel " & intChannel & " is not supported.")
        Else
            If Not HDMOD.PointMOD(0) Then GoTo ErrTag
            If Not HDMOD.PointMOD(intChannel) Then GoTo ErrTag
            indProgEDID.BackColor = Color.Gray
            indProgENC.BackColor = Color.Gray
            indResetENC.BackColor = Color.Green
            MSG(strDone, "", Color.YellowGreen, True)
            Exit Sub
        End If
ErrTag:
        MSG(strFailed, "", Color.Coral, False)
    End Sub

    ''' <summary>
    ''' Release, hold and reset share this handler; the sender maps to 0, 1 or 2 for ResetENC.
    ''' intChannel here only labels the status text.
    ''' </summary>
    Private Sub cmdResetENC_Click(sender As Object, e As EventArgs) Handles cmdHoldENC.Click, cmdResetENC.Click, cmdReleaseENC.Click
        Dim int_Sel As Integer

        'First Check that there is at least one adapter connected.
        If Not CheckAdapter() Then
            Exit Sub
        End If

        Dim intChannel As Integer = cmbProgPointMOD.SelectedIndex + 1

        MSG(strWait, "Holding / Releasing Encoder on Channel " & intChannel, Color.Coral, True)

        ' A sender other than the three buttons reports an internal error and takes the failure
        ' path, which also turns the indicator red.
        If sender.Equals(cmdReleaseENC) Then
            int_Sel = 0
        ElseIf sender.Equals(cmdHoldENC) Then
            int_Sel = 1
        ElseIf sender.Equals(cmdResetENC) Then
            int_Sel = 2
        Else
            AppErrMSG("Internal Error")
            GoTo ErrTag
        End If

        indResetENC.BackColor = Color.Orange
        If Not HDMOD.ResetENC(int_Sel) Then
            GoTo ErrTag
        Else
            indResetENC.BackColor = Color.Green
        End If

        MSG(strDone, "", Color.YellowGreen, True)
        Exit Sub

ErrTag:
        indResetENC.BackColor = Color.Red
        MSG(strFailed, "", Color.Coral, False)
    End Sub

    ''' <summary>
    ''' ProgEDID takes no channel argument; the channel number only labels the status text. The
    ''' indicator goes orange while busy, then green or red.
    ''' </summary>
    Private Sub cmdProgEDID_Click(sender As Object, e As EventArgs) Handles cmdProgEDID.Click

        'First Check that there is at least one adapter connected.
        If Not CheckAdapter() Then
            Exit Sub
        End If

        Dim intChannel As Integer = cmbProgPointMOD.SelectedIndex + 1

        MSG(strWait, "Programming EDID " & intChannel, Color.Coral, True)

        indProgEDID.BackColor = Color.Orange
        If Not HDMOD.ProgEDID() Then
            GoTo ErrTag
        Else
            indProgEDID.BackColor = Color.Green
        End If

        MSG(strDone, "", Color.YellowGreen, True)
        Exit Sub

ErrTag:
        indProgEDID.BackColor = Color.Red
        MSG(strFailed, "", Color.Coral, False)
    End Sub

    ''' <summary>
    ''' ProgENC takes no channel argument; the channel number only labels the status text. The
    ''' indicator goes orange while busy, then green or red.
    ''' </summary>
    Private Sub cmdProgENC_Click(sender As Object, e As EventArgs) Handles cmdProgENC.Click

        'First Check that there is at least one adapter connected.
        If Not CheckAdapter() Then
            Exit Sub
        End If

        Dim intChannel As Integer = cmbProgPointMOD.SelectedIndex + 1

        MSG(strWait, "Programming ENC on Channel " & intChannel, Color.Coral, True)

        indProgENC.BackColor = Color.Orange
        If Not HDMOD.ProgENC() Then
            GoTo ErrTag
        Else
            indProgENC.BackColor = Color.Green
        End If

        MSG(strDone, "", Color.YellowGreen, True)
        Exit Sub

ErrTag:
        indProgENC.BackColor = Color.Red
        MSG(strFailed, "", Color.Coral, False)
    End Sub

    ''' <summary>
    ''' Activity 0 shows green and 1 shows red. Any other value reports an error and takes the
    ''' failure path, which also sets red, so only the status message tells 1 apart from a failure.
    ''' </summary>
    Private Sub cmdGetENCActivity_Click(sender As Object, e As EventArgs) Handles cmdGetENCActivity.Click
        Dim intActivity As Integer

        'First Check that there is at least one adapter connected.
        If Not CheckAdapter() Then
            Exit Sub
        End If

        Dim intChannel As Integer = cmbProgPointMOD.SelectedIndex + 1

        MSG(strWait, "Reading ENC Activity " & intChannel, Color.Coral, True)

        indENCActivity.BackColor = Color.Orange
        If Not HDMOD.GetENCActivity(intActivity) Then
            GoTo ErrTag
        Else
            Select Case intActivity
                Case 0
                    indENCActivity.BackColor = Color.Green
                Case 1
                    indENCActivity.BackColor = Color.Red
                Case Else
                    AppErrMSG("Unknown ENC Activity: " & intActivity)
                    GoTo ErrTag
            End Select
        End If

        MSG(strDone, "", Color.YellowGreen, True)
        Exit Sub

ErrTag:
        indENCActivity.BackColor = Color.Red
        MSG(strFailed, "", Color.Coral, False)
    End Sub

End Class
