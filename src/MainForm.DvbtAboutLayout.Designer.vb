Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeDvbtAboutLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.cmbHDMOD1MODGain.Size = New System.Drawing.Size(46, 29)
        Me.cmbHDMOD1MODGain.TabIndex = 341
        Me.cmbHDMOD1MODGain.Visible = False
        Me.cmbHDMOD1CodeRate.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1CodeRate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1CodeRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1CodeRate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1CodeRate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1CodeRate.Items.AddRange(New Object() {"1/2", "2/3", "3/4", "5/6", "7/8"})
        Me.cmbHDMOD1CodeRate.Location = New System.Drawing.Point(12, 468)
        Me.cmbHDMOD1CodeRate.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1CodeRate.Name = "cmbHDMOD1CodeRate"
        Me.cmbHDMOD1CodeRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1CodeRate.Size = New System.Drawing.Size(154, 29)
        Me.cmbHDMOD1CodeRate.TabIndex = 336
        Me.cmbHDMOD1Mode.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1Mode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1Mode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1Mode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1Mode.Items.AddRange(New Object() {"2k", "4k", "8k"})
        Me.cmbHDMOD1Mode.Location = New System.Drawing.Point(12, 320)
        Me.cmbHDMOD1Mode.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1Mode.Name = "cmbHDMOD1Mode"
        Me.cmbHDMOD1Mode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1Mode.Size = New System.Drawing.Size(154, 29)
        Me.cmbHDMOD1Mode.TabIndex = 333
        Me.cmbHDMOD1Modulation.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1Modulation.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1Modulation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1Modulation.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1Modulation.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1Modulation.Items.AddRange(New Object() {"QPSK", "QAM-16", "QAM-64"})
        Me.cmbHDMOD1Modulation.Location = New System.Drawing.Point(12, 246)
        Me.cmbHDMOD1Modulation.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1Modulation.Name = "cmbHDMOD1Modulation"
        Me.cmbHDMOD1Modulation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1Modulation.Size = New System.Drawing.Size(154, 29)
        Me.cmbHDMOD1Modulation.TabIndex = 335
        Me.cmbHDMOD1GuardInterval.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1GuardInterval.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1GuardInterval.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1GuardInterval.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1GuardInterval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1GuardInterval.Items.AddRange(New Object() {"1/4", "1/8", "1/16", "1/32"})
        Me.cmbHDMOD1GuardInterval.Location = New System.Drawing.Point(12, 394)
        Me.cmbHDMOD1GuardInterval.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1GuardInterval.Name = "cmbHDMOD1GuardInterval"
        Me.cmbHDMOD1GuardInterval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1GuardInterval.Size = New System.Drawing.Size(154, 29)
        Me.cmbHDMOD1GuardInterval.TabIndex = 334
        Me.Label249.BackColor = System.Drawing.SystemColors.Control
        Me.Label249.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label249.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label249.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label249.Location = New System.Drawing.Point(96, 68)
        Me.Label249.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label249.Name = "Label249"
        Me.Label249.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label249.Size = New System.Drawing.Size(72, 31)
        Me.Label249.TabIndex = 331
        Me.Label249.Text = "MHz"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label248.BackColor = System.Drawing.SystemColors.Control
        Me.Label248.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label248.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label248.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label248.Location = New System.Drawing.Point(12, 68)
        Me.Label248.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label248.Name = "Label248"
        Me.Label248.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label248.Size = New System.Drawing.Size(84, 31)
        Me.Label248.TabIndex = 253
        Me.Label248.Text = "Channel"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmbHDMOD1TxChannel.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1TxChannel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1TxChannel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1TxChannel.FormattingEnabled = True
        Me.cmbHDMOD1TxChannel.Location = New System.Drawing.Point(12, 98)
        Me.cmbHDMOD1TxChannel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1TxChannel.Name = "cmbHDMOD1TxChannel"
        Me.cmbHDMOD1TxChannel.Size = New System.Drawing.Size(82, 29)
        Me.cmbHDMOD1TxChannel.TabIndex = 254
        Me.cmdHDMOD1_GetTx.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_GetTx.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_GetTx.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_GetTx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_GetTx.Location = New System.Drawing.Point(8, 627)
        Me.cmdHDMOD1_GetTx.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_GetTx.Name = "cmdHDMOD1_GetTx"
        Me.cmdHDMOD1_GetTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_GetTx.Size = New System.Drawing.Size(156, 37)
        Me.cmdHDMOD1_GetTx.TabIndex = 191
        Me.cmdHDMOD1_GetTx.Text = "Read"
        Me.cmdHDMOD1_GetTx.UseVisualStyleBackColor = False
        Me.cmdHDMOD1_ApplyTx.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_ApplyTx.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_ApplyTx.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_ApplyTx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_ApplyTx.Location = New System.Drawing.Point(8, 664)
        Me.cmdHDMOD1_ApplyTx.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_ApplyTx.Name = "cmdHDMOD1_ApplyTx"
        Me.cmdHDMOD1_ApplyTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_ApplyTx.Size = New System.Drawing.Size(156, 37)
        Me.cmdHDMOD1_ApplyTx.TabIndex = 219
        Me.cmdHDMOD1_ApplyTx.Text = "Apply"
        Me.cmdHDMOD1_ApplyTx.UseVisualStyleBackColor = False
        Me.gbxATT.Controls.Add(Me.cmbHDMOD1ATT)
        Me.gbxATT.Controls.Add(Me.cmdHDMOD1_ApplyATT)
        Me.gbxATT.Controls.Add(Me.cmdHDMOD1_GetATT)
        Me.gbxATT.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.gbxATT.Location = New System.Drawing.Point(432, 640)
        Me.gbxATT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gbxATT.Name = "gbxATT"
        Me.gbxATT.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gbxATT.Size = New System.Drawing.Size(448, 80)
        Me.gbxATT.TabIndex = 378
        Me.gbxATT.TabStop = False
        Me.gbxATT.Text = "Attenuator  (in dB)"
        Me.cmbHDMOD1ATT.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1ATT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1ATT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1ATT.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1ATT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1ATT.Items.AddRange(New Object() {"0", "10", "20"})
        Me.cmbHDMOD1ATT.Location = New System.Drawing.Point(12, 37)
        Me.cmbHDMOD1ATT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1ATT.Name = "cmbHDMOD1ATT"
        Me.cmbHDMOD1ATT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1ATT.Size = New System.Drawing.Size(108, 29)
        Me.cmbHDMOD1ATT.TabIndex = 348
        Me.cmdHDMOD1_ApplyATT.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_ApplyATT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_ApplyATT.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_ApplyATT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_ApplyATT.Location = New System.Drawing.Point(280, 32)
        Me.cmdHDMOD1_ApplyATT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_ApplyATT.Name = "cmdHDMOD1_ApplyATT"
        Me.cmdHDMOD1_ApplyATT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_ApplyATT.Size = New System.Drawing.Size(136, 37)
        Me.cmdHDMOD1_ApplyATT.TabIndex = 221
        Me.cmdHDMOD1_ApplyATT.Text = "Apply"
        Me.cmdHDMOD1_ApplyATT.UseVisualStyleBackColor = False
        Me.cmdHDMOD1_GetATT.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_GetATT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_GetATT.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_GetATT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_GetATT.Location = New System.Drawing.Point(136, 32)
        Me.cmdHDMOD1_GetATT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_GetATT.Name = "cmdHDMOD1_GetATT"
        Me.cmdHDMOD1_GetATT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_GetATT.Size = New System.Drawing.Size(136, 37)
        Me.cmdHDMOD1_GetATT.TabIndex = 220
        Me.cmdHDMOD1_GetATT.Text = "Read"
        Me.cmdHDMOD1_GetATT.UseVisualStyleBackColor = False
        Me.tabAbout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabAbout.Controls.Add(Me.lblHiddenGUIVersion)
        Me.tabAbout.Controls.Add(Me.gbxProductFeatures)
        Me.tabAbout.Controls.Add(Me.lblAboutVendorURL)
        Me.tabAbout.Controls.Add(Me.lblAboutDescription)
        Me.tabAbout.Controls.Add(Me.PictureBox2)
        Me.tabAbout.Controls.Add(Me.PictureBox1)
        Me.tabAbout.Controls.Add(Me.lblUserGUIVersion)
        Me.tabAbout.Controls.Add(Me.lblAboutModel)
        Me.tabAbout.Location = New System.Drawing.Point(4, 33)
        Me.tabAbout.Name = "tabAbout"
        Me.tabAbout.Size = New System.Drawing.Size(1168, 880)
        Me.tabAbout.TabIndex = 20
        Me.tabAbout.Text = "About"
        Me.tabAbout.UseVisualStyleBackColor = True
        Me.lblHiddenGUIVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblHiddenGUIVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHiddenGUIVersion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHiddenGUIVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHiddenGUIVersion.Location = New System.Drawing.Point(968, 840)
        Me.lblHiddenGUIVersion.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHiddenGUIVersion.Name = "lblHiddenGUIVersion"
        Me.lblHiddenGUIVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHiddenGUIVersion.Size = New System.Drawing.Size(102, 31)
        Me.lblHiddenGUIVersion.TabIndex = 579
        Me.lblHiddenGUIVersion.Text = "Build 04"
        Me.lblHiddenGUIVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gbxProductFeatures.Controls.Add(Me.txtUserDevInfSections)
        Me.gbxProductFeatures.Controls.Add(Me.Label60)
        Me.gbxProductFeatures.Controls.Add(Me.Label69)
        Me.gbxProductFeatures.Controls.Add(Me.cbxAboutDevInfA01)
        Me.gbxProductFeatures.Controls.Add(Me.Label67)
        Me.gbxProductFeatures.Controls.Add(Me.Label66)
        Me.gbxProductFeatures.Controls.Add(Me.Label68)
        Me.gbxProductFeatures.Controls.Add(Me.cbxAboutDevInfA06)
        Me.gbxProductFeatures.Controls.Add(Me.cbxAboutDevInfA08)
        Me.gbxProductFeatures.Controls.Add(Me.Label65)
        Me.gbxProductFeatures.Controls.Add(Me.cbxAboutDevInfA07)
        Me.gbxProductFeatures.Controls.Add(Me.Label64)
        Me.gbxProductFeatures.Controls.Add(Me.cbxAboutDevInfA05)
        Me.gbxProductFeatures.Controls.Add(Me.cbxAboutDevInfA03)
        Me.gbxProductFeatures.Controls.Add(Me.cbxAboutDevInfA04)
        Me.gbxProductFeatures.Controls.Add(Me.Label63)
        Me.gbxProductFeatures.Controls.Add(Me.Label61)
        Me.gbxProductFeatures.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.gbxProductFeatures.Location = New System.Drawing.Point(8, 128)
        Me.gbxProductFeatures.Name = "gbxProductFeatures"
        Me.gbxProductFeatures.Size = New System.Drawing.Size(1152, 208)
        Me.gbxProductFeatures.TabIndex = 578
        Me.gbxProductFeatures.TabStop = False
        Me.txtUserDevInfSections.AcceptsReturn = True
        Me.txtUserDevInfSections.BackColor = System.Drawing.SystemColors.Window
        Me.txtUserDevInfSections.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUserDevInfSections.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtUserDevInfSections.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUserDevInfSections.Location = New System.Drawing.Point(720, 144)
        Me.txtUserDevInfSections.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtUserDevInfSections.MaxLength = 0
        Me.txtUserDevInfSections.Name = "txtUserDevInfSections"
        Me.txtUserDevInfSections.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUserDevInfSections.Size = New System.Drawing.Size(24, 28)
        Me.txtUserDevInfSections.TabIndex = 597
        Me.txtUserDevInfSections.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label60.BackColor = System.Drawing.SystemColors.Control
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(432, 0)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(278, 41)
        Me.Label60.TabIndex = 580
        Me.Label60.Text = "Status"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label69.BackColor = System.Drawing.SystemColors.Control
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(752, 144)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(176, 31)
        Me.Label69.TabIndex = 598
        Me.Label69.Text = "No of Sections"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbxAboutDevInfA01.AutoCheck = False
        Me.cbxAboutDevInfA01.AutoSize = True
        Me.cbxAboutDevInfA01.Location = New System.Drawing.Point(232, 64)
        Me.cbxAboutDevInfA01.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxAboutDevInfA01.Name = "cbxAboutDevInfA01"
        Me.cbxAboutDevInfA01.Size = New System.Drawing.Size(22, 21)
        Me.cbxAboutDevInfA01.TabIndex = 562
        Me.cbxAboutDevInfA01.UseVisualStyleBackColor = True
        Me.Label67.BackColor = System.Drawing.SystemColors.Control
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(752, 96)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(176, 31)
        Me.Label67.TabIndex = 577
        Me.Label67.Text = "IR Power"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label66.BackColor = System.Drawing.SystemColors.Control
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(256, 56)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(176, 31)
        Me.Label66.TabIndex = 563
        Me.Label66.Text = "HDMI Splitter"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label68.BackColor = System.Drawing.SystemColors.Control
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(752, 56)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(176, 31)
        Me.Label68.TabIndex = 576
        Me.Label68.Text = "IR Tx"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbxAboutDevInfA06.AutoCheck = False
        Me.cbxAboutDevInfA06.AutoSize = True
        Me.cbxAboutDevInfA06.Location = New System.Drawing.Point(480, 144)
        Me.cbxAboutDevInfA06.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxAboutDevInfA06.Name = "cbxAboutDevInfA06"
        Me.cbxAboutDevInfA06.Size = New System.Drawing.Size(22, 21)
        Me.cbxAboutDevInfA06.TabIndex = 564
        Me.cbxAboutDevInfA06.UseVisualStyleBackColor = True
        Me.cbxAboutDevInfA08.AutoCheck = False
        Me.cbxAboutDevInfA08.AutoSize = True
        Me.cbxAboutDevInfA08.Location = New System.Drawing.Point(728, 104)
        Me.cbxAboutDevInfA08.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxAboutDevInfA08.Name = "cbxAboutDevInfA08"
        Me.cbxAboutDevInfA08.Size = New System.Drawing.Size(22, 21)
        Me.cbxAboutDevInfA08.TabIndex = 575
        Me.cbxAboutDevInfA08.UseVisualStyleBackColor = True
        Me.Label65.BackColor = System.Drawing.SystemColors.Control
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(256, 88)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(176, 31)
        Me.Label65.TabIndex = 567
        Me.Label65.Text = "Analog Input"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbxAboutDevInfA07.AutoCheck = False
        Me.cbxAboutDevInfA07.AutoSize = True
        Me.cbxAboutDevInfA07.Location = New System.Drawing.Point(728, 64)
        Me.cbxAboutDevInfA07.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxAboutDevInfA07.Name = "cbxAboutDevInfA07"
        Me.cbxAboutDevInfA07.Size = New System.Drawing.Size(22, 21)
        Me.cbxAboutDevInfA07.TabIndex = 574
        Me.cbxAboutDevInfA07.UseVisualStyleBackColor = True
        Me.Label64.BackColor = System.Drawing.SystemColors.Control
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(504, 96)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(176, 31)
        Me.Label64.TabIndex = 568
        Me.Label64.Text = "RF Attenuator"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbxAboutDevInfA05.AutoCheck = False
        Me.cbxAboutDevInfA05.AutoSize = True
        Me.cbxAboutDevInfA05.Location = New System.Drawing.Point(480, 104)
        Me.cbxAboutDevInfA05.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxAboutDevInfA05.Name = "cbxAboutDevInfA05"
        Me.cbxAboutDevInfA05.Size = New System.Drawing.Size(22, 21)
        Me.cbxAboutDevInfA05.TabIndex = 573
        Me.cbxAboutDevInfA05.UseVisualStyleBackColor = True
        Me.cbxAboutDevInfA03.AutoCheck = False
        Me.cbxAboutDevInfA03.AutoSize = True
        Me.cbxAboutDevInfA03.Location = New System.Drawing.Point(232, 96)
        Me.cbxAboutDevInfA03.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxAboutDevInfA03.Name = "cbxAboutDevInfA03"
        Me.cbxAboutDevInfA03.Size = New System.Drawing.Size(22, 21)
        Me.cbxAboutDevInfA03.TabIndex = 569
        Me.cbxAboutDevInfA03.UseVisualStyleBackColor = True
        Me.cbxAboutDevInfA04.AutoCheck = False
        Me.cbxAboutDevInfA04.AutoSize = True
        Me.cbxAboutDevInfA04.Location = New System.Drawing.Point(480, 64)
        Me.cbxAboutDevInfA04.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxAboutDevInfA04.Name = "cbxAboutDevInfA04"
        Me.cbxAboutDevInfA04.Size = New System.Drawing.Size(22, 21)
        Me.cbxAboutDevInfA04.TabIndex = 572
        Me.cbxAboutDevInfA04.UseVisualStyleBackColor = True
        Me.Label63.BackColor = System.Drawing.SystemColors.Control
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(504, 136)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(176, 31)
        Me.Label63.TabIndex = 570
        Me.Label63.Text = "RF Loop-Through"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label61.BackColor = System.Drawing.SystemColors.Control
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(504, 56)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(176, 31)
        Me.Label61.TabIndex = 571
        Me.Label61.Text = "RF Modulator"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAboutVendorURL.BackColor = System.Drawing.SystemColors.Control
        Me.lblAboutVendorURL.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAboutVendorURL.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblAboutVendorURL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAboutVendorURL.Location = New System.Drawing.Point(8, 336)
        Me.lblAboutVendorURL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAboutVendorURL.Name = "lblAboutVendorURL"
        Me.lblAboutVendorURL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAboutVendorURL.Size = New System.Drawing.Size(1152, 40)
        Me.lblAboutVendorURL.TabIndex = 482
        Me.lblAboutVendorURL.Text = "URL "
        Me.lblAboutVendorURL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAboutDescription.BackColor = System.Drawing.SystemColors.Control
        Me.lblAboutDescription.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAboutDescription.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblAboutDescription.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAboutDescription.Location = New System.Drawing.Point(8, 80)
        Me.lblAboutDescription.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAboutDescription.Name = "lblAboutDescription"
        Me.lblAboutDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAboutDescription.Size = New System.Drawing.Size(1152, 49)
        Me.lblAboutDescription.TabIndex = 481
        Me.lblAboutDescription.Text = "Description"
        Me.lblAboutDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(140, 776)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(126, 97)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 476
        Me.PictureBox2.TabStop = False
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(8, 776)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(114, 97)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 475
        Me.PictureBox1.TabStop = False
        Me.lblUserGUIVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblUserGUIVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUserGUIVersion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblUserGUIVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUserGUIVersion.Location = New System.Drawing.Point(1082, 840)
        Me.lblUserGUIVersion.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblUserGUIVersion.Name = "lblUserGUIVersion"
        Me.lblUserGUIVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUserGUIVersion.Size = New System.Drawing.Size(78, 31)
        Me.lblUserGUIVersion.TabIndex = 473
        Me.lblUserGUIVersion.Text = "1v2"
        Me.lblUserGUIVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAboutModel.BackColor = System.Drawing.SystemColors.Control
        Me.lblAboutModel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAboutModel.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Bold)
        Me.lblAboutModel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAboutModel.Location = New System.Drawing.Point(8, 8)
        Me.lblAboutModel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAboutModel.Name = "lblAboutModel"
        Me.lblAboutModel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAboutModel.Size = New System.Drawing.Size(1152, 75)
        Me.lblAboutModel.TabIndex = 471
        Me.lblAboutModel.Text = "Model"
        Me.lblAboutModel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tabConfig.Controls.Add(Me.cmdCompleteDevice)
        Me.tabConfig.Controls.Add(Me.txtDevInfVendor)
        Me.tabConfig.Controls.Add(Me.txtDevInfSections)
        Me.tabConfig.Controls.Add(Me.Label59)
        Me.tabConfig.Controls.Add(Me.cmdDeComposeDeviceInfoString)
        Me.tabConfig.Controls.Add(Me.txtDevInfDescription)
        Me.tabConfig.Controls.Add(Me.Label58)
        Me.tabConfig.Controls.Add(Me.txtDevInfModel)
        Me.tabConfig.Controls.Add(Me.Label57)
        Me.tabConfig.Controls.Add(Me.txtDevInfVendorID)
        Me.tabConfig.Controls.Add(Me.Label56)
        Me.tabConfig.Controls.Add(Me.Label55)
        Me.tabConfig.Controls.Add(Me.cmdComposeDeviceInfoString)
        Me.tabConfig.Controls.Add(Me.cmbDevInfDevice2Set)
        Me.tabConfig.Controls.Add(Me.Label54)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB16)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV16)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA16)
        Me.tabConfig.Controls.Add(Me.Label50)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB15)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV15)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA15)
        Me.tabConfig.Controls.Add(Me.Label51)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB10)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV10)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA10)
        Me.tabConfig.Controls.Add(Me.Label52)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB05)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV05)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA05)
        Me.tabConfig.Controls.Add(Me.Label47)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB14)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV14)
        Me.tabConfig.Controls.Add(Me.cmdComposeAndApplyAll)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA14)
        Me.tabConfig.Controls.Add(Me.Label48)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB09)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV09)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA09)
        Me.tabConfig.Controls.Add(Me.Label49)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB04)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV04)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA04)
        Me.tabConfig.Controls.Add(Me.Label44)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB13)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV13)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA13)
        Me.tabConfig.Controls.Add(Me.Label39)
        Me.tabConfig.Controls.Add(Me.Label45)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB08)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV08)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA08)
        Me.tabConfig.Controls.Add(Me.Label46)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB03)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV03)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA03)
        Me.tabConfig.Controls.Add(Me.Label41)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB12)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV12)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA12)
        Me.tabConfig.Controls.Add(Me.Label42)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB07)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV07)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA07)
        Me.tabConfig.Controls.Add(Me.Label43)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB02)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV02)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA02)
        Me.tabConfig.Controls.Add(Me.Label40)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB11)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV11)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA11)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB06)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV06)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA06)
        Me.tabConfig.Controls.Add(Me.Label12)
        Me.tabConfig.Controls.Add(Me.cbxDevInfB01)
        Me.tabConfig.Controls.Add(Me.cmbDevInfV01)
        Me.tabConfig.Controls.Add(Me.cbxDevInfA01)
        Me.tabConfig.Controls.Add(Me.txtDeviceInfoString)
        Me.tabConfig.Controls.Add(Me.cmdSystemGet)
        Me.tabConfig.Controls.Add(Me.txtHDMOD1SerialNo)
        Me.tabConfig.Controls.Add(Me.lblHDMOD1SerialNo)
        Me.tabConfig.Controls.Add(Me.txtHDMOD1HWVer)
        Me.tabConfig.Controls.Add(Me.lblHDMOD1HWVer)
        Me.tabConfig.Controls.Add(Me.txtHDMOD1SWVer)
        Me.tabConfig.Controls.Add(Me.lblHDMOD1SWVer)
        Me.tabConfig.Controls.Add(Me.gbxAux)
        Me.tabConfig.Controls.Add(Me.gbxTables)
        Me.tabConfig.Controls.Add(Me.Label265)
        Me.tabConfig.Controls.Add(Me.cmbHDMOD1ENCMode)
        Me.tabConfig.Controls.Add(Me.Label256)
        Me.tabConfig.Controls.Add(Me.cmbHDMOD1AudioGain)
        Me.tabConfig.Controls.Add(Me.Label259)
        Me.tabConfig.Controls.Add(Me.cmbHDMOD1AspectRatio)
        Me.tabConfig.Controls.Add(Me.Label261)
        Me.tabConfig.Controls.Add(Me.cmbHDMOD1AvrVideoBR)
        Me.tabConfig.Controls.Add(Me.gbxCalibrate)
        Me.tabConfig.Location = New System.Drawing.Point(4, 33)
        Me.tabConfig.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tabConfig.Name = "tabConfig"
        Me.tabConfig.Size = New System.Drawing.Size(1168, 880)
        Me.tabConfig.TabIndex = 18
        Me.tabConfig.Text = "Config"
        Me.tabConfig.UseVisualStyleBackColor = True
        Me.cmdCompleteDevice.BackColor = System.Drawing.Color.Tomato
        Me.cmdCompleteDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCompleteDevice.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdCompleteDevice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCompleteDevice.Location = New System.Drawing.Point(936, 344)
        Me.cmdCompleteDevice.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdCompleteDevice.Name = "cmdCompleteDevice"
        Me.cmdCompleteDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCompleteDevice.Size = New System.Drawing.Size(224, 120)
        Me.cmdCompleteDevice.TabIndex = 598
        Me.cmdCompleteDevice.Text = "Complete Device"
        Me.cmdCompleteDevice.UseVisualStyleBackColor = False
        Me.txtDevInfVendor.AcceptsReturn = True
        Me.txtDevInfVendor.BackColor = System.Drawing.SystemColors.Window
        Me.txtDevInfVendor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDevInfVendor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtDevInfVendor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDevInfVendor.Location = New System.Drawing.Point(104, 224)
        Me.txtDevInfVendor.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDevInfVendor.MaxLength = 0
        Me.txtDevInfVendor.Name = "txtDevInfVendor"
        Me.txtDevInfVendor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDevInfVendor.Size = New System.Drawing.Size(168, 28)
        Me.txtDevInfVendor.TabIndex = 597
        Me.txtDevInfVendor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDevInfSections.AcceptsReturn = True
        Me.txtDevInfSections.BackColor = System.Drawing.SystemColors.Window
        Me.txtDevInfSections.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDevInfSections.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtDevInfSections.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDevInfSections.Location = New System.Drawing.Point(594, 296)
        Me.txtDevInfSections.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDevInfSections.MaxLength = 0
        Me.txtDevInfSections.Name = "txtDevInfSections"
        Me.txtDevInfSections.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDevInfSections.Size = New System.Drawing.Size(32, 28)
        Me.txtDevInfSections.TabIndex = 595
        Me.txtDevInfSections.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label59.BackColor = System.Drawing.SystemColors.Control
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(504, 296)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(90, 31)
        Me.Label59.TabIndex = 596
        Me.Label59.Text = "Sections"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdDeComposeDeviceInfoString.BackColor = System.Drawing.Color.Khaki
        Me.cmdDeComposeDeviceInfoString.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDeComposeDeviceInfoString.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdDeComposeDeviceInfoString.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDeComposeDeviceInfoString.Location = New System.Drawing.Point(640, 256)
        Me.cmdDeComposeDeviceInfoString.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdDeComposeDeviceInfoString.Name = "cmdDeComposeDeviceInfoString"
        Me.cmdDeComposeDeviceInfoString.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDeComposeDeviceInfoString.Size = New System.Drawing.Size(224, 37)
        Me.cmdDeComposeDeviceInfoString.TabIndex = 594
        Me.cmdDeComposeDeviceInfoString.Text = "DeCompose DI String"
        Me.cmdDeComposeDeviceInfoString.UseVisualStyleBackColor = False
        Me.txtDevInfDescription.AcceptsReturn = True
        Me.txtDevInfDescription.BackColor = System.Drawing.SystemColors.Window
        Me.txtDevInfDescription.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDevInfDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtDevInfDescription.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDevInfDescription.Location = New System.Drawing.Point(128, 296)
        Me.txtDevInfDescription.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDevInfDescription.MaxLength = 0
        Me.txtDevInfDescription.Name = "txtDevInfDescription"
        Me.txtDevInfDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDevInfDescription.Size = New System.Drawing.Size(368, 28)
        Me.txtDevInfDescription.TabIndex = 592
        Me.txtDevInfDescription.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(14, 296)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(114, 31)
        Me.Label58.TabIndex = 593
        Me.Label58.Text = "Description"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtDevInfModel.AcceptsReturn = True
        Me.txtDevInfModel.BackColor = System.Drawing.SystemColors.Window
        Me.txtDevInfModel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDevInfModel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtDevInfModel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDevInfModel.Location = New System.Drawing.Point(376, 256)
        Me.txtDevInfModel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDevInfModel.MaxLength = 0
        Me.txtDevInfModel.Name = "txtDevInfModel"
        Me.txtDevInfModel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDevInfModel.Size = New System.Drawing.Size(248, 28)
        Me.txtDevInfModel.TabIndex = 581
        Me.txtDevInfModel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label57.BackColor = System.Drawing.SystemColors.Control
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(286, 256)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(90, 31)
        Me.Label57.TabIndex = 582
        Me.Label57.Text = "Model"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtDevInfVendorID.AcceptsReturn = True
        Me.txtDevInfVendorID.BackColor = System.Drawing.SystemColors.Window
        Me.txtDevInfVendorID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDevInfVendorID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtDevInfVendorID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDevInfVendorID.Location = New System.Drawing.Point(128, 256)
        Me.txtDevInfVendorID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDevInfVendorID.MaxLength = 0
        Me.txtDevInfVendorID.Name = "txtDevInfVendorID"
        Me.txtDevInfVendorID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDevInfVendorID.Size = New System.Drawing.Size(144, 28)
        Me.txtDevInfVendorID.TabIndex = 579
        Me.txtDevInfVendorID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label56.BackColor = System.Drawing.SystemColors.Control
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(14, 256)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(114, 31)
        Me.Label56.TabIndex = 580
        Me.Label56.Text = "Vendor ID"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(14, 224)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(90, 31)
        Me.Label55.TabIndex = 578
        Me.Label55.Text = "Vendor"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdComposeDeviceInfoString.BackColor = System.Drawing.Color.Khaki
        Me.cmdComposeDeviceInfoString.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdComposeDeviceInfoString.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdComposeDeviceInfoString.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdComposeDeviceInfoString.Location = New System.Drawing.Point(640, 296)
        Me.cmdComposeDeviceInfoString.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdComposeDeviceInfoString.Name = "cmdComposeDeviceInfoString"
        Me.cmdComposeDeviceInfoString.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdComposeDeviceInfoString.Size = New System.Drawing.Size(224, 37)
        Me.cmdComposeDeviceInfoString.TabIndex = 576
        Me.cmdComposeDeviceInfoString.Text = "Compose DI String"
        Me.cmdComposeDeviceInfoString.UseVisualStyleBackColor = False
        Me.cmbDevInfDevice2Set.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfDevice2Set.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfDevice2Set.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfDevice2Set.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbDevInfDevice2Set.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfDevice2Set.Items.AddRange(New Object() {"MIRONO HDMOD-6F", "MIRONO HDMOD-6S", "MIRONO HDMOD-6L", "MIRONO HDMOD-Q1", "PELROMEX 287544", "PELROMEX 287546", "SPACE MOD-HDMI L", "SPACE MOD-HDMI Q", "HDMOD-Q1 Tester"})
        Me.cmbDevInfDevice2Set.Location = New System.Drawing.Point(584, 216)
        Me.cmbDevInfDevice2Set.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfDevice2Set.Name = "cmbDevInfDevice2Set"
        Me.cmbDevInfDevice2Set.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfDevice2Set.Size = New System.Drawing.Size(576, 29)
        Me.cmbDevInfDevice2Set.TabIndex = 575
        Me.Label54.BackColor = System.Drawing.SystemColors.Control
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(984, 176)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(176, 31)
        Me.Label54.TabIndex = 574
        Me.Label54.Text = "Spare"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbxDevInfB16.AutoSize = True
        Me.cbxDevInfB16.Location = New System.Drawing.Point(960, 184)
        Me.cbxDevInfB16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB16.Name = "cbxDevInfB16"
        Me.cbxDevInfB16.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB16.TabIndex = 573
        Me.cbxDevInfB16.UseVisualStyleBackColor = True
        Me.cmbDevInfV16.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV16.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfV16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV16.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV16.Location = New System.Drawing.Point(880, 176)
        Me.cmbDevInfV16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV16.Name = "cmbDevInfV16"
        Me.cmbDevInfV16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV16.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV16.TabIndex = 572
        Me.cbxDevInfA16.AutoSize = True
        Me.cbxDevInfA16.Location = New System.Drawing.Point(936, 184)
        Me.cbxDevInfA16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA16.Name = "cbxDevInfA16"
        Me.cbxDevInfA16.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA16.TabIndex = 571
        Me.cbxDevInfA16.UseVisualStyleBackColor = True
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(984, 136)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(176, 31)
        Me.Label50.TabIndex = 570
        Me.Label50.Text = "Spare"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbxDevInfB15.AutoSize = True
        Me.cbxDevInfB15.Location = New System.Drawing.Point(960, 144)
        Me.cbxDevInfB15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB15.Name = "cbxDevInfB15"
        Me.cbxDevInfB15.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB15.TabIndex = 569
        Me.cbxDevInfB15.UseVisualStyleBackColor = True
        Me.cmbDevInfV15.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV15.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub

End Class
