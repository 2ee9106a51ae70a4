Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Firebrick
        Me.Label73.Location = New System.Drawing.Point(13, 25)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(404, 17)
        Me.Label73.TabIndex = 107
        Me.Label73.Text = "* Cannot be used with other water mitigation strategies"
        '
        'txtApplyWaterConservationStrategyPercentReductionOutdoor
        '
        Me.txtApplyWaterConservationStrategyPercentReductionOutdoor.Location = New System.Drawing.Point(249, 124)
        Me.txtApplyWaterConservationStrategyPercentReductionOutdoor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtApplyWaterConservationStrategyPercentReductionOutdoor.Name = "txtApplyWaterConservationStrategyPercentReductionOutdoor"
        Me.txtApplyWaterConservationStrategyPercentReductionOutdoor.Size = New System.Drawing.Size(96, 24)
        Me.txtApplyWaterConservationStrategyPercentReductionOutdoor.TabIndex = 109
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label72.Location = New System.Drawing.Point(48, 128)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(162, 17)
        Me.Label72.TabIndex = 105
        Me.Label72.Text = "% Reduction Outdoor"
        '
        'txtApplyWaterConservationStrategyPercentReductionIndoor
        '
        Me.txtApplyWaterConservationStrategyPercentReductionIndoor.Location = New System.Drawing.Point(249, 92)
        Me.txtApplyWaterConservationStrategyPercentReductionIndoor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtApplyWaterConservationStrategyPercentReductionIndoor.Name = "txtApplyWaterConservationStrategyPercentReductionIndoor"
        Me.txtApplyWaterConservationStrategyPercentReductionIndoor.Size = New System.Drawing.Size(96, 24)
        Me.txtApplyWaterConservationStrategyPercentReductionIndoor.TabIndex = 108
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.txtWaterMitigationRemarks)
        Me.GroupBox35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox35.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox35.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox35.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox35.TabIndex = 110
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Remarks"
        '
        'txtWaterMitigationRemarks
        '
        Me.txtWaterMitigationRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtWaterMitigationRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWaterMitigationRemarks.Name = "txtWaterMitigationRemarks"
        Me.txtWaterMitigationRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtWaterMitigationRemarks.TabIndex = 32
        Me.txtWaterMitigationRemarks.Text = ""
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.Label179)
        Me.GroupBox47.Controls.Add(Me.Label178)
        Me.GroupBox47.Controls.Add(Me.Label177)
        Me.GroupBox47.Controls.Add(Me.txtDefaultUseWaterEfficientIrrigationSystemPercentReduction)
        Me.GroupBox47.Controls.Add(Me.txtTurfReductionPercentReduction)
        Me.GroupBox47.Controls.Add(Me.Label126)
        Me.GroupBox47.Controls.Add(Me.txtETWU)
        Me.GroupBox47.Controls.Add(Me.txtMAWA)
        Me.GroupBox47.Controls.Add(Me.txtUseWaterEfficientIrrigationSystemPercentReduction)
        Me.GroupBox47.Controls.Add(Me.txtTurfReductionTurfArea)
        Me.GroupBox47.Controls.Add(Me.Label70)
        Me.GroupBox47.Controls.Add(Me.chkUseWaterEfficientIrrigationSystemCheck)
        Me.GroupBox47.Controls.Add(Me.Label64)
        Me.GroupBox47.Controls.Add(Me.Label60)
        Me.GroupBox47.Controls.Add(Me.Label66)
        Me.GroupBox47.Controls.Add(Me.chkWaterEfficientLandscapeCheck)
        Me.GroupBox47.Controls.Add(Me.chkTurfReductionCheck)
        Me.GroupBox47.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox47.Location = New System.Drawing.Point(749, 215)
        Me.GroupBox47.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox47.Size = New System.Drawing.Size(425, 334)
        Me.GroupBox47.TabIndex = 93
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Outdoor Water Use"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Red
        Me.Label179.Location = New System.Drawing.Point(325, 216)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(90, 20)
        Me.Label179.TabIndex = 266
        Me.Label179.Text = "[WUW-3]"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.Red
        Me.Label178.Location = New System.Drawing.Point(325, 148)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(90, 20)
        Me.Label178.TabIndex = 265
        Me.Label178.Text = "[WUW-4]"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Red
        Me.Label177.Location = New System.Drawing.Point(325, 35)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(90, 20)
        Me.Label177.TabIndex = 264
        Me.Label177.Text = "[WUW-5]"
        '
        'txtDefaultUseWaterEfficientIrrigationSystemPercentReduction
        '
        Me.txtDefaultUseWaterEfficientIrrigationSystemPercentReduction.Location = New System.Drawing.Point(309, 185)
        Me.txtDefaultUseWaterEfficientIrrigationSystemPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultUseWaterEfficientIrrigationSystemPercentReduction.Name = "txtDefaultUseWaterEfficientIrrigationSystemPercentReduction"
        Me.txtDefaultUseWaterEfficientIrrigationSystemPercentReduction.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultUseWaterEfficientIrrigationSystemPercentReduction.TabIndex = 124
        Me.txtDefaultUseWaterEfficientIrrigationSystemPercentReduction.Visible = False
        '
        'txtTurfReductionPercentReduction
        '
        Me.txtTurfReductionPercentReduction.Location = New System.Drawing.Point(292, 100)
        Me.txtTurfReductionPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTurfReductionPercentReduction.Name = "txtTurfReductionPercentReduction"
        Me.txtTurfReductionPercentReduction.Size = New System.Drawing.Size(96, 24)
        Me.txtTurfReductionPercentReduction.TabIndex = 123
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label126.Location = New System.Drawing.Point(48, 103)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(129, 17)
        Me.Label126.TabIndex = 122
        Me.Label126.Text = "% Reduction turf"
        '
        'txtETWU
        '
        Me.txtETWU.Location = New System.Drawing.Point(292, 284)
        Me.txtETWU.Margin = New System.Windows.Forms.Padding(4)
        Me.txtETWU.Name = "txtETWU"
        Me.txtETWU.Size = New System.Drawing.Size(96, 24)
        Me.txtETWU.TabIndex = 117
        '
        'txtMAWA
        '
        Me.txtMAWA.Location = New System.Drawing.Point(292, 252)
        Me.txtMAWA.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMAWA.Name = "txtMAWA"
        Me.txtMAWA.Size = New System.Drawing.Size(96, 24)
        Me.txtMAWA.TabIndex = 116
        '
        'txtUseWaterEfficientIrrigationSystemPercentReduction
        '
        Me.txtUseWaterEfficientIrrigationSystemPercentReduction.Location = New System.Drawing.Point(292, 178)
        Me.txtUseWaterEfficientIrrigationSystemPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUseWaterEfficientIrrigationSystemPercentReduction.Name = "txtUseWaterEfficientIrrigationSystemPercentReduction"
        Me.txtUseWaterEfficientIrrigationSystemPercentReduction.Size = New System.Drawing.Size(96, 24)
        Me.txtUseWaterEfficientIrrigationSystemPercentReduction.TabIndex = 115
        '
        'txtTurfReductionTurfArea
        '
        Me.txtTurfReductionTurfArea.Location = New System.Drawing.Point(292, 68)
        Me.txtTurfReductionTurfArea.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTurfReductionTurfArea.Name = "txtTurfReductionTurfArea"
        Me.txtTurfReductionTurfArea.Size = New System.Drawing.Size(96, 24)
        Me.txtTurfReductionTurfArea.TabIndex = 114
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label70.Location = New System.Drawing.Point(48, 182)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(98, 17)
        Me.Label70.TabIndex = 102
        Me.Label70.Text = "% Reduction"
        '
        'chkUseWaterEfficientIrrigationSystemCheck
        '
        Me.chkUseWaterEfficientIrrigationSystemCheck.AutoSize = True
        Me.chkUseWaterEfficientIrrigationSystemCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkUseWaterEfficientIrrigationSystemCheck.Location = New System.Drawing.Point(27, 148)
        Me.chkUseWaterEfficientIrrigationSystemCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUseWaterEfficientIrrigationSystemCheck.Name = "chkUseWaterEfficientIrrigationSystemCheck"
        Me.chkUseWaterEfficientIrrigationSystemCheck.Size = New System.Drawing.Size(301, 21)
        Me.chkUseWaterEfficientIrrigationSystemCheck.TabIndex = 100
        Me.chkUseWaterEfficientIrrigationSystemCheck.Text = "Use Water-Efficient Irrigation Systems"
        Me.chkUseWaterEfficientIrrigationSystemCheck.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label64.Location = New System.Drawing.Point(48, 288)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(108, 17)
        Me.Label64.TabIndex = 91
        Me.Label64.Text = "ETWU (gal/yr)"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label60.Location = New System.Drawing.Point(48, 256)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(111, 17)
        Me.Label60.TabIndex = 89
        Me.Label60.Text = "MAWA (gal/yr)"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label66.Location = New System.Drawing.Point(48, 71)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(203, 17)
        Me.Label66.TabIndex = 87
        Me.Label66.Text = "Turf Reduction Area (acres)"
        '
        'chkWaterEfficientLandscapeCheck
        '
        Me.chkWaterEfficientLandscapeCheck.AutoSize = True
        Me.chkWaterEfficientLandscapeCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkWaterEfficientLandscapeCheck.Location = New System.Drawing.Point(28, 222)
        Me.chkWaterEfficientLandscapeCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkWaterEfficientLandscapeCheck.Name = "chkWaterEfficientLandscapeCheck"
        Me.chkWaterEfficientLandscapeCheck.Size = New System.Drawing.Size(212, 21)
        Me.chkWaterEfficientLandscapeCheck.TabIndex = 74
        Me.chkWaterEfficientLandscapeCheck.Text = "Water Efficient Landscape"
        Me.chkWaterEfficientLandscapeCheck.UseVisualStyleBackColor = True
        '
        'chkTurfReductionCheck
        '
        Me.chkTurfReductionCheck.AutoSize = True
        Me.chkTurfReductionCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkTurfReductionCheck.Location = New System.Drawing.Point(27, 37)
        Me.chkTurfReductionCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkTurfReductionCheck.Name = "chkTurfReductionCheck"
        Me.chkTurfReductionCheck.Size = New System.Drawing.Size(134, 21)
        Me.chkTurfReductionCheck.TabIndex = 71
        Me.chkTurfReductionCheck.Text = "Turf Reduction"
        Me.chkTurfReductionCheck.UseVisualStyleBackColor = True
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.Label176)
        Me.GroupBox46.Controls.Add(Me.Label175)
        Me.GroupBox46.Controls.Add(Me.Label174)
        Me.GroupBox46.Controls.Add(Me.Label173)
        Me.GroupBox46.Controls.Add(Me.txtDefaultPercentReductionInFlowKitchenFaucet)
        Me.GroupBox46.Controls.Add(Me.txtDefaultPercentReductionInFlowShower)
        Me.GroupBox46.Controls.Add(Me.txtPercentReductionInFlowKitchenFaucet)
        Me.GroupBox46.Controls.Add(Me.txtDefaultPercentReductionInFlowToilet)
        Me.GroupBox46.Controls.Add(Me.Label128)
        Me.GroupBox46.Controls.Add(Me.chkInstallLowFlowKitchenFaucetCheck)
        Me.GroupBox46.Controls.Add(Me.txtDefaultPercentReductionInFlowBathroomFaucet)
        Me.GroupBox46.Controls.Add(Me.txtPercentReductionInFlowShower)
        Me.GroupBox46.Controls.Add(Me.txtPercentReductionInFlowToilet)
        Me.GroupBox46.Controls.Add(Me.txtPercentReductionInFlowBathroomFaucet)
        Me.GroupBox46.Controls.Add(Me.Label63)
        Me.GroupBox46.Controls.Add(Me.Label62)
        Me.GroupBox46.Controls.Add(Me.chkInstallLowFlowShowerCheck)
        Me.GroupBox46.Controls.Add(Me.Label61)
        Me.GroupBox46.Controls.Add(Me.chkInstallLowFlowToiletCheck)
        Me.GroupBox46.Controls.Add(Me.chkInstallLowFlowBathroomFaucetCheck)
        Me.GroupBox46.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox46.Location = New System.Drawing.Point(354, 215)
        Me.GroupBox46.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox46.Size = New System.Drawing.Size(387, 334)
        Me.GroupBox46.TabIndex = 86
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "Indoor Water Use"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Red
        Me.Label176.Location = New System.Drawing.Point(290, 256)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(90, 20)
        Me.Label176.TabIndex = 263
        Me.Label176.Text = "[WUW-1]"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Red
        Me.Label175.Location = New System.Drawing.Point(290, 183)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(90, 20)
        Me.Label175.TabIndex = 262
        Me.Label175.Text = "[WUW-1]"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Red
        Me.Label174.Location = New System.Drawing.Point(290, 109)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(90, 20)
        Me.Label174.TabIndex = 261
        Me.Label174.Text = "[WUW-1]"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Red
        Me.Label173.Location = New System.Drawing.Point(290, 35)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(90, 20)
        Me.Label173.TabIndex = 260
        Me.Label173.Text = "[WUW-1]"
        '
        'txtDefaultPercentReductionInFlowKitchenFaucet
        '
        Me.txtDefaultPercentReductionInFlowKitchenFaucet.Location = New System.Drawing.Point(233, 148)
        Me.txtDefaultPercentReductionInFlowKitchenFaucet.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultPercentReductionInFlowKitchenFaucet.Name = "txtDefaultPercentReductionInFlowKitchenFaucet"
        Me.txtDefaultPercentReductionInFlowKitchenFaucet.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultPercentReductionInFlowKitchenFaucet.TabIndex = 120
        Me.txtDefaultPercentReductionInFlowKitchenFaucet.Visible = False
        '
        'txtDefaultPercentReductionInFlowShower
        '
        Me.txtDefaultPercentReductionInFlowShower.Location = New System.Drawing.Point(233, 300)
        Me.txtDefaultPercentReductionInFlowShower.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultPercentReductionInFlowShower.Name = "txtDefaultPercentReductionInFlowShower"
        Me.txtDefaultPercentReductionInFlowShower.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultPercentReductionInFlowShower.TabIndex = 120
        Me.txtDefaultPercentReductionInFlowShower.Visible = False
        '
        'txtPercentReductionInFlowKitchenFaucet
        '
        Me.txtPercentReductionInFlowKitchenFaucet.Location = New System.Drawing.Point(217, 142)
        Me.txtPercentReductionInFlowKitchenFaucet.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentReductionInFlowKitchenFaucet.Name = "txtPercentReductionInFlowKitchenFaucet"
        Me.txtPercentReductionInFlowKitchenFaucet.Size = New System.Drawing.Size(96, 24)
        Me.txtPercentReductionInFlowKitchenFaucet.TabIndex = 119
        '
        'txtDefaultPercentReductionInFlowToilet
        '
        Me.txtDefaultPercentReductionInFlowToilet.Location = New System.Drawing.Point(233, 226)
        Me.txtDefaultPercentReductionInFlowToilet.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultPercentReductionInFlowToilet.Name = "txtDefaultPercentReductionInFlowToilet"
        Me.txtDefaultPercentReductionInFlowToilet.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultPercentReductionInFlowToilet.TabIndex = 120
        Me.txtDefaultPercentReductionInFlowToilet.Visible = False
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label128.Location = New System.Drawing.Point(48, 145)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(148, 17)
        Me.Label128.TabIndex = 118
        Me.Label128.Text = "% Reduction in flow"
        '
        'chkInstallLowFlowKitchenFaucetCheck
        '
        Me.chkInstallLowFlowKitchenFaucetCheck.AutoSize = True
        Me.chkInstallLowFlowKitchenFaucetCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkInstallLowFlowKitchenFaucetCheck.Location = New System.Drawing.Point(27, 111)
        Me.chkInstallLowFlowKitchenFaucetCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkInstallLowFlowKitchenFaucetCheck.Name = "chkInstallLowFlowKitchenFaucetCheck"
        Me.chkInstallLowFlowKitchenFaucetCheck.Size = New System.Drawing.Size(248, 21)
        Me.chkInstallLowFlowKitchenFaucetCheck.TabIndex = 117
        Me.chkInstallLowFlowKitchenFaucetCheck.Text = "Install Low-flow Kitchen Faucet"
        Me.chkInstallLowFlowKitchenFaucetCheck.UseVisualStyleBackColor = True
        '
        'txtDefaultPercentReductionInFlowBathroomFaucet
        '
        Me.txtDefaultPercentReductionInFlowBathroomFaucet.Location = New System.Drawing.Point(233, 78)
        Me.txtDefaultPercentReductionInFlowBathroomFaucet.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultPercentReductionInFlowBathroomFaucet.Name = "txtDefaultPercentReductionInFlowBathroomFaucet"
        Me.txtDefaultPercentReductionInFlowBathroomFaucet.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultPercentReductionInFlowBathroomFaucet.TabIndex = 120
        Me.txtDefaultPercentReductionInFlowBathroomFaucet.Visible = False
        '
        'txtPercentReductionInFlowShower
        '
        Me.txtPercentReductionInFlowShower.Location = New System.Drawing.Point(217, 289)
        Me.txtPercentReductionInFlowShower.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentReductionInFlowShower.Name = "txtPercentReductionInFlowShower"
        Me.txtPercentReductionInFlowShower.Size = New System.Drawing.Size(96, 24)
        Me.txtPercentReductionInFlowShower.TabIndex = 116
        '
        'txtPercentReductionInFlowToilet
        '
        Me.txtPercentReductionInFlowToilet.Location = New System.Drawing.Point(217, 215)
        Me.txtPercentReductionInFlowToilet.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentReductionInFlowToilet.Name = "txtPercentReductionInFlowToilet"
        Me.txtPercentReductionInFlowToilet.Size = New System.Drawing.Size(96, 24)
        Me.txtPercentReductionInFlowToilet.TabIndex = 115
        '
        'txtPercentReductionInFlowBathroomFaucet
        '
        Me.txtPercentReductionInFlowBathroomFaucet.Location = New System.Drawing.Point(217, 68)
        Me.txtPercentReductionInFlowBathroomFaucet.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentReductionInFlowBathroomFaucet.Name = "txtPercentReductionInFlowBathroomFaucet"
        Me.txtPercentReductionInFlowBathroomFaucet.Size = New System.Drawing.Size(96, 24)
        Me.txtPercentReductionInFlowBathroomFaucet.TabIndex = 114
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label63.Location = New System.Drawing.Point(48, 293)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(148, 17)
        Me.Label63.TabIndex = 92
        Me.Label63.Text = "% Reduction in flow"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label62.Location = New System.Drawing.Point(48, 219)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(148, 17)
        Me.Label62.TabIndex = 90
        Me.Label62.Text = "% Reduction in flow"
        '
        'chkInstallLowFlowShowerCheck
        '
        Me.chkInstallLowFlowShowerCheck.AutoSize = True
        Me.chkInstallLowFlowShowerCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkInstallLowFlowShowerCheck.Location = New System.Drawing.Point(27, 258)
        Me.chkInstallLowFlowShowerCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkInstallLowFlowShowerCheck.Name = "chkInstallLowFlowShowerCheck"
        Me.chkInstallLowFlowShowerCheck.Size = New System.Drawing.Size(198, 21)
        Me.chkInstallLowFlowShowerCheck.TabIndex = 88
        Me.chkInstallLowFlowShowerCheck.Text = "Install Low-flow Shower"
        Me.chkInstallLowFlowShowerCheck.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label61.Location = New System.Drawing.Point(48, 71)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(148, 17)
        Me.Label61.TabIndex = 87
        Me.Label61.Text = "% Reduction in flow"
        '
        'chkInstallLowFlowToiletCheck
        '
        Me.chkInstallLowFlowToiletCheck.AutoSize = True
        Me.chkInstallLowFlowToiletCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkInstallLowFlowToiletCheck.Location = New System.Drawing.Point(27, 185)
        Me.chkInstallLowFlowToiletCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkInstallLowFlowToiletCheck.Name = "chkInstallLowFlowToiletCheck"
        Me.chkInstallLowFlowToiletCheck.Size = New System.Drawing.Size(183, 21)
        Me.chkInstallLowFlowToiletCheck.TabIndex = 74
        Me.chkInstallLowFlowToiletCheck.Text = "Install Low-flow Toilet"
        Me.chkInstallLowFlowToiletCheck.UseVisualStyleBackColor = True
        '
        'chkInstallLowFlowBathroomFaucetCheck
        '
        Me.chkInstallLowFlowBathroomFaucetCheck.AutoSize = True
        Me.chkInstallLowFlowBathroomFaucetCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkInstallLowFlowBathroomFaucetCheck.Location = New System.Drawing.Point(27, 37)
        Me.chkInstallLowFlowBathroomFaucetCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkInstallLowFlowBathroomFaucetCheck.Name = "chkInstallLowFlowBathroomFaucetCheck"
        Me.chkInstallLowFlowBathroomFaucetCheck.Size = New System.Drawing.Size(266, 21)
        Me.chkInstallLowFlowBathroomFaucetCheck.TabIndex = 71
        Me.chkInstallLowFlowBathroomFaucetCheck.Text = "Install Low-flow Bathroom Faucet"
        Me.chkInstallLowFlowBathroomFaucetCheck.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.Label172)
        Me.GroupBox45.Controls.Add(Me.Label171)
        Me.GroupBox45.Controls.Add(Me.txtPercentIndoorGreyWaterUse)
        Me.GroupBox45.Controls.Add(Me.txtPercentOutdoorGreyWaterUse)
        Me.GroupBox45.Controls.Add(Me.txtPercentIndoorReclaimedWaterUse)
        Me.GroupBox45.Controls.Add(Me.Label56)
        Me.GroupBox45.Controls.Add(Me.txtPercentOutdoorReclaimedWaterUse)
        Me.GroupBox45.Controls.Add(Me.Label59)
        Me.GroupBox45.Controls.Add(Me.Label58)
        Me.GroupBox45.Controls.Add(Me.Label57)
        Me.GroupBox45.Controls.Add(Me.chkUseGreyWaterCheck)
        Me.GroupBox45.Controls.Add(Me.chkUseReclaimedWaterCheck)
        Me.GroupBox45.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox45.Location = New System.Drawing.Point(15, 215)
        Me.GroupBox45.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox45.Size = New System.Drawing.Size(331, 270)
        Me.GroupBox45.TabIndex = 75
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Water Supply"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Red
        Me.Label172.Location = New System.Drawing.Point(234, 162)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(90, 20)
        Me.Label172.TabIndex = 261
        Me.Label172.Text = "[WSW-2]"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Red
        Me.Label171.Location = New System.Drawing.Point(234, 35)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(90, 20)
        Me.Label171.TabIndex = 260
        Me.Label171.Text = "[WSW-1]"
        '
        'txtPercentIndoorGreyWaterUse
        '
        Me.txtPercentIndoorGreyWaterUse.Location = New System.Drawing.Point(227, 195)
        Me.txtPercentIndoorGreyWaterUse.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentIndoorGreyWaterUse.Name = "txtPercentIndoorGreyWaterUse"
        Me.txtPercentIndoorGreyWaterUse.Size = New System.Drawing.Size(96, 24)
        Me.txtPercentIndoorGreyWaterUse.TabIndex = 113
        '
        'txtPercentOutdoorGreyWaterUse
        '
        Me.txtPercentOutdoorGreyWaterUse.Location = New System.Drawing.Point(227, 227)
        Me.txtPercentOutdoorGreyWaterUse.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentOutdoorGreyWaterUse.Name = "txtPercentOutdoorGreyWaterUse"
        Me.txtPercentOutdoorGreyWaterUse.Size = New System.Drawing.Size(96, 24)
        Me.txtPercentOutdoorGreyWaterUse.TabIndex = 112
        '
        'txtPercentIndoorReclaimedWaterUse
        '
        Me.txtPercentIndoorReclaimedWaterUse.Location = New System.Drawing.Point(227, 69)
        Me.txtPercentIndoorReclaimedWaterUse.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentIndoorReclaimedWaterUse.Name = "txtPercentIndoorReclaimedWaterUse"
        Me.txtPercentIndoorReclaimedWaterUse.Size = New System.Drawing.Size(96, 24)
        Me.txtPercentIndoorReclaimedWaterUse.TabIndex = 111
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label56.Location = New System.Drawing.Point(48, 198)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(154, 17)
        Me.Label56.TabIndex = 85
        Me.Label56.Text = "% Indoor Water Use"
        '
        'txtPercentOutdoorReclaimedWaterUse
        '
        Me.txtPercentOutdoorReclaimedWaterUse.Location = New System.Drawing.Point(227, 101)
        Me.txtPercentOutdoorReclaimedWaterUse.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentOutdoorReclaimedWaterUse.Name = "txtPercentOutdoorReclaimedWaterUse"
        Me.txtPercentOutdoorReclaimedWaterUse.Size = New System.Drawing.Size(96, 24)
        Me.txtPercentOutdoorReclaimedWaterUse.TabIndex = 110
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label59.Location = New System.Drawing.Point(48, 230)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(166, 17)
        Me.Label59.TabIndex = 83
        Me.Label59.Text = "% Outdoor Water Use"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label58.Location = New System.Drawing.Point(48, 71)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(154, 17)
        Me.Label58.TabIndex = 81
        Me.Label58.Text = "% Indoor Water Use"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label57.Location = New System.Drawing.Point(48, 103)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(166, 17)
        Me.Label57.TabIndex = 78
        Me.Label57.Text = "% Outdoor Water Use"
        '
        'chkUseGreyWaterCheck
        '
        Me.chkUseGreyWaterCheck.AutoSize = True
        Me.chkUseGreyWaterCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkUseGreyWaterCheck.Location = New System.Drawing.Point(27, 164)
        Me.chkUseGreyWaterCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUseGreyWaterCheck.Name = "chkUseGreyWaterCheck"
        Me.chkUseGreyWaterCheck.Size = New System.Drawing.Size(142, 21)
        Me.chkUseGreyWaterCheck.TabIndex = 74
        Me.chkUseGreyWaterCheck.Text = "Use Grey Water"
        Me.chkUseGreyWaterCheck.UseVisualStyleBackColor = True
        '
        'chkUseReclaimedWaterCheck
        '
        Me.chkUseReclaimedWaterCheck.AutoSize = True
        Me.chkUseReclaimedWaterCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkUseReclaimedWaterCheck.Location = New System.Drawing.Point(27, 37)
        Me.chkUseReclaimedWaterCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUseReclaimedWaterCheck.Name = "chkUseReclaimedWaterCheck"
        Me.chkUseReclaimedWaterCheck.Size = New System.Drawing.Size(178, 21)
        Me.chkUseReclaimedWaterCheck.TabIndex = 71
        Me.chkUseReclaimedWaterCheck.Text = "Use Reclaimed Water"
        Me.chkUseReclaimedWaterCheck.UseVisualStyleBackColor = True
        '
        'SubModuleWasteMitigation
        '
        Me.SubModuleWasteMitigation.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleWasteMitigation.Controls.Add(Me.Button81)
        Me.SubModuleWasteMitigation.Controls.Add(Me.Label130)
        Me.SubModuleWasteMitigation.Controls.Add(Me.Label137)
        Me.SubModuleWasteMitigation.Controls.Add(Me.Button183)
        Me.SubModuleWasteMitigation.Controls.Add(Me.Button184)
        Me.SubModuleWasteMitigation.Controls.Add(Me.GroupBox71)
        Me.SubModuleWasteMitigation.Controls.Add(Me.GroupBox69)
        Me.SubModuleWasteMitigation.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleWasteMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleWasteMitigation.Name = "SubModuleWasteMitigation"
        Me.SubModuleWasteMitigation.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleWasteMitigation.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleWasteMitigation.TabIndex = 5
        Me.SubModuleWasteMitigation.Text = "Solid Waste"
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button81.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.Location = New System.Drawing.Point(677, 54)
        Me.Button81.Margin = New System.Windows.Forms.Padding(4)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(125, 32)
        Me.Button81.TabIndex = 233
        Me.Button81.Text = "Import csv"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label130.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label130.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Firebrick
        Me.Label130.Location = New System.Drawing.Point(681, 26)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(450, 15)
        Me.Label130.TabIndex = 232
        Me.Label130.Text = """Remarks"" box should contain percent reduction justification."
        '
        'Label137
        '
        Me.Label137.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label137.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Firebrick
        Me.Label137.Location = New System.Drawing.Point(675, 10)
        Me.Label137.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label137.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(450, 15)
        Me.Label137.TabIndex = 231
        Me.Label137.Text = "*The mitigation should be applicable to land use project evaluated."
        '
        'Button183
        '
        Me.Button183.BackColor = System.Drawing.Color.Orange
        Me.Button183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button183.Location = New System.Drawing.Point(1050, 560)
        Me.Button183.Margin = New System.Windows.Forms.Padding(4)
        Me.Button183.Name = "Button183"
        Me.Button183.Size = New System.Drawing.Size(133, 33)
        Me.Button183.TabIndex = 67
        Me.Button183.Text = "Next >>"
        Me.Button183.UseVisualStyleBackColor = False
        '
        'Button184
        '
        Me.Button184.BackColor = System.Drawing.Color.Orange
        Me.Button184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button184.Location = New System.Drawing.Point(900, 560)
        Me.Button184.Margin = New System.Windows.Forms.Padding(4)
        Me.Button184.Name = "Button184"
        Me.Button184.Size = New System.Drawing.Size(133, 33)
        Me.Button184.TabIndex = 66
        Me.Button184.Text = "<< Previous"
        Me.Button184.UseVisualStyleBackColor = False
        '
        'GroupBox71
        '
        Me.GroupBox71.Controls.Add(Me.txtWasteMitigationRemarks)
        Me.GroupBox71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox71.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox71.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox71.Name = "GroupBox71"
        Me.GroupBox71.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox71.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox71.TabIndex = 96
        Me.GroupBox71.TabStop = False
        Me.GroupBox71.Text = "Remarks"
        '
        'txtWasteMitigationRemarks
        '
        Me.txtWasteMitigationRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtWasteMitigationRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWasteMitigationRemarks.Name = "txtWasteMitigationRemarks"
        Me.txtWasteMitigationRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtWasteMitigationRemarks.TabIndex = 32
        Me.txtWasteMitigationRemarks.Text = ""
        '
        'GroupBox69
        '
        Me.GroupBox69.Controls.Add(Me.Label169)
        Me.GroupBox69.Controls.Add(Me.txtInstituteRecyclingAndCompostingServicesWastePercentReduction)
        Me.GroupBox69.Controls.Add(Me.chkInstituteRecyclingAndCompostingServicesCheck)
        Me.GroupBox69.Controls.Add(Me.Label78)
        Me.GroupBox69.Location = New System.Drawing.Point(60, 74)
        Me.GroupBox69.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox69.Name = "GroupBox69"
        Me.GroupBox69.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox69.Size = New System.Drawing.Size(464, 112)
        Me.GroupBox69.TabIndex = 91
        Me.GroupBox69.TabStop = False
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Red
        Me.Label169.Location = New System.Drawing.Point(377, 35)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(73, 20)
        Me.Label169.TabIndex = 258
        Me.Label169.Text = "[SW-1]"
        '
        'txtInstituteRecyclingAndCompostingServicesWastePercentReduction
        '
        Me.txtInstituteRecyclingAndCompostingServicesWastePercentReduction.Location = New System.Drawing.Point(304, 68)
        Me.txtInstituteRecyclingAndCompostingServicesWastePercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtInstituteRecyclingAndCompostingServicesWastePercentReduction.Name = "txtInstituteRecyclingAndCompostingServicesWastePercentReduction"
        Me.txtInstituteRecyclingAndCompostingServicesWastePercentReduction.Size = New System.Drawing.Size(96, 24)
        Me.txtInstituteRecyclingAndCompostingServicesWastePercentReduction.TabIndex = 87
        '
        'chkInstituteRecyclingAndCompostingServicesCheck
        '
        Me.chkInstituteRecyclingAndCompostingServicesCheck.AutoSize = True
        Me.chkInstituteRecyclingAndCompostingServicesCheck.Location = New System.Drawing.Point(27, 37)
        Me.chkInstituteRecyclingAndCompostingServicesCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkInstituteRecyclingAndCompostingServicesCheck.Name = "chkInstituteRecyclingAndCompostingServicesCheck"
        Me.chkInstituteRecyclingAndCompostingServicesCheck.Size = New System.Drawing.Size(343, 21)
        Me.chkInstituteRecyclingAndCompostingServicesCheck.TabIndex = 86
        Me.chkInstituteRecyclingAndCompostingServicesCheck.Text = "Institute Recycling and Composting Services"
        Me.chkInstituteRecyclingAndCompostingServicesCheck.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(48, 71)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(229, 17)
        Me.Label78.TabIndex = 86
        Me.Label78.Text = "% Reduction in waste disposed"
        '
        'ModuleReporting
        '
        Me.ModuleReporting.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleReporting.Controls.Add(Me.PictureBox1)
        Me.ModuleReporting.Controls.Add(Me.Button74)
        Me.ModuleReporting.Controls.Add(Me.cbxSeason)
        Me.ModuleReporting.Controls.Add(Me.btnRunReport)
        Me.ModuleReporting.Controls.Add(Me.Label124)
        Me.ModuleReporting.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModuleReporting.Location = New System.Drawing.Point(4, 24)
        Me.ModuleReporting.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleReporting.Name = "ModuleReporting"
        Me.ModuleReporting.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleReporting.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleReporting.TabIndex = 12
        Me.ModuleReporting.Text = "Reporting"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.CalEEModLogoBIG_transparent_resized
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(16, 131)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(728, 543)
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.Orange
        Me.Button74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.Location = New System.Drawing.Point(913, 641)
        Me.Button74.Margin = New System.Windows.Forms.Padding(4)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(133, 33)
        Me.Button74.TabIndex = 73
        Me.Button74.Text = "<< Previous"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'cbxSeason
        '
        Me.cbxSeason.FormattingEnabled = True
        Me.cbxSeason.Location = New System.Drawing.Point(913, 272)
        Me.cbxSeason.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cbxSeason.Name = "cbxSeason"
        Me.cbxSeason.Size = New System.Drawing.Size(135, 25)
        Me.cbxSeason.TabIndex = 72
        '
        'btnRunReport
        '
        Me.btnRunReport.BackColor = System.Drawing.Color.OliveDrab
        Me.btnRunReport.ForeColor = System.Drawing.Color.White
        Me.btnRunReport.Location = New System.Drawing.Point(913, 313)
        Me.btnRunReport.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnRunReport.Name = "btnRunReport"
        Me.btnRunReport.Size = New System.Drawing.Size(137, 78)
        Me.btnRunReport.TabIndex = 70
        Me.btnRunReport.Text = "Recalculate All Emissions and Run Report"
        Me.btnRunReport.UseVisualStyleBackColor = False
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(13, 12)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
    End Sub
End Class
