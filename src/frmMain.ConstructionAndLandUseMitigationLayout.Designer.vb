Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(450, 15)
        Label104.TabIndex = 70
        Label104.Text = "*The mitigation should be applicable to land use project evaluated."
        '
        'Button148
        '
        Button148.BackColor = System.Drawing.Color.Orange
        Button148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button148.Location = New System.Drawing.Point(1050, 560)
        Button148.Margin = New System.Windows.Forms.Padding(4)
        Button148.Name = "Button148"
        Button148.Size = New System.Drawing.Size(133, 33)
        Button148.TabIndex = 67
        Button148.Text = "Next >>"
        Button148.UseVisualStyleBackColor = False
        '
        'Button147
        '
        Button147.BackColor = System.Drawing.Color.Orange
        Button147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button147.Location = New System.Drawing.Point(900, 560)
        Button147.Margin = New System.Windows.Forms.Padding(4)
        Button147.Name = "Button147"
        Button147.Size = New System.Drawing.Size(133, 33)
        Button147.TabIndex = 66
        Button147.Text = "<< Previous"
        Button147.UseVisualStyleBackColor = False
        '
        'GroupBox31
        '
        GroupBox31.Controls.Add(Me.txtConstEquipMitigationRemarks)
        GroupBox31.ForeColor = System.Drawing.SystemColors.WindowText
        GroupBox31.Location = New System.Drawing.Point(15, 590)
        GroupBox31.Margin = New System.Windows.Forms.Padding(4)
        GroupBox31.Name = "GroupBox31"
        GroupBox31.Padding = New System.Windows.Forms.Padding(4)
        GroupBox31.Size = New System.Drawing.Size(1170, 85)
        GroupBox31.TabIndex = 95
        GroupBox31.TabStop = False
        GroupBox31.Text = "Remarks"
        '
        'txtConstEquipMitigationRemarks
        '
        txtConstEquipMitigationRemarks.Location = New System.Drawing.Point(15, 15)
        txtConstEquipMitigationRemarks.Margin = New System.Windows.Forms.Padding(4)
        txtConstEquipMitigationRemarks.Name = "txtConstEquipMitigationRemarks"
        txtConstEquipMitigationRemarks.Size = New System.Drawing.Size(1135, 60)
        txtConstEquipMitigationRemarks.TabIndex = 32
        txtConstEquipMitigationRemarks.Text = ""
        '
        'GroupBox63
        '
        GroupBox63.BackColor = System.Drawing.Color.PaleGoldenrod
        GroupBox63.Controls.Add(Me.GroupBox68)
        GroupBox63.Controls.Add(Me.GroupBox66)
        GroupBox63.Controls.Add(Me.GroupBox67)
        GroupBox63.Controls.Add(Me.GroupBox65)
        GroupBox63.Controls.Add(Me.GroupBox64)
        GroupBox63.ForeColor = System.Drawing.SystemColors.ActiveCaption
        GroupBox63.Location = New System.Drawing.Point(15, 290)
        GroupBox63.Margin = New System.Windows.Forms.Padding(4)
        GroupBox63.Name = "GroupBox63"
        GroupBox63.Padding = New System.Windows.Forms.Padding(4)
        GroupBox63.Size = New System.Drawing.Size(1180, 260)
        GroupBox63.TabIndex = 94
        GroupBox63.TabStop = False
        GroupBox63.Text = "Fugitive Dust"
        '
        'GroupBox68
        '
        GroupBox68.Controls.Add(Me.Label180)
        GroupBox68.Controls.Add(Me.txtDefaultCleanPavedRoadPercentReduction)
        GroupBox68.Controls.Add(Me.txtCleanPavedRoadPercentReduction)
        GroupBox68.Controls.Add(Me.Label38)
        GroupBox68.Controls.Add(Me.chkCleanPavedRoadCheck)
        GroupBox68.ForeColor = System.Drawing.SystemColors.WindowText
        GroupBox68.Location = New System.Drawing.Point(799, 135)
        GroupBox68.Margin = New System.Windows.Forms.Padding(4)
        GroupBox68.Name = "GroupBox68"
        GroupBox68.Padding = New System.Windows.Forms.Padding(4)
        GroupBox68.Size = New System.Drawing.Size(358, 97)
        GroupBox68.TabIndex = 103
        GroupBox68.TabStop = False
        '
        'Label180
        '
        Label180.AutoSize = True
        Label180.Location = New System.Drawing.Point(38, 25)
        Label180.Name = "Label180"
        Label180.Size = New System.Drawing.Size(133, 17)
        Label180.TabIndex = 92
        Label180.Text = "Clean Paved Road"
        '
        'txtDefaultCleanPavedRoadPercentReduction
        '
        txtDefaultCleanPavedRoadPercentReduction.Location = New System.Drawing.Point(249, 59)
        txtDefaultCleanPavedRoadPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultCleanPavedRoadPercentReduction.Name = "txtDefaultCleanPavedRoadPercentReduction"
        txtDefaultCleanPavedRoadPercentReduction.Size = New System.Drawing.Size(96, 24)
        txtDefaultCleanPavedRoadPercentReduction.TabIndex = 91
        txtDefaultCleanPavedRoadPercentReduction.Visible = False
        '
        'txtCleanPavedRoadPercentReduction
        '
        txtCleanPavedRoadPercentReduction.Location = New System.Drawing.Point(226, 56)
        txtCleanPavedRoadPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        txtCleanPavedRoadPercentReduction.Name = "txtCleanPavedRoadPercentReduction"
        txtCleanPavedRoadPercentReduction.Size = New System.Drawing.Size(96, 24)
        txtCleanPavedRoadPercentReduction.TabIndex = 72
        txtCleanPavedRoadPercentReduction.Text = "0"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.Location = New System.Drawing.Point(35, 59)
        Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(122, 17)
        Label38.TabIndex = 71
        Label38.Text = "% PM Reduction"
        '
        'chkCleanPavedRoadCheck
        '
        chkCleanPavedRoadCheck.AutoSize = True
        chkCleanPavedRoadCheck.Checked = True
        chkCleanPavedRoadCheck.CheckState = System.Windows.Forms.CheckState.Checked
        chkCleanPavedRoadCheck.Location = New System.Drawing.Point(13, 25)
        chkCleanPavedRoadCheck.Margin = New System.Windows.Forms.Padding(4)
        chkCleanPavedRoadCheck.Name = "chkCleanPavedRoadCheck"
        chkCleanPavedRoadCheck.Size = New System.Drawing.Size(155, 21)
        chkCleanPavedRoadCheck.TabIndex = 90
        chkCleanPavedRoadCheck.Text = "Clean Paved Road"
        chkCleanPavedRoadCheck.UseVisualStyleBackColor = True
        chkCleanPavedRoadCheck.Visible = False
        '
        'GroupBox66
        '
        GroupBox66.Controls.Add(Me.txtDefaultWaterExposedAreaPM25PercentReduction)
        GroupBox66.Controls.Add(Me.txtDefaultWaterExposedAreaPM10PercentReduction)
        GroupBox66.Controls.Add(Me.cbxWaterExposedAreaFrequency)
        GroupBox66.Controls.Add(Me.chkWaterExposedAreaCheck)
        GroupBox66.Controls.Add(Me.Label51)
        GroupBox66.Controls.Add(Me.txtWaterExposedAreaPM25PercentReduction)
        GroupBox66.Controls.Add(Me.Label50)
        GroupBox66.Controls.Add(Me.txtWaterExposedAreaPM10PercentReduction)
        GroupBox66.Controls.Add(Me.Label52)
        GroupBox66.ForeColor = System.Drawing.SystemColors.WindowText
        GroupBox66.Location = New System.Drawing.Point(404, 15)
        GroupBox66.Margin = New System.Windows.Forms.Padding(4)
        GroupBox66.Name = "GroupBox66"
        GroupBox66.Padding = New System.Windows.Forms.Padding(4)
        GroupBox66.Size = New System.Drawing.Size(377, 161)
        GroupBox66.TabIndex = 102
        GroupBox66.TabStop = False
        '
        'txtDefaultWaterExposedAreaPM25PercentReduction
        '
        txtDefaultWaterExposedAreaPM25PercentReduction.Location = New System.Drawing.Point(259, 129)
        txtDefaultWaterExposedAreaPM25PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultWaterExposedAreaPM25PercentReduction.Name = "txtDefaultWaterExposedAreaPM25PercentReduction"
        txtDefaultWaterExposedAreaPM25PercentReduction.Size = New System.Drawing.Size(96, 24)
        txtDefaultWaterExposedAreaPM25PercentReduction.TabIndex = 104
        txtDefaultWaterExposedAreaPM25PercentReduction.Visible = False
        '
        'txtDefaultWaterExposedAreaPM10PercentReduction
        '
        txtDefaultWaterExposedAreaPM10PercentReduction.Location = New System.Drawing.Point(259, 93)
        txtDefaultWaterExposedAreaPM10PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultWaterExposedAreaPM10PercentReduction.Name = "txtDefaultWaterExposedAreaPM10PercentReduction"
        txtDefaultWaterExposedAreaPM10PercentReduction.Size = New System.Drawing.Size(96, 24)
        txtDefaultWaterExposedAreaPM10PercentReduction.TabIndex = 103
        txtDefaultWaterExposedAreaPM10PercentReduction.Visible = False
        '
        'cbxWaterExposedAreaFrequency
        '
        cbxWaterExposedAreaFrequency.FormattingEnabled = True
        cbxWaterExposedAreaFrequency.Location = New System.Drawing.Point(211, 55)
        cbxWaterExposedAreaFrequency.Margin = New System.Windows.Forms.Padding(4)
        cbxWaterExposedAreaFrequency.Name = "cbxWaterExposedAreaFrequency"
        cbxWaterExposedAreaFrequency.Size = New System.Drawing.Size(96, 25)
        cbxWaterExposedAreaFrequency.TabIndex = 101
        '
        'chkWaterExposedAreaCheck
        '
        chkWaterExposedAreaCheck.AutoSize = True
        chkWaterExposedAreaCheck.Location = New System.Drawing.Point(13, 25)
        chkWaterExposedAreaCheck.Margin = New System.Windows.Forms.Padding(4)
        chkWaterExposedAreaCheck.Name = "chkWaterExposedAreaCheck"
        chkWaterExposedAreaCheck.Size = New System.Drawing.Size(176, 21)
        chkWaterExposedAreaCheck.TabIndex = 80
        chkWaterExposedAreaCheck.Text = "Water Exposed Area"
        chkWaterExposedAreaCheck.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label51.Location = New System.Drawing.Point(35, 91)
        Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(152, 17)
        Label51.TabIndex = 81
        Label51.Text = "PM10 (% Reduction)"
        '
        'txtWaterExposedAreaPM25PercentReduction
        '
        txtWaterExposedAreaPM25PercentReduction.Location = New System.Drawing.Point(211, 120)
        txtWaterExposedAreaPM25PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        txtWaterExposedAreaPM25PercentReduction.Name = "txtWaterExposedAreaPM25PercentReduction"
        txtWaterExposedAreaPM25PercentReduction.Size = New System.Drawing.Size(96, 24)
        txtWaterExposedAreaPM25PercentReduction.TabIndex = 100
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label50.Location = New System.Drawing.Point(35, 123)
        Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(157, 17)
        Label50.TabIndex = 84
        Label50.Text = "PM2.5 (% Reduction)"
        '
        'txtWaterExposedAreaPM10PercentReduction
        '
        txtWaterExposedAreaPM10PercentReduction.Location = New System.Drawing.Point(211, 88)
        txtWaterExposedAreaPM10PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        txtWaterExposedAreaPM10PercentReduction.Name = "txtWaterExposedAreaPM10PercentReduction"
        txtWaterExposedAreaPM10PercentReduction.Size = New System.Drawing.Size(96, 24)
        txtWaterExposedAreaPM10PercentReduction.TabIndex = 99
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label52.Location = New System.Drawing.Point(35, 59)
        Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(150, 17)
        Label52.TabIndex = 85
        Label52.Text = "Frequency (per day)"
        '
        'GroupBox67
        '
        GroupBox67.Controls.Add(Me.Label10)
        GroupBox67.Controls.Add(Me.chkWaterUnpavedRoadMoistureContentCheck)
        GroupBox67.Controls.Add(Me.chkWaterUnpavedRoadVehicleSpeedCheck)
        GroupBox67.Controls.Add(Me.txtWaterUnpavedRoadVehicleSpeed)
        GroupBox67.Controls.Add(Me.txtWaterUnpavedRoadMoistureContent)
        GroupBox67.ForeColor = System.Drawing.SystemColors.WindowText
        GroupBox67.Location = New System.Drawing.Point(799, 15)
        GroupBox67.Margin = New System.Windows.Forms.Padding(4)
        GroupBox67.Name = "GroupBox67"
        GroupBox67.Padding = New System.Windows.Forms.Padding(4)
        GroupBox67.Size = New System.Drawing.Size(358, 113)
        GroupBox67.TabIndex = 102
        GroupBox67.TabStop = False
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(8, 25)
        Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(182, 17)
        Label10.TabIndex = 105
        Label10.Text = "Unpaved Road Mitigation"
        '
        'chkWaterUnpavedRoadMoistureContentCheck
        '
        chkWaterUnpavedRoadMoistureContentCheck.AutoSize = True
        chkWaterUnpavedRoadMoistureContentCheck.Location = New System.Drawing.Point(41, 50)
        chkWaterUnpavedRoadMoistureContentCheck.Margin = New System.Windows.Forms.Padding(4)
        chkWaterUnpavedRoadMoistureContentCheck.Name = "chkWaterUnpavedRoadMoistureContentCheck"
        chkWaterUnpavedRoadMoistureContentCheck.Size = New System.Drawing.Size(184, 21)
        chkWaterUnpavedRoadMoistureContentCheck.TabIndex = 93
        chkWaterUnpavedRoadMoistureContentCheck.Text = "Moisture Content (%)"
        chkWaterUnpavedRoadMoistureContentCheck.UseVisualStyleBackColor = True
        '
        'chkWaterUnpavedRoadVehicleSpeedCheck
        '
        chkWaterUnpavedRoadVehicleSpeedCheck.AutoSize = True
        chkWaterUnpavedRoadVehicleSpeedCheck.Location = New System.Drawing.Point(41, 83)
        chkWaterUnpavedRoadVehicleSpeedCheck.Margin = New System.Windows.Forms.Padding(4)
        chkWaterUnpavedRoadVehicleSpeedCheck.Name = "chkWaterUnpavedRoadVehicleSpeedCheck"
        chkWaterUnpavedRoadVehicleSpeedCheck.Size = New System.Drawing.Size(175, 21)
        chkWaterUnpavedRoadVehicleSpeedCheck.TabIndex = 92
        chkWaterUnpavedRoadVehicleSpeedCheck.Text = "Vehicle Speed (mph)"
        chkWaterUnpavedRoadVehicleSpeedCheck.UseVisualStyleBackColor = True
        '
        'txtWaterUnpavedRoadVehicleSpeed
        '
        txtWaterUnpavedRoadVehicleSpeed.Location = New System.Drawing.Point(226, 79)
        txtWaterUnpavedRoadVehicleSpeed.Margin = New System.Windows.Forms.Padding(4)
        txtWaterUnpavedRoadVehicleSpeed.Name = "txtWaterUnpavedRoadVehicleSpeed"
        txtWaterUnpavedRoadVehicleSpeed.Size = New System.Drawing.Size(96, 24)
        txtWaterUnpavedRoadVehicleSpeed.TabIndex = 91
        '
        'txtWaterUnpavedRoadMoistureContent
        '
        txtWaterUnpavedRoadMoistureContent.Location = New System.Drawing.Point(226, 46)
        txtWaterUnpavedRoadMoistureContent.Margin = New System.Windows.Forms.Padding(4)
        txtWaterUnpavedRoadMoistureContent.Name = "txtWaterUnpavedRoadMoistureContent"
        txtWaterUnpavedRoadMoistureContent.Size = New System.Drawing.Size(96, 24)
        txtWaterUnpavedRoadMoistureContent.TabIndex = 72
        '
        'GroupBox65
        '
        GroupBox65.Controls.Add(Me.Label48)
        GroupBox65.Controls.Add(Me.txtReplaceGroundCoverPM10PercentReduction)
        GroupBox65.Controls.Add(Me.Label49)
        GroupBox65.Controls.Add(Me.txtReplaceGroundCoverPM25PercentReduction)
        GroupBox65.Controls.Add(Me.chkReplaceGroundCoverCheck)
        GroupBox65.ForeColor = System.Drawing.SystemColors.WindowText
        GroupBox65.Location = New System.Drawing.Point(27, 130)
        GroupBox65.Margin = New System.Windows.Forms.Padding(4)
        GroupBox65.Name = "GroupBox65"
        GroupBox65.Padding = New System.Windows.Forms.Padding(4)
        GroupBox65.Size = New System.Drawing.Size(367, 120)
        GroupBox65.TabIndex = 102
        GroupBox65.TabStop = False
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label48.Location = New System.Drawing.Point(35, 91)
        Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(157, 17)
        Label48.TabIndex = 74
        Label48.Text = "PM2.5 (% Reduction)"
        '
        'txtReplaceGroundCoverPM10PercentReduction
        '
        txtReplaceGroundCoverPM10PercentReduction.Location = New System.Drawing.Point(215, 55)
        txtReplaceGroundCoverPM10PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        txtReplaceGroundCoverPM10PercentReduction.Name = "txtReplaceGroundCoverPM10PercentReduction"
        txtReplaceGroundCoverPM10PercentReduction.Size = New System.Drawing.Size(96, 24)
        txtReplaceGroundCoverPM10PercentReduction.TabIndex = 72
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label49.Location = New System.Drawing.Point(35, 59)
        Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(152, 17)
        Label49.TabIndex = 71
        Label49.Text = "PM10 (% Reduction)"
        '
        'txtReplaceGroundCoverPM25PercentReduction
        '
        txtReplaceGroundCoverPM25PercentReduction.Location = New System.Drawing.Point(215, 87)
        txtReplaceGroundCoverPM25PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        txtReplaceGroundCoverPM25PercentReduction.Name = "txtReplaceGroundCoverPM25PercentReduction"
        txtReplaceGroundCoverPM25PercentReduction.Size = New System.Drawing.Size(96, 24)
        txtReplaceGroundCoverPM25PercentReduction.TabIndex = 93
        '
        'chkReplaceGroundCoverCheck
        '
        chkReplaceGroundCoverCheck.AutoSize = True
        chkReplaceGroundCoverCheck.Location = New System.Drawing.Point(13, 25)
        chkReplaceGroundCoverCheck.Margin = New System.Windows.Forms.Padding(4)
        chkReplaceGroundCoverCheck.Name = "chkReplaceGroundCoverCheck"
        chkReplaceGroundCoverCheck.Size = New System.Drawing.Size(317, 21)
        chkReplaceGroundCoverCheck.TabIndex = 75
        chkReplaceGroundCoverCheck.Text = "Replace Ground Cover of Area Disturbed"
        chkReplaceGroundCoverCheck.UseVisualStyleBackColor = True
        '
        'GroupBox64
        '
        GroupBox64.Controls.Add(Me.chkSoilStabilizerCheck)
        GroupBox64.Controls.Add(Me.Label47)
        GroupBox64.Controls.Add(Me.txtSoilStabilizerPM10PercentReduction)
        GroupBox64.Controls.Add(Me.Label40)
        GroupBox64.Controls.Add(Me.txtSoilStabilizerPM25PercentReduction)
        GroupBox64.ForeColor = System.Drawing.SystemColors.WindowText
        GroupBox64.Location = New System.Drawing.Point(27, 15)
        GroupBox64.Margin = New System.Windows.Forms.Padding(4)
        GroupBox64.Name = "GroupBox64"
        GroupBox64.Padding = New System.Windows.Forms.Padding(4)
        GroupBox64.Size = New System.Drawing.Size(367, 110)
        GroupBox64.TabIndex = 101
        GroupBox64.TabStop = False
        '
        'chkSoilStabilizerCheck
        '
        chkSoilStabilizerCheck.AutoSize = True
        chkSoilStabilizerCheck.Location = New System.Drawing.Point(13, 20)
        chkSoilStabilizerCheck.Margin = New System.Windows.Forms.Padding(4)
        chkSoilStabilizerCheck.Name = "chkSoilStabilizerCheck"
        chkSoilStabilizerCheck.Size = New System.Drawing.Size(264, 21)
        chkSoilStabilizerCheck.TabIndex = 70
        chkSoilStabilizerCheck.Text = "Soil Stabilizer for Unpaved Roads"
        chkSoilStabilizerCheck.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label47.Location = New System.Drawing.Point(35, 80)
        Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(157, 17)
        Label47.TabIndex = 74
        Label47.Text = "PM2.5 (% Reduction)"
        '
        'txtSoilStabilizerPM10PercentReduction
        '
        txtSoilStabilizerPM10PercentReduction.Location = New System.Drawing.Point(215, 50)
        txtSoilStabilizerPM10PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        txtSoilStabilizerPM10PercentReduction.Name = "txtSoilStabilizerPM10PercentReduction"
        txtSoilStabilizerPM10PercentReduction.Size = New System.Drawing.Size(96, 24)
        txtSoilStabilizerPM10PercentReduction.TabIndex = 72
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.Location = New System.Drawing.Point(35, 55)
        Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(152, 17)
        Label40.TabIndex = 71
        Label40.Text = "PM10 (% Reduction)"
        '
        'txtSoilStabilizerPM25PercentReduction
        '
        txtSoilStabilizerPM25PercentReduction.Location = New System.Drawing.Point(215, 80)
        txtSoilStabilizerPM25PercentReduction.Margin = New System.Windows.Forms.Padding(4)
        txtSoilStabilizerPM25PercentReduction.Name = "txtSoilStabilizerPM25PercentReduction"
        txtSoilStabilizerPM25PercentReduction.Size = New System.Drawing.Size(96, 24)
        txtSoilStabilizerPM25PercentReduction.TabIndex = 93
        '
        'GroupBox62
        '
        GroupBox62.BackColor = System.Drawing.Color.PaleGoldenrod
        GroupBox62.Controls.Add(Me.Label139)
        GroupBox62.Controls.Add(Me.Button82)
        GroupBox62.Controls.Add(Me.DataGridConstEquipMitigation)
        GroupBox62.Controls.Add(Me.Button149)
        GroupBox62.Controls.Add(Me.Button150)
        GroupBox62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox62.ForeColor = System.Drawing.SystemColors.ControlText
        GroupBox62.Location = New System.Drawing.Point(15, 10)
        GroupBox62.Margin = New System.Windows.Forms.Padding(4)
        GroupBox62.Name = "GroupBox62"
        GroupBox62.Padding = New System.Windows.Forms.Padding(4)
        GroupBox62.Size = New System.Drawing.Size(1180, 270)
        GroupBox62.TabIndex = 93
        GroupBox62.TabStop = False
        GroupBox62.Text = "Off-Road Equipment"
        '
        'Label139
        '
        Label139.AutoSize = True
        Label139.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label139.ForeColor = System.Drawing.Color.Red
        Label139.Location = New System.Drawing.Point(27, 30)
        Label139.Name = "Label139"
        Label139.Size = New System.Drawing.Size(56, 20)
        Label139.TabIndex = 235
        Label139.Text = "[C-1]"
        '
        'Button82
        '
        Button82.BackColor = System.Drawing.Color.LightSteelBlue
        Button82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button82.Location = New System.Drawing.Point(737, 13)
        Button82.Margin = New System.Windows.Forms.Padding(4)
        Button82.Name = "Button82"
        Button82.Size = New System.Drawing.Size(125, 32)
        Button82.TabIndex = 234
        Button82.Text = "Import csv"
        Button82.UseVisualStyleBackColor = False
        '
        'DataGridConstEquipMitigation
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridConstEquipMitigation.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridConstEquipMitigation.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridConstEquipMitigation.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridConstEquipMitigation.ColumnHeadersHeight = 45
        Me.DataGridConstEquipMitigation.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridConstEquipMitigation.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridConstEquipMitigation.Location = New System.Drawing.Point(25, 50)
        Me.DataGridConstEquipMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridConstEquipMitigation.Name = "DataGridConstEquipMitigation"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridConstEquipMitigation.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridConstEquipMitigation.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridConstEquipMitigation.RowTemplate.Height = 24
        Me.DataGridConstEquipMitigation.Size = New System.Drawing.Size(1140, 210)
        Me.DataGridConstEquipMitigation.TabIndex = 3
        '
        'Button149
        '
        Button149.BackColor = System.Drawing.Color.LightSteelBlue
        Button149.ForeColor = System.Drawing.SystemColors.WindowText
        Button149.Location = New System.Drawing.Point(1019, 13)
        Button149.Margin = New System.Windows.Forms.Padding(4)
        Button149.Name = "Button149"
        Button149.Size = New System.Drawing.Size(125, 32)
        Button149.TabIndex = 95
        Button149.Text = "Undo"
        Button149.UseVisualStyleBackColor = False
        '
        'Button150
        '
        Button150.BackColor = System.Drawing.Color.LightSteelBlue
        Button150.ForeColor = System.Drawing.SystemColors.WindowText
        Button150.Location = New System.Drawing.Point(870, 13)
        Button150.Margin = New System.Windows.Forms.Padding(4)
        Button150.Name = "Button150"
        Button150.Size = New System.Drawing.Size(125, 32)
        Button150.TabIndex = 38
        Button150.Text = "Default"
        Button150.UseVisualStyleBackColor = False
        '
        'SubModuleTraffic
        '
        SubModuleTraffic.BackColor = System.Drawing.Color.PaleGoldenrod
        SubModuleTraffic.Controls.Add(Me.TabTraffic)
        SubModuleTraffic.Location = New System.Drawing.Point(4, 26)
        SubModuleTraffic.Margin = New System.Windows.Forms.Padding(4)
        SubModuleTraffic.Name = "SubModuleTraffic"
        SubModuleTraffic.Padding = New System.Windows.Forms.Padding(4)
        SubModuleTraffic.Size = New System.Drawing.Size(1202, 674)
        SubModuleTraffic.TabIndex = 1
        SubModuleTraffic.Text = "Traffic"
        '
        'TabTraffic
        '
        TabTraffic.Controls.Add(Me.SubModuleLandUseMitigation)
        TabTraffic.Controls.Add(Me.SubModuleCommuteMitigation)
        TabTraffic.Location = New System.Drawing.Point(0, 4)
        TabTraffic.Margin = New System.Windows.Forms.Padding(4)
        TabTraffic.Name = "TabTraffic"
        TabTraffic.SelectedIndex = 0
        TabTraffic.Size = New System.Drawing.Size(1240, 800)
        TabTraffic.TabIndex = 70
        '
        'SubModuleLandUseMitigation
        '
        SubModuleLandUseMitigation.BackColor = System.Drawing.Color.PaleGoldenrod
        SubModuleLandUseMitigation.Controls.Add(Me.Button88)
        SubModuleLandUseMitigation.Controls.Add(Me.Label132)
        SubModuleLandUseMitigation.Controls.Add(Me.Label133)
        SubModuleLandUseMitigation.Controls.Add(Me.txtDefaultElasticityRespectToIncreasedTrasitFreq)
        SubModuleLandUseMitigation.Controls.Add(Me.txtDefaultLevelImplementationAdjustment)
        SubModuleLandUseMitigation.Controls.Add(Me.txtDefaultMode)
        SubModuleLandUseMitigation.Controls.Add(Me.GroupBox51)
        SubModuleLandUseMitigation.Controls.Add(Me.txtElasticityRespectToIncreasedTrasitFreq)
        SubModuleLandUseMitigation.Controls.Add(Me.txtMode)
        SubModuleLandUseMitigation.Controls.Add(Me.cbxProjectSetting)
        SubModuleLandUseMitigation.Controls.Add(Me.GroupBox50)
        SubModuleLandUseMitigation.Controls.Add(Me.txtLevelImplementationAdjustment)
        SubModuleLandUseMitigation.Controls.Add(Me.GroupBox49)
        SubModuleLandUseMitigation.Controls.Add(Me.GroupBox48)
        SubModuleLandUseMitigation.Controls.Add(Me.Button151)
        SubModuleLandUseMitigation.Controls.Add(Me.Button152)
        SubModuleLandUseMitigation.Controls.Add(Me.GroupBox37)
        SubModuleLandUseMitigation.Controls.Add(Me.Label90)
        SubModuleLandUseMitigation.Location = New System.Drawing.Point(4, 26)
        SubModuleLandUseMitigation.Margin = New System.Windows.Forms.Padding(4)
        SubModuleLandUseMitigation.Name = "SubModuleLandUseMitigation"
        SubModuleLandUseMitigation.Padding = New System.Windows.Forms.Padding(4)
        SubModuleLandUseMitigation.Size = New System.Drawing.Size(1232, 770)
        SubModuleLandUseMitigation.TabIndex = 3
        SubModuleLandUseMitigation.Text = "Land Use & Site Enhancement"
        '
        'Button88
        '
        Button88.BackColor = System.Drawing.Color.LightSteelBlue
        Button88.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button88.Location = New System.Drawing.Point(999, 9)
        Button88.Margin = New System.Windows.Forms.Padding(4)
        Button88.Name = "Button88"
        Button88.Size = New System.Drawing.Size(125, 32)
        Button88.TabIndex = 235
        Button88.Text = "Import csv"
        Button88.UseVisualStyleBackColor = False
        '
        'Label132
        '
        Label132.BackColor = System.Drawing.Color.PaleGoldenrod
        Label132.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label132.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label132.ForeColor = System.Drawing.Color.Firebrick
        Label132.Location = New System.Drawing.Point(613, 20)
        Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label132.MaximumSize = New System.Drawing.Size(520, 35)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(450, 15)
        Label132.TabIndex = 222
        Label132.Text = """Remarks"" box should contain percent reduction justification."
        '
        'Label133
        '
        Label133.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label133.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label133.ForeColor = System.Drawing.Color.Firebrick
        Label133.Location = New System.Drawing.Point(607, 4)
        Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label133.MaximumSize = New System.Drawing.Size(520, 35)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(450, 15)
        Label133.TabIndex = 221
        Label133.Text = "*The mitigation should be applicable to land use project evaluated."
        '
        'txtDefaultElasticityRespectToIncreasedTrasitFreq
        '
        txtDefaultElasticityRespectToIncreasedTrasitFreq.Location = New System.Drawing.Point(1053, 489)
        txtDefaultElasticityRespectToIncreasedTrasitFreq.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultElasticityRespectToIncreasedTrasitFreq.Name = "txtDefaultElasticityRespectToIncreasedTrasitFreq"
        txtDefaultElasticityRespectToIncreasedTrasitFreq.Size = New System.Drawing.Size(96, 24)
        txtDefaultElasticityRespectToIncreasedTrasitFreq.TabIndex = 149
        txtDefaultElasticityRespectToIncreasedTrasitFreq.Visible = False
        '
        'txtDefaultLevelImplementationAdjustment
        '
        txtDefaultLevelImplementationAdjustment.Location = New System.Drawing.Point(1053, 444)
        txtDefaultLevelImplementationAdjustment.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultLevelImplementationAdjustment.Name = "txtDefaultLevelImplementationAdjustment"
        txtDefaultLevelImplementationAdjustment.Size = New System.Drawing.Size(96, 24)
        txtDefaultLevelImplementationAdjustment.TabIndex = 149
        txtDefaultLevelImplementationAdjustment.Visible = False
        '
        'txtDefaultMode
        '
        txtDefaultMode.Location = New System.Drawing.Point(440, 15)
        txtDefaultMode.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultMode.Name = "txtDefaultMode"
        txtDefaultMode.Size = New System.Drawing.Size(96, 24)
        txtDefaultMode.TabIndex = 138
        txtDefaultMode.Visible = False
        '
        'GroupBox51
        '
        GroupBox51.Controls.Add(Me.Label154)
        GroupBox51.Controls.Add(Me.Label153)
        GroupBox51.Controls.Add(Me.Label152)
        GroupBox51.Controls.Add(Me.txtDefaultElasticityRespectToServiceCoverage)
        GroupBox51.Controls.Add(Me.cbxIncreaseTransitFrequencyImplementationLevel)
        GroupBox51.Controls.Add(Me.txtElasticityRespectToServiceCoverage)
        GroupBox51.Controls.Add(Me.Label92)
        GroupBox51.Controls.Add(Me.txtIncreaseTransitFrequencyHeadwaysPercentReduction)
        GroupBox51.Controls.Add(Me.Label93)
        GroupBox51.Controls.Add(Me.chkIncreaseTransitFrequencyCheck)
        GroupBox51.Controls.Add(Me.Label89)
        GroupBox51.Controls.Add(Me.txtExpandTransitNetworkTransitCoveragePercentIncrease)
        GroupBox51.Controls.Add(Me.chkExpandTransitNetworkCheck)
        GroupBox51.Controls.Add(Me.Label88)
        GroupBox51.Controls.Add(Me.txtProvideBRTSystemPercentBRT)
        GroupBox51.Controls.Add(Me.chkProvideBRTSystemCheck)
        GroupBox51.ForeColor = System.Drawing.SystemColors.ActiveCaption
        GroupBox51.Location = New System.Drawing.Point(652, 272)
        GroupBox51.Margin = New System.Windows.Forms.Padding(4)
        GroupBox51.Name = "GroupBox51"
        GroupBox51.Padding = New System.Windows.Forms.Padding(4)
        GroupBox51.Size = New System.Drawing.Size(405, 240)
        GroupBox51.TabIndex = 120
        GroupBox51.TabStop = False
        GroupBox51.Text = "Transit Improvement"
        '
        'Label154
        '
        Label154.AutoSize = True
        Label154.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label154.ForeColor = System.Drawing.Color.Red
        Label154.Location = New System.Drawing.Point(260, 146)
        Label154.Name = "Label154"
        Label154.Size = New System.Drawing.Size(76, 20)
        Label154.TabIndex = 248
        Label154.Text = "[TST-4]"
        '
        'Label153
        '
        Label153.AutoSize = True
        Label153.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label153.ForeColor = System.Drawing.Color.Red
        Label153.Location = New System.Drawing.Point(260, 83)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(76, 20)
        Label153.TabIndex = 247
        Label153.Text = "[TST-3]"
        '
        'Label152
        '
        Label152.AutoSize = True
        Label152.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label152.ForeColor = System.Drawing.Color.Red
        Label152.Location = New System.Drawing.Point(260, 23)
        Label152.Name = "Label152"
        Label152.Size = New System.Drawing.Size(76, 20)
        Label152.TabIndex = 246
        Label152.Text = "[TST-1]"
        '
        'txtDefaultElasticityRespectToServiceCoverage
        '
        txtDefaultElasticityRespectToServiceCoverage.Location = New System.Drawing.Point(264, 140)
        txtDefaultElasticityRespectToServiceCoverage.Margin = New System.Windows.Forms.Padding(4)
        txtDefaultElasticityRespectToServiceCoverage.Name = "txtDefaultElasticityRespectToServiceCoverage"
        txtDefaultElasticityRespectToServiceCoverage.Size = New System.Drawing.Size(96, 24)
        txtDefaultElasticityRespectToServiceCoverage.TabIndex = 149
        txtDefaultElasticityRespectToServiceCoverage.Visible = False
        '
        'cbxIncreaseTransitFrequencyImplementationLevel
        '
        cbxIncreaseTransitFrequencyImplementationLevel.FormattingEnabled = True
        cbxIncreaseTransitFrequencyImplementationLevel.Location = New System.Drawing.Point(264, 169)
        cbxIncreaseTransitFrequencyImplementationLevel.Margin = New System.Windows.Forms.Padding(4)
        cbxIncreaseTransitFrequencyImplementationLevel.Name = "cbxIncreaseTransitFrequencyImplementationLevel"
        cbxIncreaseTransitFrequencyImplementationLevel.Size = New System.Drawing.Size(96, 25)
        cbxIncreaseTransitFrequencyImplementationLevel.TabIndex = 145
        '
        'txtElasticityRespectToServiceCoverage
        '
        txtElasticityRespectToServiceCoverage.Location = New System.Drawing.Point(268, 134)
        txtElasticityRespectToServiceCoverage.Margin = New System.Windows.Forms.Padding(4)
        txtElasticityRespectToServiceCoverage.Name = "txtElasticityRespectToServiceCoverage"
        txtElasticityRespectToServiceCoverage.Size = New System.Drawing.Size(96, 24)
        txtElasticityRespectToServiceCoverage.TabIndex = 143
        txtElasticityRespectToServiceCoverage.Visible = False
        '
        'Label92
        '
        Label92.AutoSize = True
        Label92.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label92.ForeColor = System.Drawing.SystemColors.WindowText
        Label92.Location = New System.Drawing.Point(41, 201)
        Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(190, 17)
        Label92.TabIndex = 141
        Label92.Text = "% Reduction in Headways"
        '
        'txtIncreaseTransitFrequencyHeadwaysPercentReduction
        '
        txtIncreaseTransitFrequencyHeadwaysPercentReduction.Location = New System.Drawing.Point(264, 197)
        txtIncreaseTransitFrequencyHeadwaysPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        txtIncreaseTransitFrequencyHeadwaysPercentReduction.Name = "txtIncreaseTransitFrequencyHeadwaysPercentReduction"
        txtIncreaseTransitFrequencyHeadwaysPercentReduction.Size = New System.Drawing.Size(96, 24)
        txtIncreaseTransitFrequencyHeadwaysPercentReduction.TabIndex = 140
        '
        'Label93
        '
        Label93.AutoSize = True
        Label93.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label93.ForeColor = System.Drawing.SystemColors.WindowText
        Label93.Location = New System.Drawing.Point(41, 172)
        Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(176, 17)
        Label93.TabIndex = 139
        Label93.Text = "Level of Implementation"
        '
        'chkIncreaseTransitFrequencyCheck
        '
        chkIncreaseTransitFrequencyCheck.AutoSize = True
        chkIncreaseTransitFrequencyCheck.ForeColor = System.Drawing.SystemColors.WindowText
        chkIncreaseTransitFrequencyCheck.Location = New System.Drawing.Point(20, 148)
        chkIncreaseTransitFrequencyCheck.Margin = New System.Windows.Forms.Padding(4)
        chkIncreaseTransitFrequencyCheck.Name = "chkIncreaseTransitFrequencyCheck"
        chkIncreaseTransitFrequencyCheck.Size = New System.Drawing.Size(220, 21)
        chkIncreaseTransitFrequencyCheck.TabIndex = 137
        chkIncreaseTransitFrequencyCheck.Text = "Increase Transit Frequency"
        chkIncreaseTransitFrequencyCheck.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Label89.AutoSize = True
        Label89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.ForeColor = System.Drawing.SystemColors.WindowText
        Label89.Location = New System.Drawing.Point(41, 111)
        Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(212, 17)
        Label89.TabIndex = 136
        Label89.Text = "% Increase Transit Coverage"
        '
        'txtExpandTransitNetworkTransitCoveragePercentIncrease
        '
        txtExpandTransitNetworkTransitCoveragePercentIncrease.Location = New System.Drawing.Point(264, 107)
        txtExpandTransitNetworkTransitCoveragePercentIncrease.Margin = New System.Windows.Forms.Padding(4)
        txtExpandTransitNetworkTransitCoveragePercentIncrease.Name = "txtExpandTransitNetworkTransitCoveragePercentIncrease"
        txtExpandTransitNetworkTransitCoveragePercentIncrease.Size = New System.Drawing.Size(96, 24)
        txtExpandTransitNetworkTransitCoveragePercentIncrease.TabIndex = 135
        '
        'chkExpandTransitNetworkCheck
        '
        chkExpandTransitNetworkCheck.AutoSize = True
        chkExpandTransitNetworkCheck.ForeColor = System.Drawing.SystemColors.WindowText
        chkExpandTransitNetworkCheck.Location = New System.Drawing.Point(20, 86)
        chkExpandTransitNetworkCheck.Margin = New System.Windows.Forms.Padding(4)
        chkExpandTransitNetworkCheck.Name = "chkExpandTransitNetworkCheck"
        chkExpandTransitNetworkCheck.Size = New System.Drawing.Size(200, 21)
        chkExpandTransitNetworkCheck.TabIndex = 131
        chkExpandTransitNetworkCheck.Text = "Expand Transit Network"
        chkExpandTransitNetworkCheck.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Label88.AutoSize = True
        Label88.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label88.ForeColor = System.Drawing.SystemColors.WindowText
        Label88.Location = New System.Drawing.Point(41, 49)
        Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(98, 17)
        Label88.TabIndex = 130
        Label88.Text = "% Lines BRT"
        '
        'txtProvideBRTSystemPercentBRT
        '
        txtProvideBRTSystemPercentBRT.Location = New System.Drawing.Point(264, 46)
        txtProvideBRTSystemPercentBRT.Margin = New System.Windows.Forms.Padding(4)
        txtProvideBRTSystemPercentBRT.Name = "txtProvideBRTSystemPercentBRT"
        txtProvideBRTSystemPercentBRT.Size = New System.Drawing.Size(96, 24)
        txtProvideBRTSystemPercentBRT.TabIndex = 128
        '
        'chkProvideBRTSystemCheck
        '
        chkProvideBRTSystemCheck.AutoSize = True
        chkProvideBRTSystemCheck.ForeColor = System.Drawing.SystemColors.WindowText
        chkProvideBRTSystemCheck.Location = New System.Drawing.Point(20, 25)
        chkProvideBRTSystemCheck.Margin = New System.Windows.Forms.Padding(4)
        chkProvideBRTSystemCheck.Name = "chkProvideBRTSystemCheck"
        chkProvideBRTSystemCheck.Size = New System.Drawing.Size(173, 21)
        chkProvideBRTSystemCheck.TabIndex = 71
        chkProvideBRTSystemCheck.Text = "Provide BRT System"
        chkProvideBRTSystemCheck.UseVisualStyleBackColor = True
        '
        'txtElasticityRespectToIncreasedTrasitFreq
        '
        txtElasticityRespectToIncreasedTrasitFreq.Location = New System.Drawing.Point(1028, 482)
        txtElasticityRespectToIncreasedTrasitFreq.Margin = New System.Windows.Forms.Padding(4)
    End Sub

End Class
