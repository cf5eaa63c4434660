Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeMainWindowLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(330, 129)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(108, 25)
        Me.Label31.TabIndex = 501
        Me.Label31.Text = "ENC 2 FW"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.indProgENC2.BackColor = System.Drawing.Color.Gray
        Me.indProgENC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgENC2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgENC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgENC2.Location = New System.Drawing.Point(300, 129)
        Me.indProgENC2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgENC2.Name = "indProgENC2"
        Me.indProgENC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgENC2.Size = New System.Drawing.Size(24, 25)
        Me.indProgENC2.TabIndex = 500
        Me.indProgENC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(330, 98)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(108, 25)
        Me.Label33.TabIndex = 499
        Me.Label33.Text = "ENC 1 FW"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.indProgENC1.BackColor = System.Drawing.Color.Gray
        Me.indProgENC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgENC1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgENC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgENC1.Location = New System.Drawing.Point(300, 98)
        Me.indProgENC1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgENC1.Name = "indProgENC1"
        Me.indProgENC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgENC1.Size = New System.Drawing.Size(24, 25)
        Me.indProgENC1.TabIndex = 498
        Me.indProgENC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(210, 189)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(66, 25)
        Me.Label23.TabIndex = 497
        Me.Label23.Text = "EDID 4"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.indProgEDID4.BackColor = System.Drawing.Color.Gray
        Me.indProgEDID4.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgEDID4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgEDID4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgEDID4.Location = New System.Drawing.Point(180, 189)
        Me.indProgEDID4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgEDID4.Name = "indProgEDID4"
        Me.indProgEDID4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgEDID4.Size = New System.Drawing.Size(24, 25)
        Me.indProgEDID4.TabIndex = 496
        Me.indProgEDID4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(210, 158)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(66, 25)
        Me.Label25.TabIndex = 495
        Me.Label25.Text = "EDID 3"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.indResetENC.BackColor = System.Drawing.Color.Gray
        Me.indResetENC.Cursor = System.Windows.Forms.Cursors.Default
        Me.indResetENC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indResetENC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indResetENC.Location = New System.Drawing.Point(288, 468)
        Me.indResetENC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indResetENC.Name = "indResetENC"
        Me.indResetENC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indResetENC.Size = New System.Drawing.Size(24, 68)
        Me.indResetENC.TabIndex = 494
        Me.indResetENC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdProgEDID.BackColor = System.Drawing.Color.Khaki
        Me.cmdProgEDID.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdProgEDID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmdProgEDID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdProgEDID.Location = New System.Drawing.Point(348, 462)
        Me.cmdProgEDID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdProgEDID.Name = "cmdProgEDID"
        Me.cmdProgEDID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdProgEDID.Size = New System.Drawing.Size(264, 37)
        Me.cmdProgEDID.TabIndex = 493
        Me.cmdProgEDID.Text = "Prog EDID"
        Me.cmdProgEDID.UseVisualStyleBackColor = False
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(210, 129)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(66, 25)
        Me.Label34.TabIndex = 492
        Me.Label34.Text = "EDID 2"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.indProgENC.BackColor = System.Drawing.Color.Gray
        Me.indProgENC.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgENC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgENC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgENC.Location = New System.Drawing.Point(618, 511)
        Me.indProgENC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgENC.Name = "indProgENC"
        Me.indProgENC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgENC.Size = New System.Drawing.Size(24, 25)
        Me.indProgENC.TabIndex = 491
        Me.indProgENC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(210, 98)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(66, 25)
        Me.Label53.TabIndex = 490
        Me.Label53.Text = "EDID 1"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.indProgEDID.BackColor = System.Drawing.Color.Gray
        Me.indProgEDID.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgEDID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgEDID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgEDID.Location = New System.Drawing.Point(618, 468)
        Me.indProgEDID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgEDID.Name = "indProgEDID"
        Me.indProgEDID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgEDID.Size = New System.Drawing.Size(24, 25)
        Me.indProgEDID.TabIndex = 489
        Me.indProgEDID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbxProgEN_MOD4.AutoSize = True
        Me.cbxProgEN_MOD4.Checked = True
        Me.cbxProgEN_MOD4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxProgEN_MOD4.Location = New System.Drawing.Point(18, 185)
        Me.cbxProgEN_MOD4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxProgEN_MOD4.Name = "cbxProgEN_MOD4"
        Me.cbxProgEN_MOD4.Size = New System.Drawing.Size(149, 28)
        Me.cbxProgEN_MOD4.TabIndex = 487
        Me.cbxProgEN_MOD4.Text = "Modulator 4"
        Me.cbxProgEN_MOD4.UseVisualStyleBackColor = True
        Me.cbxProgEN_MOD3.AutoSize = True
        Me.cbxProgEN_MOD3.Checked = True
        Me.cbxProgEN_MOD3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxProgEN_MOD3.Location = New System.Drawing.Point(18, 154)
        Me.cbxProgEN_MOD3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxProgEN_MOD3.Name = "cbxProgEN_MOD3"
        Me.cbxProgEN_MOD3.Size = New System.Drawing.Size(149, 28)
        Me.cbxProgEN_MOD3.TabIndex = 486
        Me.cbxProgEN_MOD3.Text = "Modulator 3"
        Me.cbxProgEN_MOD3.UseVisualStyleBackColor = True
        Me.cbxProgEN_MOD2.AutoSize = True
        Me.cbxProgEN_MOD2.Checked = True
        Me.cbxProgEN_MOD2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxProgEN_MOD2.Location = New System.Drawing.Point(18, 123)
        Me.cbxProgEN_MOD2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxProgEN_MOD2.Name = "cbxProgEN_MOD2"
        Me.cbxProgEN_MOD2.Size = New System.Drawing.Size(149, 28)
        Me.cbxProgEN_MOD2.TabIndex = 485
        Me.cbxProgEN_MOD2.Text = "Modulator 2"
        Me.cbxProgEN_MOD2.UseVisualStyleBackColor = True
        Me.cbxProgEN_MOD1.AutoSize = True
        Me.cbxProgEN_MOD1.Checked = True
        Me.cbxProgEN_MOD1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxProgEN_MOD1.Location = New System.Drawing.Point(18, 92)
        Me.cbxProgEN_MOD1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxProgEN_MOD1.Name = "cbxProgEN_MOD1"
        Me.cbxProgEN_MOD1.Size = New System.Drawing.Size(149, 28)
        Me.cbxProgEN_MOD1.TabIndex = 484
        Me.cbxProgEN_MOD1.Text = "Modulator 1"
        Me.cbxProgEN_MOD1.UseVisualStyleBackColor = True
        Me.lblMainMSG.BackColor = System.Drawing.SystemColors.Control
        Me.lblMainMSG.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMainMSG.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblMainMSG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMainMSG.Location = New System.Drawing.Point(258, 929)
        Me.lblMainMSG.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMainMSG.Name = "lblMainMSG"
        Me.lblMainMSG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMainMSG.Size = New System.Drawing.Size(246, 49)
        Me.lblMainMSG.TabIndex = 226
        Me.lblMainMSG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMainMSG.Visible = False
        Me.lblMainCurrentTask.BackColor = System.Drawing.SystemColors.Control
        Me.lblMainCurrentTask.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMainCurrentTask.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblMainCurrentTask.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMainCurrentTask.Location = New System.Drawing.Point(516, 935)
        Me.lblMainCurrentTask.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMainCurrentTask.Name = "lblMainCurrentTask"
        Me.lblMainCurrentTask.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMainCurrentTask.Size = New System.Drawing.Size(924, 37)
        Me.lblMainCurrentTask.TabIndex = 254
        Me.lblMainCurrentTask.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMainAdapterStatus.BackColor = System.Drawing.SystemColors.Control
        Me.lblMainAdapterStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMainAdapterStatus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblMainAdapterStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMainAdapterStatus.Location = New System.Drawing.Point(12, 929)
        Me.lblMainAdapterStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMainAdapterStatus.Name = "lblMainAdapterStatus"
        Me.lblMainAdapterStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMainAdapterStatus.Size = New System.Drawing.Size(240, 43)
        Me.lblMainAdapterStatus.TabIndex = 332
        Me.lblMainAdapterStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.picboxLogo1.BackColor = System.Drawing.Color.White
        Me.picboxLogo1.Image = CType(resources.GetObject("picboxLogo1.Image"), System.Drawing.Image)
        Me.picboxLogo1.InitialImage = Nothing
        Me.picboxLogo1.Location = New System.Drawing.Point(6, 168)
        Me.picboxLogo1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.picboxLogo1.Name = "picboxLogo1"
        Me.picboxLogo1.Size = New System.Drawing.Size(246, 751)
        Me.picboxLogo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picboxLogo1.TabIndex = 329
        Me.picboxLogo1.TabStop = False
        Me.picboxLogo1.Visible = False
        Me.lblMainComPort.BackColor = System.Drawing.SystemColors.Control
        Me.lblMainComPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMainComPort.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblMainComPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMainComPort.Location = New System.Drawing.Point(48, 6)
        Me.lblMainComPort.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMainComPort.Name = "lblMainComPort"
        Me.lblMainComPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMainComPort.Size = New System.Drawing.Size(160, 31)
        Me.lblMainComPort.TabIndex = 369
        Me.lblMainComPort.Text = "Select COM ports:"
        Me.lblMainComPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmbMainComPort.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbMainComPort.FormattingEnabled = True
        Me.cmbMainComPort.Location = New System.Drawing.Point(12, 37)
        Me.cmbMainComPort.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbMainComPort.Name = "cmbMainComPort"
        Me.cmbMainComPort.Size = New System.Drawing.Size(226, 29)
        Me.cmbMainComPort.TabIndex = 368
        Me.cmdMainConnect.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMainConnect.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMainConnect.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmdMainConnect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMainConnect.Location = New System.Drawing.Point(12, 78)
        Me.cmdMainConnect.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdMainConnect.Name = "cmdMainConnect"
        Me.cmdMainConnect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMainConnect.Size = New System.Drawing.Size(228, 37)
        Me.cmdMainConnect.TabIndex = 367
        Me.cmdMainConnect.Text = "Connect"
        Me.cmdMainConnect.UseVisualStyleBackColor = False
        Me.cmdMainDisconnect.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMainDisconnect.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMainDisconnect.Enabled = False
        Me.cmdMainDisconnect.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmdMainDisconnect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMainDisconnect.Location = New System.Drawing.Point(12, 123)
        Me.cmdMainDisconnect.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdMainDisconnect.Name = "cmdMainDisconnect"
        Me.cmdMainDisconnect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMainDisconnect.Size = New System.Drawing.Size(228, 37)
        Me.cmdMainDisconnect.TabIndex = 370
        Me.cmdMainDisconnect.Text = "Disconnect"
        Me.cmdMainDisconnect.UseVisualStyleBackColor = False
        Me.picboxLogo2.BackColor = System.Drawing.Color.White
        Me.picboxLogo2.Image = CType(resources.GetObject("picboxLogo2.Image"), System.Drawing.Image)
        Me.picboxLogo2.InitialImage = Nothing
        Me.picboxLogo2.Location = New System.Drawing.Point(6, 168)
        Me.picboxLogo2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.picboxLogo2.Name = "picboxLogo2"
        Me.picboxLogo2.Size = New System.Drawing.Size(246, 751)
        Me.picboxLogo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picboxLogo2.TabIndex = 345
        Me.picboxLogo2.TabStop = False
        Me.picboxLogo2.Visible = False
        Me.picboxLogo3.BackColor = System.Drawing.Color.White
        Me.picboxLogo3.Image = CType(resources.GetObject("picboxLogo3.Image"), System.Drawing.Image)
        Me.picboxLogo3.InitialImage = Nothing
        Me.picboxLogo3.Location = New System.Drawing.Point(6, 168)
        Me.picboxLogo3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.picboxLogo3.Name = "picboxLogo3"
        Me.picboxLogo3.Size = New System.Drawing.Size(246, 751)
        Me.picboxLogo3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picboxLogo3.TabIndex = 348
        Me.picboxLogo3.TabStop = False
        Me.picboxLogo3.Visible = False
        Me.picboxLogo4.BackColor = System.Drawing.Color.White
        Me.picboxLogo4.Image = CType(resources.GetObject("picboxLogo4.Image"), System.Drawing.Image)
        Me.picboxLogo4.InitialImage = Nothing
        Me.picboxLogo4.Location = New System.Drawing.Point(6, 168)
        Me.picboxLogo4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.picboxLogo4.Name = "picboxLogo4"
        Me.picboxLogo4.Size = New System.Drawing.Size(246, 751)
        Me.picboxLogo4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picboxLogo4.TabIndex = 348
        Me.picboxLogo4.TabStop = False
        Me.picboxLogo4.Visible = False
        Me.picboxLogo5.BackColor = System.Drawing.Color.White
        Me.picboxLogo5.Image = CType(resources.GetObject("picboxLogo5.Image"), System.Drawing.Image)
        Me.picboxLogo5.InitialImage = Nothing
        Me.picboxLogo5.Location = New System.Drawing.Point(6, 168)
        Me.picboxLogo5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.picboxLogo5.Name = "picboxLogo5"
        Me.picboxLogo5.Size = New System.Drawing.Size(246, 751)
        Me.picboxLogo5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picboxLogo5.TabIndex = 373
        Me.picboxLogo5.TabStop = False
        Me.picboxLogo5.Visible = False
        Me.picboxLogo6.BackColor = System.Drawing.Color.White
        Me.picboxLogo6.Image = CType(resources.GetObject("picboxLogo6.Image"), System.Drawing.Image)
        Me.picboxLogo6.InitialImage = Nothing
        Me.picboxLogo6.Location = New System.Drawing.Point(6, 168)
        Me.picboxLogo6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.picboxLogo6.Name = "picboxLogo6"
        Me.picboxLogo6.Size = New System.Drawing.Size(246, 751)
        Me.picboxLogo6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picboxLogo6.TabIndex = 374
        Me.picboxLogo6.TabStop = False
        Me.picboxLogo6.Visible = False
        Me.picboxLogo7.BackColor = System.Drawing.Color.White
        Me.picboxLogo7.Image = CType(resources.GetObject("picboxLogo7.Image"), System.Drawing.Image)
        Me.picboxLogo7.InitialImage = Nothing
        Me.picboxLogo7.Location = New System.Drawing.Point(6, 168)
        Me.picboxLogo7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.picboxLogo7.Name = "picboxLogo7"
        Me.picboxLogo7.Size = New System.Drawing.Size(246, 751)
        Me.picboxLogo7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picboxLogo7.TabIndex = 375
        Me.picboxLogo7.TabStop = False
        Me.picboxLogo7.Visible = False
        Me.picboxLogo8.BackColor = System.Drawing.Color.White
        Me.picboxLogo8.Image = CType(resources.GetObject("picboxLogo8.Image"), System.Drawing.Image)
        Me.picboxLogo8.InitialImage = Nothing
        Me.picboxLogo8.Location = New System.Drawing.Point(6, 168)
        Me.picboxLogo8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.picboxLogo8.Name = "picboxLogo8"
        Me.picboxLogo8.Size = New System.Drawing.Size(246, 751)
        Me.picboxLogo8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picboxLogo8.TabIndex = 376
        Me.picboxLogo8.TabStop = False
        Me.picboxLogo8.Visible = False
        Me.picboxLogo9.BackColor = System.Drawing.Color.White
        Me.picboxLogo9.Image = CType(resources.GetObject("picboxLogo9.Image"), System.Drawing.Image)
        Me.picboxLogo9.InitialImage = Nothing
        Me.picboxLogo9.Location = New System.Drawing.Point(6, 168)
        Me.picboxLogo9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.picboxLogo9.Name = "picboxLogo9"
        Me.picboxLogo9.Size = New System.Drawing.Size(246, 751)
        Me.picboxLogo9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picboxLogo9.TabIndex = 378
        Me.picboxLogo9.TabStop = False
        Me.picboxLogo9.Visible = False
        Me.picboxLogo10.BackColor = System.Drawing.Color.White
        Me.picboxLogo10.Image = CType(resources.GetObject("picboxLogo10.Image"), System.Drawing.Image)
        Me.picboxLogo10.InitialImage = Nothing
        Me.picboxLogo10.Location = New System.Drawing.Point(6, 168)
        Me.picboxLogo10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.picboxLogo10.Name = "picboxLogo10"
        Me.picboxLogo10.Size = New System.Drawing.Size(246, 751)
        Me.picboxLogo10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picboxLogo10.TabIndex = 385
        Me.picboxLogo10.TabStop = False
        Me.picboxLogo10.Visible = False
        Me.picboxLogo11.BackColor = System.Drawing.Color.White
        Me.picboxLogo11.Image = CType(resources.GetObject("picboxLogo11.Image"), System.Drawing.Image)
        Me.picboxLogo11.InitialImage = Nothing
        Me.picboxLogo11.Location = New System.Drawing.Point(6, 168)
        Me.picboxLogo11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.picboxLogo11.Name = "picboxLogo11"
        Me.picboxLogo11.Size = New System.Drawing.Size(246, 751)
        Me.picboxLogo11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picboxLogo11.TabIndex = 386
        Me.picboxLogo11.TabStop = False
        Me.picboxLogo11.Visible = False
        Me.lblHDMOD1_LeftLabel.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1_LeftLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1_LeftLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblHDMOD1_LeftLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.lblHDMOD1_LeftLabel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblHDMOD1_LeftLabel.Location = New System.Drawing.Point(6, 176)
        Me.lblHDMOD1_LeftLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1_LeftLabel.Name = "lblHDMOD1_LeftLabel"
        Me.lblHDMOD1_LeftLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1_LeftLabel.Size = New System.Drawing.Size(246, 744)
        Me.lblHDMOD1_LeftLabel.TabIndex = 385
        Me.lblHDMOD1_LeftLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblHDMOD1_LeftLabel.Visible = False
        Me.cbxAdvancedMode.AutoSize = True
        Me.cbxAdvancedMode.Location = New System.Drawing.Point(14, 7)
        Me.cbxAdvancedMode.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxAdvancedMode.Name = "cbxAdvancedMode"
        Me.cbxAdvancedMode.Size = New System.Drawing.Size(22, 21)
        Me.cbxAdvancedMode.TabIndex = 598
        Me.cbxAdvancedMode.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1436, 980)
        Me.Controls.Add(Me.cbxAdvancedMode)
        Me.Controls.Add(Me.lblHDMOD1_LeftLabel)
        Me.Controls.Add(Me.picboxLogo1)
        Me.Controls.Add(Me.picboxLogo8)
        Me.Controls.Add(Me.picboxLogo5)
        Me.Controls.Add(Me.picboxLogo11)
        Me.Controls.Add(Me.picboxLogo2)
        Me.Controls.Add(Me.picboxLogo3)
        Me.Controls.Add(Me.picboxLogo10)
        Me.Controls.Add(Me.picboxLogo9)
        Me.Controls.Add(Me.picboxLogo4)
        Me.Controls.Add(Me.picboxLogo7)
        Me.Controls.Add(Me.picboxLogo6)
        Me.Controls.Add(Me.cmdMainDisconnect)
        Me.Controls.Add(Me.lblMainComPort)
        Me.Controls.Add(Me.cmbMainComPort)
        Me.Controls.Add(Me.cmdMainConnect)
        Me.Controls.Add(Me.lblMainAdapterStatus)
        Me.Controls.Add(Me.lblMainCurrentTask)
        Me.Controls.Add(Me.lblMainMSG)
        Me.Controls.Add(Me.TabCtrl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "MainForm"
        Me.TabCtrl.ResumeLayout(False)
        Me.tabBasic.ResumeLayout(False)
        Me.tabBasic.PerformLayout()
        Me.gbxHDMOD1_IRPower.ResumeLayout(False)
        Me.gbxHDMOD1_SYS.ResumeLayout(False)
        Me.gbxHDMOD1_SYS.PerformLayout()
        Me.gbxHDMOD1_MUX.ResumeLayout(False)
        Me.gbxHDMOD1_MUX.PerformLayout()
        Me.gbxHDMOD1_ENC.ResumeLayout(False)
        Me.gbxHDMOD1_ENC.PerformLayout()
        Me.gbxHDMOD1_Tx.ResumeLayout(False)
        Me.gbxHDMOD1_Tx.PerformLayout()
        Me.gbxATT.ResumeLayout(False)
        Me.tabAbout.ResumeLayout(False)
        Me.gbxProductFeatures.ResumeLayout(False)
        Me.gbxProductFeatures.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabConfig.ResumeLayout(False)
        Me.tabConfig.PerformLayout()
        Me.gbxAux.ResumeLayout(False)
        Me.gbxAux.PerformLayout()
        Me.gbxTables.ResumeLayout(False)
        Me.gbxTables.PerformLayout()
        Me.gbxCalibrate.ResumeLayout(False)
        Me.gbxCalibrate.PerformLayout()
        Me.tabProg.ResumeLayout(False)
        Me.tabProg.PerformLayout()
        CType(Me.picboxLogo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxLogo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxLogo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxLogo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxLogo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxLogo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxLogo7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxLogo8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxLogo9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxLogo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxLogo11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
