Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label43.Location = New System.Drawing.Point(27, 74)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(121, 17)
        Me.Label43.TabIndex = 4
        Me.Label43.Text = "Project Location"
        Me.cbxClimateZone.FormattingEnabled = True
        Me.cbxClimateZone.Items.AddRange(New Object() {"item1", "itme12"})
        Me.cbxClimateZone.Location = New System.Drawing.Point(260, 181)
        Me.cbxClimateZone.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxClimateZone.Name = "cbxClimateZone"
        Me.cbxClimateZone.Size = New System.Drawing.Size(161, 25)
        Me.cbxClimateZone.TabIndex = 10
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(27, 148)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(220, 17)
        Me.Label44.TabIndex = 27
        Me.Label44.Text = "Precipitation Frequency (days)"
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(27, 185)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(100, 17)
        Me.Label45.TabIndex = 7
        Me.Label45.Text = "Climate Zone"
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(27, 37)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(101, 17)
        Me.Label46.TabIndex = 5
        Me.Label46.Text = "Project Name"
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(27, 111)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(130, 17)
        Me.Label54.TabIndex = 26
        Me.Label54.Text = "Windspeed (m/s)"
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(27, 222)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(129, 17)
        Me.Label79.TabIndex = 8
        Me.Label79.Text = "Land Use Setting"
        Me.Label102.AutoSize = True
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Location = New System.Drawing.Point(27, 258)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(124, 17)
        Me.Label102.TabIndex = 9
        Me.Label102.Text = "Operational Year"
        Me.cbxUrbanizationLevel.FormattingEnabled = True
        Me.cbxUrbanizationLevel.Location = New System.Drawing.Point(260, 218)
        Me.cbxUrbanizationLevel.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxUrbanizationLevel.Name = "cbxUrbanizationLevel"
        Me.cbxUrbanizationLevel.Size = New System.Drawing.Size(161, 25)
        Me.cbxUrbanizationLevel.TabIndex = 11
        Me.cbxEMFAC_ID.FormattingEnabled = True
        Me.cbxEMFAC_ID.Location = New System.Drawing.Point(452, 70)
        Me.cbxEMFAC_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxEMFAC_ID.Name = "cbxEMFAC_ID"
        Me.cbxEMFAC_ID.Size = New System.Drawing.Size(169, 25)
        Me.cbxEMFAC_ID.TabIndex = 38
        Me.cbxOperationalYear.FormattingEnabled = True
        Me.cbxOperationalYear.Location = New System.Drawing.Point(260, 255)
        Me.cbxOperationalYear.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxOperationalYear.Name = "cbxOperationalYear"
        Me.cbxOperationalYear.Size = New System.Drawing.Size(161, 25)
        Me.cbxOperationalYear.TabIndex = 13
        Me.cbxLocationScope.FormattingEnabled = True
        Me.cbxLocationScope.Location = New System.Drawing.Point(260, 70)
        Me.cbxLocationScope.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxLocationScope.Name = "cbxLocationScope"
        Me.cbxLocationScope.Size = New System.Drawing.Size(161, 25)
        Me.cbxLocationScope.TabIndex = 37
        Me.Button158.BackColor = System.Drawing.Color.Orange
        Me.Button158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button158.Location = New System.Drawing.Point(1063, 640)
        Me.Button158.Margin = New System.Windows.Forms.Padding(4)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(133, 33)
        Me.Button158.TabIndex = 36
        Me.Button158.Text = "Next >>"
        Me.Button158.UseVisualStyleBackColor = False
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label103.Location = New System.Drawing.Point(72, 16)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(267, 25)
        Me.Label103.TabIndex = 32
        Me.Label103.Text = "Project Characteristics"
        Me.GroupBox56.Controls.Add(Me.txtProjectCharacteristicsRemarks)
        Me.GroupBox56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox56.Location = New System.Drawing.Point(45, 670)
        Me.GroupBox56.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox56.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox56.TabIndex = 31
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "Remarks"
        Me.txtProjectCharacteristicsRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtProjectCharacteristicsRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtProjectCharacteristicsRemarks.Name = "txtProjectCharacteristicsRemarks"
        Me.txtProjectCharacteristicsRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtProjectCharacteristicsRemarks.TabIndex = 32
        Me.txtProjectCharacteristicsRemarks.Text = ""
        Me.GroupBox57.Controls.Add(Me.Label105)
        Me.GroupBox57.Controls.Add(Me.Label108)
        Me.GroupBox57.Controls.Add(Me.txtDefaultN2OIntensityFactor)
        Me.GroupBox57.Controls.Add(Me.txtN2OIntensityFactor)
        Me.GroupBox57.Controls.Add(Me.txtCH4IntensityFactor)
        Me.GroupBox57.Controls.Add(Me.txtDefaultCH4IntensityFactor)
        Me.GroupBox57.Controls.Add(Me.txtCO2IntensityFactor)
        Me.GroupBox57.Controls.Add(Me.txtDefaultCO2IntensityFactor)
        Me.GroupBox57.Controls.Add(Me.cbxUtilityCompany)
        Me.GroupBox57.Controls.Add(Me.Label109)
        Me.GroupBox57.Controls.Add(Me.Label118)
        Me.GroupBox57.Controls.Add(Me.Label119)
        Me.GroupBox57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox57.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox57.Location = New System.Drawing.Point(45, 407)
        Me.GroupBox57.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox57.Size = New System.Drawing.Size(660, 224)
        Me.GroupBox57.TabIndex = 30
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "Utility Information"
        Me.Label105.AutoSize = True
        Me.Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label105.Location = New System.Drawing.Point(29, 185)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(224, 17)
        Me.Label105.TabIndex = 32
        Me.Label105.Text = "N2O Intensity Factor (lb/MWh)"
        Me.Label108.AutoSize = True
        Me.Label108.ForeColor = System.Drawing.Color.Firebrick
        Me.Label108.Location = New System.Drawing.Point(27, 37)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(518, 17)
        Me.Label108.TabIndex = 35
        Me.Label108.Text = "*If ""User Defined"" is selected, user must specify data source in Remarks"
        Me.txtDefaultN2OIntensityFactor.Location = New System.Drawing.Point(450, 181)
        Me.txtDefaultN2OIntensityFactor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultN2OIntensityFactor.Name = "txtDefaultN2OIntensityFactor"
        Me.txtDefaultN2OIntensityFactor.Size = New System.Drawing.Size(184, 24)
        Me.txtDefaultN2OIntensityFactor.TabIndex = 50
        Me.txtDefaultN2OIntensityFactor.Visible = False
        Me.txtN2OIntensityFactor.Location = New System.Drawing.Point(260, 181)
        Me.txtN2OIntensityFactor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtN2OIntensityFactor.Name = "txtN2OIntensityFactor"
        Me.txtN2OIntensityFactor.Size = New System.Drawing.Size(161, 24)
        Me.txtN2OIntensityFactor.TabIndex = 34
        Me.txtCH4IntensityFactor.Location = New System.Drawing.Point(260, 144)
        Me.txtCH4IntensityFactor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCH4IntensityFactor.Name = "txtCH4IntensityFactor"
        Me.txtCH4IntensityFactor.Size = New System.Drawing.Size(161, 24)
        Me.txtCH4IntensityFactor.TabIndex = 33
        Me.txtDefaultCH4IntensityFactor.Location = New System.Drawing.Point(450, 144)
        Me.txtDefaultCH4IntensityFactor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultCH4IntensityFactor.Name = "txtDefaultCH4IntensityFactor"
        Me.txtDefaultCH4IntensityFactor.Size = New System.Drawing.Size(184, 24)
        Me.txtDefaultCH4IntensityFactor.TabIndex = 49
        Me.txtDefaultCH4IntensityFactor.Visible = False
        Me.txtCO2IntensityFactor.Location = New System.Drawing.Point(260, 107)
        Me.txtCO2IntensityFactor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCO2IntensityFactor.Name = "txtCO2IntensityFactor"
        Me.txtCO2IntensityFactor.Size = New System.Drawing.Size(161, 24)
        Me.txtCO2IntensityFactor.TabIndex = 31
        Me.txtDefaultCO2IntensityFactor.Location = New System.Drawing.Point(450, 107)
        Me.txtDefaultCO2IntensityFactor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultCO2IntensityFactor.Name = "txtDefaultCO2IntensityFactor"
        Me.txtDefaultCO2IntensityFactor.Size = New System.Drawing.Size(184, 24)
        Me.txtDefaultCO2IntensityFactor.TabIndex = 46
        Me.txtDefaultCO2IntensityFactor.Visible = False
        Me.cbxUtilityCompany.FormattingEnabled = True
        Me.cbxUtilityCompany.Location = New System.Drawing.Point(260, 70)
        Me.cbxUtilityCompany.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxUtilityCompany.Name = "cbxUtilityCompany"
        Me.cbxUtilityCompany.Size = New System.Drawing.Size(353, 25)
        Me.cbxUtilityCompany.TabIndex = 31
        Me.Label109.AutoSize = True
        Me.Label109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label109.Location = New System.Drawing.Point(27, 148)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(223, 17)
        Me.Label109.TabIndex = 31
        Me.Label109.Text = "CH4 Intensity Factor (lb/MWh)"
        Me.Label118.AutoSize = True
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(27, 74)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(165, 17)
        Me.Label118.TabIndex = 31
        Me.Label118.Text = "Select Utility Company"
        Me.Label119.AutoSize = True
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(27, 111)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(224, 17)
        Me.Label119.TabIndex = 28
        Me.Label119.Text = "CO2 Intensity Factor (lb/MWh)"
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(3, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(95, 107)
        Me.PictureBox2.TabIndex = 56
        Me.PictureBox2.TabStop = False
        Me.ModuleLandUse.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleLandUse.Controls.Add(Me.Button168)
        Me.ModuleLandUse.Controls.Add(Me.Button167)
        Me.ModuleLandUse.Controls.Add(Me.txtDefaultWorkerTripFactor)
        Me.ModuleLandUse.Controls.Add(Me.txtWorkerTripFactor)
        Me.ModuleLandUse.Controls.Add(Me.Label4)
        Me.ModuleLandUse.Controls.Add(Me.Label15)
        Me.ModuleLandUse.Controls.Add(Me.txtDefaultTotalPopulation)
        Me.ModuleLandUse.Controls.Add(Me.txtDefaultTotalLotAcreage)
        Me.ModuleLandUse.Controls.Add(Me.txtDefaultTotalEmployment)
        Me.ModuleLandUse.Controls.Add(Me.txtTotalLotAcreage)
        Me.ModuleLandUse.Controls.Add(Me.txtTotalEmployment)
        Me.ModuleLandUse.Controls.Add(Me.txtTotalPopulation)
        Me.ModuleLandUse.Controls.Add(Me.Label5)
        Me.ModuleLandUse.Controls.Add(Me.Label6)
        Me.ModuleLandUse.Controls.Add(Me.GroupBox2)
        Me.ModuleLandUse.Controls.Add(Me.Button166)
        Me.ModuleLandUse.Controls.Add(Me.Button169)
        Me.ModuleLandUse.Controls.Add(Me.DataGridLandUse)
        Me.ModuleLandUse.Controls.Add(Me.Button170)
        Me.ModuleLandUse.Controls.Add(Me.PictureBox3)
        Me.ModuleLandUse.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModuleLandUse.Location = New System.Drawing.Point(4, 24)
        Me.ModuleLandUse.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleLandUse.Name = "ModuleLandUse"
        Me.ModuleLandUse.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleLandUse.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleLandUse.TabIndex = 15
        Me.ModuleLandUse.Text = "LandUse"
        Me.Button168.BackColor = System.Drawing.Color.Orange
        Me.Button168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button168.Location = New System.Drawing.Point(920, 640)
        Me.Button168.Margin = New System.Windows.Forms.Padding(4)
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(133, 33)
        Me.Button168.TabIndex = 33
        Me.Button168.Text = "<< Previous"
        Me.Button168.UseVisualStyleBackColor = False
        Me.Button167.BackColor = System.Drawing.Color.Orange
        Me.Button167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button167.Location = New System.Drawing.Point(1070, 640)
        Me.Button167.Margin = New System.Windows.Forms.Padding(4)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(133, 33)
        Me.Button167.TabIndex = 34
        Me.Button167.Text = "Next >>"
        Me.Button167.UseVisualStyleBackColor = False
        Me.txtDefaultWorkerTripFactor.Location = New System.Drawing.Point(888, 600)
        Me.txtDefaultWorkerTripFactor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultWorkerTripFactor.Name = "txtDefaultWorkerTripFactor"
        Me.txtDefaultWorkerTripFactor.Size = New System.Drawing.Size(124, 24)
        Me.txtDefaultWorkerTripFactor.TabIndex = 50
        Me.txtDefaultWorkerTripFactor.Visible = False
        Me.txtWorkerTripFactor.Location = New System.Drawing.Point(755, 600)
        Me.txtWorkerTripFactor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWorkerTripFactor.Name = "txtWorkerTripFactor"
        Me.txtWorkerTripFactor.Size = New System.Drawing.Size(124, 24)
        Me.txtWorkerTripFactor.TabIndex = 49
        Me.txtWorkerTripFactor.Visible = False
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(630, 571)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 17)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Employment"
        Me.Label4.Visible = False
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(46, 603)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(92, 17)
        Me.Label15.TabIndex = 47
        Me.Label15.Text = "Lot Acreage"
        Me.txtDefaultTotalPopulation.Location = New System.Drawing.Point(378, 567)
        Me.txtDefaultTotalPopulation.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultTotalPopulation.Name = "txtDefaultTotalPopulation"
        Me.txtDefaultTotalPopulation.Size = New System.Drawing.Size(124, 24)
        Me.txtDefaultTotalPopulation.TabIndex = 46
        Me.txtDefaultTotalPopulation.Visible = False
        Me.txtDefaultTotalLotAcreage.Location = New System.Drawing.Point(378, 599)
        Me.txtDefaultTotalLotAcreage.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultTotalLotAcreage.Name = "txtDefaultTotalLotAcreage"
        Me.txtDefaultTotalLotAcreage.Size = New System.Drawing.Size(124, 24)
        Me.txtDefaultTotalLotAcreage.TabIndex = 45
        Me.txtDefaultTotalLotAcreage.Visible = False
        Me.txtDefaultTotalEmployment.Location = New System.Drawing.Point(888, 567)
        Me.txtDefaultTotalEmployment.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultTotalEmployment.Name = "txtDefaultTotalEmployment"
        Me.txtDefaultTotalEmployment.Size = New System.Drawing.Size(124, 24)
        Me.txtDefaultTotalEmployment.TabIndex = 44
        Me.txtDefaultTotalEmployment.Visible = False
        Me.txtTotalLotAcreage.Location = New System.Drawing.Point(244, 599)
        Me.txtTotalLotAcreage.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTotalLotAcreage.Name = "txtTotalLotAcreage"
        Me.txtTotalLotAcreage.Size = New System.Drawing.Size(124, 24)
        Me.txtTotalLotAcreage.TabIndex = 43
        Me.txtTotalEmployment.Location = New System.Drawing.Point(755, 567)
        Me.txtTotalEmployment.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTotalEmployment.Name = "txtTotalEmployment"
        Me.txtTotalEmployment.Size = New System.Drawing.Size(124, 24)
        Me.txtTotalEmployment.TabIndex = 41
        Me.txtTotalPopulation.Location = New System.Drawing.Point(244, 567)
        Me.txtTotalPopulation.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTotalPopulation.Name = "txtTotalPopulation"
        Me.txtTotalPopulation.Size = New System.Drawing.Size(124, 24)
        Me.txtTotalPopulation.TabIndex = 40
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(46, 571)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 17)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Population"
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(72, 16)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 25)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Land Use"
        Me.GroupBox2.Controls.Add(Me.txtLandUseRemarks)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox2.Location = New System.Drawing.Point(45, 670)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Remarks"
        Me.txtLandUseRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtLandUseRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLandUseRemarks.Name = "txtLandUseRemarks"
        Me.txtLandUseRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtLandUseRemarks.TabIndex = 32
        Me.txtLandUseRemarks.Text = ""
        Me.Button166.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button166.Location = New System.Drawing.Point(1070, 60)
        Me.Button166.Margin = New System.Windows.Forms.Padding(4)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(125, 32)
        Me.Button166.TabIndex = 35
        Me.Button166.Text = "Undo"
        Me.Button166.UseVisualStyleBackColor = False
        Me.Button169.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button169.Location = New System.Drawing.Point(750, 60)
        Me.Button169.Margin = New System.Windows.Forms.Padding(4)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(125, 32)
        Me.Button169.TabIndex = 5
        Me.Button169.Text = "Import csv"
        Me.Button169.UseVisualStyleBackColor = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DataGridLandUse.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridLandUse.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridLandUse.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridLandUse.ColumnHeadersHeight = 30
        Me.DataGridLandUse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridLandUse.Location = New System.Drawing.Point(45, 105)
        Me.DataGridLandUse.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridLandUse.Name = "DataGridLandUse"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridLandUse.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridLandUse.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridLandUse.RowTemplate.Height = 24
        Me.DataGridLandUse.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridLandUse.Size = New System.Drawing.Size(1170, 450)
        Me.DataGridLandUse.TabIndex = 2
        Me.Button170.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button170.Location = New System.Drawing.Point(910, 60)
        Me.Button170.Margin = New System.Windows.Forms.Padding(4)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(125, 32)
        Me.Button170.TabIndex = 3
        Me.Button170.Text = "Default"
        Me.Button170.UseVisualStyleBackColor = False
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(3, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(95, 107)
        Me.PictureBox3.TabIndex = 57
        Me.PictureBox3.TabStop = False
        Me.ModuleConstruction.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleConstruction.Controls.Add(Me.Label22)
        Me.ModuleConstruction.Controls.Add(Me.TabConstruction)
        Me.ModuleConstruction.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModuleConstruction.Location = New System.Drawing.Point(4, 24)
        Me.ModuleConstruction.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleConstruction.Name = "ModuleConstruction"
        Me.ModuleConstruction.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleConstruction.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleConstruction.TabIndex = 16
        Me.ModuleConstruction.Text = "Construction"
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(13, 12)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(155, 25)
        Me.Label22.TabIndex = 66
        Me.Label22.Text = "Construction"
        Me.TabConstruction.Controls.Add(Me.SubModuleConstructionPhase)
        Me.TabConstruction.Controls.Add(Me.SubModuleOffRoadEquipment)
        Me.TabConstruction.Controls.Add(Me.SubModuleGrading)
        Me.TabConstruction.Controls.Add(Me.SubModuleDemolition)
        Me.TabConstruction.Controls.Add(Me.SubModuleTripsAndVMT)
        Me.TabConstruction.Controls.Add(Me.SubModuleOnRoadDust)
        Me.TabConstruction.Controls.Add(Me.SubModuleArchitecturalCoating)
        Me.TabConstruction.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabConstruction.Location = New System.Drawing.Point(15, 55)
        Me.TabConstruction.Margin = New System.Windows.Forms.Padding(4)
        Me.TabConstruction.Name = "TabConstruction"
        Me.TabConstruction.SelectedIndex = 0
        Me.TabConstruction.Size = New System.Drawing.Size(1210, 704)
        Me.TabConstruction.TabIndex = 1
        Me.SubModuleConstructionPhase.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleConstructionPhase.Controls.Add(Me.Label68)
        Me.SubModuleConstructionPhase.Controls.Add(Me.Button60)
        Me.SubModuleConstructionPhase.Controls.Add(Me.Button61)
        Me.SubModuleConstructionPhase.Controls.Add(Me.GroupBox5)
        Me.SubModuleConstructionPhase.Controls.Add(Me.Button1)
        Me.SubModuleConstructionPhase.Controls.Add(Me.Button9)
        Me.SubModuleConstructionPhase.Controls.Add(Me.Button10)
        Me.SubModuleConstructionPhase.Controls.Add(Me.DataGridConstructionPhase)
        Me.SubModuleConstructionPhase.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleConstructionPhase.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleConstructionPhase.Name = "SubModuleConstructionPhase"
        Me.SubModuleConstructionPhase.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleConstructionPhase.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleConstructionPhase.TabIndex = 0
        Me.SubModuleConstructionPhase.Text = "Construction Phase"
        Me.Label68.AutoSize = True
        Me.Label68.ForeColor = System.Drawing.Color.Firebrick
        Me.Label68.Location = New System.Drawing.Point(12, 35)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(546, 17)
        Me.Label68.TabIndex = 68
        Me.Label68.Text = "*Make sure that the operational year is later than the final construction year"
        Me.Button60.BackColor = System.Drawing.Color.Orange
        Me.Button60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.Location = New System.Drawing.Point(1050, 560)
        Me.Button60.Margin = New System.Windows.Forms.Padding(4)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(133, 33)
        Me.Button60.TabIndex = 67
        Me.Button60.Text = "Next >>"
        Me.Button60.UseVisualStyleBackColor = False
        Me.Button61.BackColor = System.Drawing.Color.Orange
        Me.Button61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.Location = New System.Drawing.Point(900, 560)
        Me.Button61.Margin = New System.Windows.Forms.Padding(4)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(133, 33)
        Me.Button61.TabIndex = 66
        Me.Button61.Text = "<< Previous"
        Me.Button61.UseVisualStyleBackColor = False
        Me.GroupBox5.Controls.Add(Me.txtConstructionPhaseRemarks)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox5.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox5.TabIndex = 44
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Remarks"
        Me.txtConstructionPhaseRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtConstructionPhaseRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtConstructionPhaseRemarks.Name = "txtConstructionPhaseRemarks"
        Me.txtConstructionPhaseRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtConstructionPhaseRemarks.TabIndex = 32
        Me.txtConstructionPhaseRemarks.Text = ""
        Me.Button1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button1.Location = New System.Drawing.Point(1033, 25)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 32)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "Undo"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button9.Location = New System.Drawing.Point(726, 25)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(125, 32)
        Me.Button9.TabIndex = 39
        Me.Button9.Text = "Import csv"
        Me.Button9.UseVisualStyleBackColor = False
        Me.Button10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button10.Location = New System.Drawing.Point(880, 25)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(125, 32)
        Me.Button10.TabIndex = 38
        Me.Button10.Text = "Default"
        Me.Button10.UseVisualStyleBackColor = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DataGridConstructionPhase.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridConstructionPhase.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridConstructionPhase.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridConstructionPhase.ColumnHeadersHeight = 30
        Me.DataGridConstructionPhase.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridConstructionPhase.Location = New System.Drawing.Point(15, 75)
        Me.DataGridConstructionPhase.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridConstructionPhase.Name = "DataGridConstructionPhase"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridConstructionPhase.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridConstructionPhase.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridConstructionPhase.RowTemplate.Height = 24
        Me.DataGridConstructionPhase.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridConstructionPhase.TabIndex = 3
        Me.SubModuleOffRoadEquipment.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Button37)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Button38)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.GroupBox7)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Button62)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Button63)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.cbxPhaseNameOffRoadEquipment)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Label8)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Label24)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Button16)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Button19)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.Button20)
        Me.SubModuleOffRoadEquipment.Controls.Add(Me.DataGridOffRoadEquipment)
        Me.SubModuleOffRoadEquipment.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleOffRoadEquipment.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleOffRoadEquipment.Name = "SubModuleOffRoadEquipment"
        Me.SubModuleOffRoadEquipment.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleOffRoadEquipment.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleOffRoadEquipment.TabIndex = 1
        Me.SubModuleOffRoadEquipment.Text = "Off-Road Equipment"
        Me.Button37.BackColor = System.Drawing.Color.Orange
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.Location = New System.Drawing.Point(1050, 560)
        Me.Button37.Margin = New System.Windows.Forms.Padding(4)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(133, 33)
        Me.Button37.TabIndex = 69
        Me.Button37.Text = "Next >>"
        Me.Button37.UseVisualStyleBackColor = False
        Me.Button38.BackColor = System.Drawing.Color.Orange
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.Location = New System.Drawing.Point(900, 560)
        Me.Button38.Margin = New System.Windows.Forms.Padding(4)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(133, 33)
        Me.Button38.TabIndex = 68
        Me.Button38.Text = "<< Previous"
        Me.Button38.UseVisualStyleBackColor = False
        Me.GroupBox7.Controls.Add(Me.txtOffRoadEquipmentRemarks)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox7.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox7.TabIndex = 74
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Remarks"
        Me.txtOffRoadEquipmentRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtOffRoadEquipmentRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOffRoadEquipmentRemarks.Name = "txtOffRoadEquipmentRemarks"
        Me.txtOffRoadEquipmentRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtOffRoadEquipmentRemarks.TabIndex = 32
        Me.txtOffRoadEquipmentRemarks.Text = ""
        Me.Button62.BackColor = System.Drawing.Color.Orange
        Me.Button62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.Location = New System.Drawing.Point(601, 45)
        Me.Button62.Margin = New System.Windows.Forms.Padding(4)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(125, 32)
        Me.Button62.TabIndex = 73
        Me.Button62.Text = "Next Phase >>"
        Me.Button62.UseVisualStyleBackColor = False
        Me.Button63.BackColor = System.Drawing.Color.Orange
        Me.Button63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.Location = New System.Drawing.Point(455, 45)
        Me.Button63.Margin = New System.Windows.Forms.Padding(4)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(125, 32)
        Me.Button63.TabIndex = 72
        Me.Button63.Text = "<< Previous Phase"
        Me.Button63.UseVisualStyleBackColor = False
        Me.cbxPhaseNameOffRoadEquipment.FormattingEnabled = True
        Me.cbxPhaseNameOffRoadEquipment.Location = New System.Drawing.Point(125, 50)
        Me.cbxPhaseNameOffRoadEquipment.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxPhaseNameOffRoadEquipment.Name = "cbxPhaseNameOffRoadEquipment"
        Me.cbxPhaseNameOffRoadEquipment.Size = New System.Drawing.Size(307, 25)
        Me.cbxPhaseNameOffRoadEquipment.TabIndex = 71
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label8.Location = New System.Drawing.Point(13, 55)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 17)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "Phase Name"
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Firebrick
        Me.Label24.Location = New System.Drawing.Point(13, 18)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(192, 17)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "Select Construction Phase"
        Me.Button16.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button16.Location = New System.Drawing.Point(1050, 68)
        Me.Button16.Margin = New System.Windows.Forms.Padding(4)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(125, 32)
        Me.Button16.TabIndex = 51
        Me.Button16.Text = "Undo"
        Me.Button16.UseVisualStyleBackColor = False
        Me.Button19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button19.Location = New System.Drawing.Point(769, 68)
        Me.Button19.Margin = New System.Windows.Forms.Padding(4)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(125, 32)
        Me.Button19.TabIndex = 48
        Me.Button19.Text = "Import csv"
        Me.Button19.UseVisualStyleBackColor = False
        Me.Button20.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button20.Location = New System.Drawing.Point(909, 68)
        Me.Button20.Margin = New System.Windows.Forms.Padding(4)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(125, 32)
        Me.Button20.TabIndex = 47
        Me.Button20.Text = "Default"
        Me.Button20.UseVisualStyleBackColor = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridOffRoadEquipment.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridOffRoadEquipment.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridOffRoadEquipment.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridOffRoadEquipment.ColumnHeadersHeight = 30
        Me.DataGridOffRoadEquipment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
    End Sub

End Class
