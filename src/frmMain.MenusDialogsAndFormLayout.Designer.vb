Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        DataGridViewTextBoxColumn84.Width = 90
        DataGridViewTextBoxColumn85.HeaderText = "None (%)"
        DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        DataGridViewTextBoxColumn85.Width = 80
        DataGridViewTextBoxColumn86.HeaderText = "Hour/Day"
        DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        DataGridViewTextBoxColumn86.Width = 80
        DataGridViewTextBoxColumn87.HeaderText = "Day/Year"
        DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        DataGridViewTextBoxColumn87.Width = 80
        DataGridViewTextBoxColumn88.HeaderText = "Wood Mass(?)"
        DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        DataGridViewTextBoxColumn88.Width = 95
        DataGridViewTextBoxColumn89.HeaderText = "Land Use Subtype"
        DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        DataGridViewTextBoxColumn89.Width = 190
        DataGridViewTextBoxColumn90.HeaderText = "Lawnmower (Hr/Day)"
        DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        DataGridViewTextBoxColumn90.Width = 95
        DataGridViewTextBoxColumn91.HeaderText = "Lawnmower (Day/Year)"
        DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        DataGridViewTextBoxColumn91.Width = 95
        DataGridViewTextBoxColumn92.HeaderText = "Snowblower (Hr/Day)"
        DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        DataGridViewTextBoxColumn92.Width = 95
        DataGridViewTextBoxColumn93.HeaderText = "Snowblower (Day/Year)"
        DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        DataGridViewTextBoxColumn93.Width = 95
        DataGridViewTextBoxColumn94.HeaderText = "Leafblower (Hr/Day)"
        DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        DataGridViewTextBoxColumn94.Width = 95
        DataGridViewTextBoxColumn95.HeaderText = "Leafblower (Day/Year)"
        DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        DataGridViewTextBoxColumn95.Width = 95
        DataGridViewTextBoxColumn96.HeaderText = "Chainsaw (Hr/Day)"
        DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        DataGridViewTextBoxColumn96.Width = 95
        DataGridViewTextBoxColumn97.HeaderText = "Chainsaw (Day/Year)"
        DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        DataGridViewTextBoxColumn97.Width = 95
        DataGridViewTextBoxColumn98.HeaderText = "Land Use Subtype"
        DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        DataGridViewTextBoxColumn98.Width = 330
        DataGridViewTextBoxColumn99.HeaderText = "Title-24 Natural Gas Emission Factor"
        DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        DataGridViewTextBoxColumn99.Width = 155
        DataGridViewTextBoxColumn100.HeaderText = "Nontitle-24 Natural Gas Emission Factor"
        DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        DataGridViewTextBoxColumn100.Width = 155
        DataGridViewTextBoxColumn101.HeaderText = "Title-24 Electricity Emission Factor"
        DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        DataGridViewTextBoxColumn101.Width = 155
        DataGridViewTextBoxColumn102.HeaderText = "Nontitle-24 Electricity Emission Factor"
        DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        DataGridViewTextBoxColumn102.Width = 155
        DataGridViewTextBoxColumn103.HeaderText = "Land Use Subtype"
        DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        DataGridViewTextBoxColumn103.Width = 200
        DataGridViewTextBoxColumn104.HeaderText = "Size Metric"
        DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        DataGridViewTextBoxColumn104.Width = 150
        DataGridViewTextBoxColumn105.HeaderText = "Indoor Water Use Rate (gal/metric/year)"
        DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        DataGridViewTextBoxColumn105.Width = 155
        DataGridViewTextBoxColumn106.HeaderText = "Outdoor Water Use Rate (gal/metric/year)"
        DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        DataGridViewTextBoxColumn106.Width = 155
        DataGridViewTextBoxColumn107.HeaderText = "Electric Intensity Factor To Supply"
        DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        DataGridViewTextBoxColumn107.Width = 155
        DataGridViewTextBoxColumn108.HeaderText = "Electric Intensity Factor To Treat"
        DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        DataGridViewTextBoxColumn108.Width = 200
        DataGridViewTextBoxColumn109.HeaderText = "Electric Intensity Factor To Distribute"
        DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        DataGridViewTextBoxColumn109.Width = 150
        DataGridViewTextBoxColumn110.HeaderText = "Electric Intensity Factor For Wastewater Treatment"
        DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        DataGridViewTextBoxColumn111.HeaderText = "Septice Tank (%)"
        DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        DataGridViewTextBoxColumn112.HeaderText = "Aerobic (%)"
        DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        DataGridViewTextBoxColumn112.Width = 200
        DataGridViewTextBoxColumn113.HeaderText = "Anaerobic and Facultative Lagoons (%)"
        DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        DataGridViewTextBoxColumn113.Width = 200
        DataGridViewTextBoxColumn114.HeaderText = "Anaerobic Digester with Combustion of Digester Gas (%)"
        DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        DataGridViewTextBoxColumn114.Width = 150
        DataGridViewTextBoxColumn115.HeaderText = "Anaerobic Digestion with Cogeneration from Combustion of Digester Gas (%)"
        DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        DataGridViewTextBoxColumn115.Width = 150
        DataGridViewTextBoxColumn116.HeaderText = "Land Use Subtype"
        DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        DataGridViewTextBoxColumn116.Width = 200
        DataGridViewTextBoxColumn117.HeaderText = "Size Metric"
        DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        DataGridViewTextBoxColumn117.Width = 150
        DataGridViewTextBoxColumn118.HeaderText = "Solid Waste Generation Rate"
        DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        DataGridViewTextBoxColumn118.Width = 150
        DataGridViewTextBoxColumn119.HeaderText = "Landfill - No Gas Capture (%)"
        DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        DataGridViewTextBoxColumn119.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewTextBoxColumn119.Width = 150
        DataGridViewTextBoxColumn120.HeaderText = "Landfill - Capture Gas Flare (%)"
        DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        DataGridViewTextBoxColumn120.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewTextBoxColumn120.Width = 150
        DataGridViewTextBoxColumn121.HeaderText = "Landfill - Capture Gas, Energy Recovery (%)"
        DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        DataGridViewTextBoxColumn121.Width = 150
        DataGridViewTextBoxColumn122.HeaderText = "Vegetation Land Use Type"
        DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        DataGridViewTextBoxColumn122.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewTextBoxColumn122.Width = 200
        DataGridViewTextBoxColumn123.HeaderText = "Vegetation Land Use SubType"
        DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        DataGridViewTextBoxColumn123.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewTextBoxColumn123.Width = 200
        DataGridViewTextBoxColumn124.HeaderText = "Initial Acres"
        DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        DataGridViewTextBoxColumn124.Width = 200
        DataGridViewTextBoxColumn125.HeaderText = "Final Acres"
        DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        DataGridViewTextBoxColumn125.Width = 150
        DataGridViewTextBoxColumn126.HeaderText = "Annual CO2 accumulation per acre (tonnes CO2/year)"
        DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        DataGridViewTextBoxColumn126.Width = 200
        DataGridViewTextBoxColumn127.HeaderText = "Broad Species Class"
        DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        DataGridViewTextBoxColumn127.Width = 200
        DataGridViewTextBoxColumn128.HeaderText = "Number of New Tree"
        DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        DataGridViewTextBoxColumn128.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewTextBoxColumn128.Width = 150
        DataGridViewTextBoxColumn129.HeaderText = "Annual CO2 accumulation per tree (tonnes CO2/year)"
        DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        DataGridViewTextBoxColumn129.Width = 200
        DataGridViewTextBoxColumn130.HeaderText = "% Non-Diesel"
        DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        DataGridViewTextBoxColumn130.Width = 200
        DataGridViewTextBoxColumn131.HeaderText = "% Engine Tier"
        DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        DataGridViewTextBoxColumn131.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewTextBoxColumn131.Width = 150
        DataGridViewTextBoxColumn132.HeaderText = "DPF"
        DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        DataGridViewTextBoxColumn132.Width = 150
        DataGridViewTextBoxColumn133.HeaderText = "Land Use Subtype"
        DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        DataGridViewTextBoxColumn133.Width = 200
        DataGridViewTextBoxColumn134.HeaderText = "Commercial-Commute"
        DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        DataGridViewTextBoxColumn134.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewTextBoxColumn134.Width = 150
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewTextBoxColumn135.DefaultCellStyle = DataGridViewCellStyle1
        DataGridViewTextBoxColumn135.HeaderText = "Commercial-Work"
        DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        DataGridViewTextBoxColumn135.Width = 150
        DataGridViewTextBoxColumn136.HeaderText = "Commercial-Nonwork"
        DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        DataGridViewTextBoxColumn136.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewTextBoxColumn136.Width = 150
        DataGridViewTextBoxColumn137.HeaderText = "Trip Type"
        DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        DataGridViewTextBoxColumn137.Width = 200
        DataGridViewTextBoxColumn138.HeaderText = "% Vehicle"
        DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        DataGridViewTextBoxColumn138.Width = 200
        DataGridViewTextBoxColumn139.HeaderText = "Appliance Type"
        DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        DataGridViewTextBoxColumn139.Width = 200
        DataGridViewTextBoxColumn140.HeaderText = "Land Use Subtype"
        DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        DataGridViewTextBoxColumn140.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewTextBoxColumn140.Width = 200
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewTextBoxColumn141.DefaultCellStyle = DataGridViewCellStyle2
        DataGridViewTextBoxColumn141.HeaderText = "% improvement"
        DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        DataGridViewTextBoxColumn141.Width = 200
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewTextBoxColumn142.DefaultCellStyle = DataGridViewCellStyle3
        DataGridViewTextBoxColumn142.HeaderText = "Broad Species Class"
        DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        DataGridViewTextBoxColumn142.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewTextBoxColumn142.Width = 200
        DataGridViewTextBoxColumn143.HeaderText = "Number of New Tree"
        DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        DataGridViewTextBoxColumn143.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewTextBoxColumn143.Width = 150
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewTextBoxColumn144.DefaultCellStyle = DataGridViewCellStyle4
        DataGridViewTextBoxColumn144.HeaderText = "Annual CO2 accumulation per tree (tonnes CO2/year)"
        DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        DataGridViewTextBoxColumn144.Width = 200
        DataGridViewTextBoxColumn145.HeaderText = "Vegetation Land Use Type"
        DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        DataGridViewTextBoxColumn145.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewTextBoxColumn145.Width = 200
        DataGridViewTextBoxColumn146.HeaderText = "Vegetation Land Use SubType"
        DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        DataGridViewTextBoxColumn146.Width = 200
        DataGridViewTextBoxColumn147.HeaderText = "Initial Acres"
        DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        DataGridViewTextBoxColumn147.Width = 200
        DataGridViewTextBoxColumn148.HeaderText = "Final Acres"
        DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        DataGridViewTextBoxColumn148.Width = 200
        DataGridViewTextBoxColumn149.HeaderText = "Annual CO2 accumulation per acre (tonnes CO2/year)"
        DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        DataGridViewTextBoxColumn149.Width = 200
        Me.lblWaitMessage.Location = New System.Drawing.Point(390, 90)
        Me.lblWaitMessage.Name = "lblWaitMessage"
        Me.lblWaitMessage.Size = New System.Drawing.Size(531, 17)
        Me.lblWaitMessage.TabIndex = 46
        Me.lblWaitMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.CheckFileExists = False
        Me.SaveFileDialog.ShowHelp = True
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view"
        '
        'frmMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(1242, 832)
        Me.Controls.Add(Me.lblWaitMessage)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Tab)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CalEEMod.2013.2.2"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.Tab.ResumeLayout(False)
        Me.ModuleProjectCharacteristics.ResumeLayout(False)
        Me.ModuleProjectCharacteristics.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        CType(Me.DataGridPollutants, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox55.ResumeLayout(False)
        Me.GroupBox55.PerformLayout()
        Me.GroupBox56.ResumeLayout(False)
        Me.GroupBox57.ResumeLayout(False)
        Me.GroupBox57.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModuleLandUse.ResumeLayout(False)
        Me.ModuleLandUse.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGridLandUse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModuleConstruction.ResumeLayout(False)
        Me.ModuleConstruction.PerformLayout()
        Me.TabConstruction.ResumeLayout(False)
        Me.SubModuleConstructionPhase.ResumeLayout(False)
        Me.SubModuleConstructionPhase.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.DataGridConstructionPhase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubModuleOffRoadEquipment.ResumeLayout(False)
        Me.SubModuleOffRoadEquipment.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.DataGridOffRoadEquipment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubModuleGrading.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.DataGridGrading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubModuleDemolition.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.DataGridDemolition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubModuleTripsAndVMT.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DataGridTripsAndVMT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubModuleOnRoadDust.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.DataGridOnRoadDust, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubModuleArchitecturalCoating.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        CType(Me.DataGridArchitecturalCoating, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModuleMobile.ResumeLayout(False)
        Me.ModuleMobile.PerformLayout()
        Me.TabMobile.ResumeLayout(False)
        Me.SubModuleVehicleTrips.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.DataGridVehicleTrips, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubModuleVehicleEF.ResumeLayout(False)
        Me.TabVehicleEF.ResumeLayout(False)
        Me.SubModuleVehicleEFAnnual.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.DataGridVehicleEFAnnual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubModuleVehicleEFSummer.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.DataGridVehicleEFSummer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubModuleVehicleEFWinter.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        CType(Me.DataGridVehicleEFWinter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubModuleRoadDust.ResumeLayout(False)
        Me.SubModuleRoadDust.PerformLayout()
        Me.GroupBox74.ResumeLayout(False)
        Me.GroupBox74.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.ModuleArea.ResumeLayout(False)
        Me.ModuleArea.PerformLayout()
        Me.TabArea.ResumeLayout(False)
        Me.SubModuleWoodstoves.ResumeLayout(False)
        Me.SubModuleWoodstoves.PerformLayout()
        CType(Me.DataGridFireplaces, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        CType(Me.DataGridWoodstoves, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubModuleConsumerProducts.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.SubModuleAreaCoating.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox61.ResumeLayout(False)
        Me.GroupBox61.PerformLayout()
        Me.GroupBox58.ResumeLayout(False)
        Me.GroupBox58.PerformLayout()
        Me.GroupBox60.ResumeLayout(False)
        Me.GroupBox60.PerformLayout()
        Me.GroupBox59.ResumeLayout(False)
        Me.GroupBox59.PerformLayout()
        Me.GroupBox72.ResumeLayout(False)
        Me.SubModuleLandscapeEquipment.ResumeLayout(False)
        Me.GroupBox54.ResumeLayout(False)
        Me.GroupBox54.PerformLayout()
        Me.GroupBox73.ResumeLayout(False)
        Me.ModuleEnergyUse.ResumeLayout(False)
        Me.ModuleEnergyUse.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        CType(Me.DataGridEnergyUse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModuleWater.ResumeLayout(False)
        Me.ModuleWater.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        CType(Me.DataGridWater, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModuleSolidWaste.ResumeLayout(False)
        Me.ModuleSolidWaste.PerformLayout()
        CType(Me.DataGridSolidWaste, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.ModuleOperationalOffRoadEquipment.ResumeLayout(False)
        Me.ModuleOperationalOffRoadEquipment.PerformLayout()
        Me.GroupBox75.ResumeLayout(False)
        CType(Me.DataGridOperationalOffRoadEquipment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModuleVegetation.ResumeLayout(False)
        Me.ModuleVegetation.PerformLayout()
        Me.TabVegetation.ResumeLayout(False)
        Me.SubModuleLandUseChange.ResumeLayout(False)
        CType(Me.DataGridLandUseChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.SubModuleSequestration.ResumeLayout(False)
        CType(Me.DataGridSequestration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.ModuleMitigation.ResumeLayout(False)
        Me.ModuleMitigation.PerformLayout()
        Me.TabMitigation.ResumeLayout(False)
        Me.SubModuleConstEquipMitigation.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox63.ResumeLayout(False)
        Me.GroupBox68.ResumeLayout(False)
        Me.GroupBox68.PerformLayout()
        Me.GroupBox66.ResumeLayout(False)
        Me.GroupBox66.PerformLayout()
        Me.GroupBox67.ResumeLayout(False)
        Me.GroupBox67.PerformLayout()
        Me.GroupBox65.ResumeLayout(False)
        Me.GroupBox65.PerformLayout()
        Me.GroupBox64.ResumeLayout(False)
        Me.GroupBox64.PerformLayout()
        Me.GroupBox62.ResumeLayout(False)
        Me.GroupBox62.PerformLayout()
        CType(Me.DataGridConstEquipMitigation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubModuleTraffic.ResumeLayout(False)
        Me.TabTraffic.ResumeLayout(False)
        Me.SubModuleLandUseMitigation.ResumeLayout(False)
        Me.SubModuleLandUseMitigation.PerformLayout()
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox51.PerformLayout()
        Me.GroupBox50.ResumeLayout(False)
        Me.GroupBox50.PerformLayout()
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.SubModuleCommuteMitigation.ResumeLayout(False)
        Me.GroupBox70.ResumeLayout(False)
        Me.GroupBox70.PerformLayout()
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox53.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.SubModuleAreaMitigation.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.SubModuleEnergyMitigation.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        CType(Me.DataGridApplianceMitigation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.SubModuleWaterMitigation.ResumeLayout(False)
        Me.SubModuleWaterMitigation.PerformLayout()
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox52.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        Me.SubModuleWasteMitigation.ResumeLayout(False)
        Me.GroupBox71.ResumeLayout(False)
        Me.GroupBox69.ResumeLayout(False)
        Me.GroupBox69.PerformLayout()
        Me.ModuleReporting.ResumeLayout(False)
        Me.ModuleReporting.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox24.ResumeLayout(False)
        Me.TabControl6.ResumeLayout(False)
        Me.TabPage29.ResumeLayout(False)
        CType(Me.DataGridView17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        Me.TabPage30.ResumeLayout(False)
        CType(Me.DataGridView18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
