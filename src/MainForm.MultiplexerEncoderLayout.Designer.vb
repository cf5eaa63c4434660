Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeMultiplexerEncoderLayout()
        Me.lblONETIDComments.Location = New System.Drawing.Point(268, 240)
        Me.lblONETIDComments.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblONETIDComments.Name = "lblONETIDComments"
        Me.lblONETIDComments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblONETIDComments.Size = New System.Drawing.Size(120, 31)
        Me.lblONETIDComments.TabIndex = 377
        Me.lblONETIDComments.Text = "(0 ~ 65535)"
        Me.lblONETIDComments.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(10, 351)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(132, 31)
        Me.Label5.TabIndex = 374
        Me.Label5.Text = "(31 ~ 8100)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbLCNProvider
        '
        Me.cmbLCNProvider.BackColor = System.Drawing.SystemColors.Window
        Me.cmbLCNProvider.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbLCNProvider.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLCNProvider.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbLCNProvider.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbLCNProvider.Items.AddRange(New Object() {"Disable", "Nordig", "ITC/UK", "EICTA/Europe", "New Zealand"})
        Me.cmbLCNProvider.Location = New System.Drawing.Point(262, 461)
        Me.cmbLCNProvider.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbLCNProvider.Name = "cmbLCNProvider"
        Me.cmbLCNProvider.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbLCNProvider.Size = New System.Drawing.Size(169, 29)
        Me.cmbLCNProvider.TabIndex = 371
        '
        'lblHDMOD1NETNameComments
        '
        Me.lblHDMOD1NETNameComments.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1NETNameComments.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1NETNameComments.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1NETNameComments.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1NETNameComments.Location = New System.Drawing.Point(108, 43)
        Me.lblHDMOD1NETNameComments.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1NETNameComments.Name = "lblHDMOD1NETNameComments"
        Me.lblHDMOD1NETNameComments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1NETNameComments.Size = New System.Drawing.Size(216, 31)
        Me.lblHDMOD1NETNameComments.TabIndex = 372
        Me.lblHDMOD1NETNameComments.Text = "Name (16 Char max)"
        Me.lblHDMOD1NETNameComments.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbLCNEn
        '
        Me.cmbLCNEn.BackColor = System.Drawing.SystemColors.Window
        Me.cmbLCNEn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbLCNEn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLCNEn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbLCNEn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbLCNEn.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.cmbLCNEn.Location = New System.Drawing.Point(130, 461)
        Me.cmbLCNEn.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbLCNEn.Name = "cmbLCNEn"
        Me.cmbLCNEn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbLCNEn.Size = New System.Drawing.Size(118, 29)
        Me.cmbLCNEn.TabIndex = 370
        '
        'lblLCNProvider
        '
        Me.lblLCNProvider.BackColor = System.Drawing.SystemColors.Control
        Me.lblLCNProvider.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLCNProvider.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblLCNProvider.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLCNProvider.Location = New System.Drawing.Point(262, 431)
        Me.lblLCNProvider.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLCNProvider.Name = "lblLCNProvider"
        Me.lblLCNProvider.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLCNProvider.Size = New System.Drawing.Size(168, 31)
        Me.lblLCNProvider.TabIndex = 368
        Me.lblLCNProvider.Text = "LCN Provider"
        Me.lblLCNProvider.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtHDMOD1AudioPID
        '
        Me.txtHDMOD1AudioPID.AcceptsReturn = True
        Me.txtHDMOD1AudioPID.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1AudioPID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1AudioPID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1AudioPID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1AudioPID.Location = New System.Drawing.Point(304, 388)
        Me.txtHDMOD1AudioPID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1AudioPID.MaxLength = 0
        Me.txtHDMOD1AudioPID.Name = "txtHDMOD1AudioPID"
        Me.txtHDMOD1AudioPID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1AudioPID.Size = New System.Drawing.Size(130, 28)
        Me.txtHDMOD1AudioPID.TabIndex = 367
        Me.txtHDMOD1AudioPID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHDMOD1AudioPID
        '
        Me.lblHDMOD1AudioPID.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1AudioPID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1AudioPID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1AudioPID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1AudioPID.Location = New System.Drawing.Point(304, 317)
        Me.lblHDMOD1AudioPID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1AudioPID.Name = "lblHDMOD1AudioPID"
        Me.lblHDMOD1AudioPID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1AudioPID.Size = New System.Drawing.Size(132, 31)
        Me.lblHDMOD1AudioPID.TabIndex = 366
        Me.lblHDMOD1AudioPID.Text = "Audio PID"
        Me.lblHDMOD1AudioPID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtHDMOD1VideoPID
        '
        Me.txtHDMOD1VideoPID.AcceptsReturn = True
        Me.txtHDMOD1VideoPID.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1VideoPID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1VideoPID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1VideoPID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1VideoPID.Location = New System.Drawing.Point(157, 388)
        Me.txtHDMOD1VideoPID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1VideoPID.MaxLength = 0
        Me.txtHDMOD1VideoPID.Name = "txtHDMOD1VideoPID"
        Me.txtHDMOD1VideoPID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1VideoPID.Size = New System.Drawing.Size(130, 28)
        Me.txtHDMOD1VideoPID.TabIndex = 365
        Me.txtHDMOD1VideoPID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHDMOD1ServiceName
        '
        Me.lblHDMOD1ServiceName.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1ServiceName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1ServiceName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1ServiceName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1ServiceName.Location = New System.Drawing.Point(16, 120)
        Me.lblHDMOD1ServiceName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1ServiceName.Name = "lblHDMOD1ServiceName"
        Me.lblHDMOD1ServiceName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1ServiceName.Size = New System.Drawing.Size(90, 31)
        Me.lblHDMOD1ServiceName.TabIndex = 358
        Me.lblHDMOD1ServiceName.Text = "Program"
        Me.lblHDMOD1ServiceName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtServiceName
        '
        Me.txtServiceName.AcceptsReturn = True
        Me.txtServiceName.BackColor = System.Drawing.SystemColors.Window
        Me.txtServiceName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtServiceName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtServiceName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtServiceName.Location = New System.Drawing.Point(112, 120)
        Me.txtServiceName.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtServiceName.MaxLength = 0
        Me.txtServiceName.Name = "txtServiceName"
        Me.txtServiceName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtServiceName.Size = New System.Drawing.Size(214, 28)
        Me.txtServiceName.TabIndex = 359
        Me.txtServiceName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHDMOD1VideoPID
        '
        Me.lblHDMOD1VideoPID.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1VideoPID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1VideoPID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1VideoPID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1VideoPID.Location = New System.Drawing.Point(157, 317)
        Me.lblHDMOD1VideoPID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1VideoPID.Name = "lblHDMOD1VideoPID"
        Me.lblHDMOD1VideoPID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1VideoPID.Size = New System.Drawing.Size(132, 31)
        Me.lblHDMOD1VideoPID.TabIndex = 364
        Me.lblHDMOD1VideoPID.Text = "Video PID"
        Me.lblHDMOD1VideoPID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtHDMOD1PMTPID
        '
        Me.txtHDMOD1PMTPID.AcceptsReturn = True
        Me.txtHDMOD1PMTPID.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1PMTPID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1PMTPID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1PMTPID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1PMTPID.Location = New System.Drawing.Point(10, 388)
        Me.txtHDMOD1PMTPID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1PMTPID.MaxLength = 0
        Me.txtHDMOD1PMTPID.Name = "txtHDMOD1PMTPID"
        Me.txtHDMOD1PMTPID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1PMTPID.Size = New System.Drawing.Size(130, 28)
        Me.txtHDMOD1PMTPID.TabIndex = 363
        Me.txtHDMOD1PMTPID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHDMOD1PMTPID
        '
        Me.lblHDMOD1PMTPID.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1PMTPID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1PMTPID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1PMTPID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1PMTPID.Location = New System.Drawing.Point(10, 317)
        Me.lblHDMOD1PMTPID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1PMTPID.Name = "lblHDMOD1PMTPID"
        Me.lblHDMOD1PMTPID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1PMTPID.Size = New System.Drawing.Size(132, 31)
        Me.lblHDMOD1PMTPID.TabIndex = 362
        Me.lblHDMOD1PMTPID.Text = "PMT PID"
        Me.lblHDMOD1PMTPID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLCN
        '
        Me.txtLCN.AcceptsReturn = True
        Me.txtLCN.BackColor = System.Drawing.SystemColors.Window
        Me.txtLCN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLCN.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtLCN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLCN.Location = New System.Drawing.Point(10, 461)
        Me.txtLCN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtLCN.MaxLength = 0
        Me.txtLCN.Name = "txtLCN"
        Me.txtLCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLCN.Size = New System.Drawing.Size(106, 28)
        Me.txtLCN.TabIndex = 357
        Me.txtLCN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNETName
        '
        Me.txtNETName.AcceptsReturn = True
        Me.txtNETName.BackColor = System.Drawing.SystemColors.Window
        Me.txtNETName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNETName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtNETName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNETName.Location = New System.Drawing.Point(112, 80)
        Me.txtNETName.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtNETName.MaxLength = 0
        Me.txtNETName.Name = "txtNETName"
        Me.txtNETName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNETName.Size = New System.Drawing.Size(214, 28)
        Me.txtNETName.TabIndex = 353
        Me.txtNETName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLCNNo
        '
        Me.lblLCNNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblLCNNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLCNNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblLCNNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLCNNo.Location = New System.Drawing.Point(10, 431)
        Me.lblLCNNo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLCNNo.Name = "lblLCNNo"
        Me.lblLCNNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLCNNo.Size = New System.Drawing.Size(240, 31)
        Me.lblLCNNo.TabIndex = 356
        Me.lblLCNNo.Text = "LCN (1~ 999)"
        Me.lblLCNNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNetwork
        '
        Me.lblNetwork.BackColor = System.Drawing.SystemColors.Control
        Me.lblNetwork.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNetwork.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblNetwork.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNetwork.Location = New System.Drawing.Point(16, 80)
        Me.lblNetwork.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNetwork.Name = "lblNetwork"
        Me.lblNetwork.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNetwork.Size = New System.Drawing.Size(90, 31)
        Me.lblNetwork.TabIndex = 352
        Me.lblNetwork.Text = "Network"
        Me.lblNetwork.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtServiceID
        '
        Me.txtServiceID.AcceptsReturn = True
        Me.txtServiceID.BackColor = System.Drawing.SystemColors.Window
        Me.txtServiceID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtServiceID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtServiceID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtServiceID.Location = New System.Drawing.Point(336, 117)
        Me.txtServiceID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtServiceID.MaxLength = 0
        Me.txtServiceID.Name = "txtServiceID"
        Me.txtServiceID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtServiceID.Size = New System.Drawing.Size(106, 28)
        Me.txtServiceID.TabIndex = 355
        Me.txtServiceID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTSID
        '
        Me.txtTSID.AcceptsReturn = True
        Me.txtTSID.BackColor = System.Drawing.SystemColors.Window
        Me.txtTSID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTSID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtTSID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTSID.Location = New System.Drawing.Point(160, 277)
        Me.txtTSID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTSID.MaxLength = 0
        Me.txtTSID.Name = "txtTSID"
        Me.txtTSID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTSID.Size = New System.Drawing.Size(106, 28)
        Me.txtTSID.TabIndex = 351
        Me.txtTSID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHDMOD1Provider
        '
        Me.lblHDMOD1Provider.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1Provider.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1Provider.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1Provider.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1Provider.Location = New System.Drawing.Point(16, 160)
        Me.lblHDMOD1Provider.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1Provider.Name = "lblHDMOD1Provider"
        Me.lblHDMOD1Provider.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1Provider.Size = New System.Drawing.Size(90, 31)
        Me.lblHDMOD1Provider.TabIndex = 360
        Me.lblHDMOD1Provider.Text = "Provider"
        Me.lblHDMOD1Provider.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTSID
        '
        Me.lblTSID.BackColor = System.Drawing.SystemColors.Control
        Me.lblTSID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTSID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblTSID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTSID.Location = New System.Drawing.Point(16, 277)
        Me.lblTSID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTSID.Name = "lblTSID"
        Me.lblTSID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTSID.Size = New System.Drawing.Size(144, 31)
        Me.lblTSID.TabIndex = 350
        Me.lblTSID.Text = "TS ID"
        Me.lblTSID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtProviderName
        '
        Me.txtProviderName.AcceptsReturn = True
        Me.txtProviderName.BackColor = System.Drawing.SystemColors.Window
        Me.txtProviderName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProviderName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtProviderName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProviderName.Location = New System.Drawing.Point(112, 160)
        Me.txtProviderName.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtProviderName.MaxLength = 0
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProviderName.Size = New System.Drawing.Size(214, 28)
        Me.txtProviderName.TabIndex = 361
        Me.txtProviderName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNetID
        '
        Me.txtNetID.AcceptsReturn = True
        Me.txtNetID.BackColor = System.Drawing.SystemColors.Window
        Me.txtNetID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNetID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtNetID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNetID.Location = New System.Drawing.Point(336, 80)
        Me.txtNetID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtNetID.MaxLength = 0
        Me.txtNetID.Name = "txtNetID"
        Me.txtNetID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNetID.Size = New System.Drawing.Size(106, 28)
        Me.txtNetID.TabIndex = 349
        Me.txtNetID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtONetID
        '
        Me.txtONetID.AcceptsReturn = True
        Me.txtONetID.BackColor = System.Drawing.SystemColors.Window
        Me.txtONetID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtONetID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtONetID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtONetID.Location = New System.Drawing.Point(160, 240)
        Me.txtONetID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtONetID.MaxLength = 0
        Me.txtONetID.Name = "txtONetID"
        Me.txtONetID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtONetID.Size = New System.Drawing.Size(106, 28)
        Me.txtONetID.TabIndex = 347
        Me.txtONetID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblONETID
        '
        Me.lblONETID.BackColor = System.Drawing.SystemColors.Control
        Me.lblONETID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblONETID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblONETID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblONETID.Location = New System.Drawing.Point(16, 240)
        Me.lblONETID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblONETID.Name = "lblONETID"
        Me.lblONETID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblONETID.Size = New System.Drawing.Size(144, 31)
        Me.lblONETID.TabIndex = 340
        Me.lblONETID.Text = "Original NET ID"
        Me.lblONETID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdHDMOD1_GetTS
        '
        Me.cmdHDMOD1_GetTS.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_GetTS.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_GetTS.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_GetTS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_GetTS.Location = New System.Drawing.Point(10, 505)
        Me.cmdHDMOD1_GetTS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_GetTS.Name = "cmdHDMOD1_GetTS"
        Me.cmdHDMOD1_GetTS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_GetTS.Size = New System.Drawing.Size(204, 37)
        Me.cmdHDMOD1_GetTS.TabIndex = 191
        Me.cmdHDMOD1_GetTS.Text = "Read"
        Me.cmdHDMOD1_GetTS.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_ApplyTS
        '
        Me.cmdHDMOD1_ApplyTS.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_ApplyTS.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_ApplyTS.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_ApplyTS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_ApplyTS.Location = New System.Drawing.Point(224, 504)
        Me.cmdHDMOD1_ApplyTS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_ApplyTS.Name = "cmdHDMOD1_ApplyTS"
        Me.cmdHDMOD1_ApplyTS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_ApplyTS.Size = New System.Drawing.Size(210, 37)
        Me.cmdHDMOD1_ApplyTS.TabIndex = 219
        Me.cmdHDMOD1_ApplyTS.Text = "Apply"
        Me.cmdHDMOD1_ApplyTS.UseVisualStyleBackColor = False
        '
        'gbxHDMOD1_ENC
        '
        Me.gbxHDMOD1_ENC.BackColor = System.Drawing.SystemColors.Control
        Me.gbxHDMOD1_ENC.Controls.Add(Me.txtHDMOD1FWVer)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.lblHDMOD1FWVer)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.lblHDMOD1OutVideoRes)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.cmbHDMOD1OutVideoRes)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.lblHDMOD1SysStatus)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.Label2)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.txtHDMOD1SysStatus)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.txtHDMOD1ENCPlatform)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.cmbHDMOD1AudioMode)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.HDMOD1ENCPlatform)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.lblHDMOD1HDCPMode)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.cmbHDMOD1HDCPMode)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.Label277)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.cmbHDMOD1MaxVideoBR)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.Label257)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.cmbHDMOD1AudioBR)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.lblHDMOD1Source)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.cmbHDMOD1Source)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.cmdHDMOD1_GetMedia)
        Me.gbxHDMOD1_ENC.Controls.Add(Me.cmdHDMOD1_ApplyMedia)
        Me.gbxHDMOD1_ENC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbxHDMOD1_ENC.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.gbxHDMOD1_ENC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbxHDMOD1_ENC.Location = New System.Drawing.Point(198, 25)
        Me.gbxHDMOD1_ENC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gbxHDMOD1_ENC.Name = "gbxHDMOD1_ENC"
        Me.gbxHDMOD1_ENC.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gbxHDMOD1_ENC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbxHDMOD1_ENC.Size = New System.Drawing.Size(210, 711)
        Me.gbxHDMOD1_ENC.TabIndex = 236
        Me.gbxHDMOD1_ENC.TabStop = False
        Me.gbxHDMOD1_ENC.Text = "Encoder"
        '
        'txtHDMOD1FWVer
        '
        Me.txtHDMOD1FWVer.AcceptsReturn = True
        Me.txtHDMOD1FWVer.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1FWVer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1FWVer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1FWVer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1FWVer.Location = New System.Drawing.Point(16, 544)
        Me.txtHDMOD1FWVer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1FWVer.MaxLength = 0
        Me.txtHDMOD1FWVer.Name = "txtHDMOD1FWVer"
        Me.txtHDMOD1FWVer.ReadOnly = True
        Me.txtHDMOD1FWVer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1FWVer.Size = New System.Drawing.Size(176, 28)
        Me.txtHDMOD1FWVer.TabIndex = 355
        Me.txtHDMOD1FWVer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHDMOD1FWVer
        '
        Me.lblHDMOD1FWVer.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1FWVer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1FWVer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1FWVer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1FWVer.Location = New System.Drawing.Point(16, 514)
        Me.lblHDMOD1FWVer.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1FWVer.Name = "lblHDMOD1FWVer"
        Me.lblHDMOD1FWVer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1FWVer.Size = New System.Drawing.Size(176, 31)
        Me.lblHDMOD1FWVer.TabIndex = 354
        Me.lblHDMOD1FWVer.Text = "FW Version"
        Me.lblHDMOD1FWVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHDMOD1OutVideoRes
        '
        Me.lblHDMOD1OutVideoRes.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1OutVideoRes.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1OutVideoRes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1OutVideoRes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1OutVideoRes.Location = New System.Drawing.Point(12, 369)
        Me.lblHDMOD1OutVideoRes.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1OutVideoRes.Name = "lblHDMOD1OutVideoRes"
        Me.lblHDMOD1OutVideoRes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1OutVideoRes.Size = New System.Drawing.Size(186, 31)
        Me.lblHDMOD1OutVideoRes.TabIndex = 357
        Me.lblHDMOD1OutVideoRes.Text = "Output Video Res"
        Me.lblHDMOD1OutVideoRes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbHDMOD1OutVideoRes
        '
        Me.cmbHDMOD1OutVideoRes.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1OutVideoRes.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1OutVideoRes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1OutVideoRes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1OutVideoRes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1OutVideoRes.Items.AddRange(New Object() {"Auto", "1920x1080", "1280x720", "768x576", "640x480"})
        Me.cmbHDMOD1OutVideoRes.Location = New System.Drawing.Point(12, 400)
        Me.cmbHDMOD1OutVideoRes.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1OutVideoRes.Name = "cmbHDMOD1OutVideoRes"
        Me.cmbHDMOD1OutVideoRes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1OutVideoRes.Size = New System.Drawing.Size(184, 29)
        Me.cmbHDMOD1OutVideoRes.TabIndex = 356
        '
        'lblHDMOD1SysStatus
        '
        Me.lblHDMOD1SysStatus.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1SysStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1SysStatus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1SysStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1SysStatus.Location = New System.Drawing.Point(16, 442)
        Me.lblHDMOD1SysStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1SysStatus.Name = "lblHDMOD1SysStatus"
        Me.lblHDMOD1SysStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1SysStatus.Size = New System.Drawing.Size(176, 31)
        Me.lblHDMOD1SysStatus.TabIndex = 360
        Me.lblHDMOD1SysStatus.Text = "Status"
        Me.lblHDMOD1SysStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(12, 252)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(186, 31)
        Me.Label2.TabIndex = 355
        Me.Label2.Text = "Audio Encoding"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtHDMOD1SysStatus
        '
        Me.txtHDMOD1SysStatus.AcceptsReturn = True
        Me.txtHDMOD1SysStatus.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1SysStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1SysStatus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1SysStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1SysStatus.Location = New System.Drawing.Point(16, 472)
        Me.txtHDMOD1SysStatus.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1SysStatus.MaxLength = 0
        Me.txtHDMOD1SysStatus.Name = "txtHDMOD1SysStatus"
        Me.txtHDMOD1SysStatus.ReadOnly = True
        Me.txtHDMOD1SysStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1SysStatus.Size = New System.Drawing.Size(176, 28)
        Me.txtHDMOD1SysStatus.TabIndex = 361
        Me.txtHDMOD1SysStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHDMOD1ENCPlatform
        '
        Me.txtHDMOD1ENCPlatform.AcceptsReturn = True
        Me.txtHDMOD1ENCPlatform.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1ENCPlatform.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1ENCPlatform.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1ENCPlatform.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1ENCPlatform.Location = New System.Drawing.Point(120, 584)
        Me.txtHDMOD1ENCPlatform.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1ENCPlatform.MaxLength = 0
        Me.txtHDMOD1ENCPlatform.Name = "txtHDMOD1ENCPlatform"
        Me.txtHDMOD1ENCPlatform.ReadOnly = True
        Me.txtHDMOD1ENCPlatform.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1ENCPlatform.Size = New System.Drawing.Size(70, 28)
        Me.txtHDMOD1ENCPlatform.TabIndex = 363
        Me.txtHDMOD1ENCPlatform.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtHDMOD1ENCPlatform.Visible = False
        '
        'cmbHDMOD1AudioMode
        '
        Me.cmbHDMOD1AudioMode.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1AudioMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1AudioMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1AudioMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1AudioMode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1AudioMode.Items.AddRange(New Object() {"AAC", "AC3", "MPEG2"})
        Me.cmbHDMOD1AudioMode.Location = New System.Drawing.Point(12, 283)
        Me.cmbHDMOD1AudioMode.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1AudioMode.Name = "cmbHDMOD1AudioMode"
        Me.cmbHDMOD1AudioMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1AudioMode.Size = New System.Drawing.Size(184, 29)
        Me.cmbHDMOD1AudioMode.TabIndex = 354
        '
        'HDMOD1ENCPlatform
        '
        Me.HDMOD1ENCPlatform.BackColor = System.Drawing.SystemColors.Control
        Me.HDMOD1ENCPlatform.Cursor = System.Windows.Forms.Cursors.Default
        Me.HDMOD1ENCPlatform.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.HDMOD1ENCPlatform.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HDMOD1ENCPlatform.Location = New System.Drawing.Point(16, 583)
        Me.HDMOD1ENCPlatform.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.HDMOD1ENCPlatform.Name = "HDMOD1ENCPlatform"
        Me.HDMOD1ENCPlatform.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HDMOD1ENCPlatform.Size = New System.Drawing.Size(96, 31)
        Me.HDMOD1ENCPlatform.TabIndex = 362
        Me.HDMOD1ENCPlatform.Text = "Platform"
        Me.HDMOD1ENCPlatform.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HDMOD1ENCPlatform.Visible = False
        '
        'lblHDMOD1HDCPMode
        '
        Me.lblHDMOD1HDCPMode.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1HDCPMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1HDCPMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1HDCPMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1HDCPMode.Location = New System.Drawing.Point(12, 326)
        Me.lblHDMOD1HDCPMode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1HDCPMode.Name = "lblHDMOD1HDCPMode"
        Me.lblHDMOD1HDCPMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1HDCPMode.Size = New System.Drawing.Size(72, 37)
        Me.lblHDMOD1HDCPMode.TabIndex = 352
        Me.lblHDMOD1HDCPMode.Text = "HDCP"
        Me.lblHDMOD1HDCPMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbHDMOD1HDCPMode
        '
        Me.cmbHDMOD1HDCPMode.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1HDCPMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1HDCPMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1HDCPMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1HDCPMode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1HDCPMode.Items.AddRange(New Object() {"ON", "OFF"})
        Me.cmbHDMOD1HDCPMode.Location = New System.Drawing.Point(90, 326)
        Me.cmbHDMOD1HDCPMode.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1HDCPMode.Name = "cmbHDMOD1HDCPMode"
        Me.cmbHDMOD1HDCPMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1HDCPMode.Size = New System.Drawing.Size(106, 29)
        Me.cmbHDMOD1HDCPMode.TabIndex = 351
        '
        'Label277
        '
        Me.Label277.BackColor = System.Drawing.SystemColors.Control
        Me.Label277.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label277.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label277.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label277.Location = New System.Drawing.Point(12, 105)
        Me.Label277.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label277.Name = "Label277"
        Me.Label277.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label277.Size = New System.Drawing.Size(186, 31)
        Me.Label277.TabIndex = 350
        Me.Label277.Text = "Video BR (Mbps)"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbHDMOD1MaxVideoBR
        '
        Me.cmbHDMOD1MaxVideoBR.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1MaxVideoBR.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1MaxVideoBR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1MaxVideoBR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1MaxVideoBR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1MaxVideoBR.Items.AddRange(New Object() {"2000", "3000", "4000", "5000", "6000", "7000", "8000", "9000", "10000", "11000", "12000", "13000", "14000", "15000", "16000", "17000", "18000", "18500"})
        Me.cmbHDMOD1MaxVideoBR.Location = New System.Drawing.Point(12, 135)
        Me.cmbHDMOD1MaxVideoBR.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1MaxVideoBR.Name = "cmbHDMOD1MaxVideoBR"
        Me.cmbHDMOD1MaxVideoBR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1MaxVideoBR.Size = New System.Drawing.Size(184, 29)
        Me.cmbHDMOD1MaxVideoBR.TabIndex = 349
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.SystemColors.Control
        Me.Label257.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label257.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label257.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label257.Location = New System.Drawing.Point(12, 178)
        Me.Label257.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label257.Name = "Label257"
        Me.Label257.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label257.Size = New System.Drawing.Size(186, 31)
        Me.Label257.TabIndex = 342
        Me.Label257.Text = "Audio BR (kbps)"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbHDMOD1AudioBR
        '
        Me.cmbHDMOD1AudioBR.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1AudioBR.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1AudioBR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1AudioBR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1AudioBR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1AudioBR.Items.AddRange(New Object() {"64", "96", "128", "192", "256", "320"})
        Me.cmbHDMOD1AudioBR.Location = New System.Drawing.Point(12, 209)
        Me.cmbHDMOD1AudioBR.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1AudioBR.Name = "cmbHDMOD1AudioBR"
        Me.cmbHDMOD1AudioBR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1AudioBR.Size = New System.Drawing.Size(184, 29)
        Me.cmbHDMOD1AudioBR.TabIndex = 341
        '
        'lblHDMOD1Source
        '
        Me.lblHDMOD1Source.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1Source.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1Source.Enabled = False
        Me.lblHDMOD1Source.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1Source.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1Source.Location = New System.Drawing.Point(12, 68)
        Me.lblHDMOD1Source.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1Source.Name = "lblHDMOD1Source"
        Me.lblHDMOD1Source.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1Source.Size = New System.Drawing.Size(66, 31)
        Me.lblHDMOD1Source.TabIndex = 340
        Me.lblHDMOD1Source.Text = "Input"
        Me.lblHDMOD1Source.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbHDMOD1Source
        '
        Me.cmbHDMOD1Source.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1Source.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1Source.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1Source.Enabled = False
        Me.cmbHDMOD1Source.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1Source.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1Source.Location = New System.Drawing.Point(84, 62)
        Me.cmbHDMOD1Source.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1Source.Name = "cmbHDMOD1Source"
        Me.cmbHDMOD1Source.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1Source.Size = New System.Drawing.Size(112, 29)
        Me.cmbHDMOD1Source.TabIndex = 336
        '
        'cmdHDMOD1_GetMedia
        '
        Me.cmdHDMOD1_GetMedia.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_GetMedia.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_GetMedia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_GetMedia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_GetMedia.Location = New System.Drawing.Point(8, 627)
        Me.cmdHDMOD1_GetMedia.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_GetMedia.Name = "cmdHDMOD1_GetMedia"
        Me.cmdHDMOD1_GetMedia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_GetMedia.Size = New System.Drawing.Size(186, 37)
        Me.cmdHDMOD1_GetMedia.TabIndex = 191
        Me.cmdHDMOD1_GetMedia.Text = "Read"
        Me.cmdHDMOD1_GetMedia.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_ApplyMedia
        '
        Me.cmdHDMOD1_ApplyMedia.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_ApplyMedia.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_ApplyMedia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_ApplyMedia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_ApplyMedia.Location = New System.Drawing.Point(8, 664)
        Me.cmdHDMOD1_ApplyMedia.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_ApplyMedia.Name = "cmdHDMOD1_ApplyMedia"
        Me.cmdHDMOD1_ApplyMedia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_ApplyMedia.Size = New System.Drawing.Size(186, 37)
        Me.cmdHDMOD1_ApplyMedia.TabIndex = 219
        Me.cmdHDMOD1_ApplyMedia.Text = "Apply"
        Me.cmdHDMOD1_ApplyMedia.UseVisualStyleBackColor = False
        '
        'gbxHDMOD1_Tx
        '
        Me.gbxHDMOD1_Tx.BackColor = System.Drawing.SystemColors.Control
        Me.gbxHDMOD1_Tx.Controls.Add(Me.cbxEnableRF)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.lblHDMOD1TxFrequency)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.Label279)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.cmbHDMOD1Bandwidth)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.Label250)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.Label251)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.Label252)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.lblHDMOD1MODGain)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.Label253)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.cmbHDMOD1MODGain)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.cmbHDMOD1CodeRate)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.cmbHDMOD1Mode)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.cmbHDMOD1Modulation)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.cmbHDMOD1GuardInterval)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.Label249)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.Label248)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.cmbHDMOD1TxChannel)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.cmdHDMOD1_GetTx)
        Me.gbxHDMOD1_Tx.Controls.Add(Me.cmdHDMOD1_ApplyTx)
        Me.gbxHDMOD1_Tx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbxHDMOD1_Tx.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.gbxHDMOD1_Tx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbxHDMOD1_Tx.Location = New System.Drawing.Point(6, 25)
        Me.gbxHDMOD1_Tx.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gbxHDMOD1_Tx.Name = "gbxHDMOD1_Tx"
        Me.gbxHDMOD1_Tx.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gbxHDMOD1_Tx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbxHDMOD1_Tx.Size = New System.Drawing.Size(180, 711)
        Me.gbxHDMOD1_Tx.TabIndex = 233
        Me.gbxHDMOD1_Tx.TabStop = False
        Me.gbxHDMOD1_Tx.Text = "DVB-T"
        '
        'cbxEnableRF
        '
        Me.cbxEnableRF.AutoSize = True
        Me.cbxEnableRF.Enabled = False
        Me.cbxEnableRF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cbxEnableRF.Location = New System.Drawing.Point(16, 512)
        Me.cbxEnableRF.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxEnableRF.Name = "cbxEnableRF"
        Me.cbxEnableRF.Size = New System.Drawing.Size(125, 25)
        Me.cbxEnableRF.TabIndex = 481
        Me.cbxEnableRF.Text = "Enable RF"
        Me.cbxEnableRF.UseVisualStyleBackColor = True
        '
        'lblHDMOD1TxFrequency
        '
        Me.lblHDMOD1TxFrequency.BackColor = System.Drawing.SystemColors.Window
        Me.lblHDMOD1TxFrequency.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1TxFrequency.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1TxFrequency.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1TxFrequency.Location = New System.Drawing.Point(96, 98)
        Me.lblHDMOD1TxFrequency.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1TxFrequency.Name = "lblHDMOD1TxFrequency"
        Me.lblHDMOD1TxFrequency.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1TxFrequency.Size = New System.Drawing.Size(72, 31)
        Me.lblHDMOD1TxFrequency.TabIndex = 347
        Me.lblHDMOD1TxFrequency.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label279
        '
        Me.Label279.BackColor = System.Drawing.SystemColors.Control
        Me.Label279.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label279.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label279.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label279.Location = New System.Drawing.Point(12, 142)
        Me.Label279.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label279.Name = "Label279"
        Me.Label279.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label279.Size = New System.Drawing.Size(156, 31)
        Me.Label279.TabIndex = 346
        Me.Label279.Text = "Bandwidth"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbHDMOD1Bandwidth
        '
        Me.cmbHDMOD1Bandwidth.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1Bandwidth.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1Bandwidth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1Bandwidth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1Bandwidth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1Bandwidth.Items.AddRange(New Object() {"7 / 8MHz", "5MHz", "6MHz", "7MHz", "8MHz"})
        Me.cmbHDMOD1Bandwidth.Location = New System.Drawing.Point(12, 172)
        Me.cmbHDMOD1Bandwidth.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1Bandwidth.Name = "cmbHDMOD1Bandwidth"
        Me.cmbHDMOD1Bandwidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1Bandwidth.Size = New System.Drawing.Size(154, 29)
        Me.cmbHDMOD1Bandwidth.TabIndex = 345
        '
        'Label250
        '
        Me.Label250.BackColor = System.Drawing.SystemColors.Control
        Me.Label250.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label250.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label250.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label250.Location = New System.Drawing.Point(12, 437)
        Me.Label250.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label250.Name = "Label250"
        Me.Label250.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label250.Size = New System.Drawing.Size(156, 31)
        Me.Label250.TabIndex = 340
        Me.Label250.Text = "Code Rate"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label251
        '
        Me.Label251.BackColor = System.Drawing.SystemColors.Control
        Me.Label251.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label251.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label251.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label251.Location = New System.Drawing.Point(12, 363)
        Me.Label251.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label251.Name = "Label251"
        Me.Label251.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label251.Size = New System.Drawing.Size(156, 31)
        Me.Label251.TabIndex = 339
        Me.Label251.Text = "Guard Interval"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.SystemColors.Control
        Me.Label252.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label252.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label252.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label252.Location = New System.Drawing.Point(12, 289)
        Me.Label252.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label252.Name = "Label252"
        Me.Label252.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label252.Size = New System.Drawing.Size(156, 31)
        Me.Label252.TabIndex = 338
        Me.Label252.Text = "Modulation"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHDMOD1MODGain
        '
        Me.lblHDMOD1MODGain.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1MODGain.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1MODGain.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1MODGain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1MODGain.Location = New System.Drawing.Point(8, 547)
        Me.lblHDMOD1MODGain.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1MODGain.Name = "lblHDMOD1MODGain"
        Me.lblHDMOD1MODGain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1MODGain.Size = New System.Drawing.Size(108, 37)
        Me.lblHDMOD1MODGain.TabIndex = 342
        Me.lblHDMOD1MODGain.Text = "MOD Gain"
        Me.lblHDMOD1MODGain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblHDMOD1MODGain.Visible = False
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.SystemColors.Control
        Me.Label253.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label253.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label253.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label253.Location = New System.Drawing.Point(12, 215)
        Me.Label253.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label253.Name = "Label253"
        Me.Label253.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label253.Size = New System.Drawing.Size(156, 31)
        Me.Label253.TabIndex = 337
        Me.Label253.Text = "Constellation"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbHDMOD1MODGain
        '
        Me.cmbHDMOD1MODGain.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1MODGain.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1MODGain.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1MODGain.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1MODGain.Items.AddRange(New Object() {"-5", "-4", "-3", "-2", "-1", "0", "1", "2", "3", "4", "5"})
        Me.cmbHDMOD1MODGain.Location = New System.Drawing.Point(120, 552)
        Me.cmbHDMOD1MODGain.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1MODGain.Name = "cmbHDMOD1MODGain"
        Me.cmbHDMOD1MODGain.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

End Class
