Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeTablesCalibrationLayout()
        Me.cbxTableToENC2.UseVisualStyleBackColor = True
        '
        'cbxTableToENC1
        '
        Me.cbxTableToENC1.AutoSize = True
        Me.cbxTableToENC1.Checked = True
        Me.cbxTableToENC1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxTableToENC1.Location = New System.Drawing.Point(582, 32)
        Me.cbxTableToENC1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxTableToENC1.Name = "cbxTableToENC1"
        Me.cbxTableToENC1.Size = New System.Drawing.Size(163, 28)
        Me.cbxTableToENC1.TabIndex = 480
        Me.cbxTableToENC1.Text = "UpL to ENC 1"
        Me.cbxTableToENC1.UseVisualStyleBackColor = True
        '
        'cmdGetTableVersionAll
        '
        Me.cmdGetTableVersionAll.BackColor = System.Drawing.Color.Khaki
        Me.cmdGetTableVersionAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetTableVersionAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdGetTableVersionAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetTableVersionAll.Location = New System.Drawing.Point(6, 25)
        Me.cmdGetTableVersionAll.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdGetTableVersionAll.Name = "cmdGetTableVersionAll"
        Me.cmdGetTableVersionAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetTableVersionAll.Size = New System.Drawing.Size(96, 74)
        Me.cmdGetTableVersionAll.TabIndex = 479
        Me.cmdGetTableVersionAll.Text = "Get Ver"
        Me.cmdGetTableVersionAll.UseVisualStyleBackColor = False
        '
        'txtENC4TableVer
        '
        Me.txtENC4TableVer.AcceptsReturn = True
        Me.txtENC4TableVer.BackColor = System.Drawing.SystemColors.Window
        Me.txtENC4TableVer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtENC4TableVer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtENC4TableVer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtENC4TableVer.Location = New System.Drawing.Point(472, 68)
        Me.txtENC4TableVer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtENC4TableVer.MaxLength = 0
        Me.txtENC4TableVer.Name = "txtENC4TableVer"
        Me.txtENC4TableVer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtENC4TableVer.Size = New System.Drawing.Size(104, 28)
        Me.txtENC4TableVer.TabIndex = 477
        Me.txtENC4TableVer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(352, 68)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(118, 31)
        Me.Label22.TabIndex = 478
        Me.Label22.Text = "ENC4 Table Ver"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtENC3TableVer
        '
        Me.txtENC3TableVer.AcceptsReturn = True
        Me.txtENC3TableVer.BackColor = System.Drawing.SystemColors.Window
        Me.txtENC3TableVer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtENC3TableVer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtENC3TableVer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtENC3TableVer.Location = New System.Drawing.Point(472, 31)
        Me.txtENC3TableVer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtENC3TableVer.MaxLength = 0
        Me.txtENC3TableVer.Name = "txtENC3TableVer"
        Me.txtENC3TableVer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtENC3TableVer.Size = New System.Drawing.Size(104, 28)
        Me.txtENC3TableVer.TabIndex = 475
        Me.txtENC3TableVer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(352, 31)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(118, 31)
        Me.Label14.TabIndex = 476
        Me.Label14.Text = "ENC3 Table Ver"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtENC2TableVer
        '
        Me.txtENC2TableVer.AcceptsReturn = True
        Me.txtENC2TableVer.BackColor = System.Drawing.SystemColors.Window
        Me.txtENC2TableVer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtENC2TableVer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtENC2TableVer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtENC2TableVer.Location = New System.Drawing.Point(224, 68)
        Me.txtENC2TableVer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtENC2TableVer.MaxLength = 0
        Me.txtENC2TableVer.Name = "txtENC2TableVer"
        Me.txtENC2TableVer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtENC2TableVer.Size = New System.Drawing.Size(106, 28)
        Me.txtENC2TableVer.TabIndex = 473
        Me.txtENC2TableVer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(108, 68)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(116, 31)
        Me.Label13.TabIndex = 474
        Me.Label13.Text = "ENC2 Table Ver"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdHDMOD1_Upload_Table
        '
        Me.cmdHDMOD1_Upload_Table.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_Upload_Table.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_Upload_Table.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_Upload_Table.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_Upload_Table.Location = New System.Drawing.Point(598, 103)
        Me.cmdHDMOD1_Upload_Table.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_Upload_Table.Name = "cmdHDMOD1_Upload_Table"
        Me.cmdHDMOD1_Upload_Table.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_Upload_Table.Size = New System.Drawing.Size(138, 37)
        Me.cmdHDMOD1_Upload_Table.TabIndex = 437
        Me.cmdHDMOD1_Upload_Table.Text = "Upload Table"
        Me.cmdHDMOD1_Upload_Table.UseVisualStyleBackColor = False
        '
        'txtENC1TableVer
        '
        Me.txtENC1TableVer.AcceptsReturn = True
        Me.txtENC1TableVer.BackColor = System.Drawing.SystemColors.Window
        Me.txtENC1TableVer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtENC1TableVer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtENC1TableVer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtENC1TableVer.Location = New System.Drawing.Point(224, 31)
        Me.txtENC1TableVer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtENC1TableVer.MaxLength = 0
        Me.txtENC1TableVer.Name = "txtENC1TableVer"
        Me.txtENC1TableVer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtENC1TableVer.Size = New System.Drawing.Size(106, 28)
        Me.txtENC1TableVer.TabIndex = 471
        Me.txtENC1TableVer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(108, 31)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(116, 31)
        Me.Label10.TabIndex = 472
        Me.Label10.Text = "ENC1 Table Ver"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label265
        '
        Me.Label265.BackColor = System.Drawing.SystemColors.Control
        Me.Label265.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label265.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label265.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label265.Location = New System.Drawing.Point(639, 834)
        Me.Label265.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label265.Name = "Label265"
        Me.Label265.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label265.Size = New System.Drawing.Size(102, 31)
        Me.Label265.TabIndex = 469
        Me.Label265.Text = "ENC Mode"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label265.Visible = False
        '
        'cmbHDMOD1ENCMode
        '
        Me.cmbHDMOD1ENCMode.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1ENCMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1ENCMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1ENCMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1ENCMode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1ENCMode.Items.AddRange(New Object() {"CBR", "VBR", "Fixed QP", "CVBR"})
        Me.cmbHDMOD1ENCMode.Location = New System.Drawing.Point(744, 836)
        Me.cmbHDMOD1ENCMode.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1ENCMode.Name = "cmbHDMOD1ENCMode"
        Me.cmbHDMOD1ENCMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1ENCMode.Size = New System.Drawing.Size(40, 29)
        Me.cmbHDMOD1ENCMode.TabIndex = 468
        Me.cmbHDMOD1ENCMode.Visible = False
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.SystemColors.Control
        Me.Label256.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label256.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label256.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label256.Location = New System.Drawing.Point(448, 836)
        Me.Label256.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label256.Name = "Label256"
        Me.Label256.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label256.Size = New System.Drawing.Size(102, 31)
        Me.Label256.TabIndex = 465
        Me.Label256.Text = "Audio Gain"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label256.Visible = False
        '
        'cmbHDMOD1AudioGain
        '
        Me.cmbHDMOD1AudioGain.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1AudioGain.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1AudioGain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1AudioGain.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1AudioGain.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1AudioGain.Items.AddRange(New Object() {"0", "50", "100"})
        Me.cmbHDMOD1AudioGain.Location = New System.Drawing.Point(558, 838)
        Me.cmbHDMOD1AudioGain.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1AudioGain.Name = "cmbHDMOD1AudioGain"
        Me.cmbHDMOD1AudioGain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1AudioGain.Size = New System.Drawing.Size(40, 29)
        Me.cmbHDMOD1AudioGain.TabIndex = 464
        Me.cmbHDMOD1AudioGain.Visible = False
        '
        'Label259
        '
        Me.Label259.BackColor = System.Drawing.SystemColors.Control
        Me.Label259.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label259.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label259.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label259.Location = New System.Drawing.Point(228, 838)
        Me.Label259.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label259.Name = "Label259"
        Me.Label259.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label259.Size = New System.Drawing.Size(138, 31)
        Me.Label259.TabIndex = 467
        Me.Label259.Text = "Aspect Ratio"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label259.Visible = False
        '
        'cmbHDMOD1AspectRatio
        '
        Me.cmbHDMOD1AspectRatio.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1AspectRatio.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1AspectRatio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1AspectRatio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1AspectRatio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1AspectRatio.Items.AddRange(New Object() {"16:9", "4:3"})
        Me.cmbHDMOD1AspectRatio.Location = New System.Drawing.Point(366, 840)
        Me.cmbHDMOD1AspectRatio.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1AspectRatio.Name = "cmbHDMOD1AspectRatio"
        Me.cmbHDMOD1AspectRatio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1AspectRatio.Size = New System.Drawing.Size(40, 29)
        Me.cmbHDMOD1AspectRatio.TabIndex = 466
        Me.cmbHDMOD1AspectRatio.Visible = False
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.SystemColors.Control
        Me.Label261.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label261.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label261.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label261.Location = New System.Drawing.Point(14, 838)
        Me.Label261.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label261.Name = "Label261"
        Me.Label261.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label261.Size = New System.Drawing.Size(138, 31)
        Me.Label261.TabIndex = 463
        Me.Label261.Text = "Avr Video BR"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label261.Visible = False
        '
        'cmbHDMOD1AvrVideoBR
        '
        Me.cmbHDMOD1AvrVideoBR.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1AvrVideoBR.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1AvrVideoBR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1AvrVideoBR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1AvrVideoBR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1AvrVideoBR.Items.AddRange(New Object() {"2000", "4000", "8000", "16000", "18000"})
        Me.cmbHDMOD1AvrVideoBR.Location = New System.Drawing.Point(156, 840)
        Me.cmbHDMOD1AvrVideoBR.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1AvrVideoBR.Name = "cmbHDMOD1AvrVideoBR"
        Me.cmbHDMOD1AvrVideoBR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1AvrVideoBR.Size = New System.Drawing.Size(40, 29)
        Me.cmbHDMOD1AvrVideoBR.TabIndex = 462
        Me.cmbHDMOD1AvrVideoBR.Visible = False
        '
        'gbxCalibrate
        '
        Me.gbxCalibrate.Controls.Add(Me.cmbSelectSection)
        Me.gbxCalibrate.Controls.Add(Me.Label62)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1MODTest)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1MODRegRead2Byte)
        Me.gbxCalibrate.Controls.Add(Me.Label3)
        Me.gbxCalibrate.Controls.Add(Me.cmbHDMOD1MODRegGroup)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_Cx_Get)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_COFDMMode)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_SineMode)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_C2_Get)
        Me.gbxCalibrate.Controls.Add(Me.txtHDMOD1MODRegValue)
        Me.gbxCalibrate.Controls.Add(Me.txtHDMOD1MODRegAddress)
        Me.gbxCalibrate.Controls.Add(Me.Label11)
        Me.gbxCalibrate.Controls.Add(Me.Label7)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1MODRegWrite)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1MODRegRead1Byte)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_C3_Get)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_DC_I_Down)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_C3_Apply)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_DC_I_Up)
        Me.gbxCalibrate.Controls.Add(Me.Label17)
        Me.gbxCalibrate.Controls.Add(Me.Label21)
        Me.gbxCalibrate.Controls.Add(Me.cmbHDMOD1_DC_Step)
        Me.gbxCalibrate.Controls.Add(Me.txtHDMOD1_C3)
        Me.gbxCalibrate.Controls.Add(Me.txtHDMOD1_DC_I)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_C3_Up)
        Me.gbxCalibrate.Controls.Add(Me.Label15)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_C3_Down)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_DC_I_Apply)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_DC_I_Get)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_C2_Apply)
        Me.gbxCalibrate.Controls.Add(Me.Label16)
        Me.gbxCalibrate.Controls.Add(Me.Label19)
        Me.gbxCalibrate.Controls.Add(Me.txtHDMOD1_C2)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_DC_Q_Down)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_C2_Up)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_DC_Q_Up)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_C2_Down)
        Me.gbxCalibrate.Controls.Add(Me.txtHDMOD1_DC_Q)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_C1_Get)
        Me.gbxCalibrate.Controls.Add(Me.Label18)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_C1_Apply)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_DC_Q_Apply)
        Me.gbxCalibrate.Controls.Add(Me.Label20)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_DC_Q_Get)
        Me.gbxCalibrate.Controls.Add(Me.txtHDMOD1_C1)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_C1_Down)
        Me.gbxCalibrate.Controls.Add(Me.cmbHDMOD1_Cx_Step)
        Me.gbxCalibrate.Controls.Add(Me.cmdHDMOD1_C1_Up)
        Me.gbxCalibrate.Location = New System.Drawing.Point(16, 488)
        Me.gbxCalibrate.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gbxCalibrate.Name = "gbxCalibrate"
        Me.gbxCalibrate.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gbxCalibrate.Size = New System.Drawing.Size(960, 345)
        Me.gbxCalibrate.TabIndex = 436
        Me.gbxCalibrate.TabStop = False
        Me.gbxCalibrate.Text = "Calibrate"
        '
        'cmbSelectSection
        '
        Me.cmbSelectSection.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSelectSection.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSelectSection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelectSection.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbSelectSection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSelectSection.Items.AddRange(New Object() {"Modulator 1", "Modulator 2", "Modulator 3", "Modulator 4"})
        Me.cmbSelectSection.Location = New System.Drawing.Point(696, 24)
        Me.cmbSelectSection.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbSelectSection.Name = "cmbSelectSection"
        Me.cmbSelectSection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSelectSection.Size = New System.Drawing.Size(262, 29)
        Me.cmbSelectSection.TabIndex = 479
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.SystemColors.Control
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(526, 24)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(178, 31)
        Me.Label62.TabIndex = 478
        Me.Label62.Text = "Current Section"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdHDMOD1MODTest
        '
        Me.cmdHDMOD1MODTest.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1MODTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1MODTest.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1MODTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1MODTest.Location = New System.Drawing.Point(762, 265)
        Me.cmdHDMOD1MODTest.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1MODTest.Name = "cmdHDMOD1MODTest"
        Me.cmdHDMOD1MODTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1MODTest.Size = New System.Drawing.Size(186, 37)
        Me.cmdHDMOD1MODTest.TabIndex = 448
        Me.cmdHDMOD1MODTest.Text = "MOD Test"
        Me.cmdHDMOD1MODTest.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1MODRegRead2Byte
        '
        Me.cmdHDMOD1MODRegRead2Byte.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1MODRegRead2Byte.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1MODRegRead2Byte.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1MODRegRead2Byte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1MODRegRead2Byte.Location = New System.Drawing.Point(624, 265)
        Me.cmdHDMOD1MODRegRead2Byte.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1MODRegRead2Byte.Name = "cmdHDMOD1MODRegRead2Byte"
        Me.cmdHDMOD1MODRegRead2Byte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1MODRegRead2Byte.Size = New System.Drawing.Size(120, 37)
        Me.cmdHDMOD1MODRegRead2Byte.TabIndex = 447
        Me.cmdHDMOD1MODRegRead2Byte.Text = "Get 2 Bytes"
        Me.cmdHDMOD1MODRegRead2Byte.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(168, 265)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(108, 31)
        Me.Label3.TabIndex = 446
        Me.Label3.Text = "Group"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbHDMOD1MODRegGroup
        '
        Me.cmbHDMOD1MODRegGroup.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1MODRegGroup.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1MODRegGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1MODRegGroup.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1MODRegGroup.Items.AddRange(New Object() {"OFDM", "LINK"})
        Me.cmbHDMOD1MODRegGroup.Location = New System.Drawing.Point(168, 302)
        Me.cmbHDMOD1MODRegGroup.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1MODRegGroup.Name = "cmbHDMOD1MODRegGroup"
        Me.cmbHDMOD1MODRegGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1MODRegGroup.Size = New System.Drawing.Size(106, 29)
        Me.cmbHDMOD1MODRegGroup.TabIndex = 445
        Me.cmbHDMOD1MODRegGroup.Text = "OFDM"
        '
        'cmdHDMOD1_Cx_Get
        '
        Me.cmdHDMOD1_Cx_Get.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_Cx_Get.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_Cx_Get.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_Cx_Get.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_Cx_Get.Location = New System.Drawing.Point(468, 215)
        Me.cmdHDMOD1_Cx_Get.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_Cx_Get.Name = "cmdHDMOD1_Cx_Get"
        Me.cmdHDMOD1_Cx_Get.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_Cx_Get.Size = New System.Drawing.Size(480, 37)
        Me.cmdHDMOD1_Cx_Get.TabIndex = 428
        Me.cmdHDMOD1_Cx_Get.Text = "Get All Cx parameters"
        Me.cmdHDMOD1_Cx_Get.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_COFDMMode
        '
        Me.cmdHDMOD1_COFDMMode.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_COFDMMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_COFDMMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_COFDMMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_COFDMMode.Location = New System.Drawing.Point(198, 222)
        Me.cmdHDMOD1_COFDMMode.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_COFDMMode.Name = "cmdHDMOD1_COFDMMode"
        Me.cmdHDMOD1_COFDMMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_COFDMMode.Size = New System.Drawing.Size(180, 37)
        Me.cmdHDMOD1_COFDMMode.TabIndex = 406
        Me.cmdHDMOD1_COFDMMode.Text = "COFDM Mode"
        Me.cmdHDMOD1_COFDMMode.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_SineMode
        '
        Me.cmdHDMOD1_SineMode.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_SineMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_SineMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_SineMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_SineMode.Location = New System.Drawing.Point(12, 222)
        Me.cmdHDMOD1_SineMode.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_SineMode.Name = "cmdHDMOD1_SineMode"
        Me.cmdHDMOD1_SineMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_SineMode.Size = New System.Drawing.Size(180, 37)
        Me.cmdHDMOD1_SineMode.TabIndex = 405
        Me.cmdHDMOD1_SineMode.Text = "Sine Tone Mode"
        Me.cmdHDMOD1_SineMode.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_C2_Get
        '
        Me.cmdHDMOD1_C2_Get.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_C2_Get.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_C2_Get.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_C2_Get.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_C2_Get.Location = New System.Drawing.Point(600, 105)
        Me.cmdHDMOD1_C2_Get.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_C2_Get.Name = "cmdHDMOD1_C2_Get"
        Me.cmdHDMOD1_C2_Get.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_C2_Get.Size = New System.Drawing.Size(216, 37)
        Me.cmdHDMOD1_C2_Get.TabIndex = 419
        Me.cmdHDMOD1_C2_Get.Text = "Get"
        Me.cmdHDMOD1_C2_Get.UseVisualStyleBackColor = False
        '
        'txtHDMOD1MODRegValue
        '
        Me.txtHDMOD1MODRegValue.AcceptsReturn = True
        Me.txtHDMOD1MODRegValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1MODRegValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1MODRegValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1MODRegValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1MODRegValue.Location = New System.Drawing.Point(396, 302)
        Me.txtHDMOD1MODRegValue.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1MODRegValue.MaxLength = 0
        Me.txtHDMOD1MODRegValue.Name = "txtHDMOD1MODRegValue"
        Me.txtHDMOD1MODRegValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1MODRegValue.Size = New System.Drawing.Size(106, 28)
        Me.txtHDMOD1MODRegValue.TabIndex = 381
        Me.txtHDMOD1MODRegValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHDMOD1MODRegAddress
        '
        Me.txtHDMOD1MODRegAddress.AcceptsReturn = True
        Me.txtHDMOD1MODRegAddress.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1MODRegAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1MODRegAddress.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1MODRegAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1MODRegAddress.Location = New System.Drawing.Point(288, 302)
        Me.txtHDMOD1MODRegAddress.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1MODRegAddress.MaxLength = 0
        Me.txtHDMOD1MODRegAddress.Name = "txtHDMOD1MODRegAddress"
        Me.txtHDMOD1MODRegAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1MODRegAddress.Size = New System.Drawing.Size(94, 28)
        Me.txtHDMOD1MODRegAddress.TabIndex = 382
        Me.txtHDMOD1MODRegAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(288, 265)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(96, 31)
        Me.Label11.TabIndex = 383
        Me.Label11.Text = "Register"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(396, 265)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(108, 31)
        Me.Label7.TabIndex = 384
        Me.Label7.Text = "Value"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdHDMOD1MODRegWrite
        '
        Me.cmdHDMOD1MODRegWrite.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1MODRegWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1MODRegWrite.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1MODRegWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1MODRegWrite.Location = New System.Drawing.Point(510, 302)
        Me.cmdHDMOD1MODRegWrite.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1MODRegWrite.Name = "cmdHDMOD1MODRegWrite"
        Me.cmdHDMOD1MODRegWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1MODRegWrite.Size = New System.Drawing.Size(234, 37)
        Me.cmdHDMOD1MODRegWrite.TabIndex = 386
        Me.cmdHDMOD1MODRegWrite.Text = "Apply"
        Me.cmdHDMOD1MODRegWrite.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1MODRegRead1Byte
        '
        Me.cmdHDMOD1MODRegRead1Byte.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1MODRegRead1Byte.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1MODRegRead1Byte.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1MODRegRead1Byte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1MODRegRead1Byte.Location = New System.Drawing.Point(510, 265)
        Me.cmdHDMOD1MODRegRead1Byte.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1MODRegRead1Byte.Name = "cmdHDMOD1MODRegRead1Byte"
        Me.cmdHDMOD1MODRegRead1Byte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1MODRegRead1Byte.Size = New System.Drawing.Size(114, 37)
        Me.cmdHDMOD1MODRegRead1Byte.TabIndex = 385
        Me.cmdHDMOD1MODRegRead1Byte.Text = "Get 1 Byte"
        Me.cmdHDMOD1MODRegRead1Byte.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_C3_Get
        '
        Me.cmdHDMOD1_C3_Get.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_C3_Get.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_C3_Get.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_C3_Get.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_C3_Get.Location = New System.Drawing.Point(828, 105)
        Me.cmdHDMOD1_C3_Get.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_C3_Get.Name = "cmdHDMOD1_C3_Get"
        Me.cmdHDMOD1_C3_Get.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_C3_Get.Size = New System.Drawing.Size(120, 37)
        Me.cmdHDMOD1_C3_Get.TabIndex = 426
        Me.cmdHDMOD1_C3_Get.Text = "Get"
        Me.cmdHDMOD1_C3_Get.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_DC_I_Down
        '
        Me.cmdHDMOD1_DC_I_Down.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_DC_I_Down.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_DC_I_Down.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_DC_I_Down.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_DC_I_Down.Location = New System.Drawing.Point(12, 178)
        Me.cmdHDMOD1_DC_I_Down.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_DC_I_Down.Name = "cmdHDMOD1_DC_I_Down"
        Me.cmdHDMOD1_DC_I_Down.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_DC_I_Down.Size = New System.Drawing.Size(84, 37)
        Me.cmdHDMOD1_DC_I_Down.TabIndex = 387
        Me.cmdHDMOD1_DC_I_Down.Text = "<<"
        Me.cmdHDMOD1_DC_I_Down.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_C3_Apply
        '
        Me.cmdHDMOD1_C3_Apply.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_C3_Apply.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_C3_Apply.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_C3_Apply.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_C3_Apply.Location = New System.Drawing.Point(828, 142)
        Me.cmdHDMOD1_C3_Apply.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_C3_Apply.Name = "cmdHDMOD1_C3_Apply"
        Me.cmdHDMOD1_C3_Apply.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_C3_Apply.Size = New System.Drawing.Size(120, 37)
        Me.cmdHDMOD1_C3_Apply.TabIndex = 427
        Me.cmdHDMOD1_C3_Apply.Text = "Apply"
        Me.cmdHDMOD1_C3_Apply.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_DC_I_Up
        '
        Me.cmdHDMOD1_DC_I_Up.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_DC_I_Up.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_DC_I_Up.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_DC_I_Up.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_DC_I_Up.Location = New System.Drawing.Point(108, 178)
        Me.cmdHDMOD1_DC_I_Up.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_DC_I_Up.Name = "cmdHDMOD1_DC_I_Up"
        Me.cmdHDMOD1_DC_I_Up.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_DC_I_Up.Size = New System.Drawing.Size(84, 37)
        Me.cmdHDMOD1_DC_I_Up.TabIndex = 390
        Me.cmdHDMOD1_DC_I_Up.Text = ">>"
        Me.cmdHDMOD1_DC_I_Up.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(18, 302)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(144, 31)
        Me.Label17.TabIndex = 397
        Me.Label17.Text = "(Hex Numbers)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(828, 68)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(48, 31)
        Me.Label21.TabIndex = 425
        Me.Label21.Text = "C3"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbHDMOD1_DC_Step
        '
        Me.cmbHDMOD1_DC_Step.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1_DC_Step.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1_DC_Step.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1_DC_Step.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1_DC_Step.Items.AddRange(New Object() {"1", "5", "10", "20", "30"})
        Me.cmbHDMOD1_DC_Step.Location = New System.Drawing.Point(204, 178)
        Me.cmbHDMOD1_DC_Step.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1_DC_Step.Name = "cmbHDMOD1_DC_Step"
        Me.cmbHDMOD1_DC_Step.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1_DC_Step.Size = New System.Drawing.Size(58, 29)
        Me.cmbHDMOD1_DC_Step.TabIndex = 391
        Me.cmbHDMOD1_DC_Step.Text = "1"
        '
        'txtHDMOD1_C3
        '
        Me.txtHDMOD1_C3.AcceptsReturn = True
        Me.txtHDMOD1_C3.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1_C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1_C3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1_C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1_C3.Location = New System.Drawing.Point(882, 68)
        Me.txtHDMOD1_C3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1_C3.MaxLength = 0
        Me.txtHDMOD1_C3.Name = "txtHDMOD1_C3"
        Me.txtHDMOD1_C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1_C3.Size = New System.Drawing.Size(58, 28)
        Me.txtHDMOD1_C3.TabIndex = 424
        Me.txtHDMOD1_C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHDMOD1_DC_I
        '
        Me.txtHDMOD1_DC_I.AcceptsReturn = True
        Me.txtHDMOD1_DC_I.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1_DC_I.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1_DC_I.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1_DC_I.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1_DC_I.Location = New System.Drawing.Point(120, 68)
        Me.txtHDMOD1_DC_I.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1_DC_I.MaxLength = 0
        Me.txtHDMOD1_DC_I.Name = "txtHDMOD1_DC_I"
        Me.txtHDMOD1_DC_I.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1_DC_I.Size = New System.Drawing.Size(106, 28)
        Me.txtHDMOD1_DC_I.TabIndex = 392
        Me.txtHDMOD1_DC_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdHDMOD1_C3_Up
        '
        Me.cmdHDMOD1_C3_Up.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_C3_Up.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_C3_Up.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_C3_Up.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_C3_Up.Location = New System.Drawing.Point(888, 178)
        Me.cmdHDMOD1_C3_Up.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_C3_Up.Name = "cmdHDMOD1_C3_Up"
        Me.cmdHDMOD1_C3_Up.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_C3_Up.Size = New System.Drawing.Size(60, 37)
        Me.cmdHDMOD1_C3_Up.TabIndex = 422
        Me.cmdHDMOD1_C3_Up.Text = ">>"
        Me.cmdHDMOD1_C3_Up.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(12, 68)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(108, 31)
        Me.Label15.TabIndex = 393
        Me.Label15.Text = "DC I"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdHDMOD1_C3_Down
        '
        Me.cmdHDMOD1_C3_Down.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_C3_Down.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_C3_Down.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_C3_Down.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_C3_Down.Location = New System.Drawing.Point(828, 178)
        Me.cmdHDMOD1_C3_Down.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_C3_Down.Name = "cmdHDMOD1_C3_Down"
        Me.cmdHDMOD1_C3_Down.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_C3_Down.Size = New System.Drawing.Size(60, 37)
        Me.cmdHDMOD1_C3_Down.TabIndex = 421
        Me.cmdHDMOD1_C3_Down.Text = "<<"
        Me.cmdHDMOD1_C3_Down.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_DC_I_Apply
        '
        Me.cmdHDMOD1_DC_I_Apply.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_DC_I_Apply.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_DC_I_Apply.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_DC_I_Apply.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_DC_I_Apply.Location = New System.Drawing.Point(12, 142)
        Me.cmdHDMOD1_DC_I_Apply.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_DC_I_Apply.Name = "cmdHDMOD1_DC_I_Apply"
        Me.cmdHDMOD1_DC_I_Apply.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_DC_I_Apply.Size = New System.Drawing.Size(216, 37)
        Me.cmdHDMOD1_DC_I_Apply.TabIndex = 395
        Me.cmdHDMOD1_DC_I_Apply.Text = "Apply"
        Me.cmdHDMOD1_DC_I_Apply.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_DC_I_Get
        '
        Me.cmdHDMOD1_DC_I_Get.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_DC_I_Get.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_DC_I_Get.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_DC_I_Get.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_DC_I_Get.Location = New System.Drawing.Point(12, 105)
        Me.cmdHDMOD1_DC_I_Get.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_DC_I_Get.Name = "cmdHDMOD1_DC_I_Get"
        Me.cmdHDMOD1_DC_I_Get.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_DC_I_Get.Size = New System.Drawing.Size(216, 37)
        Me.cmdHDMOD1_DC_I_Get.TabIndex = 394
        Me.cmdHDMOD1_DC_I_Get.Text = "Get"
        Me.cmdHDMOD1_DC_I_Get.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_C2_Apply
        '
        Me.cmdHDMOD1_C2_Apply.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_C2_Apply.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_C2_Apply.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_C2_Apply.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_C2_Apply.Location = New System.Drawing.Point(600, 142)
        Me.cmdHDMOD1_C2_Apply.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_C2_Apply.Name = "cmdHDMOD1_C2_Apply"
        Me.cmdHDMOD1_C2_Apply.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_C2_Apply.Size = New System.Drawing.Size(216, 37)
        Me.cmdHDMOD1_C2_Apply.TabIndex = 420
        Me.cmdHDMOD1_C2_Apply.Text = "Apply"
        Me.cmdHDMOD1_C2_Apply.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(12, 31)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(444, 31)
        Me.Label16.TabIndex = 396
        Me.Label16.Text = "Decimal Numbers"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(654, 68)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(48, 31)
        Me.Label19.TabIndex = 418
        Me.Label19.Text = "C2"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtHDMOD1_C2
        '
        Me.txtHDMOD1_C2.AcceptsReturn = True
        Me.txtHDMOD1_C2.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1_C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1_C2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1_C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1_C2.Location = New System.Drawing.Point(708, 68)
        Me.txtHDMOD1_C2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1_C2.MaxLength = 0
        Me.txtHDMOD1_C2.Name = "txtHDMOD1_C2"
        Me.txtHDMOD1_C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1_C2.Size = New System.Drawing.Size(58, 28)
        Me.txtHDMOD1_C2.TabIndex = 417
        Me.txtHDMOD1_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdHDMOD1_DC_Q_Down
        '
        Me.cmdHDMOD1_DC_Q_Down.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_DC_Q_Down.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_DC_Q_Down.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_DC_Q_Down.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_DC_Q_Down.Location = New System.Drawing.Point(276, 178)
        Me.cmdHDMOD1_DC_Q_Down.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_DC_Q_Down.Name = "cmdHDMOD1_DC_Q_Down"
        Me.cmdHDMOD1_DC_Q_Down.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_DC_Q_Down.Size = New System.Drawing.Size(84, 37)
        Me.cmdHDMOD1_DC_Q_Down.TabIndex = 398
        Me.cmdHDMOD1_DC_Q_Down.Text = "<<"
        Me.cmdHDMOD1_DC_Q_Down.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_C2_Up
        '
        Me.cmdHDMOD1_C2_Up.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_C2_Up.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_C2_Up.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_C2_Up.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_C2_Up.Location = New System.Drawing.Point(756, 178)
        Me.cmdHDMOD1_C2_Up.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_C2_Up.Name = "cmdHDMOD1_C2_Up"
        Me.cmdHDMOD1_C2_Up.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_C2_Up.Size = New System.Drawing.Size(60, 37)
        Me.cmdHDMOD1_C2_Up.TabIndex = 415
        Me.cmdHDMOD1_C2_Up.Text = ">>"
        Me.cmdHDMOD1_C2_Up.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_DC_Q_Up
        '
        Me.cmdHDMOD1_DC_Q_Up.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_DC_Q_Up.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_DC_Q_Up.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_DC_Q_Up.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_DC_Q_Up.Location = New System.Drawing.Point(372, 178)
        Me.cmdHDMOD1_DC_Q_Up.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_DC_Q_Up.Name = "cmdHDMOD1_DC_Q_Up"
        Me.cmdHDMOD1_DC_Q_Up.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_DC_Q_Up.Size = New System.Drawing.Size(84, 37)
        Me.cmdHDMOD1_DC_Q_Up.TabIndex = 399
        Me.cmdHDMOD1_DC_Q_Up.Text = ">>"
        Me.cmdHDMOD1_DC_Q_Up.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_C2_Down
        '
        Me.cmdHDMOD1_C2_Down.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_C2_Down.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_C2_Down.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_C2_Down.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_C2_Down.Location = New System.Drawing.Point(600, 178)
        Me.cmdHDMOD1_C2_Down.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_C2_Down.Name = "cmdHDMOD1_C2_Down"
        Me.cmdHDMOD1_C2_Down.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_C2_Down.Size = New System.Drawing.Size(60, 37)
        Me.cmdHDMOD1_C2_Down.TabIndex = 414
        Me.cmdHDMOD1_C2_Down.Text = "<<"
        Me.cmdHDMOD1_C2_Down.UseVisualStyleBackColor = False
        '
        'txtHDMOD1_DC_Q
        '
        Me.txtHDMOD1_DC_Q.AcceptsReturn = True
        Me.txtHDMOD1_DC_Q.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1_DC_Q.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1_DC_Q.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1_DC_Q.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1_DC_Q.Location = New System.Drawing.Point(348, 68)
        Me.txtHDMOD1_DC_Q.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1_DC_Q.MaxLength = 0
        Me.txtHDMOD1_DC_Q.Name = "txtHDMOD1_DC_Q"
        Me.txtHDMOD1_DC_Q.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1_DC_Q.Size = New System.Drawing.Size(106, 28)
        Me.txtHDMOD1_DC_Q.TabIndex = 401
        Me.txtHDMOD1_DC_Q.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdHDMOD1_C1_Get
        '
        Me.cmdHDMOD1_C1_Get.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_C1_Get.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_C1_Get.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_C1_Get.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_C1_Get.Location = New System.Drawing.Point(468, 105)
        Me.cmdHDMOD1_C1_Get.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    End Sub

End Class
