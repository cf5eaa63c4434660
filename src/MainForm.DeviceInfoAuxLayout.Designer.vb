Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeDeviceInfoAuxLayout()
        '
        'cmbDevInfV15
        '
        Me.cmbDevInfV15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV15.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV15.Location = New System.Drawing.Point(880, 136)
        Me.cmbDevInfV15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV15.Name = "cmbDevInfV15"
        Me.cmbDevInfV15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV15.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV15.TabIndex = 568
        '
        'cbxDevInfA15
        '
        Me.cbxDevInfA15.AutoSize = True
        Me.cbxDevInfA15.Location = New System.Drawing.Point(936, 144)
        Me.cbxDevInfA15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA15.Name = "cbxDevInfA15"
        Me.cbxDevInfA15.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA15.TabIndex = 567
        Me.cbxDevInfA15.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(688, 136)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(176, 31)
        Me.Label51.TabIndex = 566
        Me.Label51.Text = "Spare"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxDevInfB10
        '
        Me.cbxDevInfB10.AutoSize = True
        Me.cbxDevInfB10.Location = New System.Drawing.Point(664, 144)
        Me.cbxDevInfB10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB10.Name = "cbxDevInfB10"
        Me.cbxDevInfB10.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB10.TabIndex = 565
        Me.cbxDevInfB10.UseVisualStyleBackColor = True
        '
        'cmbDevInfV10
        '
        Me.cmbDevInfV10.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV10.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfV10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV10.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV10.Location = New System.Drawing.Point(584, 136)
        Me.cmbDevInfV10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV10.Name = "cmbDevInfV10"
        Me.cmbDevInfV10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV10.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV10.TabIndex = 564
        '
        'cbxDevInfA10
        '
        Me.cbxDevInfA10.AutoSize = True
        Me.cbxDevInfA10.Location = New System.Drawing.Point(640, 144)
        Me.cbxDevInfA10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA10.Name = "cbxDevInfA10"
        Me.cbxDevInfA10.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA10.TabIndex = 563
        Me.cbxDevInfA10.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(688, 56)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(176, 31)
        Me.Label52.TabIndex = 562
        Me.Label52.Text = "IR Power"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxDevInfB05
        '
        Me.cbxDevInfB05.AutoSize = True
        Me.cbxDevInfB05.Location = New System.Drawing.Point(368, 184)
        Me.cbxDevInfB05.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB05.Name = "cbxDevInfB05"
        Me.cbxDevInfB05.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB05.TabIndex = 561
        Me.cbxDevInfB05.UseVisualStyleBackColor = True
        '
        'cmbDevInfV05
        '
        Me.cmbDevInfV05.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV05.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfV05.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV05.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV05.Location = New System.Drawing.Point(288, 176)
        Me.cmbDevInfV05.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV05.Name = "cmbDevInfV05"
        Me.cmbDevInfV05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV05.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV05.TabIndex = 560
        '
        'cbxDevInfA05
        '
        Me.cbxDevInfA05.AutoSize = True
        Me.cbxDevInfA05.Location = New System.Drawing.Point(344, 184)
        Me.cbxDevInfA05.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA05.Name = "cbxDevInfA05"
        Me.cbxDevInfA05.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA05.TabIndex = 559
        Me.cbxDevInfA05.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(984, 96)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(176, 31)
        Me.Label47.TabIndex = 558
        Me.Label47.Text = "Spare"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxDevInfB14
        '
        Me.cbxDevInfB14.AutoSize = True
        Me.cbxDevInfB14.Location = New System.Drawing.Point(960, 104)
        Me.cbxDevInfB14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB14.Name = "cbxDevInfB14"
        Me.cbxDevInfB14.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB14.TabIndex = 557
        Me.cbxDevInfB14.UseVisualStyleBackColor = True
        '
        'cmbDevInfV14
        '
        Me.cmbDevInfV14.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV14.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfV14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV14.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV14.Location = New System.Drawing.Point(880, 96)
        Me.cmbDevInfV14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV14.Name = "cmbDevInfV14"
        Me.cmbDevInfV14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV14.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV14.TabIndex = 556
        '
        'cmdComposeAndApplyAll
        '
        Me.cmdComposeAndApplyAll.BackColor = System.Drawing.Color.Tomato
        Me.cmdComposeAndApplyAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdComposeAndApplyAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdComposeAndApplyAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdComposeAndApplyAll.Location = New System.Drawing.Point(872, 296)
        Me.cmdComposeAndApplyAll.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdComposeAndApplyAll.Name = "cmdComposeAndApplyAll"
        Me.cmdComposeAndApplyAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdComposeAndApplyAll.Size = New System.Drawing.Size(288, 37)
        Me.cmdComposeAndApplyAll.TabIndex = 492
        Me.cmdComposeAndApplyAll.Text = "Compose and Apply All"
        Me.cmdComposeAndApplyAll.UseVisualStyleBackColor = False
        '
        'cbxDevInfA14
        '
        Me.cbxDevInfA14.AutoSize = True
        Me.cbxDevInfA14.Location = New System.Drawing.Point(936, 104)
        Me.cbxDevInfA14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA14.Name = "cbxDevInfA14"
        Me.cbxDevInfA14.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA14.TabIndex = 555
        Me.cbxDevInfA14.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(688, 96)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(176, 31)
        Me.Label48.TabIndex = 554
        Me.Label48.Text = "Spare"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxDevInfB09
        '
        Me.cbxDevInfB09.AutoSize = True
        Me.cbxDevInfB09.Location = New System.Drawing.Point(664, 104)
        Me.cbxDevInfB09.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB09.Name = "cbxDevInfB09"
        Me.cbxDevInfB09.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB09.TabIndex = 553
        Me.cbxDevInfB09.UseVisualStyleBackColor = True
        '
        'cmbDevInfV09
        '
        Me.cmbDevInfV09.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV09.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV09.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfV09.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV09.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV09.Location = New System.Drawing.Point(584, 96)
        Me.cmbDevInfV09.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV09.Name = "cmbDevInfV09"
        Me.cmbDevInfV09.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV09.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV09.TabIndex = 552
        '
        'cbxDevInfA09
        '
        Me.cbxDevInfA09.AutoSize = True
        Me.cbxDevInfA09.Location = New System.Drawing.Point(640, 104)
        Me.cbxDevInfA09.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA09.Name = "cbxDevInfA09"
        Me.cbxDevInfA09.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA09.TabIndex = 551
        Me.cbxDevInfA09.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(688, 16)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(176, 31)
        Me.Label49.TabIndex = 550
        Me.Label49.Text = "IR Tx"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxDevInfB04
        '
        Me.cbxDevInfB04.AutoSize = True
        Me.cbxDevInfB04.Location = New System.Drawing.Point(368, 144)
        Me.cbxDevInfB04.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB04.Name = "cbxDevInfB04"
        Me.cbxDevInfB04.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB04.TabIndex = 549
        Me.cbxDevInfB04.UseVisualStyleBackColor = True
        '
        'cmbDevInfV04
        '
        Me.cmbDevInfV04.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV04.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfV04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV04.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV04.Location = New System.Drawing.Point(288, 136)
        Me.cmbDevInfV04.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV04.Name = "cmbDevInfV04"
        Me.cmbDevInfV04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV04.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV04.TabIndex = 548
        '
        'cbxDevInfA04
        '
        Me.cbxDevInfA04.AutoSize = True
        Me.cbxDevInfA04.Location = New System.Drawing.Point(344, 144)
        Me.cbxDevInfA04.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA04.Name = "cbxDevInfA04"
        Me.cbxDevInfA04.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA04.TabIndex = 547
        Me.cbxDevInfA04.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(984, 56)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(176, 31)
        Me.Label44.TabIndex = 546
        Me.Label44.Text = "Spare"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxDevInfB13
        '
        Me.cbxDevInfB13.AutoSize = True
        Me.cbxDevInfB13.Location = New System.Drawing.Point(960, 64)
        Me.cbxDevInfB13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB13.Name = "cbxDevInfB13"
        Me.cbxDevInfB13.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB13.TabIndex = 545
        Me.cbxDevInfB13.UseVisualStyleBackColor = True
        '
        'cmbDevInfV13
        '
        Me.cmbDevInfV13.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV13.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfV13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV13.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV13.Location = New System.Drawing.Point(880, 56)
        Me.cmbDevInfV13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV13.Name = "cmbDevInfV13"
        Me.cmbDevInfV13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV13.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV13.TabIndex = 544
        '
        'cbxDevInfA13
        '
        Me.cbxDevInfA13.AutoSize = True
        Me.cbxDevInfA13.Location = New System.Drawing.Point(936, 64)
        Me.cbxDevInfA13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA13.Name = "cbxDevInfA13"
        Me.cbxDevInfA13.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA13.TabIndex = 543
        Me.cbxDevInfA13.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(392, 56)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(176, 31)
        Me.Label39.TabIndex = 518
        Me.Label39.Text = "EEPROM"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(392, 136)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(176, 31)
        Me.Label45.TabIndex = 542
        Me.Label45.Text = "RF Modulator"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxDevInfB08
        '
        Me.cbxDevInfB08.AutoSize = True
        Me.cbxDevInfB08.Location = New System.Drawing.Point(664, 64)
        Me.cbxDevInfB08.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB08.Name = "cbxDevInfB08"
        Me.cbxDevInfB08.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB08.TabIndex = 541
        Me.cbxDevInfB08.UseVisualStyleBackColor = True
        '
        'cmbDevInfV08
        '
        Me.cmbDevInfV08.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV08.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV08.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfV08.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV08.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV08.Location = New System.Drawing.Point(584, 56)
        Me.cmbDevInfV08.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV08.Name = "cmbDevInfV08"
        Me.cmbDevInfV08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV08.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV08.TabIndex = 540
        '
        'cbxDevInfA08
        '
        Me.cbxDevInfA08.AutoSize = True
        Me.cbxDevInfA08.Location = New System.Drawing.Point(640, 64)
        Me.cbxDevInfA08.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA08.Name = "cbxDevInfA08"
        Me.cbxDevInfA08.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA08.TabIndex = 539
        Me.cbxDevInfA08.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(392, 216)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(176, 31)
        Me.Label46.TabIndex = 538
        Me.Label46.Text = "RF Loop-Through"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxDevInfB03
        '
        Me.cbxDevInfB03.AutoSize = True
        Me.cbxDevInfB03.Location = New System.Drawing.Point(368, 104)
        Me.cbxDevInfB03.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB03.Name = "cbxDevInfB03"
        Me.cbxDevInfB03.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB03.TabIndex = 537
        Me.cbxDevInfB03.UseVisualStyleBackColor = True
        '
        'cmbDevInfV03
        '
        Me.cmbDevInfV03.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV03.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfV03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV03.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV03.Location = New System.Drawing.Point(288, 96)
        Me.cmbDevInfV03.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV03.Name = "cmbDevInfV03"
        Me.cmbDevInfV03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV03.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV03.TabIndex = 536
        '
        'cbxDevInfA03
        '
        Me.cbxDevInfA03.AutoSize = True
        Me.cbxDevInfA03.Location = New System.Drawing.Point(344, 104)
        Me.cbxDevInfA03.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA03.Name = "cbxDevInfA03"
        Me.cbxDevInfA03.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA03.TabIndex = 535
        Me.cbxDevInfA03.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(984, 16)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(176, 31)
        Me.Label41.TabIndex = 534
        Me.Label41.Text = "Spare"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxDevInfB12
        '
        Me.cbxDevInfB12.AutoSize = True
        Me.cbxDevInfB12.Location = New System.Drawing.Point(960, 24)
        Me.cbxDevInfB12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB12.Name = "cbxDevInfB12"
        Me.cbxDevInfB12.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB12.TabIndex = 533
        Me.cbxDevInfB12.UseVisualStyleBackColor = True
        '
        'cmbDevInfV12
        '
        Me.cmbDevInfV12.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV12.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfV12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV12.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV12.Location = New System.Drawing.Point(880, 16)
        Me.cmbDevInfV12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV12.Name = "cmbDevInfV12"
        Me.cmbDevInfV12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV12.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV12.TabIndex = 532
        '
        'cbxDevInfA12
        '
        Me.cbxDevInfA12.AutoSize = True
        Me.cbxDevInfA12.Location = New System.Drawing.Point(936, 24)
        Me.cbxDevInfA12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA12.Name = "cbxDevInfA12"
        Me.cbxDevInfA12.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA12.TabIndex = 531
        Me.cbxDevInfA12.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(392, 176)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(176, 31)
        Me.Label42.TabIndex = 530
        Me.Label42.Text = "RF Attenuator"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxDevInfB07
        '
        Me.cbxDevInfB07.AutoSize = True
        Me.cbxDevInfB07.Location = New System.Drawing.Point(664, 24)
        Me.cbxDevInfB07.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB07.Name = "cbxDevInfB07"
        Me.cbxDevInfB07.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB07.TabIndex = 529
        Me.cbxDevInfB07.UseVisualStyleBackColor = True
        '
        'cmbDevInfV07
        '
        Me.cmbDevInfV07.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV07.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV07.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfV07.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV07.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV07.Location = New System.Drawing.Point(584, 16)
        Me.cmbDevInfV07.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV07.Name = "cmbDevInfV07"
        Me.cmbDevInfV07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV07.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV07.TabIndex = 528
        '
        'cbxDevInfA07
        '
        Me.cbxDevInfA07.AutoSize = True
        Me.cbxDevInfA07.Location = New System.Drawing.Point(640, 24)
        Me.cbxDevInfA07.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA07.Name = "cbxDevInfA07"
        Me.cbxDevInfA07.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA07.TabIndex = 527
        Me.cbxDevInfA07.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(392, 96)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(176, 31)
        Me.Label43.TabIndex = 526
        Me.Label43.Text = "Analog Input"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxDevInfB02
        '
        Me.cbxDevInfB02.AutoSize = True
        Me.cbxDevInfB02.Location = New System.Drawing.Point(368, 64)
        Me.cbxDevInfB02.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB02.Name = "cbxDevInfB02"
        Me.cbxDevInfB02.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB02.TabIndex = 525
        Me.cbxDevInfB02.UseVisualStyleBackColor = True
        '
        'cmbDevInfV02
        '
        Me.cmbDevInfV02.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV02.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfV02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV02.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV02.Location = New System.Drawing.Point(288, 56)
        Me.cmbDevInfV02.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV02.Name = "cmbDevInfV02"
        Me.cmbDevInfV02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV02.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV02.TabIndex = 524
        '
        'cbxDevInfA02
        '
        Me.cbxDevInfA02.AutoSize = True
        Me.cbxDevInfA02.Location = New System.Drawing.Point(344, 64)
        Me.cbxDevInfA02.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA02.Name = "cbxDevInfA02"
        Me.cbxDevInfA02.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA02.TabIndex = 523
        Me.cbxDevInfA02.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(688, 176)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(176, 31)
        Me.Label40.TabIndex = 522
        Me.Label40.Text = "Spare"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxDevInfB11
        '
        Me.cbxDevInfB11.AutoSize = True
        Me.cbxDevInfB11.Location = New System.Drawing.Point(664, 184)
        Me.cbxDevInfB11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB11.Name = "cbxDevInfB11"
        Me.cbxDevInfB11.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB11.TabIndex = 521
        Me.cbxDevInfB11.UseVisualStyleBackColor = True
        '
        'cmbDevInfV11
        '
        Me.cmbDevInfV11.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV11.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfV11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV11.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV11.Location = New System.Drawing.Point(584, 176)
        Me.cmbDevInfV11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV11.Name = "cmbDevInfV11"
        Me.cmbDevInfV11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV11.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV11.TabIndex = 520
        '
        'cbxDevInfA11
        '
        Me.cbxDevInfA11.AutoSize = True
        Me.cbxDevInfA11.Location = New System.Drawing.Point(640, 184)
        Me.cbxDevInfA11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA11.Name = "cbxDevInfA11"
        Me.cbxDevInfA11.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA11.TabIndex = 519
        Me.cbxDevInfA11.UseVisualStyleBackColor = True
        '
        'cbxDevInfB06
        '
        Me.cbxDevInfB06.AutoSize = True
        Me.cbxDevInfB06.Location = New System.Drawing.Point(368, 224)
        Me.cbxDevInfB06.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB06.Name = "cbxDevInfB06"
        Me.cbxDevInfB06.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB06.TabIndex = 517
        Me.cbxDevInfB06.UseVisualStyleBackColor = True
        '
        'cmbDevInfV06
        '
        Me.cmbDevInfV06.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV06.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfV06.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV06.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV06.Location = New System.Drawing.Point(288, 216)
        Me.cmbDevInfV06.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV06.Name = "cmbDevInfV06"
        Me.cmbDevInfV06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV06.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV06.TabIndex = 516
        '
        'cbxDevInfA06
        '
        Me.cbxDevInfA06.AutoSize = True
        Me.cbxDevInfA06.Location = New System.Drawing.Point(344, 224)
        Me.cbxDevInfA06.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA06.Name = "cbxDevInfA06"
        Me.cbxDevInfA06.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA06.TabIndex = 515
        Me.cbxDevInfA06.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(392, 16)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(176, 31)
        Me.Label12.TabIndex = 514
        Me.Label12.Text = "HDMI Splitter"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxDevInfB01
        '
        Me.cbxDevInfB01.AutoSize = True
        Me.cbxDevInfB01.Location = New System.Drawing.Point(368, 24)
        Me.cbxDevInfB01.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfB01.Name = "cbxDevInfB01"
        Me.cbxDevInfB01.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfB01.TabIndex = 513
        Me.cbxDevInfB01.UseVisualStyleBackColor = True
        '
        'cmbDevInfV01
        '
        Me.cmbDevInfV01.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDevInfV01.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDevInfV01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevInfV01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevInfV01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDevInfV01.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbDevInfV01.Location = New System.Drawing.Point(288, 16)
        Me.cmbDevInfV01.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbDevInfV01.Name = "cmbDevInfV01"
        Me.cmbDevInfV01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDevInfV01.Size = New System.Drawing.Size(51, 29)
        Me.cmbDevInfV01.TabIndex = 512
        '
        'cbxDevInfA01
        '
        Me.cbxDevInfA01.AutoSize = True
        Me.cbxDevInfA01.Location = New System.Drawing.Point(344, 24)
        Me.cbxDevInfA01.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxDevInfA01.Name = "cbxDevInfA01"
        Me.cbxDevInfA01.Size = New System.Drawing.Size(22, 21)
        Me.cbxDevInfA01.TabIndex = 496
        Me.cbxDevInfA01.UseVisualStyleBackColor = True
        '
        'txtDeviceInfoString
        '
        Me.txtDeviceInfoString.BackColor = System.Drawing.SystemColors.Window
        Me.txtDeviceInfoString.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDeviceInfoString.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtDeviceInfoString.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDeviceInfoString.Location = New System.Drawing.Point(18, 155)
        Me.txtDeviceInfoString.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDeviceInfoString.MaxLength = 0
        Me.txtDeviceInfoString.Multiline = True
        Me.txtDeviceInfoString.Name = "txtDeviceInfoString"
        Me.txtDeviceInfoString.ReadOnly = True
        Me.txtDeviceInfoString.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDeviceInfoString.Size = New System.Drawing.Size(254, 61)
        Me.txtDeviceInfoString.TabIndex = 495
        '
        'cmdSystemGet
        '
        Me.cmdSystemGet.BackColor = System.Drawing.Color.Khaki
        Me.cmdSystemGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSystemGet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdSystemGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSystemGet.Location = New System.Drawing.Point(872, 256)
        Me.cmdSystemGet.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdSystemGet.Name = "cmdSystemGet"
        Me.cmdSystemGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSystemGet.Size = New System.Drawing.Size(288, 37)
        Me.cmdSystemGet.TabIndex = 493
        Me.cmdSystemGet.Text = "Get All and DeCompose"
        Me.cmdSystemGet.UseVisualStyleBackColor = False
        '
        'txtHDMOD1SerialNo
        '
        Me.txtHDMOD1SerialNo.AcceptsReturn = True
        Me.txtHDMOD1SerialNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1SerialNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1SerialNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1SerialNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1SerialNo.Location = New System.Drawing.Point(18, 44)
        Me.txtHDMOD1SerialNo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1SerialNo.MaxLength = 0
        Me.txtHDMOD1SerialNo.Name = "txtHDMOD1SerialNo"
        Me.txtHDMOD1SerialNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1SerialNo.Size = New System.Drawing.Size(254, 28)
        Me.txtHDMOD1SerialNo.TabIndex = 491
        Me.txtHDMOD1SerialNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHDMOD1SerialNo
        '
        Me.lblHDMOD1SerialNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1SerialNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1SerialNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1SerialNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1SerialNo.Location = New System.Drawing.Point(18, 13)
        Me.lblHDMOD1SerialNo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1SerialNo.Name = "lblHDMOD1SerialNo"
        Me.lblHDMOD1SerialNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1SerialNo.Size = New System.Drawing.Size(254, 31)
        Me.lblHDMOD1SerialNo.TabIndex = 490
        Me.lblHDMOD1SerialNo.Text = "Serial / LOT Number"
        Me.lblHDMOD1SerialNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtHDMOD1HWVer
        '
        Me.txtHDMOD1HWVer.AcceptsReturn = True
        Me.txtHDMOD1HWVer.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1HWVer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1HWVer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1HWVer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1HWVer.Location = New System.Drawing.Point(150, 118)
        Me.txtHDMOD1HWVer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1HWVer.MaxLength = 0
        Me.txtHDMOD1HWVer.Name = "txtHDMOD1HWVer"
        Me.txtHDMOD1HWVer.ReadOnly = True
        Me.txtHDMOD1HWVer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1HWVer.Size = New System.Drawing.Size(122, 28)
        Me.txtHDMOD1HWVer.TabIndex = 489
        Me.txtHDMOD1HWVer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHDMOD1HWVer
        '
        Me.lblHDMOD1HWVer.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1HWVer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1HWVer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1HWVer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1HWVer.Location = New System.Drawing.Point(146, 91)
        Me.lblHDMOD1HWVer.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1HWVer.Name = "lblHDMOD1HWVer"
        Me.lblHDMOD1HWVer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1HWVer.Size = New System.Drawing.Size(126, 31)
        Me.lblHDMOD1HWVer.TabIndex = 488
        Me.lblHDMOD1HWVer.Text = "HW Ver"
        Me.lblHDMOD1HWVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtHDMOD1SWVer
        '
        Me.txtHDMOD1SWVer.AcceptsReturn = True
        Me.txtHDMOD1SWVer.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1SWVer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1SWVer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1SWVer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1SWVer.Location = New System.Drawing.Point(18, 118)
        Me.txtHDMOD1SWVer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1SWVer.MaxLength = 0
        Me.txtHDMOD1SWVer.Name = "txtHDMOD1SWVer"
        Me.txtHDMOD1SWVer.ReadOnly = True
        Me.txtHDMOD1SWVer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1SWVer.Size = New System.Drawing.Size(118, 28)
        Me.txtHDMOD1SWVer.TabIndex = 487
        Me.txtHDMOD1SWVer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHDMOD1SWVer
        '
        Me.lblHDMOD1SWVer.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDMOD1SWVer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDMOD1SWVer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblHDMOD1SWVer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDMOD1SWVer.Location = New System.Drawing.Point(18, 87)
        Me.lblHDMOD1SWVer.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHDMOD1SWVer.Name = "lblHDMOD1SWVer"
        Me.lblHDMOD1SWVer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDMOD1SWVer.Size = New System.Drawing.Size(120, 31)
        Me.lblHDMOD1SWVer.TabIndex = 486
        Me.lblHDMOD1SWVer.Text = "SW Ver"
        Me.lblHDMOD1SWVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbxAux
        '
        Me.gbxAux.Controls.Add(Me.cmdMainStartMonitorTimer)
        Me.gbxAux.Controls.Add(Me.cmdHDMOD1_Reboot_Defaults)
        Me.gbxAux.Controls.Add(Me.cmdHDMOD1_Reboot_Update)
        Me.gbxAux.Controls.Add(Me.cmdMainOpenLogForm)
        Me.gbxAux.Controls.Add(Me.cmdMainCloseLogForm)
        Me.gbxAux.Controls.Add(Me.cmdMainStartMonitorTimer_38400)
        Me.gbxAux.Controls.Add(Me.txtMainMonitorErrorCounter)
        Me.gbxAux.Controls.Add(Me.txtMainMonitorCounter)
        Me.gbxAux.Location = New System.Drawing.Point(987, 488)
        Me.gbxAux.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gbxAux.Name = "gbxAux"
        Me.gbxAux.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gbxAux.Size = New System.Drawing.Size(174, 344)
        Me.gbxAux.TabIndex = 485
        Me.gbxAux.TabStop = False
        Me.gbxAux.Text = "Aux Tools"
        '
        'cmdMainStartMonitorTimer
        '
        Me.cmdMainStartMonitorTimer.BackColor = System.Drawing.Color.Khaki
        Me.cmdMainStartMonitorTimer.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMainStartMonitorTimer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmdMainStartMonitorTimer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMainStartMonitorTimer.Location = New System.Drawing.Point(6, 68)
        Me.cmdMainStartMonitorTimer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdMainStartMonitorTimer.Name = "cmdMainStartMonitorTimer"
        Me.cmdMainStartMonitorTimer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMainStartMonitorTimer.Size = New System.Drawing.Size(162, 37)
        Me.cmdMainStartMonitorTimer.TabIndex = 442
        Me.cmdMainStartMonitorTimer.Text = "Mon Full"
        Me.cmdMainStartMonitorTimer.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_Reboot_Defaults
        '
        Me.cmdHDMOD1_Reboot_Defaults.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_Reboot_Defaults.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_Reboot_Defaults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_Reboot_Defaults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_Reboot_Defaults.Location = New System.Drawing.Point(6, 215)
        Me.cmdHDMOD1_Reboot_Defaults.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_Reboot_Defaults.Name = "cmdHDMOD1_Reboot_Defaults"
        Me.cmdHDMOD1_Reboot_Defaults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_Reboot_Defaults.Size = New System.Drawing.Size(162, 37)
        Me.cmdHDMOD1_Reboot_Defaults.TabIndex = 438
        Me.cmdHDMOD1_Reboot_Defaults.Text = "Reboot Defaults"
        Me.cmdHDMOD1_Reboot_Defaults.UseVisualStyleBackColor = False
        '
        'cmdHDMOD1_Reboot_Update
        '
        Me.cmdHDMOD1_Reboot_Update.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_Reboot_Update.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_Reboot_Update.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_Reboot_Update.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_Reboot_Update.Location = New System.Drawing.Point(6, 252)
        Me.cmdHDMOD1_Reboot_Update.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_Reboot_Update.Name = "cmdHDMOD1_Reboot_Update"
        Me.cmdHDMOD1_Reboot_Update.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_Reboot_Update.Size = New System.Drawing.Size(162, 37)
        Me.cmdHDMOD1_Reboot_Update.TabIndex = 439
        Me.cmdHDMOD1_Reboot_Update.Text = "Reboot Update"
        Me.cmdHDMOD1_Reboot_Update.UseVisualStyleBackColor = False
        '
        'cmdMainOpenLogForm
        '
        Me.cmdMainOpenLogForm.BackColor = System.Drawing.Color.Khaki
        Me.cmdMainOpenLogForm.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMainOpenLogForm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmdMainOpenLogForm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMainOpenLogForm.Location = New System.Drawing.Point(6, 142)
        Me.cmdMainOpenLogForm.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdMainOpenLogForm.Name = "cmdMainOpenLogForm"
        Me.cmdMainOpenLogForm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMainOpenLogForm.Size = New System.Drawing.Size(162, 37)
        Me.cmdMainOpenLogForm.TabIndex = 440
        Me.cmdMainOpenLogForm.Text = "Open Logs"
        Me.cmdMainOpenLogForm.UseVisualStyleBackColor = False
        '
        'cmdMainCloseLogForm
        '
        Me.cmdMainCloseLogForm.BackColor = System.Drawing.Color.Khaki
        Me.cmdMainCloseLogForm.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMainCloseLogForm.Enabled = False
        Me.cmdMainCloseLogForm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmdMainCloseLogForm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMainCloseLogForm.Location = New System.Drawing.Point(6, 178)
        Me.cmdMainCloseLogForm.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdMainCloseLogForm.Name = "cmdMainCloseLogForm"
        Me.cmdMainCloseLogForm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMainCloseLogForm.Size = New System.Drawing.Size(162, 37)
        Me.cmdMainCloseLogForm.TabIndex = 441
        Me.cmdMainCloseLogForm.Text = "Close Log Form"
        Me.cmdMainCloseLogForm.UseVisualStyleBackColor = False
        '
        'cmdMainStartMonitorTimer_38400
        '
        Me.cmdMainStartMonitorTimer_38400.BackColor = System.Drawing.Color.Khaki
        Me.cmdMainStartMonitorTimer_38400.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMainStartMonitorTimer_38400.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmdMainStartMonitorTimer_38400.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMainStartMonitorTimer_38400.Location = New System.Drawing.Point(6, 105)
        Me.cmdMainStartMonitorTimer_38400.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdMainStartMonitorTimer_38400.Name = "cmdMainStartMonitorTimer_38400"
        Me.cmdMainStartMonitorTimer_38400.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMainStartMonitorTimer_38400.Size = New System.Drawing.Size(162, 37)
        Me.cmdMainStartMonitorTimer_38400.TabIndex = 443
        Me.cmdMainStartMonitorTimer_38400.Text = "Mon 38.4"
        Me.cmdMainStartMonitorTimer_38400.UseVisualStyleBackColor = False
        '
        'txtMainMonitorErrorCounter
        '
        Me.txtMainMonitorErrorCounter.AcceptsReturn = True
        Me.txtMainMonitorErrorCounter.BackColor = System.Drawing.SystemColors.Window
        Me.txtMainMonitorErrorCounter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMainMonitorErrorCounter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtMainMonitorErrorCounter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMainMonitorErrorCounter.Location = New System.Drawing.Point(30, 31)
        Me.txtMainMonitorErrorCounter.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtMainMonitorErrorCounter.MaxLength = 0
        Me.txtMainMonitorErrorCounter.Name = "txtMainMonitorErrorCounter"
        Me.txtMainMonitorErrorCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMainMonitorErrorCounter.Size = New System.Drawing.Size(52, 28)
        Me.txtMainMonitorErrorCounter.TabIndex = 444
        Me.txtMainMonitorErrorCounter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMainMonitorCounter
        '
        Me.txtMainMonitorCounter.AcceptsReturn = True
        Me.txtMainMonitorCounter.BackColor = System.Drawing.SystemColors.Window
        Me.txtMainMonitorCounter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMainMonitorCounter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtMainMonitorCounter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMainMonitorCounter.Location = New System.Drawing.Point(90, 31)
        Me.txtMainMonitorCounter.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtMainMonitorCounter.MaxLength = 0
        Me.txtMainMonitorCounter.Name = "txtMainMonitorCounter"
        Me.txtMainMonitorCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMainMonitorCounter.Size = New System.Drawing.Size(52, 28)
        Me.txtMainMonitorCounter.TabIndex = 445
        Me.txtMainMonitorCounter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbxTables
        '
        Me.gbxTables.Controls.Add(Me.cmbHDMOD1_Upload_Table)
        Me.gbxTables.Controls.Add(Me.cbxTableToENC4)
        Me.gbxTables.Controls.Add(Me.cbxTableToENC3)
        Me.gbxTables.Controls.Add(Me.cbxTableToENC2)
        Me.gbxTables.Controls.Add(Me.cbxTableToENC1)
        Me.gbxTables.Controls.Add(Me.cmdGetTableVersionAll)
        Me.gbxTables.Controls.Add(Me.txtENC4TableVer)
        Me.gbxTables.Controls.Add(Me.Label22)
        Me.gbxTables.Controls.Add(Me.txtENC3TableVer)
        Me.gbxTables.Controls.Add(Me.Label14)
        Me.gbxTables.Controls.Add(Me.txtENC2TableVer)
        Me.gbxTables.Controls.Add(Me.Label13)
        Me.gbxTables.Controls.Add(Me.cmdHDMOD1_Upload_Table)
        Me.gbxTables.Controls.Add(Me.txtENC1TableVer)
        Me.gbxTables.Controls.Add(Me.Label10)
        Me.gbxTables.Location = New System.Drawing.Point(16, 336)
        Me.gbxTables.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gbxTables.Name = "gbxTables"
        Me.gbxTables.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gbxTables.Size = New System.Drawing.Size(912, 144)
        Me.gbxTables.TabIndex = 484
        Me.gbxTables.TabStop = False
        Me.gbxTables.Text = "Tables"
        '
        'cmbHDMOD1_Upload_Table
        '
        Me.cmbHDMOD1_Upload_Table.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1_Upload_Table.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1_Upload_Table.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHDMOD1_Upload_Table.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1_Upload_Table.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1_Upload_Table.Items.AddRange(New Object() {"Table 1", "Table 2", "Table 3", "Table 4", "Table 5", "Table 6", "Table 7", "Table Other"})
        Me.cmbHDMOD1_Upload_Table.Location = New System.Drawing.Point(744, 104)
        Me.cmbHDMOD1_Upload_Table.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1_Upload_Table.Name = "cmbHDMOD1_Upload_Table"
        Me.cmbHDMOD1_Upload_Table.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1_Upload_Table.Size = New System.Drawing.Size(160, 29)
        Me.cmbHDMOD1_Upload_Table.TabIndex = 576
        '
        'cbxTableToENC4
        '
        Me.cbxTableToENC4.AutoSize = True
        Me.cbxTableToENC4.Checked = True
        Me.cbxTableToENC4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxTableToENC4.Location = New System.Drawing.Point(744, 63)
        Me.cbxTableToENC4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxTableToENC4.Name = "cbxTableToENC4"
        Me.cbxTableToENC4.Size = New System.Drawing.Size(163, 28)
        Me.cbxTableToENC4.TabIndex = 483
        Me.cbxTableToENC4.Text = "UpL to ENC 4"
        Me.cbxTableToENC4.UseVisualStyleBackColor = True
        '
        'cbxTableToENC3
        '
        Me.cbxTableToENC3.AutoSize = True
        Me.cbxTableToENC3.Checked = True
        Me.cbxTableToENC3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxTableToENC3.Location = New System.Drawing.Point(744, 32)
        Me.cbxTableToENC3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxTableToENC3.Name = "cbxTableToENC3"
        Me.cbxTableToENC3.Size = New System.Drawing.Size(163, 28)
        Me.cbxTableToENC3.TabIndex = 482
        Me.cbxTableToENC3.Text = "UpL to ENC 3"
        Me.cbxTableToENC3.UseVisualStyleBackColor = True
        '
        'cbxTableToENC2
        '
        Me.cbxTableToENC2.AutoSize = True
        Me.cbxTableToENC2.Checked = True
        Me.cbxTableToENC2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxTableToENC2.Location = New System.Drawing.Point(582, 63)
        Me.cbxTableToENC2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxTableToENC2.Name = "cbxTableToENC2"
        Me.cbxTableToENC2.Size = New System.Drawing.Size(163, 28)
        Me.cbxTableToENC2.TabIndex = 481
        Me.cbxTableToENC2.Text = "UpL to ENC 2"
    End Sub

End Class
