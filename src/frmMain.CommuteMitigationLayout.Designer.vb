Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
'
'txtElasticityRespectToIncreasedTrasitFreq
'
Me.txtElasticityRespectToIncreasedTrasitFreq.Name = "txtElasticityRespectToIncreasedTrasitFreq"
Me.txtElasticityRespectToIncreasedTrasitFreq.Size = New System.Drawing.Size(96, 24)
Me.txtElasticityRespectToIncreasedTrasitFreq.TabIndex = 147
Me.txtElasticityRespectToIncreasedTrasitFreq.Visible = false
'
'txtMode
'
Me.txtMode.Location = New System.Drawing.Point(417, 7)
Me.txtMode.Margin = New System.Windows.Forms.Padding(4)
Me.txtMode.Name = "txtMode"
Me.txtMode.Size = New System.Drawing.Size(96, 24)
Me.txtMode.TabIndex = 134
Me.txtMode.Visible = false
'
'cbxProjectSetting
'
Me.cbxProjectSetting.FormattingEnabled = true
Me.cbxProjectSetting.Location = New System.Drawing.Point(165, 21)
Me.cbxProjectSetting.Margin = New System.Windows.Forms.Padding(4)
Me.cbxProjectSetting.Name = "cbxProjectSetting"
Me.cbxProjectSetting.Size = New System.Drawing.Size(228, 25)
Me.cbxProjectSetting.TabIndex = 137
'
'GroupBox50
'
Me.GroupBox50.Controls.Add(Me.Label145)
Me.GroupBox50.Controls.Add(Me.Label144)
Me.GroupBox50.Controls.Add(Me.Label143)
Me.GroupBox50.Controls.Add(Me.Label142)
Me.GroupBox50.Controls.Add(Me.Label141)
Me.GroupBox50.Controls.Add(Me.Label140)
Me.GroupBox50.Controls.Add(Me.txtIncreaseDiversityNumber)
Me.GroupBox50.Controls.Add(Me.chkIncreaseDensityCheck)
Me.GroupBox50.Controls.Add(Me.txtIncreaseDensityDUPerAcre)
Me.GroupBox50.Controls.Add(Me.Label81)
Me.GroupBox50.Controls.Add(Me.Label74)
Me.GroupBox50.Controls.Add(Me.txtIntegrateBelowMarketRateHousingDU)
Me.GroupBox50.Controls.Add(Me.Label75)
Me.GroupBox50.Controls.Add(Me.chkIntegrateBelowMarketRateHousingCheck)
Me.GroupBox50.Controls.Add(Me.txtIncreaseDensityJobPerAcre)
Me.GroupBox50.Controls.Add(Me.Label80)
Me.GroupBox50.Controls.Add(Me.chkIncreaseDiversityCheck)
Me.GroupBox50.Controls.Add(Me.txtIncreaseTransitAccessibilityDistance)
Me.GroupBox50.Controls.Add(Me.chkImproveWalkabilityDesignCheck)
Me.GroupBox50.Controls.Add(Me.chkIncreaseTransitAccessibilityCheck)
Me.GroupBox50.Controls.Add(Me.txtImproveWalkabilityDesignIntersections)
Me.GroupBox50.Controls.Add(Me.Label76)
Me.GroupBox50.Controls.Add(Me.Label77)
Me.GroupBox50.Controls.Add(Me.chkImproveDestinationAccessibilityCheck)
Me.GroupBox50.Controls.Add(Me.txtImproveDestinationAccessibilityDistance)
Me.GroupBox50.ForeColor = System.Drawing.SystemColors.ActiveCaption
Me.GroupBox50.Location = New System.Drawing.Point(27, 52)
Me.GroupBox50.Margin = New System.Windows.Forms.Padding(4)
Me.GroupBox50.Name = "GroupBox50"
Me.GroupBox50.Padding = New System.Windows.Forms.Padding(4)
Me.GroupBox50.Size = New System.Drawing.Size(605, 310)
Me.GroupBox50.TabIndex = 120
Me.GroupBox50.TabStop = false
Me.GroupBox50.Text = "Land Use"
'
'Label145
'
Me.Label145.AutoSize = true
Me.Label145.Font = New System.Drawing.Font("Verdana", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label145.ForeColor = System.Drawing.Color.Red
Me.Label145.Location = New System.Drawing.Point(316, 256)
Me.Label145.Name = "Label145"
Me.Label145.Size = New System.Drawing.Size(75, 20)
Me.Label145.TabIndex = 239
Me.Label145.Text = "[LUT-6]"
'
'Label144
'
Me.Label144.AutoSize = true
Me.Label144.Font = New System.Drawing.Font("Verdana", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label144.ForeColor = System.Drawing.Color.Red
Me.Label144.Location = New System.Drawing.Point(247, 204)
Me.Label144.Name = "Label144"
Me.Label144.Size = New System.Drawing.Size(75, 20)
Me.Label144.TabIndex = 238
Me.Label144.Text = "[LUT-5]"
'
'Label143
'
Me.Label143.AutoSize = true
Me.Label143.Font = New System.Drawing.Font("Verdana", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label143.ForeColor = System.Drawing.Color.Red
Me.Label143.Location = New System.Drawing.Point(284, 153)
Me.Label143.Name = "Label143"
Me.Label143.Size = New System.Drawing.Size(75, 20)
Me.Label143.TabIndex = 237
Me.Label143.Text = "[LUT-4]"
'
'Label142
'
Me.Label142.AutoSize = true
Me.Label142.Font = New System.Drawing.Font("Verdana", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label142.ForeColor = System.Drawing.Color.Red
Me.Label142.Location = New System.Drawing.Point(247, 106)
Me.Label142.Name = "Label142"
Me.Label142.Size = New System.Drawing.Size(75, 20)
Me.Label142.TabIndex = 236
Me.Label142.Text = "[LUT-9]"
'
'Label141
'
Me.Label141.AutoSize = true
Me.Label141.Font = New System.Drawing.Font("Verdana", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label141.ForeColor = System.Drawing.Color.Red
Me.Label141.Location = New System.Drawing.Point(174, 73)
Me.Label141.Name = "Label141"
Me.Label141.Size = New System.Drawing.Size(75, 20)
Me.Label141.TabIndex = 131
Me.Label141.Text = "[LUT-3]"
'
'Label140
'
Me.Label140.AutoSize = true
Me.Label140.Font = New System.Drawing.Font("Verdana", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label140.ForeColor = System.Drawing.Color.Red
Me.Label140.Location = New System.Drawing.Point(162, 26)
Me.Label140.Name = "Label140"
Me.Label140.Size = New System.Drawing.Size(75, 20)
Me.Label140.TabIndex = 130
Me.Label140.Text = "[LUT-1]"
'
'txtIncreaseDiversityNumber
'
Me.txtIncreaseDiversityNumber.Location = New System.Drawing.Point(337, 76)
Me.txtIncreaseDiversityNumber.Margin = New System.Windows.Forms.Padding(4)
Me.txtIncreaseDiversityNumber.Name = "txtIncreaseDiversityNumber"
Me.txtIncreaseDiversityNumber.Size = New System.Drawing.Size(96, 24)
Me.txtIncreaseDiversityNumber.TabIndex = 129
Me.txtIncreaseDiversityNumber.Visible = false
'
'chkIncreaseDensityCheck
'
Me.chkIncreaseDensityCheck.AutoSize = true
Me.chkIncreaseDensityCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.chkIncreaseDensityCheck.Location = New System.Drawing.Point(20, 25)
Me.chkIncreaseDensityCheck.Margin = New System.Windows.Forms.Padding(4)
Me.chkIncreaseDensityCheck.Name = "chkIncreaseDensityCheck"
Me.chkIncreaseDensityCheck.Size = New System.Drawing.Size(147, 21)
Me.chkIncreaseDensityCheck.TabIndex = 76
Me.chkIncreaseDensityCheck.Text = "Increase Density"
Me.chkIncreaseDensityCheck.UseVisualStyleBackColor = true
'
'txtIncreaseDensityDUPerAcre
'
Me.txtIncreaseDensityDUPerAcre.Location = New System.Drawing.Point(247, 20)
Me.txtIncreaseDensityDUPerAcre.Margin = New System.Windows.Forms.Padding(4)
Me.txtIncreaseDensityDUPerAcre.Name = "txtIncreaseDensityDUPerAcre"
Me.txtIncreaseDensityDUPerAcre.Size = New System.Drawing.Size(96, 24)
Me.txtIncreaseDensityDUPerAcre.TabIndex = 77
'
'Label81
'
Me.Label81.AutoSize = true
Me.Label81.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label81.ForeColor = System.Drawing.SystemColors.WindowText
Me.Label81.Location = New System.Drawing.Point(43, 282)
Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label81.Name = "Label81"
Me.Label81.Size = New System.Drawing.Size(252, 17)
Me.Label81.TabIndex = 112
Me.Label81.Text = "#Dwelling Units Below Market Rate"
'
'Label74
'
Me.Label74.AutoSize = true
Me.Label74.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label74.ForeColor = System.Drawing.SystemColors.WindowText
Me.Label74.Location = New System.Drawing.Point(364, 20)
Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label74.Name = "Label74"
Me.Label74.Size = New System.Drawing.Size(141, 17)
Me.Label74.TabIndex = 88
Me.Label74.Text = "Dwelling Units/acre"
'
'txtIntegrateBelowMarketRateHousingDU
'
Me.txtIntegrateBelowMarketRateHousingDU.Location = New System.Drawing.Point(337, 280)
Me.txtIntegrateBelowMarketRateHousingDU.Margin = New System.Windows.Forms.Padding(4)
Me.txtIntegrateBelowMarketRateHousingDU.Name = "txtIntegrateBelowMarketRateHousingDU"
Me.txtIntegrateBelowMarketRateHousingDU.Size = New System.Drawing.Size(96, 24)
Me.txtIntegrateBelowMarketRateHousingDU.TabIndex = 111
'
'Label75
'
Me.Label75.AutoSize = true
Me.Label75.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label75.ForeColor = System.Drawing.SystemColors.WindowText
Me.Label75.Location = New System.Drawing.Point(364, 51)
Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label75.Name = "Label75"
Me.Label75.Size = New System.Drawing.Size(104, 17)
Me.Label75.TabIndex = 89
Me.Label75.Text = "Jobs/Job acre"
'
'chkIntegrateBelowMarketRateHousingCheck
'
Me.chkIntegrateBelowMarketRateHousingCheck.AutoSize = true
Me.chkIntegrateBelowMarketRateHousingCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.chkIntegrateBelowMarketRateHousingCheck.Location = New System.Drawing.Point(20, 258)
Me.chkIntegrateBelowMarketRateHousingCheck.Margin = New System.Windows.Forms.Padding(4)
Me.chkIntegrateBelowMarketRateHousingCheck.Name = "chkIntegrateBelowMarketRateHousingCheck"
Me.chkIntegrateBelowMarketRateHousingCheck.Size = New System.Drawing.Size(292, 21)
Me.chkIntegrateBelowMarketRateHousingCheck.TabIndex = 110
Me.chkIntegrateBelowMarketRateHousingCheck.Text = "Integrate Below Market Rate Housing"
Me.chkIntegrateBelowMarketRateHousingCheck.UseVisualStyleBackColor = true
'
'txtIncreaseDensityJobPerAcre
'
Me.txtIncreaseDensityJobPerAcre.Location = New System.Drawing.Point(247, 51)
Me.txtIncreaseDensityJobPerAcre.Margin = New System.Windows.Forms.Padding(4)
Me.txtIncreaseDensityJobPerAcre.Name = "txtIncreaseDensityJobPerAcre"
Me.txtIncreaseDensityJobPerAcre.Size = New System.Drawing.Size(96, 24)
Me.txtIncreaseDensityJobPerAcre.TabIndex = 90
'
'Label80
'
Me.Label80.AutoSize = true
Me.Label80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label80.ForeColor = System.Drawing.SystemColors.WindowText
Me.Label80.Location = New System.Drawing.Point(43, 231)
Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label80.Name = "Label80"
Me.Label80.Size = New System.Drawing.Size(248, 17)
Me.Label80.TabIndex = 109
Me.Label80.Text = "Distance to Transit Station (Miles)"
'
'chkIncreaseDiversityCheck
'
Me.chkIncreaseDiversityCheck.AutoSize = true
Me.chkIncreaseDiversityCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.chkIncreaseDiversityCheck.Location = New System.Drawing.Point(20, 75)
Me.chkIncreaseDiversityCheck.Margin = New System.Windows.Forms.Padding(4)
Me.chkIncreaseDiversityCheck.Name = "chkIncreaseDiversityCheck"
Me.chkIncreaseDiversityCheck.Size = New System.Drawing.Size(155, 21)
Me.chkIncreaseDiversityCheck.TabIndex = 100
Me.chkIncreaseDiversityCheck.Text = "Increase Diversity"
Me.chkIncreaseDiversityCheck.UseVisualStyleBackColor = true
'
'txtIncreaseTransitAccessibilityDistance
'
Me.txtIncreaseTransitAccessibilityDistance.Location = New System.Drawing.Point(337, 228)
Me.txtIncreaseTransitAccessibilityDistance.Margin = New System.Windows.Forms.Padding(4)
Me.txtIncreaseTransitAccessibilityDistance.Name = "txtIncreaseTransitAccessibilityDistance"
Me.txtIncreaseTransitAccessibilityDistance.Size = New System.Drawing.Size(96, 24)
Me.txtIncreaseTransitAccessibilityDistance.TabIndex = 108
'
'chkImproveWalkabilityDesignCheck
'
Me.chkImproveWalkabilityDesignCheck.AutoSize = true
Me.chkImproveWalkabilityDesignCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.chkImproveWalkabilityDesignCheck.Location = New System.Drawing.Point(20, 105)
Me.chkImproveWalkabilityDesignCheck.Margin = New System.Windows.Forms.Padding(4)
Me.chkImproveWalkabilityDesignCheck.Name = "chkImproveWalkabilityDesignCheck"
Me.chkImproveWalkabilityDesignCheck.Size = New System.Drawing.Size(220, 21)
Me.chkImproveWalkabilityDesignCheck.TabIndex = 101
Me.chkImproveWalkabilityDesignCheck.Text = "Improve Walkability Design"
Me.chkImproveWalkabilityDesignCheck.UseVisualStyleBackColor = true
'
'chkIncreaseTransitAccessibilityCheck
'
Me.chkIncreaseTransitAccessibilityCheck.AutoSize = true
Me.chkIncreaseTransitAccessibilityCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.chkIncreaseTransitAccessibilityCheck.Location = New System.Drawing.Point(20, 206)
Me.chkIncreaseTransitAccessibilityCheck.Margin = New System.Windows.Forms.Padding(4)
Me.chkIncreaseTransitAccessibilityCheck.Name = "chkIncreaseTransitAccessibilityCheck"
Me.chkIncreaseTransitAccessibilityCheck.Size = New System.Drawing.Size(231, 21)
Me.chkIncreaseTransitAccessibilityCheck.TabIndex = 107
Me.chkIncreaseTransitAccessibilityCheck.Text = "Increase Transit Accessibility"
Me.chkIncreaseTransitAccessibilityCheck.UseVisualStyleBackColor = true
'
'txtImproveWalkabilityDesignIntersections
'
Me.txtImproveWalkabilityDesignIntersections.Location = New System.Drawing.Point(337, 122)
Me.txtImproveWalkabilityDesignIntersections.Margin = New System.Windows.Forms.Padding(4)
Me.txtImproveWalkabilityDesignIntersections.Name = "txtImproveWalkabilityDesignIntersections"
Me.txtImproveWalkabilityDesignIntersections.Size = New System.Drawing.Size(96, 24)
Me.txtImproveWalkabilityDesignIntersections.TabIndex = 102
'
'Label76
'
Me.Label76.AutoSize = true
Me.Label76.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label76.ForeColor = System.Drawing.SystemColors.WindowText
Me.Label76.Location = New System.Drawing.Point(43, 128)
Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label76.Name = "Label76"
Me.Label76.Size = New System.Drawing.Size(194, 17)
Me.Label76.TabIndex = 103
Me.Label76.Text = "Intersections/Square Miles"
'
'Label77
'
Me.Label77.AutoSize = true
Me.Label77.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label77.ForeColor = System.Drawing.SystemColors.WindowText
Me.Label77.Location = New System.Drawing.Point(42, 179)
Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label77.Name = "Label77"
Me.Label77.Size = New System.Drawing.Size(257, 17)
Me.Label77.TabIndex = 106
Me.Label77.Text = "Distance to Dwntwn/Job Ctr (Miles)"
'
'chkImproveDestinationAccessibilityCheck
'
Me.chkImproveDestinationAccessibilityCheck.AutoSize = true
Me.chkImproveDestinationAccessibilityCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.chkImproveDestinationAccessibilityCheck.Location = New System.Drawing.Point(20, 155)
Me.chkImproveDestinationAccessibilityCheck.Margin = New System.Windows.Forms.Padding(4)
Me.chkImproveDestinationAccessibilityCheck.Name = "chkImproveDestinationAccessibilityCheck"
Me.chkImproveDestinationAccessibilityCheck.Size = New System.Drawing.Size(261, 21)
Me.chkImproveDestinationAccessibilityCheck.TabIndex = 104
Me.chkImproveDestinationAccessibilityCheck.Text = "Improve Destination Accessibility"
Me.chkImproveDestinationAccessibilityCheck.UseVisualStyleBackColor = true
'
'txtImproveDestinationAccessibilityDistance
'
Me.txtImproveDestinationAccessibilityDistance.Location = New System.Drawing.Point(337, 173)
Me.txtImproveDestinationAccessibilityDistance.Margin = New System.Windows.Forms.Padding(4)
Me.txtImproveDestinationAccessibilityDistance.Name = "txtImproveDestinationAccessibilityDistance"
Me.txtImproveDestinationAccessibilityDistance.Size = New System.Drawing.Size(96, 24)
Me.txtImproveDestinationAccessibilityDistance.TabIndex = 105
'
'txtLevelImplementationAdjustment
'
Me.txtLevelImplementationAdjustment.Location = New System.Drawing.Point(1030, 436)
Me.txtLevelImplementationAdjustment.Margin = New System.Windows.Forms.Padding(4)
Me.txtLevelImplementationAdjustment.Name = "txtLevelImplementationAdjustment"
Me.txtLevelImplementationAdjustment.Size = New System.Drawing.Size(96, 24)
Me.txtLevelImplementationAdjustment.TabIndex = 146
Me.txtLevelImplementationAdjustment.Visible = false
'
'GroupBox49
'
Me.GroupBox49.Controls.Add(Me.Label151)
Me.GroupBox49.Controls.Add(Me.Label150)
Me.GroupBox49.Controls.Add(Me.Label149)
Me.GroupBox49.Controls.Add(Me.txtUnbundleParkingCostCost)
Me.GroupBox49.Controls.Add(Me.Label87)
Me.GroupBox49.Controls.Add(Me.txtOnStreetMarketPricingPricePercentIncrease)
Me.GroupBox49.Controls.Add(Me.chkOnStreetMarketPricingCheck)
Me.GroupBox49.Controls.Add(Me.Label84)
Me.GroupBox49.Controls.Add(Me.Label85)
Me.GroupBox49.Controls.Add(Me.txtLimitParkingSupplySpacePercentReduction)
Me.GroupBox49.Controls.Add(Me.chkUnbundleParkingCostCheck)
Me.GroupBox49.Controls.Add(Me.chkLimitParkingSupplyCheck)
Me.GroupBox49.ForeColor = System.Drawing.SystemColors.ActiveCaption
Me.GroupBox49.Location = New System.Drawing.Point(652, 52)
Me.GroupBox49.Margin = New System.Windows.Forms.Padding(4)
Me.GroupBox49.Name = "GroupBox49"
Me.GroupBox49.Padding = New System.Windows.Forms.Padding(4)
Me.GroupBox49.Size = New System.Drawing.Size(405, 209)
Me.GroupBox49.TabIndex = 120
Me.GroupBox49.TabStop = false
Me.GroupBox49.Text = "Parking Policy/Pricing"
'
'Label151
'
Me.Label151.AutoSize = true
Me.Label151.Font = New System.Drawing.Font("Verdana", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label151.ForeColor = System.Drawing.Color.Red
Me.Label151.Location = New System.Drawing.Point(260, 146)
Me.Label151.Name = "Label151"
Me.Label151.Size = New System.Drawing.Size(77, 20)
Me.Label151.TabIndex = 245
Me.Label151.Text = "[PDT-3]"
'
'Label150
'
Me.Label150.AutoSize = true
Me.Label150.Font = New System.Drawing.Font("Verdana", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label150.ForeColor = System.Drawing.Color.Red
Me.Label150.Location = New System.Drawing.Point(260, 84)
Me.Label150.Name = "Label150"
Me.Label150.Size = New System.Drawing.Size(77, 20)
Me.Label150.TabIndex = 244
Me.Label150.Text = "[PDT-2]"
'
'Label149
'
Me.Label149.AutoSize = true
Me.Label149.Font = New System.Drawing.Font("Verdana", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label149.ForeColor = System.Drawing.Color.Red
Me.Label149.Location = New System.Drawing.Point(260, 22)
Me.Label149.Name = "Label149"
Me.Label149.Size = New System.Drawing.Size(77, 20)
Me.Label149.TabIndex = 243
Me.Label149.Text = "[PDT-1]"
'
'txtUnbundleParkingCostCost
'
Me.txtUnbundleParkingCostCost.Location = New System.Drawing.Point(264, 107)
Me.txtUnbundleParkingCostCost.Margin = New System.Windows.Forms.Padding(4)
Me.txtUnbundleParkingCostCost.Name = "txtUnbundleParkingCostCost"
Me.txtUnbundleParkingCostCost.Size = New System.Drawing.Size(96, 24)
Me.txtUnbundleParkingCostCost.TabIndex = 148
'
'Label87
'
Me.Label87.AutoSize = true
Me.Label87.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label87.ForeColor = System.Drawing.SystemColors.WindowText
Me.Label87.Location = New System.Drawing.Point(41, 172)
Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label87.Name = "Label87"
Me.Label87.Size = New System.Drawing.Size(141, 17)
Me.Label87.TabIndex = 126
Me.Label87.Text = "% Increase in Price"
'
'txtOnStreetMarketPricingPricePercentIncrease
'
Me.txtOnStreetMarketPricingPricePercentIncrease.Location = New System.Drawing.Point(264, 169)
Me.txtOnStreetMarketPricingPricePercentIncrease.Margin = New System.Windows.Forms.Padding(4)
Me.txtOnStreetMarketPricingPricePercentIncrease.Name = "txtOnStreetMarketPricingPricePercentIncrease"
Me.txtOnStreetMarketPricingPricePercentIncrease.Size = New System.Drawing.Size(96, 24)
Me.txtOnStreetMarketPricingPricePercentIncrease.TabIndex = 124
'
'chkOnStreetMarketPricingCheck
'
Me.chkOnStreetMarketPricingCheck.AutoSize = true
Me.chkOnStreetMarketPricingCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.chkOnStreetMarketPricingCheck.Location = New System.Drawing.Point(20, 148)
Me.chkOnStreetMarketPricingCheck.Margin = New System.Windows.Forms.Padding(4)
Me.chkOnStreetMarketPricingCheck.Name = "chkOnStreetMarketPricingCheck"
Me.chkOnStreetMarketPricingCheck.Size = New System.Drawing.Size(203, 21)
Me.chkOnStreetMarketPricingCheck.TabIndex = 123
Me.chkOnStreetMarketPricingCheck.Text = "On-Street Market Pricing"
Me.chkOnStreetMarketPricingCheck.UseVisualStyleBackColor = true
'
'Label84
'
Me.Label84.AutoSize = true
Me.Label84.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label84.ForeColor = System.Drawing.SystemColors.WindowText
Me.Label84.Location = New System.Drawing.Point(41, 111)
Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label84.Name = "Label84"
Me.Label84.Size = New System.Drawing.Size(183, 17)
Me.Label84.TabIndex = 122
Me.Label84.Text = "Monthly Parking Cost ($)"
'
'Label85
'
Me.Label85.AutoSize = true
Me.Label85.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label85.ForeColor = System.Drawing.SystemColors.WindowText
Me.Label85.Location = New System.Drawing.Point(41, 49)
Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label85.Name = "Label85"
Me.Label85.Size = New System.Drawing.Size(170, 17)
Me.Label85.TabIndex = 121
Me.Label85.Text = "% Reduction in Spaces"
'
'txtLimitParkingSupplySpacePercentReduction
'
Me.txtLimitParkingSupplySpacePercentReduction.Location = New System.Drawing.Point(264, 46)
Me.txtLimitParkingSupplySpacePercentReduction.Margin = New System.Windows.Forms.Padding(4)
Me.txtLimitParkingSupplySpacePercentReduction.Name = "txtLimitParkingSupplySpacePercentReduction"
Me.txtLimitParkingSupplySpacePercentReduction.Size = New System.Drawing.Size(96, 24)
Me.txtLimitParkingSupplySpacePercentReduction.TabIndex = 120
'
'chkUnbundleParkingCostCheck
'
Me.chkUnbundleParkingCostCheck.AutoSize = true
Me.chkUnbundleParkingCostCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.chkUnbundleParkingCostCheck.Location = New System.Drawing.Point(20, 86)
Me.chkUnbundleParkingCostCheck.Margin = New System.Windows.Forms.Padding(4)
Me.chkUnbundleParkingCostCheck.Name = "chkUnbundleParkingCostCheck"
Me.chkUnbundleParkingCostCheck.Size = New System.Drawing.Size(198, 21)
Me.chkUnbundleParkingCostCheck.TabIndex = 119
Me.chkUnbundleParkingCostCheck.Text = "Unbundle Parking Costs"
Me.chkUnbundleParkingCostCheck.UseVisualStyleBackColor = true
'
'chkLimitParkingSupplyCheck
'
Me.chkLimitParkingSupplyCheck.AutoSize = true
Me.chkLimitParkingSupplyCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.chkLimitParkingSupplyCheck.Location = New System.Drawing.Point(20, 25)
Me.chkLimitParkingSupplyCheck.Margin = New System.Windows.Forms.Padding(4)
Me.chkLimitParkingSupplyCheck.Name = "chkLimitParkingSupplyCheck"
Me.chkLimitParkingSupplyCheck.Size = New System.Drawing.Size(172, 21)
Me.chkLimitParkingSupplyCheck.TabIndex = 71
Me.chkLimitParkingSupplyCheck.Text = "Limit Parking Supply"
Me.chkLimitParkingSupplyCheck.UseVisualStyleBackColor = true
'
'GroupBox48
'
Me.GroupBox48.Controls.Add(Me.Label148)
Me.GroupBox48.Controls.Add(Me.Label147)
Me.GroupBox48.Controls.Add(Me.Label146)
Me.GroupBox48.Controls.Add(Me.txtImplementNEVNetworkNumber)
Me.GroupBox48.Controls.Add(Me.txtDefaultPedestrianNetworkPercentReduction)
Me.GroupBox48.Controls.Add(Me.txtDefaultProvideTrafficCalmingMeasuresPercentReduction)
Me.GroupBox48.Controls.Add(Me.cbxProvideTrafficCalmingMeasuresPercentIntersection)
Me.GroupBox48.Controls.Add(Me.cbxProvideTrafficCalmingMeasuresPercentStreet)
Me.GroupBox48.Controls.Add(Me.cbxImprovePedestrianNetworkSelection)
Me.GroupBox48.Controls.Add(Me.txtProvideTrafficCalmingMeasuresPercentReduction)
Me.GroupBox48.Controls.Add(Me.chkImplementNEVNetworkCheck)
Me.GroupBox48.Controls.Add(Me.Label83)
Me.GroupBox48.Controls.Add(Me.txtPedestrianNetworkPercentReduction)
Me.GroupBox48.Controls.Add(Me.Label82)
Me.GroupBox48.Controls.Add(Me.chkProvideTrafficCalmingMeasuresCheck)
Me.GroupBox48.Controls.Add(Me.chkImprovePedestrianNetworkCheck)
Me.GroupBox48.ForeColor = System.Drawing.SystemColors.ActiveCaption
Me.GroupBox48.Location = New System.Drawing.Point(27, 370)
Me.GroupBox48.Margin = New System.Windows.Forms.Padding(4)
Me.GroupBox48.Name = "GroupBox48"
Me.GroupBox48.Padding = New System.Windows.Forms.Padding(4)
Me.GroupBox48.Size = New System.Drawing.Size(605, 186)
Me.GroupBox48.TabIndex = 113
Me.GroupBox48.TabStop = false
Me.GroupBox48.Text = "Neighborhood Enhancements"
'
'Label148
'
Me.Label148.AutoSize = true
Me.Label148.Font = New System.Drawing.Font("Verdana", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label148.ForeColor = System.Drawing.Color.Red
Me.Label148.Location = New System.Drawing.Point(284, 53)
Me.Label148.Name = "Label148"
Me.Label148.Size = New System.Drawing.Size(79, 20)
Me.Label148.TabIndex = 242
Me.Label148.Text = "[SDT-2]"
'
'Label147
'
Me.Label147.AutoSize = true
Me.Label147.Font = New System.Drawing.Font("Verdana", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label147.ForeColor = System.Drawing.Color.Red
Me.Label147.Location = New System.Drawing.Point(220, 143)
Me.Label147.Name = "Label147"
Me.Label147.Size = New System.Drawing.Size(79, 20)
Me.Label147.TabIndex = 241
Me.Label147.Text = "[SDT-3]"
'
'Label146
'
Me.Label146.AutoSize = true
Me.Label146.Font = New System.Drawing.Font("Verdana", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label146.ForeColor = System.Drawing.Color.Red
Me.Label146.Location = New System.Drawing.Point(243, 23)
Me.Label146.Name = "Label146"
Me.Label146.Size = New System.Drawing.Size(79, 20)
Me.Label146.TabIndex = 240
Me.Label146.Text = "[SDT-1]"
'
'txtImplementNEVNetworkNumber
'
Me.txtImplementNEVNetworkNumber.Location = New System.Drawing.Point(320, 141)
Me.txtImplementNEVNetworkNumber.Margin = New System.Windows.Forms.Padding(4)
Me.txtImplementNEVNetworkNumber.Name = "txtImplementNEVNetworkNumber"
Me.txtImplementNEVNetworkNumber.Size = New System.Drawing.Size(96, 24)
Me.txtImplementNEVNetworkNumber.TabIndex = 146
'
'txtDefaultPedestrianNetworkPercentReduction
'
Me.txtDefaultPedestrianNetworkPercentReduction.Location = New System.Drawing.Point(471, 51)
Me.txtDefaultPedestrianNetworkPercentReduction.Margin = New System.Windows.Forms.Padding(4)
Me.txtDefaultPedestrianNetworkPercentReduction.Name = "txtDefaultPedestrianNetworkPercentReduction"
Me.txtDefaultPedestrianNetworkPercentReduction.Size = New System.Drawing.Size(96, 24)
Me.txtDefaultPedestrianNetworkPercentReduction.TabIndex = 144
Me.txtDefaultPedestrianNetworkPercentReduction.Visible = false
'
'txtDefaultProvideTrafficCalmingMeasuresPercentReduction
'
Me.txtDefaultProvideTrafficCalmingMeasuresPercentReduction.Location = New System.Drawing.Point(429, 138)
Me.txtDefaultProvideTrafficCalmingMeasuresPercentReduction.Margin = New System.Windows.Forms.Padding(4)
Me.txtDefaultProvideTrafficCalmingMeasuresPercentReduction.Name = "txtDefaultProvideTrafficCalmingMeasuresPercentReduction"
Me.txtDefaultProvideTrafficCalmingMeasuresPercentReduction.Size = New System.Drawing.Size(96, 24)
Me.txtDefaultProvideTrafficCalmingMeasuresPercentReduction.TabIndex = 145
Me.txtDefaultProvideTrafficCalmingMeasuresPercentReduction.Visible = false
'
'cbxProvideTrafficCalmingMeasuresPercentIntersection
'
Me.cbxProvideTrafficCalmingMeasuresPercentIntersection.FormattingEnabled = true
Me.cbxProvideTrafficCalmingMeasuresPercentIntersection.Location = New System.Drawing.Point(320, 111)
Me.cbxProvideTrafficCalmingMeasuresPercentIntersection.Margin = New System.Windows.Forms.Padding(4)
Me.cbxProvideTrafficCalmingMeasuresPercentIntersection.Name = "cbxProvideTrafficCalmingMeasuresPercentIntersection"
Me.cbxProvideTrafficCalmingMeasuresPercentIntersection.Size = New System.Drawing.Size(96, 25)
Me.cbxProvideTrafficCalmingMeasuresPercentIntersection.TabIndex = 141
'
'cbxProvideTrafficCalmingMeasuresPercentStreet
'
Me.cbxProvideTrafficCalmingMeasuresPercentStreet.FormattingEnabled = true
Me.cbxProvideTrafficCalmingMeasuresPercentStreet.Location = New System.Drawing.Point(320, 82)
Me.cbxProvideTrafficCalmingMeasuresPercentStreet.Margin = New System.Windows.Forms.Padding(4)
Me.cbxProvideTrafficCalmingMeasuresPercentStreet.Name = "cbxProvideTrafficCalmingMeasuresPercentStreet"
Me.cbxProvideTrafficCalmingMeasuresPercentStreet.Size = New System.Drawing.Size(96, 25)
Me.cbxProvideTrafficCalmingMeasuresPercentStreet.TabIndex = 140
'
'cbxImprovePedestrianNetworkSelection
'
Me.cbxImprovePedestrianNetworkSelection.FormattingEnabled = true
Me.cbxImprovePedestrianNetworkSelection.Location = New System.Drawing.Point(326, 20)
Me.cbxImprovePedestrianNetworkSelection.Margin = New System.Windows.Forms.Padding(4)
Me.cbxImprovePedestrianNetworkSelection.Name = "cbxImprovePedestrianNetworkSelection"
Me.cbxImprovePedestrianNetworkSelection.Size = New System.Drawing.Size(263, 25)
Me.cbxImprovePedestrianNetworkSelection.TabIndex = 138
'
'txtProvideTrafficCalmingMeasuresPercentReduction
'
Me.txtProvideTrafficCalmingMeasuresPercentReduction.Location = New System.Drawing.Point(358, 141)
Me.txtProvideTrafficCalmingMeasuresPercentReduction.Margin = New System.Windows.Forms.Padding(4)
Me.txtProvideTrafficCalmingMeasuresPercentReduction.Name = "txtProvideTrafficCalmingMeasuresPercentReduction"
Me.txtProvideTrafficCalmingMeasuresPercentReduction.Size = New System.Drawing.Size(96, 24)
Me.txtProvideTrafficCalmingMeasuresPercentReduction.TabIndex = 123
Me.txtProvideTrafficCalmingMeasuresPercentReduction.Visible = false
'
'chkImplementNEVNetworkCheck
'
Me.chkImplementNEVNetworkCheck.AutoSize = true
Me.chkImplementNEVNetworkCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.chkImplementNEVNetworkCheck.Location = New System.Drawing.Point(20, 145)
Me.chkImplementNEVNetworkCheck.Margin = New System.Windows.Forms.Padding(4)
Me.chkImplementNEVNetworkCheck.Name = "chkImplementNEVNetworkCheck"
Me.chkImplementNEVNetworkCheck.Size = New System.Drawing.Size(201, 21)
Me.chkImplementNEVNetworkCheck.TabIndex = 119
Me.chkImplementNEVNetworkCheck.Text = "Implement NEV Network"
Me.chkImplementNEVNetworkCheck.UseVisualStyleBackColor = true
'
'Label83
'
Me.Label83.AutoSize = true
Me.Label83.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label83.ForeColor = System.Drawing.SystemColors.WindowText
Me.Label83.Location = New System.Drawing.Point(41, 114)
Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label83.Name = "Label83"
Me.Label83.Size = New System.Drawing.Size(253, 17)
Me.Label83.TabIndex = 117
Me.Label83.Text = "% Intersections with Improvement"
'
'txtPedestrianNetworkPercentReduction
'
Me.txtPedestrianNetworkPercentReduction.Location = New System.Drawing.Point(367, 51)
Me.txtPedestrianNetworkPercentReduction.Margin = New System.Windows.Forms.Padding(4)
Me.txtPedestrianNetworkPercentReduction.Name = "txtPedestrianNetworkPercentReduction"
Me.txtPedestrianNetworkPercentReduction.Size = New System.Drawing.Size(96, 24)
Me.txtPedestrianNetworkPercentReduction.TabIndex = 121
Me.txtPedestrianNetworkPercentReduction.Visible = false
'
'Label82
'
Me.Label82.AutoSize = true
Me.Label82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label82.ForeColor = System.Drawing.SystemColors.WindowText
Me.Label82.Location = New System.Drawing.Point(41, 86)
Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label82.Name = "Label82"
Me.Label82.Size = New System.Drawing.Size(213, 17)
Me.Label82.TabIndex = 114
Me.Label82.Text = "% Streets with Improvement"
'
'chkProvideTrafficCalmingMeasuresCheck
'
Me.chkProvideTrafficCalmingMeasuresCheck.AutoSize = true
Me.chkProvideTrafficCalmingMeasuresCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.chkProvideTrafficCalmingMeasuresCheck.Location = New System.Drawing.Point(20, 55)
Me.chkProvideTrafficCalmingMeasuresCheck.Margin = New System.Windows.Forms.Padding(4)
Me.chkProvideTrafficCalmingMeasuresCheck.Name = "chkProvideTrafficCalmingMeasuresCheck"
Me.chkProvideTrafficCalmingMeasuresCheck.Size = New System.Drawing.Size(260, 21)
Me.chkProvideTrafficCalmingMeasuresCheck.TabIndex = 115
Me.chkProvideTrafficCalmingMeasuresCheck.Text = "Provide Traffic Calming Measures"
Me.chkProvideTrafficCalmingMeasuresCheck.UseVisualStyleBackColor = true
'
'chkImprovePedestrianNetworkCheck
'
Me.chkImprovePedestrianNetworkCheck.AutoSize = true
Me.chkImprovePedestrianNetworkCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.chkImprovePedestrianNetworkCheck.Location = New System.Drawing.Point(20, 25)
Me.chkImprovePedestrianNetworkCheck.Margin = New System.Windows.Forms.Padding(4)
Me.chkImprovePedestrianNetworkCheck.Name = "chkImprovePedestrianNetworkCheck"
Me.chkImprovePedestrianNetworkCheck.Size = New System.Drawing.Size(229, 21)
Me.chkImprovePedestrianNetworkCheck.TabIndex = 71
Me.chkImprovePedestrianNetworkCheck.Text = "Improve Pedestrian Network"
Me.chkImprovePedestrianNetworkCheck.UseVisualStyleBackColor = true
'
'Button151
'
Me.Button151.BackColor = System.Drawing.Color.Orange
Me.Button151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Button151.Location = New System.Drawing.Point(1050, 530)
Me.Button151.Margin = New System.Windows.Forms.Padding(4)
Me.Button151.Name = "Button151"
Me.Button151.Size = New System.Drawing.Size(133, 33)
Me.Button151.TabIndex = 73
Me.Button151.Text = "Next >>"
Me.Button151.UseVisualStyleBackColor = false
'
'Button152
'
Me.Button152.BackColor = System.Drawing.Color.Orange
Me.Button152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Button152.Location = New System.Drawing.Point(900, 530)
Me.Button152.Margin = New System.Windows.Forms.Padding(4)
Me.Button152.Name = "Button152"
Me.Button152.Size = New System.Drawing.Size(133, 33)
Me.Button152.TabIndex = 72
Me.Button152.Text = "<< Previous"
Me.Button152.UseVisualStyleBackColor = false
'
'GroupBox37
'
Me.GroupBox37.Controls.Add(Me.txtLandUseMitigationRemarks)
Me.GroupBox37.ForeColor = System.Drawing.SystemColors.WindowText
Me.GroupBox37.Location = New System.Drawing.Point(10, 560)
Me.GroupBox37.Margin = New System.Windows.Forms.Padding(4)
Me.GroupBox37.Name = "GroupBox37"
Me.GroupBox37.Padding = New System.Windows.Forms.Padding(4)
Me.GroupBox37.Size = New System.Drawing.Size(1170, 85)
Me.GroupBox37.TabIndex = 58
Me.GroupBox37.TabStop = false
Me.GroupBox37.Text = "Remarks"
'
'txtLandUseMitigationRemarks
'
Me.txtLandUseMitigationRemarks.Location = New System.Drawing.Point(15, 15)
Me.txtLandUseMitigationRemarks.Margin = New System.Windows.Forms.Padding(4)
Me.txtLandUseMitigationRemarks.Name = "txtLandUseMitigationRemarks"
Me.txtLandUseMitigationRemarks.Size = New System.Drawing.Size(1135, 60)
Me.txtLandUseMitigationRemarks.TabIndex = 32
Me.txtLandUseMitigationRemarks.Text = ""
'
'Label90
'
Me.Label90.AutoSize = true
Me.Label90.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label90.Location = New System.Drawing.Point(27, 25)
Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label90.Name = "Label90"
Me.Label90.Size = New System.Drawing.Size(113, 17)
Me.Label90.TabIndex = 132
Me.Label90.Text = "Project Setting"
'
'SubModuleCommuteMitigation
'
Me.SubModuleCommuteMitigation.BackColor = System.Drawing.Color.PaleGoldenrod
Me.SubModuleCommuteMitigation.Controls.Add(Me.Button89)
Me.SubModuleCommuteMitigation.Controls.Add(Me.Label106)
Me.SubModuleCommuteMitigation.Controls.Add(Me.Label134)
Me.SubModuleCommuteMitigation.Controls.Add(Me.GroupBox70)
Me.SubModuleCommuteMitigation.Controls.Add(Me.GroupBox53)
Me.SubModuleCommuteMitigation.Controls.Add(Me.Button160)
Me.SubModuleCommuteMitigation.Controls.Add(Me.Button163)
Me.SubModuleCommuteMitigation.Controls.Add(Me.GroupBox38)
Me.SubModuleCommuteMitigation.Location = New System.Drawing.Point(4, 25)
Me.SubModuleCommuteMitigation.Margin = New System.Windows.Forms.Padding(4)
Me.SubModuleCommuteMitigation.Name = "SubModuleCommuteMitigation"
Me.SubModuleCommuteMitigation.Padding = New System.Windows.Forms.Padding(4)
Me.SubModuleCommuteMitigation.Size = New System.Drawing.Size(1232, 771)
Me.SubModuleCommuteMitigation.TabIndex = 4
Me.SubModuleCommuteMitigation.Text = "Commute"
'
'Button89
'
Me.Button89.BackColor = System.Drawing.Color.LightSteelBlue
Me.Button89.FlatStyle = System.Windows.Forms.FlatStyle.Popup
Me.Button89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Button89.Location = New System.Drawing.Point(748, 530)
Me.Button89.Margin = New System.Windows.Forms.Padding(4)
Me.Button89.Name = "Button89"
Me.Button89.Size = New System.Drawing.Size(125, 32)
Me.Button89.TabIndex = 235
Me.Button89.Text = "Import csv"
Me.Button89.UseVisualStyleBackColor = false
'
'Label106
'
Me.Label106.BackColor = System.Drawing.Color.PaleGoldenrod
Me.Label106.FlatStyle = System.Windows.Forms.FlatStyle.System
Me.Label106.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label106.ForeColor = System.Drawing.Color.Firebrick
Me.Label106.Location = New System.Drawing.Point(524, 457)
Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label106.MaximumSize = New System.Drawing.Size(520, 35)
Me.Label106.Name = "Label106"
Me.Label106.Size = New System.Drawing.Size(450, 15)
Me.Label106.TabIndex = 224
Me.Label106.Text = """Remarks"" box should contain percent reduction justification."
'
'Label134
'
Me.Label134.FlatStyle = System.Windows.Forms.FlatStyle.System
Me.Label134.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label134.ForeColor = System.Drawing.Color.Firebrick
Me.Label134.Location = New System.Drawing.Point(518, 441)
Me.Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label134.MaximumSize = New System.Drawing.Size(520, 35)
Me.Label134.Name = "Label134"
Me.Label134.Size = New System.Drawing.Size(450, 15)
Me.Label134.TabIndex = 223
Me.Label134.Text = "*The mitigation should be applicable to land use project evaluated."
'
'GroupBox70
'
Me.GroupBox70.Controls.Add(Me.Label159)
Me.GroupBox70.Controls.Add(Me.chkImplementSchoolBusProgramCheck)
Me.GroupBox70.Controls.Add(Me.Label117)
Me.GroupBox70.Controls.Add(Me.txtImplementSchoolBusProgramPercentFamilyUsing)
Me.GroupBox70.ForeColor = System.Drawing.SystemColors.ActiveCaption
Me.GroupBox70.Location = New System.Drawing.Point(15, 420)
Me.GroupBox70.Margin = New System.Windows.Forms.Padding(4)
Me.GroupBox70.Name = "GroupBox70"
Me.GroupBox70.Padding = New System.Windows.Forms.Padding(4)
Me.GroupBox70.Size = New System.Drawing.Size(401, 110)
Me.GroupBox70.TabIndex = 218
Me.GroupBox70.TabStop = false
Me.GroupBox70.Text = "School Trip"
'
'Label159
'
Me.Label159.AutoSize = true
Me.Label159.Font = New System.Drawing.Font("Verdana", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label159.ForeColor = System.Drawing.Color.Red
Me.Label159.Location = New System.Drawing.Point(307, 35)
Me.Label159.Name = "Label159"
Me.Label159.Size = New System.Drawing.Size(87, 20)
Me.Label159.TabIndex = 252
Me.Label159.Text = "[TRT-13]"
'
'chkImplementSchoolBusProgramCheck
'
Me.chkImplementSchoolBusProgramCheck.AutoSize = true
Me.chkImplementSchoolBusProgramCheck.ForeColor = System.Drawing.SystemColors.WindowText
Me.chkImplementSchoolBusProgramCheck.Location = New System.Drawing.Point(27, 37)
Me.chkImplementSchoolBusProgramCheck.Margin = New System.Windows.Forms.Padding(4)
Me.chkImplementSchoolBusProgramCheck.Name = "chkImplementSchoolBusProgramCheck"
Me.chkImplementSchoolBusProgramCheck.Size = New System.Drawing.Size(252, 21)
Me.chkImplementSchoolBusProgramCheck.TabIndex = 178
Me.chkImplementSchoolBusProgramCheck.Text = "Implement School Bus Program"
Me.chkImplementSchoolBusProgramCheck.UseVisualStyleBackColor = true
'
'Label117
'
Me.Label117.AutoSize = true
Me.Label117.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
Me.Label117.ForeColor = System.Drawing.SystemColors.WindowText
Me.Label117.Location = New System.Drawing.Point(48, 71)
Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label117.Name = "Label117"
Me.Label117.Size = New System.Drawing.Size(111, 17)
Me.Label117.TabIndex = 180
Me.Label117.Text = "% family using"
'
'txtImplementSchoolBusProgramPercentFamilyUsing
'
Me.txtImplementSchoolBusProgramPercentFamilyUsing.Location = New System.Drawing.Point(245, 68)
Me.txtImplementSchoolBusProgramPercentFamilyUsing.Margin = New System.Windows.Forms.Padding(4)
Me.txtImplementSchoolBusProgramPercentFamilyUsing.Name = "txtImplementSchoolBusProgramPercentFamilyUsing"
Me.txtImplementSchoolBusProgramPercentFamilyUsing.Size = New System.Drawing.Size(96, 24)
Me.txtImplementSchoolBusProgramPercentFamilyUsing.TabIndex = 179
'
'GroupBox53
'
Me.GroupBox53.Controls.Add(Me.Label163)
Me.GroupBox53.Controls.Add(Me.Label162)
Me.GroupBox53.Controls.Add(Me.Label161)
Me.GroupBox53.Controls.Add(Me.Label160)
Me.GroupBox53.Controls.Add(Me.Label158)
Me.GroupBox53.Controls.Add(Me.Label157)
Me.GroupBox53.Controls.Add(Me.Label156)
Me.GroupBox53.Controls.Add(Me.Label155)
Me.GroupBox53.Controls.Add(Me.Label55)
Me.GroupBox53.Controls.Add(Me.chkImplementTripReductionProgramCheck)
Me.GroupBox53.Controls.Add(Me.txtDefaultProvideRideSharingProgramPercentReduction)
Me.GroupBox53.Controls.Add(Me.txtImplementTripReductionProgramPercentEmployee)
Me.GroupBox53.Controls.Add(Me.txtDefaultEmployeeVanpoolPercentModeShare)
Me.GroupBox53.Controls.Add(Me.txtDefaultCommuteProjectSetting)
Me.GroupBox53.Controls.Add(Me.txtProvideRideSharingProgramPercentReduction)
Me.GroupBox53.Controls.Add(Me.txtCommuteProjectSetting)
Me.GroupBox53.Controls.Add(Me.txtDefaultEncourageTelecommutingPercentEmployee1_5daysPR)
End Sub
End Class
