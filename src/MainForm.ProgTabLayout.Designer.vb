Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeProgTabLayout()
        Me.cmdHDMOD1_C1_Get.Name = "cmdHDMOD1_C1_Get"
        Me.cmdHDMOD1_C1_Get.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_C1_Get.Size = New System.Drawing.Size(120, 37)
        Me.cmdHDMOD1_C1_Get.TabIndex = 412
        Me.cmdHDMOD1_C1_Get.Text = "Get"
        Me.cmdHDMOD1_C1_Get.UseVisualStyleBackColor = False


        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(240, 68)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(108, 31)
        Me.Label18.TabIndex = 402
        Me.Label18.Text = "DC Q"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.cmdHDMOD1_C1_Apply.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_C1_Apply.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_C1_Apply.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_C1_Apply.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_C1_Apply.Location = New System.Drawing.Point(468, 142)
        Me.cmdHDMOD1_C1_Apply.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_C1_Apply.Name = "cmdHDMOD1_C1_Apply"
        Me.cmdHDMOD1_C1_Apply.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_C1_Apply.Size = New System.Drawing.Size(120, 37)
        Me.cmdHDMOD1_C1_Apply.TabIndex = 413
        Me.cmdHDMOD1_C1_Apply.Text = "Apply"
        Me.cmdHDMOD1_C1_Apply.UseVisualStyleBackColor = False


        Me.cmdHDMOD1_DC_Q_Apply.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_DC_Q_Apply.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_DC_Q_Apply.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_DC_Q_Apply.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_DC_Q_Apply.Location = New System.Drawing.Point(240, 142)
        Me.cmdHDMOD1_DC_Q_Apply.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_DC_Q_Apply.Name = "cmdHDMOD1_DC_Q_Apply"
        Me.cmdHDMOD1_DC_Q_Apply.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_DC_Q_Apply.Size = New System.Drawing.Size(216, 37)
        Me.cmdHDMOD1_DC_Q_Apply.TabIndex = 404
        Me.cmdHDMOD1_DC_Q_Apply.Text = "Apply"
        Me.cmdHDMOD1_DC_Q_Apply.UseVisualStyleBackColor = False


        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(468, 68)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(48, 31)
        Me.Label20.TabIndex = 411
        Me.Label20.Text = "C1"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.cmdHDMOD1_DC_Q_Get.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_DC_Q_Get.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_DC_Q_Get.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_DC_Q_Get.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_DC_Q_Get.Location = New System.Drawing.Point(240, 105)
        Me.cmdHDMOD1_DC_Q_Get.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_DC_Q_Get.Name = "cmdHDMOD1_DC_Q_Get"
        Me.cmdHDMOD1_DC_Q_Get.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_DC_Q_Get.Size = New System.Drawing.Size(216, 37)
        Me.cmdHDMOD1_DC_Q_Get.TabIndex = 403
        Me.cmdHDMOD1_DC_Q_Get.Text = "Get"
        Me.cmdHDMOD1_DC_Q_Get.UseVisualStyleBackColor = False


        Me.txtHDMOD1_C1.AcceptsReturn = True
        Me.txtHDMOD1_C1.BackColor = System.Drawing.SystemColors.Window
        Me.txtHDMOD1_C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHDMOD1_C1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtHDMOD1_C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHDMOD1_C1.Location = New System.Drawing.Point(522, 68)
        Me.txtHDMOD1_C1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHDMOD1_C1.MaxLength = 0
        Me.txtHDMOD1_C1.Name = "txtHDMOD1_C1"
        Me.txtHDMOD1_C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDMOD1_C1.Size = New System.Drawing.Size(58, 28)
        Me.txtHDMOD1_C1.TabIndex = 410
        Me.txtHDMOD1_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center


        Me.cmdHDMOD1_C1_Down.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_C1_Down.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_C1_Down.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_C1_Down.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_C1_Down.Location = New System.Drawing.Point(468, 178)
        Me.cmdHDMOD1_C1_Down.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_C1_Down.Name = "cmdHDMOD1_C1_Down"
        Me.cmdHDMOD1_C1_Down.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_C1_Down.Size = New System.Drawing.Size(60, 37)
        Me.cmdHDMOD1_C1_Down.TabIndex = 407
        Me.cmdHDMOD1_C1_Down.Text = "<<"
        Me.cmdHDMOD1_C1_Down.UseVisualStyleBackColor = False


        Me.cmbHDMOD1_Cx_Step.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHDMOD1_Cx_Step.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHDMOD1_Cx_Step.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbHDMOD1_Cx_Step.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHDMOD1_Cx_Step.Items.AddRange(New Object() {"1", "5", "10", "20", "30"})
        Me.cmbHDMOD1_Cx_Step.Location = New System.Drawing.Point(672, 178)
        Me.cmbHDMOD1_Cx_Step.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbHDMOD1_Cx_Step.Name = "cmbHDMOD1_Cx_Step"
        Me.cmbHDMOD1_Cx_Step.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHDMOD1_Cx_Step.Size = New System.Drawing.Size(70, 29)
        Me.cmbHDMOD1_Cx_Step.TabIndex = 409
        Me.cmbHDMOD1_Cx_Step.Text = "1"


        Me.cmdHDMOD1_C1_Up.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_C1_Up.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_C1_Up.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_C1_Up.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_C1_Up.Location = New System.Drawing.Point(528, 178)
        Me.cmdHDMOD1_C1_Up.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_C1_Up.Name = "cmdHDMOD1_C1_Up"
        Me.cmdHDMOD1_C1_Up.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_C1_Up.Size = New System.Drawing.Size(60, 37)
        Me.cmdHDMOD1_C1_Up.TabIndex = 408
        Me.cmdHDMOD1_C1_Up.Text = ">>"
        Me.cmdHDMOD1_C1_Up.UseVisualStyleBackColor = False


        Me.tabProg.Controls.Add(Me.cmdCPUHexFile)
        Me.tabProg.Controls.Add(Me.txtCPUHexFilePath)
        Me.tabProg.Controls.Add(Me.cmdHDMOD1_ApplyATTLoop)
        Me.tabProg.Controls.Add(Me.cmbTestSelectCH)
        Me.tabProg.Controls.Add(Me.cmdHDMOD1_ApplyTxCH60)
        Me.tabProg.Controls.Add(Me.cmdHDMOD1_ApplyTxCH45)
        Me.tabProg.Controls.Add(Me.cmdHDMOD1_ApplyTxCH8)
        Me.tabProg.Controls.Add(Me.cmdHDMOD1_ApplyTxCH21)
        Me.tabProg.Controls.Add(Me.Label38)
        Me.tabProg.Controls.Add(Me.Label35)
        Me.tabProg.Controls.Add(Me.Label30)
        Me.tabProg.Controls.Add(Me.cbxProgEN_Activity)
        Me.tabProg.Controls.Add(Me.cbxProgEN_ENC)
        Me.tabProg.Controls.Add(Me.cbxProgEN_EDID)
        Me.tabProg.Controls.Add(Me.indProgHostFactory)
        Me.tabProg.Controls.Add(Me.Label26)
        Me.tabProg.Controls.Add(Me.indProgHostFW)
        Me.tabProg.Controls.Add(Me.cbxProgHostFW)
        Me.tabProg.Controls.Add(Me.Label24)
        Me.tabProg.Controls.Add(Me.indProgENCActivity4)
        Me.tabProg.Controls.Add(Me.Label28)
        Me.tabProg.Controls.Add(Me.indProgENCActivity3)
        Me.tabProg.Controls.Add(Me.Label32)
        Me.tabProg.Controls.Add(Me.indProgENCActivity2)
        Me.tabProg.Controls.Add(Me.Label37)
        Me.tabProg.Controls.Add(Me.indProgENCActivity1)
        Me.tabProg.Controls.Add(Me.cmdEraseHost)
        Me.tabProg.Controls.Add(Me.indClearHost)
        Me.tabProg.Controls.Add(Me.cmdProgHost)
        Me.tabProg.Controls.Add(Me.indProgHost)
        Me.tabProg.Controls.Add(Me.cmdResetHost)
        Me.tabProg.Controls.Add(Me.indENCActivity)
        Me.tabProg.Controls.Add(Me.cmdGetENCActivity)
        Me.tabProg.Controls.Add(Me.cmdResetENC)
        Me.tabProg.Controls.Add(Me.indProgEDID1)
        Me.tabProg.Controls.Add(Me.indProgEDID2)
        Me.tabProg.Controls.Add(Me.indProgEDID3)
        Me.tabProg.Controls.Add(Me.cmdProgAll)
        Me.tabProg.Controls.Add(Me.cmdProgHostFactory)
        Me.tabProg.Controls.Add(Me.cmdReleaseHost)
        Me.tabProg.Controls.Add(Me.cmdHoldHost)
        Me.tabProg.Controls.Add(Me.indResetHost)
        Me.tabProg.Controls.Add(Me.cmdReleaseENC)
        Me.tabProg.Controls.Add(Me.cmdHoldENC)
        Me.tabProg.Controls.Add(Me.cmbProgPointMOD)
        Me.tabProg.Controls.Add(Me.txtProgHWVer)
        Me.tabProg.Controls.Add(Me.Label36)
        Me.tabProg.Controls.Add(Me.Label27)
        Me.tabProg.Controls.Add(Me.indProgENC4)
        Me.tabProg.Controls.Add(Me.Label29)
        Me.tabProg.Controls.Add(Me.indProgENC3)
        Me.tabProg.Controls.Add(Me.cmdProgENC)
        Me.tabProg.Controls.Add(Me.Label31)
        Me.tabProg.Controls.Add(Me.indProgENC2)
        Me.tabProg.Controls.Add(Me.Label33)
        Me.tabProg.Controls.Add(Me.indProgENC1)
        Me.tabProg.Controls.Add(Me.Label23)
        Me.tabProg.Controls.Add(Me.indProgEDID4)
        Me.tabProg.Controls.Add(Me.Label25)
        Me.tabProg.Controls.Add(Me.indResetENC)
        Me.tabProg.Controls.Add(Me.cmdProgEDID)
        Me.tabProg.Controls.Add(Me.Label34)
        Me.tabProg.Controls.Add(Me.indProgENC)
        Me.tabProg.Controls.Add(Me.Label53)
        Me.tabProg.Controls.Add(Me.indProgEDID)
        Me.tabProg.Controls.Add(Me.cbxProgEN_MOD4)
        Me.tabProg.Controls.Add(Me.cbxProgEN_MOD3)
        Me.tabProg.Controls.Add(Me.cbxProgEN_MOD2)
        Me.tabProg.Controls.Add(Me.cbxProgEN_MOD1)
        Me.tabProg.Location = New System.Drawing.Point(4, 33)
        Me.tabProg.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tabProg.Name = "tabProg"
        Me.tabProg.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tabProg.Size = New System.Drawing.Size(1168, 880)
        Me.tabProg.TabIndex = 19
        Me.tabProg.Text = "Prog"
        Me.tabProg.UseVisualStyleBackColor = True


        Me.cmdCPUHexFile.BackColor = System.Drawing.Color.Khaki
        Me.cmdCPUHexFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCPUHexFile.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.cmdCPUHexFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCPUHexFile.Location = New System.Drawing.Point(24, 314)
        Me.cmdCPUHexFile.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdCPUHexFile.Name = "cmdCPUHexFile"
        Me.cmdCPUHexFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCPUHexFile.Size = New System.Drawing.Size(138, 37)
        Me.cmdCPUHexFile.TabIndex = 554
        Me.cmdCPUHexFile.Text = "CPU Hex File"
        Me.cmdCPUHexFile.UseVisualStyleBackColor = False


        Me.txtCPUHexFilePath.AcceptsReturn = True
        Me.txtCPUHexFilePath.BackColor = System.Drawing.SystemColors.Window
        Me.txtCPUHexFilePath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCPUHexFilePath.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtCPUHexFilePath.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCPUHexFilePath.Location = New System.Drawing.Point(168, 314)
        Me.txtCPUHexFilePath.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtCPUHexFilePath.MaxLength = 0
        Me.txtCPUHexFilePath.Name = "txtCPUHexFilePath"
        Me.txtCPUHexFilePath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCPUHexFilePath.Size = New System.Drawing.Size(478, 28)
        Me.txtCPUHexFilePath.TabIndex = 553
        Me.txtCPUHexFilePath.TextAlign = System.Windows.Forms.HorizontalAlignment.Center


        Me.cmdHDMOD1_ApplyATTLoop.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_ApplyATTLoop.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_ApplyATTLoop.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_ApplyATTLoop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_ApplyATTLoop.Location = New System.Drawing.Point(870, 314)
        Me.cmdHDMOD1_ApplyATTLoop.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_ApplyATTLoop.Name = "cmdHDMOD1_ApplyATTLoop"
        Me.cmdHDMOD1_ApplyATTLoop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_ApplyATTLoop.Size = New System.Drawing.Size(276, 37)
        Me.cmdHDMOD1_ApplyATTLoop.TabIndex = 551
        Me.cmdHDMOD1_ApplyATTLoop.Text = "Attenuator Loop"
        Me.cmdHDMOD1_ApplyATTLoop.UseVisualStyleBackColor = False


        Me.cmbTestSelectCH.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTestSelectCH.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTestSelectCH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTestSelectCH.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbTestSelectCH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTestSelectCH.Items.AddRange(New Object() {"For the Current Modulator", "For All Modulators"})
        Me.cmbTestSelectCH.Location = New System.Drawing.Point(870, 55)
        Me.cmbTestSelectCH.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbTestSelectCH.Name = "cmbTestSelectCH"
        Me.cmbTestSelectCH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTestSelectCH.Size = New System.Drawing.Size(271, 29)
        Me.cmbTestSelectCH.TabIndex = 550


        Me.cmdHDMOD1_ApplyTxCH60.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_ApplyTxCH60.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_ApplyTxCH60.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_ApplyTxCH60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_ApplyTxCH60.Location = New System.Drawing.Point(870, 228)
        Me.cmdHDMOD1_ApplyTxCH60.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_ApplyTxCH60.Name = "cmdHDMOD1_ApplyTxCH60"
        Me.cmdHDMOD1_ApplyTxCH60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_ApplyTxCH60.Size = New System.Drawing.Size(276, 37)
        Me.cmdHDMOD1_ApplyTxCH60.TabIndex = 549
        Me.cmdHDMOD1_ApplyTxCH60.Text = "Apply CH60 (8MHz)"
        Me.cmdHDMOD1_ApplyTxCH60.UseVisualStyleBackColor = False


        Me.cmdHDMOD1_ApplyTxCH45.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_ApplyTxCH45.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_ApplyTxCH45.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_ApplyTxCH45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_ApplyTxCH45.Location = New System.Drawing.Point(870, 185)
        Me.cmdHDMOD1_ApplyTxCH45.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_ApplyTxCH45.Name = "cmdHDMOD1_ApplyTxCH45"
        Me.cmdHDMOD1_ApplyTxCH45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_ApplyTxCH45.Size = New System.Drawing.Size(276, 37)
        Me.cmdHDMOD1_ApplyTxCH45.TabIndex = 548
        Me.cmdHDMOD1_ApplyTxCH45.Text = "Apply CH45 (8MHz)"
        Me.cmdHDMOD1_ApplyTxCH45.UseVisualStyleBackColor = False


        Me.cmdHDMOD1_ApplyTxCH8.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_ApplyTxCH8.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_ApplyTxCH8.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_ApplyTxCH8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_ApplyTxCH8.Location = New System.Drawing.Point(870, 98)
        Me.cmdHDMOD1_ApplyTxCH8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_ApplyTxCH8.Name = "cmdHDMOD1_ApplyTxCH8"
        Me.cmdHDMOD1_ApplyTxCH8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_ApplyTxCH8.Size = New System.Drawing.Size(276, 37)
        Me.cmdHDMOD1_ApplyTxCH8.TabIndex = 547
        Me.cmdHDMOD1_ApplyTxCH8.Text = "Apply CH8 (7MHz)"
        Me.cmdHDMOD1_ApplyTxCH8.UseVisualStyleBackColor = False


        Me.cmdHDMOD1_ApplyTxCH21.BackColor = System.Drawing.Color.Khaki
        Me.cmdHDMOD1_ApplyTxCH21.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHDMOD1_ApplyTxCH21.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmdHDMOD1_ApplyTxCH21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHDMOD1_ApplyTxCH21.Location = New System.Drawing.Point(870, 142)
        Me.cmdHDMOD1_ApplyTxCH21.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHDMOD1_ApplyTxCH21.Name = "cmdHDMOD1_ApplyTxCH21"
        Me.cmdHDMOD1_ApplyTxCH21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHDMOD1_ApplyTxCH21.Size = New System.Drawing.Size(276, 37)
        Me.cmdHDMOD1_ApplyTxCH21.TabIndex = 546
        Me.cmdHDMOD1_ApplyTxCH21.Text = "Apply CH21 (8MHz)"
        Me.cmdHDMOD1_ApplyTxCH21.UseVisualStyleBackColor = False


        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(18, 628)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(624, 35)
        Me.Label38.TabIndex = 545
        Me.Label38.Text = "Manual Host Test && Program"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(18, 375)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(624, 35)
        Me.Label35.TabIndex = 544
        Me.Label35.Text = "Manual ENC Test && Program"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(18, 18)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(624, 35)
        Me.Label30.TabIndex = 543
        Me.Label30.Text = "Automatic Programming"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.cbxProgEN_Activity.AutoSize = True
        Me.cbxProgEN_Activity.Checked = True
        Me.cbxProgEN_Activity.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxProgEN_Activity.Location = New System.Drawing.Point(462, 62)
        Me.cbxProgEN_Activity.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxProgEN_Activity.Name = "cbxProgEN_Activity"
        Me.cbxProgEN_Activity.Size = New System.Drawing.Size(106, 28)
        Me.cbxProgEN_Activity.TabIndex = 542
        Me.cbxProgEN_Activity.Text = "Activity"
        Me.cbxProgEN_Activity.UseVisualStyleBackColor = True


        Me.cbxProgEN_ENC.AutoSize = True
        Me.cbxProgEN_ENC.Checked = True
        Me.cbxProgEN_ENC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxProgEN_ENC.Location = New System.Drawing.Point(300, 62)
        Me.cbxProgEN_ENC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxProgEN_ENC.Name = "cbxProgEN_ENC"
        Me.cbxProgEN_ENC.Size = New System.Drawing.Size(77, 28)
        Me.cbxProgEN_ENC.TabIndex = 541
        Me.cbxProgEN_ENC.Text = "ENC"
        Me.cbxProgEN_ENC.UseVisualStyleBackColor = True


        Me.cbxProgEN_EDID.AutoSize = True
        Me.cbxProgEN_EDID.Checked = True
        Me.cbxProgEN_EDID.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxProgEN_EDID.Location = New System.Drawing.Point(180, 62)
        Me.cbxProgEN_EDID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxProgEN_EDID.Name = "cbxProgEN_EDID"
        Me.cbxProgEN_EDID.Size = New System.Drawing.Size(82, 28)
        Me.cbxProgEN_EDID.TabIndex = 540
        Me.cbxProgEN_EDID.Text = "EDID"
        Me.cbxProgEN_EDID.UseVisualStyleBackColor = True


        Me.indProgHostFactory.BackColor = System.Drawing.Color.Gray
        Me.indProgHostFactory.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgHostFactory.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgHostFactory.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgHostFactory.Location = New System.Drawing.Point(618, 265)
        Me.indProgHostFactory.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgHostFactory.Name = "indProgHostFactory"
        Me.indProgHostFactory.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgHostFactory.Size = New System.Drawing.Size(24, 25)
        Me.indProgHostFactory.TabIndex = 539
        Me.indProgHostFactory.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(210, 220)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(66, 25)
        Me.Label26.TabIndex = 538
        Me.Label26.Text = "FW"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.indProgHostFW.BackColor = System.Drawing.Color.Gray
        Me.indProgHostFW.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgHostFW.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgHostFW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgHostFW.Location = New System.Drawing.Point(180, 220)
        Me.indProgHostFW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgHostFW.Name = "indProgHostFW"
        Me.indProgHostFW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgHostFW.Size = New System.Drawing.Size(24, 25)
        Me.indProgHostFW.TabIndex = 537
        Me.indProgHostFW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.cbxProgHostFW.AutoSize = True
        Me.cbxProgHostFW.Checked = True
        Me.cbxProgHostFW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxProgHostFW.Location = New System.Drawing.Point(18, 215)
        Me.cbxProgHostFW.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbxProgHostFW.Name = "cbxProgHostFW"
        Me.cbxProgHostFW.Size = New System.Drawing.Size(127, 28)
        Me.cbxProgHostFW.TabIndex = 536
        Me.cbxProgHostFW.Text = "Host CPU"
        Me.cbxProgHostFW.UseVisualStyleBackColor = True


        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(492, 189)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(144, 25)
        Me.Label24.TabIndex = 535
        Me.Label24.Text = "ENC 4 Activity"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.indProgENCActivity4.BackColor = System.Drawing.Color.Gray
        Me.indProgENCActivity4.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgENCActivity4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgENCActivity4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgENCActivity4.Location = New System.Drawing.Point(462, 189)
        Me.indProgENCActivity4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgENCActivity4.Name = "indProgENCActivity4"
        Me.indProgENCActivity4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgENCActivity4.Size = New System.Drawing.Size(24, 25)
        Me.indProgENCActivity4.TabIndex = 534
        Me.indProgENCActivity4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(492, 158)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(144, 25)
        Me.Label28.TabIndex = 533
        Me.Label28.Text = "ENC 3 Activity"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.indProgENCActivity3.BackColor = System.Drawing.Color.Gray
        Me.indProgENCActivity3.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgENCActivity3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgENCActivity3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgENCActivity3.Location = New System.Drawing.Point(462, 158)
        Me.indProgENCActivity3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgENCActivity3.Name = "indProgENCActivity3"
        Me.indProgENCActivity3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgENCActivity3.Size = New System.Drawing.Size(24, 25)
        Me.indProgENCActivity3.TabIndex = 532
        Me.indProgENCActivity3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(492, 129)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(144, 25)
        Me.Label32.TabIndex = 531
        Me.Label32.Text = "ENC 2 Activity"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.indProgENCActivity2.BackColor = System.Drawing.Color.Gray
        Me.indProgENCActivity2.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgENCActivity2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgENCActivity2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgENCActivity2.Location = New System.Drawing.Point(462, 129)
        Me.indProgENCActivity2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgENCActivity2.Name = "indProgENCActivity2"
        Me.indProgENCActivity2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgENCActivity2.Size = New System.Drawing.Size(24, 25)
        Me.indProgENCActivity2.TabIndex = 530
        Me.indProgENCActivity2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(492, 98)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(144, 25)
        Me.Label37.TabIndex = 529
        Me.Label37.Text = "ENC 1 Activity"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.indProgENCActivity1.BackColor = System.Drawing.Color.Gray
        Me.indProgENCActivity1.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgENCActivity1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgENCActivity1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgENCActivity1.Location = New System.Drawing.Point(462, 98)
        Me.indProgENCActivity1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgENCActivity1.Name = "indProgENCActivity1"
        Me.indProgENCActivity1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgENCActivity1.Size = New System.Drawing.Size(24, 25)
        Me.indProgENCActivity1.TabIndex = 528
        Me.indProgENCActivity1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.cmdEraseHost.BackColor = System.Drawing.Color.Khaki
        Me.cmdEraseHost.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEraseHost.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.cmdEraseHost.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEraseHost.Location = New System.Drawing.Point(342, 714)
        Me.cmdEraseHost.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdEraseHost.Name = "cmdEraseHost"
        Me.cmdEraseHost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEraseHost.Size = New System.Drawing.Size(270, 37)
        Me.cmdEraseHost.TabIndex = 527
        Me.cmdEraseHost.Text = "Erase Host FW"
        Me.cmdEraseHost.UseVisualStyleBackColor = False


        Me.indClearHost.BackColor = System.Drawing.Color.Gray
        Me.indClearHost.Cursor = System.Windows.Forms.Cursors.Default
        Me.indClearHost.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indClearHost.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indClearHost.Location = New System.Drawing.Point(618, 720)
        Me.indClearHost.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indClearHost.Name = "indClearHost"
        Me.indClearHost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indClearHost.Size = New System.Drawing.Size(24, 25)
        Me.indClearHost.TabIndex = 526
        Me.indClearHost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.cmdProgHost.BackColor = System.Drawing.Color.Khaki
        Me.cmdProgHost.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdProgHost.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.cmdProgHost.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdProgHost.Location = New System.Drawing.Point(342, 671)
        Me.cmdProgHost.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdProgHost.Name = "cmdProgHost"
        Me.cmdProgHost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdProgHost.Size = New System.Drawing.Size(270, 37)
        Me.cmdProgHost.TabIndex = 525
        Me.cmdProgHost.Text = "Prog Host FW"
        Me.cmdProgHost.UseVisualStyleBackColor = False


        Me.indProgHost.BackColor = System.Drawing.Color.Gray
        Me.indProgHost.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgHost.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgHost.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgHost.Location = New System.Drawing.Point(618, 677)
        Me.indProgHost.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgHost.Name = "indProgHost"
        Me.indProgHost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgHost.Size = New System.Drawing.Size(24, 25)
        Me.indProgHost.TabIndex = 524
        Me.indProgHost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.cmdResetHost.BackColor = System.Drawing.Color.Khaki
        Me.cmdResetHost.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdResetHost.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.cmdResetHost.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdResetHost.Location = New System.Drawing.Point(18, 763)
        Me.cmdResetHost.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdResetHost.Name = "cmdResetHost"
        Me.cmdResetHost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdResetHost.Size = New System.Drawing.Size(264, 37)
        Me.cmdResetHost.TabIndex = 523
        Me.cmdResetHost.Text = "Reset Host"
        Me.cmdResetHost.UseVisualStyleBackColor = False


        Me.indENCActivity.BackColor = System.Drawing.Color.Gray
        Me.indENCActivity.Cursor = System.Windows.Forms.Cursors.Default
        Me.indENCActivity.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indENCActivity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indENCActivity.Location = New System.Drawing.Point(618, 554)
        Me.indENCActivity.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indENCActivity.Name = "indENCActivity"
        Me.indENCActivity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indENCActivity.Size = New System.Drawing.Size(24, 25)
        Me.indENCActivity.TabIndex = 522
        Me.indENCActivity.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.cmdGetENCActivity.BackColor = System.Drawing.Color.Khaki
        Me.cmdGetENCActivity.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetENCActivity.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.cmdGetENCActivity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetENCActivity.Location = New System.Drawing.Point(348, 548)
        Me.cmdGetENCActivity.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdGetENCActivity.Name = "cmdGetENCActivity"
        Me.cmdGetENCActivity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetENCActivity.Size = New System.Drawing.Size(264, 37)
        Me.cmdGetENCActivity.TabIndex = 521
        Me.cmdGetENCActivity.Text = "Get ENC Activity"
        Me.cmdGetENCActivity.UseVisualStyleBackColor = False


        Me.cmdResetENC.BackColor = System.Drawing.Color.Khaki
        Me.cmdResetENC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdResetENC.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.cmdResetENC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdResetENC.Location = New System.Drawing.Point(18, 548)
        Me.cmdResetENC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdResetENC.Name = "cmdResetENC"
        Me.cmdResetENC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdResetENC.Size = New System.Drawing.Size(264, 37)
        Me.cmdResetENC.TabIndex = 520
        Me.cmdResetENC.Text = "Reset ENC"
        Me.cmdResetENC.UseVisualStyleBackColor = False


        Me.indProgEDID1.BackColor = System.Drawing.Color.Gray
        Me.indProgEDID1.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgEDID1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgEDID1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgEDID1.Location = New System.Drawing.Point(180, 98)
        Me.indProgEDID1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgEDID1.Name = "indProgEDID1"
        Me.indProgEDID1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgEDID1.Size = New System.Drawing.Size(24, 25)
        Me.indProgEDID1.TabIndex = 519
        Me.indProgEDID1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.indProgEDID2.BackColor = System.Drawing.Color.Gray
        Me.indProgEDID2.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgEDID2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgEDID2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgEDID2.Location = New System.Drawing.Point(180, 129)
        Me.indProgEDID2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgEDID2.Name = "indProgEDID2"
        Me.indProgEDID2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgEDID2.Size = New System.Drawing.Size(24, 25)
        Me.indProgEDID2.TabIndex = 518
        Me.indProgEDID2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.indProgEDID3.BackColor = System.Drawing.Color.Gray
        Me.indProgEDID3.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgEDID3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgEDID3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgEDID3.Location = New System.Drawing.Point(180, 160)
        Me.indProgEDID3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgEDID3.Name = "indProgEDID3"
        Me.indProgEDID3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgEDID3.Size = New System.Drawing.Size(24, 25)
        Me.indProgEDID3.TabIndex = 517
        Me.indProgEDID3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.cmdProgAll.BackColor = System.Drawing.Color.Khaki
        Me.cmdProgAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdProgAll.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.cmdProgAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdProgAll.Location = New System.Drawing.Point(18, 258)
        Me.cmdProgAll.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdProgAll.Name = "cmdProgAll"
        Me.cmdProgAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdProgAll.Size = New System.Drawing.Size(264, 37)
        Me.cmdProgAll.TabIndex = 516
        Me.cmdProgAll.Text = "Program Board"
        Me.cmdProgAll.UseVisualStyleBackColor = False


        Me.cmdProgHostFactory.BackColor = System.Drawing.Color.Khaki
        Me.cmdProgHostFactory.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdProgHostFactory.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.cmdProgHostFactory.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdProgHostFactory.Location = New System.Drawing.Point(348, 258)
        Me.cmdProgHostFactory.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdProgHostFactory.Name = "cmdProgHostFactory"
        Me.cmdProgHostFactory.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdProgHostFactory.Size = New System.Drawing.Size(264, 37)
        Me.cmdProgHostFactory.TabIndex = 515
        Me.cmdProgHostFactory.Text = "Factory Defaults"
        Me.cmdProgHostFactory.UseVisualStyleBackColor = False


        Me.cmdReleaseHost.BackColor = System.Drawing.Color.Khaki
        Me.cmdReleaseHost.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReleaseHost.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.cmdReleaseHost.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReleaseHost.Location = New System.Drawing.Point(18, 720)
        Me.cmdReleaseHost.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdReleaseHost.Name = "cmdReleaseHost"
        Me.cmdReleaseHost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReleaseHost.Size = New System.Drawing.Size(264, 37)
        Me.cmdReleaseHost.TabIndex = 514
        Me.cmdReleaseHost.Text = "Release Host"
        Me.cmdReleaseHost.UseVisualStyleBackColor = False


        Me.cmdHoldHost.BackColor = System.Drawing.Color.Khaki
        Me.cmdHoldHost.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHoldHost.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.cmdHoldHost.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHoldHost.Location = New System.Drawing.Point(18, 677)
        Me.cmdHoldHost.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHoldHost.Name = "cmdHoldHost"
        Me.cmdHoldHost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHoldHost.Size = New System.Drawing.Size(264, 37)
        Me.cmdHoldHost.TabIndex = 513
        Me.cmdHoldHost.Text = "Hold Host"
        Me.cmdHoldHost.UseVisualStyleBackColor = False


        Me.indResetHost.BackColor = System.Drawing.Color.Gray
        Me.indResetHost.Cursor = System.Windows.Forms.Cursors.Default
        Me.indResetHost.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indResetHost.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indResetHost.Location = New System.Drawing.Point(288, 677)
        Me.indResetHost.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indResetHost.Name = "indResetHost"
        Me.indResetHost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indResetHost.Size = New System.Drawing.Size(24, 68)
        Me.indResetHost.TabIndex = 512
        Me.indResetHost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.cmdReleaseENC.BackColor = System.Drawing.Color.Khaki
        Me.cmdReleaseENC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReleaseENC.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.cmdReleaseENC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReleaseENC.Location = New System.Drawing.Point(18, 505)
        Me.cmdReleaseENC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdReleaseENC.Name = "cmdReleaseENC"
        Me.cmdReleaseENC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReleaseENC.Size = New System.Drawing.Size(264, 37)
        Me.cmdReleaseENC.TabIndex = 511
        Me.cmdReleaseENC.Text = "Release ENC"
        Me.cmdReleaseENC.UseVisualStyleBackColor = False


        Me.cmdHoldENC.BackColor = System.Drawing.Color.Khaki
        Me.cmdHoldENC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHoldENC.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.cmdHoldENC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHoldENC.Location = New System.Drawing.Point(18, 462)
        Me.cmdHoldENC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdHoldENC.Name = "cmdHoldENC"
        Me.cmdHoldENC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHoldENC.Size = New System.Drawing.Size(264, 37)
        Me.cmdHoldENC.TabIndex = 510
        Me.cmdHoldENC.Text = "Hold ENC"
        Me.cmdHoldENC.UseVisualStyleBackColor = False


        Me.cmbProgPointMOD.BackColor = System.Drawing.SystemColors.Window
        Me.cmbProgPointMOD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbProgPointMOD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProgPointMOD.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.cmbProgPointMOD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbProgPointMOD.Items.AddRange(New Object() {"None", "Modulator 1", "Modulator 2", "Modulator 3", "Modulator 4"})
        Me.cmbProgPointMOD.Location = New System.Drawing.Point(18, 418)
        Me.cmbProgPointMOD.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbProgPointMOD.Name = "cmbProgPointMOD"
        Me.cmbProgPointMOD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbProgPointMOD.Size = New System.Drawing.Size(628, 29)
        Me.cmbProgPointMOD.TabIndex = 509


        Me.txtProgHWVer.AcceptsReturn = True
        Me.txtProgHWVer.BackColor = System.Drawing.SystemColors.Window
        Me.txtProgHWVer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProgHWVer.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtProgHWVer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProgHWVer.Location = New System.Drawing.Point(138, 825)
        Me.txtProgHWVer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtProgHWVer.MaxLength = 0
        Me.txtProgHWVer.Name = "txtProgHWVer"
        Me.txtProgHWVer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProgHWVer.Size = New System.Drawing.Size(190, 28)
        Me.txtProgHWVer.TabIndex = 508
        Me.txtProgHWVer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center


        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(12, 825)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(126, 31)
        Me.Label36.TabIndex = 507
        Me.Label36.Text = "HW Version"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(330, 189)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(108, 25)
        Me.Label27.TabIndex = 506
        Me.Label27.Text = "ENC 4 FW"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.indProgENC4.BackColor = System.Drawing.Color.Gray
        Me.indProgENC4.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgENC4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgENC4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgENC4.Location = New System.Drawing.Point(300, 189)
        Me.indProgENC4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgENC4.Name = "indProgENC4"
        Me.indProgENC4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgENC4.Size = New System.Drawing.Size(24, 25)
        Me.indProgENC4.TabIndex = 505
        Me.indProgENC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(330, 158)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(108, 25)
        Me.Label29.TabIndex = 504
        Me.Label29.Text = "ENC 3 FW"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.indProgENC3.BackColor = System.Drawing.Color.Gray
        Me.indProgENC3.Cursor = System.Windows.Forms.Cursors.Default
        Me.indProgENC3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.indProgENC3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.indProgENC3.Location = New System.Drawing.Point(300, 158)
        Me.indProgENC3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.indProgENC3.Name = "indProgENC3"
        Me.indProgENC3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indProgENC3.Size = New System.Drawing.Size(24, 25)
        Me.indProgENC3.TabIndex = 503
        Me.indProgENC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


        Me.cmdProgENC.BackColor = System.Drawing.Color.Khaki
        Me.cmdProgENC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdProgENC.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.cmdProgENC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdProgENC.Location = New System.Drawing.Point(348, 505)
        Me.cmdProgENC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmdProgENC.Name = "cmdProgENC"
        Me.cmdProgENC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdProgENC.Size = New System.Drawing.Size(264, 37)
        Me.cmdProgENC.TabIndex = 502
        Me.cmdProgENC.Text = "Prog ENC FW"
        Me.cmdProgENC.UseVisualStyleBackColor = False


        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))

    End Sub
End Class
