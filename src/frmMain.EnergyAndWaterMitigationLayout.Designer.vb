Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox32.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox32.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox32.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox32.TabIndex = 80
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Remarks"
        '
        'txtAreaMitigationRemarks
        '
        Me.txtAreaMitigationRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtAreaMitigationRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAreaMitigationRemarks.Name = "txtAreaMitigationRemarks"
        Me.txtAreaMitigationRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtAreaMitigationRemarks.TabIndex = 32
        Me.txtAreaMitigationRemarks.Text = ""
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.chkUseLowVOCCleaningSuppliesCheck)
        Me.GroupBox42.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox42.Location = New System.Drawing.Point(329, 37)
        Me.GroupBox42.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox42.Size = New System.Drawing.Size(317, 76)
        Me.GroupBox42.TabIndex = 79
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Consumer Products"
        '
        'chkUseLowVOCCleaningSuppliesCheck
        '
        Me.chkUseLowVOCCleaningSuppliesCheck.AutoSize = True
        Me.chkUseLowVOCCleaningSuppliesCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkUseLowVOCCleaningSuppliesCheck.Location = New System.Drawing.Point(27, 37)
        Me.chkUseLowVOCCleaningSuppliesCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUseLowVOCCleaningSuppliesCheck.Name = "chkUseLowVOCCleaningSuppliesCheck"
        Me.chkUseLowVOCCleaningSuppliesCheck.Size = New System.Drawing.Size(253, 21)
        Me.chkUseLowVOCCleaningSuppliesCheck.TabIndex = 71
        Me.chkUseLowVOCCleaningSuppliesCheck.Text = "Use Low VOC Cleaning Supplies"
        Me.chkUseLowVOCCleaningSuppliesCheck.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.chkNoHearthCheck)
        Me.GroupBox41.Controls.Add(Me.chkHearthOnlyNaturalGasHearthCheck)
        Me.GroupBox41.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox41.Location = New System.Drawing.Point(15, 37)
        Me.GroupBox41.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox41.Size = New System.Drawing.Size(255, 108)
        Me.GroupBox41.TabIndex = 78
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Hearth"
        '
        'chkNoHearthCheck
        '
        Me.chkNoHearthCheck.AutoSize = True
        Me.chkNoHearthCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkNoHearthCheck.Location = New System.Drawing.Point(27, 74)
        Me.chkNoHearthCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkNoHearthCheck.Name = "chkNoHearthCheck"
        Me.chkNoHearthCheck.Size = New System.Drawing.Size(101, 21)
        Me.chkNoHearthCheck.TabIndex = 74
        Me.chkNoHearthCheck.Text = "No Hearth"
        Me.chkNoHearthCheck.UseVisualStyleBackColor = True
        '
        'chkHearthOnlyNaturalGasHearthCheck
        '
        Me.chkHearthOnlyNaturalGasHearthCheck.AutoSize = True
        Me.chkHearthOnlyNaturalGasHearthCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkHearthOnlyNaturalGasHearthCheck.Location = New System.Drawing.Point(27, 37)
        Me.chkHearthOnlyNaturalGasHearthCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkHearthOnlyNaturalGasHearthCheck.Name = "chkHearthOnlyNaturalGasHearthCheck"
        Me.chkHearthOnlyNaturalGasHearthCheck.Size = New System.Drawing.Size(200, 21)
        Me.chkHearthOnlyNaturalGasHearthCheck.TabIndex = 71
        Me.chkHearthOnlyNaturalGasHearthCheck.Text = "Only Natural Gas Hearth"
        Me.chkHearthOnlyNaturalGasHearthCheck.UseVisualStyleBackColor = True
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Label53)
        Me.GroupBox40.Controls.Add(Me.txtDefaultUseLowVOCPaintNonresidentialExteriorValue)
        Me.GroupBox40.Controls.Add(Me.txtUseLowVOCPaintNonresidentialExteriorValue)
        Me.GroupBox40.Controls.Add(Me.txtDefaultUseLowVOCPaintNonresidentialInteriorValue)
        Me.GroupBox40.Controls.Add(Me.txtUseLowVOCPaintNonresidentialInteriorValue)
        Me.GroupBox40.Controls.Add(Me.txtDefaultUseLowVOCPaintResidentialExteriorValue)
        Me.GroupBox40.Controls.Add(Me.txtUseLowVOCPaintResidentialExteriorValue)
        Me.GroupBox40.Controls.Add(Me.txtDefaultUseLowVOCPaintResidentialInteriorValue)
        Me.GroupBox40.Controls.Add(Me.txtUseLowVOCPaintResidentialInteriorValue)
        Me.GroupBox40.Controls.Add(Me.chkUseLowVOCPaintNonresidentialExteriorCheck)
        Me.GroupBox40.Controls.Add(Me.chkUseLowVOCPaintNonresidentialInteriorCheck)
        Me.GroupBox40.Controls.Add(Me.chkUseLowVOCPaintResidentialExteriorCheck)
        Me.GroupBox40.Controls.Add(Me.chkUseLowVOCPaintResidentialInteriorCheck)
        Me.GroupBox40.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox40.Location = New System.Drawing.Point(15, 175)
        Me.GroupBox40.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox40.Size = New System.Drawing.Size(564, 214)
        Me.GroupBox40.TabIndex = 78
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Architectural Coatings"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label53.Location = New System.Drawing.Point(456, 21)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(56, 14)
        Me.Label53.TabIndex = 91
        Me.Label53.Text = "EF (g/L)"
        '
        'txtDefaultUseLowVOCPaintNonresidentialExteriorValue
        '
        Me.txtDefaultUseLowVOCPaintNonresidentialExteriorValue.Location = New System.Drawing.Point(460, 172)
        Me.txtDefaultUseLowVOCPaintNonresidentialExteriorValue.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultUseLowVOCPaintNonresidentialExteriorValue.Name = "txtDefaultUseLowVOCPaintNonresidentialExteriorValue"
        Me.txtDefaultUseLowVOCPaintNonresidentialExteriorValue.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultUseLowVOCPaintNonresidentialExteriorValue.TabIndex = 90
        Me.txtDefaultUseLowVOCPaintNonresidentialExteriorValue.Visible = False
        '
        'txtUseLowVOCPaintNonresidentialExteriorValue
        '
        Me.txtUseLowVOCPaintNonresidentialExteriorValue.Location = New System.Drawing.Point(441, 162)
        Me.txtUseLowVOCPaintNonresidentialExteriorValue.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUseLowVOCPaintNonresidentialExteriorValue.Name = "txtUseLowVOCPaintNonresidentialExteriorValue"
        Me.txtUseLowVOCPaintNonresidentialExteriorValue.Size = New System.Drawing.Size(96, 24)
        Me.txtUseLowVOCPaintNonresidentialExteriorValue.TabIndex = 89
        '
        'txtDefaultUseLowVOCPaintNonresidentialInteriorValue
        '
        Me.txtDefaultUseLowVOCPaintNonresidentialInteriorValue.Location = New System.Drawing.Point(460, 132)
        Me.txtDefaultUseLowVOCPaintNonresidentialInteriorValue.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultUseLowVOCPaintNonresidentialInteriorValue.Name = "txtDefaultUseLowVOCPaintNonresidentialInteriorValue"
        Me.txtDefaultUseLowVOCPaintNonresidentialInteriorValue.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultUseLowVOCPaintNonresidentialInteriorValue.TabIndex = 90
        Me.txtDefaultUseLowVOCPaintNonresidentialInteriorValue.Visible = False
        '
        'txtUseLowVOCPaintNonresidentialInteriorValue
        '
        Me.txtUseLowVOCPaintNonresidentialInteriorValue.Location = New System.Drawing.Point(441, 126)
        Me.txtUseLowVOCPaintNonresidentialInteriorValue.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUseLowVOCPaintNonresidentialInteriorValue.Name = "txtUseLowVOCPaintNonresidentialInteriorValue"
        Me.txtUseLowVOCPaintNonresidentialInteriorValue.Size = New System.Drawing.Size(96, 24)
        Me.txtUseLowVOCPaintNonresidentialInteriorValue.TabIndex = 88
        '
        'txtDefaultUseLowVOCPaintResidentialExteriorValue
        '
        Me.txtDefaultUseLowVOCPaintResidentialExteriorValue.Location = New System.Drawing.Point(460, 96)
        Me.txtDefaultUseLowVOCPaintResidentialExteriorValue.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultUseLowVOCPaintResidentialExteriorValue.Name = "txtDefaultUseLowVOCPaintResidentialExteriorValue"
        Me.txtDefaultUseLowVOCPaintResidentialExteriorValue.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultUseLowVOCPaintResidentialExteriorValue.TabIndex = 90
        Me.txtDefaultUseLowVOCPaintResidentialExteriorValue.Visible = False
        '
        'txtUseLowVOCPaintResidentialExteriorValue
        '
        Me.txtUseLowVOCPaintResidentialExteriorValue.Location = New System.Drawing.Point(441, 89)
        Me.txtUseLowVOCPaintResidentialExteriorValue.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUseLowVOCPaintResidentialExteriorValue.Name = "txtUseLowVOCPaintResidentialExteriorValue"
        Me.txtUseLowVOCPaintResidentialExteriorValue.Size = New System.Drawing.Size(96, 24)
        Me.txtUseLowVOCPaintResidentialExteriorValue.TabIndex = 87
        '
        'txtDefaultUseLowVOCPaintResidentialInteriorValue
        '
        Me.txtDefaultUseLowVOCPaintResidentialInteriorValue.Location = New System.Drawing.Point(460, 59)
        Me.txtDefaultUseLowVOCPaintResidentialInteriorValue.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultUseLowVOCPaintResidentialInteriorValue.Name = "txtDefaultUseLowVOCPaintResidentialInteriorValue"
        Me.txtDefaultUseLowVOCPaintResidentialInteriorValue.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultUseLowVOCPaintResidentialInteriorValue.TabIndex = 90
        Me.txtDefaultUseLowVOCPaintResidentialInteriorValue.Visible = False
        '
        'txtUseLowVOCPaintResidentialInteriorValue
        '
        Me.txtUseLowVOCPaintResidentialInteriorValue.Location = New System.Drawing.Point(441, 52)
        Me.txtUseLowVOCPaintResidentialInteriorValue.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUseLowVOCPaintResidentialInteriorValue.Name = "txtUseLowVOCPaintResidentialInteriorValue"
        Me.txtUseLowVOCPaintResidentialInteriorValue.Size = New System.Drawing.Size(96, 24)
        Me.txtUseLowVOCPaintResidentialInteriorValue.TabIndex = 86
        '
        'chkUseLowVOCPaintNonresidentialExteriorCheck
        '
        Me.chkUseLowVOCPaintNonresidentialExteriorCheck.AutoSize = True
        Me.chkUseLowVOCPaintNonresidentialExteriorCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkUseLowVOCPaintNonresidentialExteriorCheck.Location = New System.Drawing.Point(27, 165)
        Me.chkUseLowVOCPaintNonresidentialExteriorCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUseLowVOCPaintNonresidentialExteriorCheck.Name = "chkUseLowVOCPaintNonresidentialExteriorCheck"
        Me.chkUseLowVOCPaintNonresidentialExteriorCheck.Size = New System.Drawing.Size(343, 21)
        Me.chkUseLowVOCPaintNonresidentialExteriorCheck.TabIndex = 85
        Me.chkUseLowVOCPaintNonresidentialExteriorCheck.Text = "Use low VOC Paint (Non-residential Exterior)"
        Me.chkUseLowVOCPaintNonresidentialExteriorCheck.UseVisualStyleBackColor = True
        '
        'chkUseLowVOCPaintNonresidentialInteriorCheck
        '
        Me.chkUseLowVOCPaintNonresidentialInteriorCheck.AutoSize = True
        Me.chkUseLowVOCPaintNonresidentialInteriorCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkUseLowVOCPaintNonresidentialInteriorCheck.Location = New System.Drawing.Point(27, 128)
        Me.chkUseLowVOCPaintNonresidentialInteriorCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUseLowVOCPaintNonresidentialInteriorCheck.Name = "chkUseLowVOCPaintNonresidentialInteriorCheck"
        Me.chkUseLowVOCPaintNonresidentialInteriorCheck.Size = New System.Drawing.Size(339, 21)
        Me.chkUseLowVOCPaintNonresidentialInteriorCheck.TabIndex = 84
        Me.chkUseLowVOCPaintNonresidentialInteriorCheck.Text = "Use low VOC Paint (Non-residential Interior)"
        Me.chkUseLowVOCPaintNonresidentialInteriorCheck.UseVisualStyleBackColor = True
        '
        'chkUseLowVOCPaintResidentialExteriorCheck
        '
        Me.chkUseLowVOCPaintResidentialExteriorCheck.AutoSize = True
        Me.chkUseLowVOCPaintResidentialExteriorCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkUseLowVOCPaintResidentialExteriorCheck.Location = New System.Drawing.Point(27, 91)
        Me.chkUseLowVOCPaintResidentialExteriorCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUseLowVOCPaintResidentialExteriorCheck.Name = "chkUseLowVOCPaintResidentialExteriorCheck"
        Me.chkUseLowVOCPaintResidentialExteriorCheck.Size = New System.Drawing.Size(312, 21)
        Me.chkUseLowVOCPaintResidentialExteriorCheck.TabIndex = 83
        Me.chkUseLowVOCPaintResidentialExteriorCheck.Text = "Use low VOC Paint (Residential Exterior)"
        Me.chkUseLowVOCPaintResidentialExteriorCheck.UseVisualStyleBackColor = True
        '
        'chkUseLowVOCPaintResidentialInteriorCheck
        '
        Me.chkUseLowVOCPaintResidentialInteriorCheck.AutoSize = True
        Me.chkUseLowVOCPaintResidentialInteriorCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkUseLowVOCPaintResidentialInteriorCheck.Location = New System.Drawing.Point(27, 54)
        Me.chkUseLowVOCPaintResidentialInteriorCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUseLowVOCPaintResidentialInteriorCheck.Name = "chkUseLowVOCPaintResidentialInteriorCheck"
        Me.chkUseLowVOCPaintResidentialInteriorCheck.Size = New System.Drawing.Size(308, 21)
        Me.chkUseLowVOCPaintResidentialInteriorCheck.TabIndex = 71
        Me.chkUseLowVOCPaintResidentialInteriorCheck.Text = "Use low VOC Paint (Residential Interior)"
        Me.chkUseLowVOCPaintResidentialInteriorCheck.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Label164)
        Me.GroupBox33.Controls.Add(Me.txtLandscapeChainsawPercentElectric)
        Me.GroupBox33.Controls.Add(Me.chkLandscapeChainsawCheck)
        Me.GroupBox33.Controls.Add(Me.txtLandscapeLeafblowerPercentElectric)
        Me.GroupBox33.Controls.Add(Me.chkLandscapeLeafblowerCheck)
        Me.GroupBox33.Controls.Add(Me.txtLandscapeLawnmowerPercentElectric)
        Me.GroupBox33.Controls.Add(Me.chkLandscapeLawnmowerCheck)
        Me.GroupBox33.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox33.Location = New System.Drawing.Point(15, 417)
        Me.GroupBox33.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox33.Size = New System.Drawing.Size(397, 150)
        Me.GroupBox33.TabIndex = 72
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Landscape Equipment"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.Red
        Me.Label164.Location = New System.Drawing.Point(171, -2)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(56, 20)
        Me.Label164.TabIndex = 256
        Me.Label164.Text = "[A-1]"
        '
        'txtLandscapeChainsawPercentElectric
        '
        Me.txtLandscapeChainsawPercentElectric.Location = New System.Drawing.Point(267, 108)
        Me.txtLandscapeChainsawPercentElectric.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLandscapeChainsawPercentElectric.Name = "txtLandscapeChainsawPercentElectric"
        Me.txtLandscapeChainsawPercentElectric.Size = New System.Drawing.Size(96, 24)
        Me.txtLandscapeChainsawPercentElectric.TabIndex = 77
        '
        'chkLandscapeChainsawCheck
        '
        Me.chkLandscapeChainsawCheck.AutoSize = True
        Me.chkLandscapeChainsawCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkLandscapeChainsawCheck.Location = New System.Drawing.Point(27, 111)
        Me.chkLandscapeChainsawCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkLandscapeChainsawCheck.Name = "chkLandscapeChainsawCheck"
        Me.chkLandscapeChainsawCheck.Size = New System.Drawing.Size(170, 21)
        Me.chkLandscapeChainsawCheck.TabIndex = 76
        Me.chkLandscapeChainsawCheck.Text = "% Electric Chainsaw"
        Me.chkLandscapeChainsawCheck.UseVisualStyleBackColor = True
        '
        'txtLandscapeLeafblowerPercentElectric
        '
        Me.txtLandscapeLeafblowerPercentElectric.Location = New System.Drawing.Point(267, 71)
        Me.txtLandscapeLeafblowerPercentElectric.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLandscapeLeafblowerPercentElectric.Name = "txtLandscapeLeafblowerPercentElectric"
        Me.txtLandscapeLeafblowerPercentElectric.Size = New System.Drawing.Size(96, 24)
        Me.txtLandscapeLeafblowerPercentElectric.TabIndex = 75
        '
        'chkLandscapeLeafblowerCheck
        '
        Me.chkLandscapeLeafblowerCheck.AutoSize = True
        Me.chkLandscapeLeafblowerCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkLandscapeLeafblowerCheck.Location = New System.Drawing.Point(27, 74)
        Me.chkLandscapeLeafblowerCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkLandscapeLeafblowerCheck.Name = "chkLandscapeLeafblowerCheck"
        Me.chkLandscapeLeafblowerCheck.Size = New System.Drawing.Size(179, 21)
        Me.chkLandscapeLeafblowerCheck.TabIndex = 74
        Me.chkLandscapeLeafblowerCheck.Text = "% Electric Leafblower"
        Me.chkLandscapeLeafblowerCheck.UseVisualStyleBackColor = True
        '
        'txtLandscapeLawnmowerPercentElectric
        '
        Me.txtLandscapeLawnmowerPercentElectric.Location = New System.Drawing.Point(267, 34)
        Me.txtLandscapeLawnmowerPercentElectric.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLandscapeLawnmowerPercentElectric.Name = "txtLandscapeLawnmowerPercentElectric"
        Me.txtLandscapeLawnmowerPercentElectric.Size = New System.Drawing.Size(96, 24)
        Me.txtLandscapeLawnmowerPercentElectric.TabIndex = 73
        '
        'chkLandscapeLawnmowerCheck
        '
        Me.chkLandscapeLawnmowerCheck.AutoSize = True
        Me.chkLandscapeLawnmowerCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkLandscapeLawnmowerCheck.Location = New System.Drawing.Point(27, 37)
        Me.chkLandscapeLawnmowerCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkLandscapeLawnmowerCheck.Name = "chkLandscapeLawnmowerCheck"
        Me.chkLandscapeLawnmowerCheck.Size = New System.Drawing.Size(187, 21)
        Me.chkLandscapeLawnmowerCheck.TabIndex = 71
        Me.chkLandscapeLawnmowerCheck.Text = "% Electric Lawnmower"
        Me.chkLandscapeLawnmowerCheck.UseVisualStyleBackColor = True
        '
        'SubModuleEnergyMitigation
        '
        Me.SubModuleEnergyMitigation.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleEnergyMitigation.Controls.Add(Me.Button90)
        Me.SubModuleEnergyMitigation.Controls.Add(Me.Label107)
        Me.SubModuleEnergyMitigation.Controls.Add(Me.Label114)
        Me.SubModuleEnergyMitigation.Controls.Add(Me.GroupBox36)
        Me.SubModuleEnergyMitigation.Controls.Add(Me.GroupBox44)
        Me.SubModuleEnergyMitigation.Controls.Add(Me.GroupBox43)
        Me.SubModuleEnergyMitigation.Controls.Add(Me.Button171)
        Me.SubModuleEnergyMitigation.Controls.Add(Me.Button172)
        Me.SubModuleEnergyMitigation.Controls.Add(Me.GroupBox34)
        Me.SubModuleEnergyMitigation.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleEnergyMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleEnergyMitigation.Name = "SubModuleEnergyMitigation"
        Me.SubModuleEnergyMitigation.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleEnergyMitigation.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleEnergyMitigation.TabIndex = 3
        Me.SubModuleEnergyMitigation.Text = "Energy"
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button90.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button90.Location = New System.Drawing.Point(490, 8)
        Me.Button90.Margin = New System.Windows.Forms.Padding(4)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(125, 32)
        Me.Button90.TabIndex = 235
        Me.Button90.Text = "Import csv"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label107.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label107.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Firebrick
        Me.Label107.Location = New System.Drawing.Point(681, 26)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(450, 15)
        Me.Label107.TabIndex = 228
        Me.Label107.Text = """Remarks"" box should contain percent reduction justification."
        '
        'Label114
        '
        Me.Label114.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label114.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Firebrick
        Me.Label114.Location = New System.Drawing.Point(675, 10)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(450, 15)
        Me.Label114.TabIndex = 227
        Me.Label114.Text = "*The mitigation should be applicable to land use project evaluated."
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label167)
        Me.GroupBox36.Controls.Add(Me.chkPercentOfElectricityUseGeneratedCheck)
        Me.GroupBox36.Controls.Add(Me.txtPercentOfElectricityUseGenerated)
        Me.GroupBox36.Controls.Add(Me.chkKwhGeneratedCheck)
        Me.GroupBox36.Controls.Add(Me.txtKwhGenerated)
        Me.GroupBox36.Controls.Add(Me.chkOnSiteRenewableEnergyCheck)
        Me.GroupBox36.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox36.Location = New System.Drawing.Point(15, 240)
        Me.GroupBox36.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox36.Size = New System.Drawing.Size(453, 150)
        Me.GroupBox36.TabIndex = 80
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Alternative Energy"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Red
        Me.Label167.Location = New System.Drawing.Point(249, 38)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(175, 20)
        Me.Label167.TabIndex = 259
        Me.Label167.Text = "[AE-1, AE-2, AE-3]"
        '
        'chkPercentOfElectricityUseGeneratedCheck
        '
        Me.chkPercentOfElectricityUseGeneratedCheck.AutoSize = True
        Me.chkPercentOfElectricityUseGeneratedCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkPercentOfElectricityUseGeneratedCheck.Location = New System.Drawing.Point(48, 102)
        Me.chkPercentOfElectricityUseGeneratedCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPercentOfElectricityUseGeneratedCheck.Name = "chkPercentOfElectricityUseGeneratedCheck"
        Me.chkPercentOfElectricityUseGeneratedCheck.Size = New System.Drawing.Size(244, 21)
        Me.chkPercentOfElectricityUseGeneratedCheck.TabIndex = 78
        Me.chkPercentOfElectricityUseGeneratedCheck.Text = "% of Electricity Use Generated"
        Me.chkPercentOfElectricityUseGeneratedCheck.UseVisualStyleBackColor = True
        '
        'txtPercentOfElectricityUseGenerated
        '
        Me.txtPercentOfElectricityUseGenerated.Location = New System.Drawing.Point(335, 100)
        Me.txtPercentOfElectricityUseGenerated.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentOfElectricityUseGenerated.Name = "txtPercentOfElectricityUseGenerated"
        Me.txtPercentOfElectricityUseGenerated.Size = New System.Drawing.Size(96, 24)
        Me.txtPercentOfElectricityUseGenerated.TabIndex = 77
        '
        'chkKwhGeneratedCheck
        '
        Me.chkKwhGeneratedCheck.AutoSize = True
        Me.chkKwhGeneratedCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkKwhGeneratedCheck.Location = New System.Drawing.Point(48, 71)
        Me.chkKwhGeneratedCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkKwhGeneratedCheck.Name = "chkKwhGeneratedCheck"
        Me.chkKwhGeneratedCheck.Size = New System.Drawing.Size(140, 21)
        Me.chkKwhGeneratedCheck.TabIndex = 76
        Me.chkKwhGeneratedCheck.Text = "kWh Generated"
        Me.chkKwhGeneratedCheck.UseVisualStyleBackColor = True
        '
        'txtKwhGenerated
        '
        Me.txtKwhGenerated.Location = New System.Drawing.Point(335, 69)
        Me.txtKwhGenerated.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKwhGenerated.Name = "txtKwhGenerated"
        Me.txtKwhGenerated.Size = New System.Drawing.Size(96, 24)
        Me.txtKwhGenerated.TabIndex = 75
        '
        'chkOnSiteRenewableEnergyCheck
        '
        Me.chkOnSiteRenewableEnergyCheck.AutoSize = True
        Me.chkOnSiteRenewableEnergyCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkOnSiteRenewableEnergyCheck.Location = New System.Drawing.Point(27, 37)
        Me.chkOnSiteRenewableEnergyCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkOnSiteRenewableEnergyCheck.Name = "chkOnSiteRenewableEnergyCheck"
        Me.chkOnSiteRenewableEnergyCheck.Size = New System.Drawing.Size(215, 21)
        Me.chkOnSiteRenewableEnergyCheck.TabIndex = 71
        Me.chkOnSiteRenewableEnergyCheck.Text = "On-site Renewable Energy"
        Me.chkOnSiteRenewableEnergyCheck.UseVisualStyleBackColor = True
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.Label168)
        Me.GroupBox44.Controls.Add(Me.DataGridApplianceMitigation)
        Me.GroupBox44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox44.Location = New System.Drawing.Point(480, 40)
        Me.GroupBox44.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox44.Size = New System.Drawing.Size(720, 500)
        Me.GroupBox44.TabIndex = 80
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Energy Efficient Appliances"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Red
        Me.Label168.Location = New System.Drawing.Point(210, 1)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(67, 20)
        Me.Label168.TabIndex = 259
        Me.Label168.Text = "[BE-4]"
        '
        'DataGridApplianceMitigation
        '
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridApplianceMitigation.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridApplianceMitigation.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridApplianceMitigation.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridApplianceMitigation.ColumnHeadersHeight = 30
        Me.DataGridApplianceMitigation.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle53.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle53.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridApplianceMitigation.DefaultCellStyle = DataGridViewCellStyle53
        Me.DataGridApplianceMitigation.Location = New System.Drawing.Point(27, 49)
        Me.DataGridApplianceMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridApplianceMitigation.Name = "DataGridApplianceMitigation"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle54.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridApplianceMitigation.RowHeadersDefaultCellStyle = DataGridViewCellStyle54
        Me.DataGridApplianceMitigation.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridApplianceMitigation.RowTemplate.Height = 24
        Me.DataGridApplianceMitigation.Size = New System.Drawing.Size(680, 440)
        Me.DataGridApplianceMitigation.TabIndex = 52
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.Label166)
        Me.GroupBox43.Controls.Add(Me.Label165)
        Me.GroupBox43.Controls.Add(Me.Label41)
        Me.GroupBox43.Controls.Add(Me.Label42)
        Me.GroupBox43.Controls.Add(Me.txtInstallHighEfficiencyLightingPercentEnergyReduction)
        Me.GroupBox43.Controls.Add(Me.chkInstallHighEfficiencyLightingCheck)
        Me.GroupBox43.Controls.Add(Me.txtExceedTitle24CheckPercentImprovement)
        Me.GroupBox43.Controls.Add(Me.chkExceedTitle24Check)
        Me.GroupBox43.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox43.Location = New System.Drawing.Point(15, 40)
        Me.GroupBox43.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox43.Size = New System.Drawing.Size(453, 180)
        Me.GroupBox43.TabIndex = 74
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Building Energy"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Red
        Me.Label166.Location = New System.Drawing.Point(295, 112)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(64, 20)
        Me.Label166.TabIndex = 258
        Me.Label166.Text = "[LE-1]"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Red
        Me.Label165.Location = New System.Drawing.Point(295, 38)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(67, 20)
        Me.Label165.TabIndex = 257
        Me.Label165.Text = "[BE-1]"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label41.Location = New System.Drawing.Point(48, 145)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(213, 17)
        Me.Label41.TabIndex = 79
        Me.Label41.Text = "% Lighting Energy Reduction"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label42.Location = New System.Drawing.Point(48, 71)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(122, 17)
        Me.Label42.TabIndex = 78
        Me.Label42.Text = "% Improvement"
        '
        'txtInstallHighEfficiencyLightingPercentEnergyReduction
        '
        Me.txtInstallHighEfficiencyLightingPercentEnergyReduction.Location = New System.Drawing.Point(299, 142)
        Me.txtInstallHighEfficiencyLightingPercentEnergyReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtInstallHighEfficiencyLightingPercentEnergyReduction.Name = "txtInstallHighEfficiencyLightingPercentEnergyReduction"
        Me.txtInstallHighEfficiencyLightingPercentEnergyReduction.Size = New System.Drawing.Size(96, 24)
        Me.txtInstallHighEfficiencyLightingPercentEnergyReduction.TabIndex = 75
        '
        'chkInstallHighEfficiencyLightingCheck
        '
        Me.chkInstallHighEfficiencyLightingCheck.AutoSize = True
        Me.chkInstallHighEfficiencyLightingCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkInstallHighEfficiencyLightingCheck.Location = New System.Drawing.Point(27, 111)
        Me.chkInstallHighEfficiencyLightingCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkInstallHighEfficiencyLightingCheck.Name = "chkInstallHighEfficiencyLightingCheck"
        Me.chkInstallHighEfficiencyLightingCheck.Size = New System.Drawing.Size(238, 21)
        Me.chkInstallHighEfficiencyLightingCheck.TabIndex = 74
        Me.chkInstallHighEfficiencyLightingCheck.Text = "Install High Efficiency Lighting"
        Me.chkInstallHighEfficiencyLightingCheck.UseVisualStyleBackColor = True
        '
        'txtExceedTitle24CheckPercentImprovement
        '
        Me.txtExceedTitle24CheckPercentImprovement.Location = New System.Drawing.Point(299, 68)
        Me.txtExceedTitle24CheckPercentImprovement.Margin = New System.Windows.Forms.Padding(4)
        Me.txtExceedTitle24CheckPercentImprovement.Name = "txtExceedTitle24CheckPercentImprovement"
        Me.txtExceedTitle24CheckPercentImprovement.Size = New System.Drawing.Size(96, 24)
        Me.txtExceedTitle24CheckPercentImprovement.TabIndex = 73
        '
        'chkExceedTitle24Check
        '
        Me.chkExceedTitle24Check.AutoSize = True
        Me.chkExceedTitle24Check.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkExceedTitle24Check.Location = New System.Drawing.Point(27, 37)
        Me.chkExceedTitle24Check.Margin = New System.Windows.Forms.Padding(4)
        Me.chkExceedTitle24Check.Name = "chkExceedTitle24Check"
        Me.chkExceedTitle24Check.Size = New System.Drawing.Size(137, 21)
        Me.chkExceedTitle24Check.TabIndex = 71
        Me.chkExceedTitle24Check.Text = "Exceed Title 24"
        Me.chkExceedTitle24Check.UseVisualStyleBackColor = True
        '
        'Button171
        '
        Me.Button171.BackColor = System.Drawing.Color.Orange
        Me.Button171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button171.Location = New System.Drawing.Point(1050, 560)
        Me.Button171.Margin = New System.Windows.Forms.Padding(4)
        Me.Button171.Name = "Button171"
        Me.Button171.Size = New System.Drawing.Size(133, 33)
        Me.Button171.TabIndex = 73
        Me.Button171.Text = "Next >>"
        Me.Button171.UseVisualStyleBackColor = False
        '
        'Button172
        '
        Me.Button172.BackColor = System.Drawing.Color.Orange
        Me.Button172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button172.Location = New System.Drawing.Point(900, 560)
        Me.Button172.Margin = New System.Windows.Forms.Padding(4)
        Me.Button172.Name = "Button172"
        Me.Button172.Size = New System.Drawing.Size(133, 33)
        Me.Button172.TabIndex = 72
        Me.Button172.Text = "<< Previous"
        Me.Button172.UseVisualStyleBackColor = False
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.txtEnergyMitigationRemarks)
        Me.GroupBox34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox34.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox34.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox34.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox34.TabIndex = 58
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Remarks"
        '
        'txtEnergyMitigationRemarks
        '
        Me.txtEnergyMitigationRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtEnergyMitigationRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEnergyMitigationRemarks.Name = "txtEnergyMitigationRemarks"
        Me.txtEnergyMitigationRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtEnergyMitigationRemarks.TabIndex = 32
        Me.txtEnergyMitigationRemarks.Text = ""
        '
        'SubModuleWaterMitigation
        '
        Me.SubModuleWaterMitigation.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleWaterMitigation.Controls.Add(Me.Button75)
        Me.SubModuleWaterMitigation.Controls.Add(Me.Label129)
        Me.SubModuleWaterMitigation.Controls.Add(Me.Label136)
        Me.SubModuleWaterMitigation.Controls.Add(Me.Button178)
        Me.SubModuleWaterMitigation.Controls.Add(Me.Button179)
        Me.SubModuleWaterMitigation.Controls.Add(Me.txtDefaultEvapotranspiration)
        Me.SubModuleWaterMitigation.Controls.Add(Me.txtEvapotranspiration)
        Me.SubModuleWaterMitigation.Controls.Add(Me.GroupBox52)
        Me.SubModuleWaterMitigation.Controls.Add(Me.GroupBox35)
        Me.SubModuleWaterMitigation.Controls.Add(Me.GroupBox47)
        Me.SubModuleWaterMitigation.Controls.Add(Me.GroupBox46)
        Me.SubModuleWaterMitigation.Controls.Add(Me.GroupBox45)
        Me.SubModuleWaterMitigation.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleWaterMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleWaterMitigation.Name = "SubModuleWaterMitigation"
        Me.SubModuleWaterMitigation.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleWaterMitigation.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleWaterMitigation.TabIndex = 4
        Me.SubModuleWaterMitigation.Text = "Water"
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button75.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.Location = New System.Drawing.Point(677, 55)
        Me.Button75.Margin = New System.Windows.Forms.Padding(4)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(125, 32)
        Me.Button75.TabIndex = 231
        Me.Button75.Text = "Import csv"
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label129.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label129.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Firebrick
        Me.Label129.Location = New System.Drawing.Point(681, 26)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(450, 15)
        Me.Label129.TabIndex = 230
        Me.Label129.Text = """Remarks"" box should contain percent reduction justification."
        '
        'Label136
        '
        Me.Label136.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label136.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Firebrick
        Me.Label136.Location = New System.Drawing.Point(675, 10)
        Me.Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label136.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(450, 15)
        Me.Label136.TabIndex = 229
        Me.Label136.Text = "*The mitigation should be applicable to land use project evaluated."
        '
        'Button178
        '
        Me.Button178.BackColor = System.Drawing.Color.Orange
        Me.Button178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button178.Location = New System.Drawing.Point(1050, 560)
        Me.Button178.Margin = New System.Windows.Forms.Padding(4)
        Me.Button178.Name = "Button178"
        Me.Button178.Size = New System.Drawing.Size(133, 33)
        Me.Button178.TabIndex = 65
        Me.Button178.Text = "Next >>"
        Me.Button178.UseVisualStyleBackColor = False
        '
        'Button179
        '
        Me.Button179.BackColor = System.Drawing.Color.Orange
        Me.Button179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button179.Location = New System.Drawing.Point(900, 560)
        Me.Button179.Margin = New System.Windows.Forms.Padding(4)
        Me.Button179.Name = "Button179"
        Me.Button179.Size = New System.Drawing.Size(133, 33)
        Me.Button179.TabIndex = 64
        Me.Button179.Text = "<< Previous"
        Me.Button179.UseVisualStyleBackColor = False
        '
        'txtDefaultEvapotranspiration
        '
        Me.txtDefaultEvapotranspiration.Location = New System.Drawing.Point(1237, 293)
        Me.txtDefaultEvapotranspiration.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultEvapotranspiration.Name = "txtDefaultEvapotranspiration"
        Me.txtDefaultEvapotranspiration.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultEvapotranspiration.TabIndex = 124
        Me.txtDefaultEvapotranspiration.Visible = False
        '
        'txtEvapotranspiration
        '
        Me.txtEvapotranspiration.Location = New System.Drawing.Point(1220, 283)
        Me.txtEvapotranspiration.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEvapotranspiration.Name = "txtEvapotranspiration"
        Me.txtEvapotranspiration.Size = New System.Drawing.Size(96, 24)
        Me.txtEvapotranspiration.TabIndex = 125
        Me.txtEvapotranspiration.Visible = False
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.Label170)
        Me.GroupBox52.Controls.Add(Me.chkApplyWaterConservationStrategyCheck)
        Me.GroupBox52.Controls.Add(Me.Label71)
        Me.GroupBox52.Controls.Add(Me.Label73)
        Me.GroupBox52.Controls.Add(Me.txtApplyWaterConservationStrategyPercentReductionOutdoor)
        Me.GroupBox52.Controls.Add(Me.Label72)
        Me.GroupBox52.Controls.Add(Me.txtApplyWaterConservationStrategyPercentReductionIndoor)
        Me.GroupBox52.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox52.Location = New System.Drawing.Point(15, 40)
        Me.GroupBox52.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox52.Size = New System.Drawing.Size(455, 170)
        Me.GroupBox52.TabIndex = 111
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "Water Conservation Strategy"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Red
        Me.Label170.Location = New System.Drawing.Point(315, 60)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(90, 20)
        Me.Label170.TabIndex = 259
        Me.Label170.Text = "[WUW-2]"
        '
        'chkApplyWaterConservationStrategyCheck
        '
        Me.chkApplyWaterConservationStrategyCheck.AutoSize = True
        Me.chkApplyWaterConservationStrategyCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkApplyWaterConservationStrategyCheck.Location = New System.Drawing.Point(27, 62)
        Me.chkApplyWaterConservationStrategyCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkApplyWaterConservationStrategyCheck.Name = "chkApplyWaterConservationStrategyCheck"
        Me.chkApplyWaterConservationStrategyCheck.Size = New System.Drawing.Size(281, 21)
        Me.chkApplyWaterConservationStrategyCheck.TabIndex = 103
        Me.chkApplyWaterConservationStrategyCheck.Text = "Apply Water Conservation Strategy"
        Me.chkApplyWaterConservationStrategyCheck.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label71.Location = New System.Drawing.Point(48, 96)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(150, 17)
        Me.Label71.TabIndex = 104
        Me.Label71.Text = "% Reduction Indoor"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
    End Sub
End Class
