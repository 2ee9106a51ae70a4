Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Button104
        '
        Me.Button104.Location = New System.Drawing.Point(1070, 60)
        Me.Button104.Margin = New System.Windows.Forms.Padding(4)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(125, 32)
        Me.Button104.TabIndex = 78
        Me.Button104.Text = "Undo"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button105.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button105.Location = New System.Drawing.Point(750, 60)
        Me.Button105.Margin = New System.Windows.Forms.Padding(4)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(125, 32)
        Me.Button105.TabIndex = 77
        Me.Button105.Text = "Import csv"
        Me.Button105.UseVisualStyleBackColor = False
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button106.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button106.Location = New System.Drawing.Point(910, 60)
        Me.Button106.Margin = New System.Windows.Forms.Padding(4)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(125, 32)
        Me.Button106.TabIndex = 76
        Me.Button106.Text = "Default"
        Me.Button106.UseVisualStyleBackColor = False
        '
        'ModuleWater
        '
        Me.ModuleWater.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleWater.Controls.Add(Me.Button107)
        Me.ModuleWater.Controls.Add(Me.Button108)
        Me.ModuleWater.Controls.Add(Me.GroupBox22)
        Me.ModuleWater.Controls.Add(Me.Label120)
        Me.ModuleWater.Controls.Add(Me.DataGridWater)
        Me.ModuleWater.Controls.Add(Me.Button109)
        Me.ModuleWater.Controls.Add(Me.Button110)
        Me.ModuleWater.Controls.Add(Me.Button111)
        Me.ModuleWater.Location = New System.Drawing.Point(4, 24)
        Me.ModuleWater.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleWater.Name = "ModuleWater"
        Me.ModuleWater.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleWater.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleWater.TabIndex = 20
        Me.ModuleWater.Text = "Water"
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.Color.Orange
        Me.Button107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button107.Location = New System.Drawing.Point(1080, 640)
        Me.Button107.Margin = New System.Windows.Forms.Padding(4)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(133, 33)
        Me.Button107.TabIndex = 81
        Me.Button107.Text = "Next >>"
        Me.Button107.UseVisualStyleBackColor = False
        '
        'Button108
        '
        Me.Button108.BackColor = System.Drawing.Color.Orange
        Me.Button108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button108.Location = New System.Drawing.Point(930, 640)
        Me.Button108.Margin = New System.Windows.Forms.Padding(4)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(133, 33)
        Me.Button108.TabIndex = 80
        Me.Button108.Text = "<< Previous"
        Me.Button108.UseVisualStyleBackColor = False
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.txtWaterRemarks)
        Me.GroupBox22.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox22.Location = New System.Drawing.Point(45, 670)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox22.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox22.TabIndex = 104
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Remarks"
        '
        'txtWaterRemarks
        '
        Me.txtWaterRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtWaterRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWaterRemarks.Name = "txtWaterRemarks"
        Me.txtWaterRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtWaterRemarks.TabIndex = 32
        Me.txtWaterRemarks.Text = ""
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(13, 12)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(425, 25)
        Me.Label120.TabIndex = 83
        Me.Label120.Text = "Operational - Water and Wastewater"
        '
        'DataGridWater
        '
        DataGridViewCellStyle88.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridWater.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle88
        Me.DataGridWater.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle89.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle89.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle89.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridWater.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle89
        Me.DataGridWater.ColumnHeadersHeight = 150
        Me.DataGridWater.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle90.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle90.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle90.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle90.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle90.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle90.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridWater.DefaultCellStyle = DataGridViewCellStyle90
        Me.DataGridWater.Location = New System.Drawing.Point(45, 105)
        Me.DataGridWater.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridWater.Name = "DataGridWater"
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle91.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle91.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle91.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle91.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridWater.RowHeadersDefaultCellStyle = DataGridViewCellStyle91
        Me.DataGridWater.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridWater.RowTemplate.Height = 24
        Me.DataGridWater.Size = New System.Drawing.Size(1170, 490)
        Me.DataGridWater.TabIndex = 82
        '
        'Button109
        '
        Me.Button109.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button109.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button109.Location = New System.Drawing.Point(1070, 60)
        Me.Button109.Margin = New System.Windows.Forms.Padding(4)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(125, 32)
        Me.Button109.TabIndex = 78
        Me.Button109.Text = "Undo"
        Me.Button109.UseVisualStyleBackColor = False
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button110.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button110.Location = New System.Drawing.Point(750, 60)
        Me.Button110.Margin = New System.Windows.Forms.Padding(4)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(125, 32)
        Me.Button110.TabIndex = 77
        Me.Button110.Text = "Import csv"
        Me.Button110.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button111.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button111.Location = New System.Drawing.Point(910, 60)
        Me.Button111.Margin = New System.Windows.Forms.Padding(4)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(125, 32)
        Me.Button111.TabIndex = 76
        Me.Button111.Text = "Default"
        Me.Button111.UseVisualStyleBackColor = False
        '
        'ModuleSolidWaste
        '
        Me.ModuleSolidWaste.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleSolidWaste.Controls.Add(Me.Button112)
        Me.ModuleSolidWaste.Controls.Add(Me.Button113)
        Me.ModuleSolidWaste.Controls.Add(Me.DataGridSolidWaste)
        Me.ModuleSolidWaste.Controls.Add(Me.GroupBox23)
        Me.ModuleSolidWaste.Controls.Add(Me.Label121)
        Me.ModuleSolidWaste.Controls.Add(Me.Button114)
        Me.ModuleSolidWaste.Controls.Add(Me.Button115)
        Me.ModuleSolidWaste.Controls.Add(Me.Button116)
        Me.ModuleSolidWaste.Location = New System.Drawing.Point(4, 24)
        Me.ModuleSolidWaste.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleSolidWaste.Name = "ModuleSolidWaste"
        Me.ModuleSolidWaste.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleSolidWaste.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleSolidWaste.TabIndex = 21
        Me.ModuleSolidWaste.Text = "Waste"
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.Orange
        Me.Button112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button112.Location = New System.Drawing.Point(1080, 640)
        Me.Button112.Margin = New System.Windows.Forms.Padding(4)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(133, 33)
        Me.Button112.TabIndex = 81
        Me.Button112.Text = "Next >>"
        Me.Button112.UseVisualStyleBackColor = False
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.Orange
        Me.Button113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button113.Location = New System.Drawing.Point(930, 640)
        Me.Button113.Margin = New System.Windows.Forms.Padding(4)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(133, 33)
        Me.Button113.TabIndex = 80
        Me.Button113.Text = "<< Previous"
        Me.Button113.UseVisualStyleBackColor = False
        '
        'DataGridSolidWaste
        '
        DataGridViewCellStyle92.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridSolidWaste.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle92
        Me.DataGridSolidWaste.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle93.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle93.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle93.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle93.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridSolidWaste.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle93
        Me.DataGridSolidWaste.ColumnHeadersHeight = 60
        Me.DataGridSolidWaste.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridSolidWaste.Location = New System.Drawing.Point(45, 105)
        Me.DataGridSolidWaste.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridSolidWaste.Name = "DataGridSolidWaste"
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle94.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle94.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle94.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle94.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridSolidWaste.RowHeadersDefaultCellStyle = DataGridViewCellStyle94
        Me.DataGridSolidWaste.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridSolidWaste.RowTemplate.Height = 24
        Me.DataGridSolidWaste.Size = New System.Drawing.Size(1170, 490)
        Me.DataGridSolidWaste.TabIndex = 106
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.txtSolidWasteRemarks)
        Me.GroupBox23.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox23.Location = New System.Drawing.Point(45, 670)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox23.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox23.TabIndex = 105
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Remarks"
        '
        'txtSolidWasteRemarks
        '
        Me.txtSolidWasteRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtSolidWasteRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSolidWasteRemarks.Name = "txtSolidWasteRemarks"
        Me.txtSolidWasteRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtSolidWasteRemarks.TabIndex = 32
        Me.txtSolidWasteRemarks.Text = ""
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(13, 12)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(300, 25)
        Me.Label121.TabIndex = 83
        Me.Label121.Text = "Operational - Solid Waste"
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button114.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button114.Location = New System.Drawing.Point(1070, 60)
        Me.Button114.Margin = New System.Windows.Forms.Padding(4)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(125, 32)
        Me.Button114.TabIndex = 78
        Me.Button114.Text = "Undo"
        Me.Button114.UseVisualStyleBackColor = False
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button115.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button115.Location = New System.Drawing.Point(750, 60)
        Me.Button115.Margin = New System.Windows.Forms.Padding(4)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(125, 32)
        Me.Button115.TabIndex = 77
        Me.Button115.Text = "Import csv"
        Me.Button115.UseVisualStyleBackColor = False
        '
        'Button116
        '
        Me.Button116.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button116.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button116.Location = New System.Drawing.Point(910, 60)
        Me.Button116.Margin = New System.Windows.Forms.Padding(4)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(125, 32)
        Me.Button116.TabIndex = 76
        Me.Button116.Text = "Default"
        Me.Button116.UseVisualStyleBackColor = False
        '
        'ModuleOperationalOffRoadEquipment
        '
        Me.ModuleOperationalOffRoadEquipment.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.GroupBox75)
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.Button153)
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.Button154)
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.DataGridOperationalOffRoadEquipment)
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.Label138)
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.Button157)
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.Button162)
        Me.ModuleOperationalOffRoadEquipment.Controls.Add(Me.Button173)
        Me.ModuleOperationalOffRoadEquipment.Location = New System.Drawing.Point(4, 24)
        Me.ModuleOperationalOffRoadEquipment.Name = "ModuleOperationalOffRoadEquipment"
        Me.ModuleOperationalOffRoadEquipment.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleOperationalOffRoadEquipment.TabIndex = 22
        Me.ModuleOperationalOffRoadEquipment.Text = "Operational Off-Road Equipment"
        '
        'GroupBox75
        '
        Me.GroupBox75.Controls.Add(Me.txtOperationalOffRoadEquipmentRemarks)
        Me.GroupBox75.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox75.Location = New System.Drawing.Point(33, 663)
        Me.GroupBox75.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox75.Name = "GroupBox75"
        Me.GroupBox75.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox75.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox75.TabIndex = 114
        Me.GroupBox75.TabStop = False
        Me.GroupBox75.Text = "Remarks"
        '
        'txtOperationalOffRoadEquipmentRemarks
        '
        Me.txtOperationalOffRoadEquipmentRemarks.Location = New System.Drawing.Point(8, 20)
        Me.txtOperationalOffRoadEquipmentRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOperationalOffRoadEquipmentRemarks.Name = "txtOperationalOffRoadEquipmentRemarks"
        Me.txtOperationalOffRoadEquipmentRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtOperationalOffRoadEquipmentRemarks.TabIndex = 32
        Me.txtOperationalOffRoadEquipmentRemarks.Text = ""
        '
        'Button153
        '
        Me.Button153.BackColor = System.Drawing.Color.Orange
        Me.Button153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button153.Location = New System.Drawing.Point(1062, 625)
        Me.Button153.Margin = New System.Windows.Forms.Padding(4)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(133, 33)
        Me.Button153.TabIndex = 111
        Me.Button153.Text = "Next >>"
        Me.Button153.UseVisualStyleBackColor = False
        '
        'Button154
        '
        Me.Button154.BackColor = System.Drawing.Color.Orange
        Me.Button154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button154.Location = New System.Drawing.Point(910, 625)
        Me.Button154.Margin = New System.Windows.Forms.Padding(4)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(133, 33)
        Me.Button154.TabIndex = 110
        Me.Button154.Text = "<< Previous"
        Me.Button154.UseVisualStyleBackColor = False
        '
        'DataGridOperationalOffRoadEquipment
        '
        DataGridViewCellStyle95.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridOperationalOffRoadEquipment.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle95
        Me.DataGridOperationalOffRoadEquipment.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle96.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle96.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle96.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle96.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle96.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridOperationalOffRoadEquipment.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle96
        Me.DataGridOperationalOffRoadEquipment.ColumnHeadersHeight = 60
        Me.DataGridOperationalOffRoadEquipment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridOperationalOffRoadEquipment.Location = New System.Drawing.Point(33, 116)
        Me.DataGridOperationalOffRoadEquipment.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridOperationalOffRoadEquipment.Name = "DataGridOperationalOffRoadEquipment"
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle97.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle97.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle97.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle97.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridOperationalOffRoadEquipment.RowHeadersDefaultCellStyle = DataGridViewCellStyle97
        Me.DataGridOperationalOffRoadEquipment.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridOperationalOffRoadEquipment.RowTemplate.Height = 24
        Me.DataGridOperationalOffRoadEquipment.Size = New System.Drawing.Size(1170, 490)
        Me.DataGridOperationalOffRoadEquipment.TabIndex = 113
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(13, 51)
        Me.Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(394, 25)
        Me.Label138.TabIndex = 112
        Me.Label138.Text = "Operational - Off-Road Equipment"
        '
        'Button157
        '
        Me.Button157.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button157.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button157.Location = New System.Drawing.Point(1070, 74)
        Me.Button157.Margin = New System.Windows.Forms.Padding(4)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(125, 32)
        Me.Button157.TabIndex = 109
        Me.Button157.Text = "Undo"
        Me.Button157.UseVisualStyleBackColor = False
        '
        'Button162
        '
        Me.Button162.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button162.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button162.Location = New System.Drawing.Point(752, 74)
        Me.Button162.Margin = New System.Windows.Forms.Padding(4)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(125, 32)
        Me.Button162.TabIndex = 108
        Me.Button162.Text = "Import csv"
        Me.Button162.UseVisualStyleBackColor = False
        '
        'Button173
        '
        Me.Button173.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button173.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button173.Location = New System.Drawing.Point(910, 74)
        Me.Button173.Margin = New System.Windows.Forms.Padding(4)
        Me.Button173.Name = "Button173"
        Me.Button173.Size = New System.Drawing.Size(125, 32)
        Me.Button173.TabIndex = 107
        Me.Button173.Text = "Default"
        Me.Button173.UseVisualStyleBackColor = False
        '
        'ModuleVegetation
        '
        Me.ModuleVegetation.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleVegetation.Controls.Add(Me.TabVegetation)
        Me.ModuleVegetation.Controls.Add(Me.Label37)
        Me.ModuleVegetation.Controls.Add(Me.GroupBox30)
        Me.ModuleVegetation.Controls.Add(Me.Button145)
        Me.ModuleVegetation.Controls.Add(Me.Button146)
        Me.ModuleVegetation.Location = New System.Drawing.Point(4, 24)
        Me.ModuleVegetation.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleVegetation.Name = "ModuleVegetation"
        Me.ModuleVegetation.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleVegetation.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleVegetation.TabIndex = 10
        Me.ModuleVegetation.Text = "Vegetation"
        '
        'TabVegetation
        '
        Me.TabVegetation.Controls.Add(Me.SubModuleLandUseChange)
        Me.TabVegetation.Controls.Add(Me.SubModuleSequestration)
        Me.TabVegetation.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabVegetation.Location = New System.Drawing.Point(15, 55)
        Me.TabVegetation.Margin = New System.Windows.Forms.Padding(4)
        Me.TabVegetation.Name = "TabVegetation"
        Me.TabVegetation.SelectedIndex = 0
        Me.TabVegetation.Size = New System.Drawing.Size(1210, 704)
        Me.TabVegetation.TabIndex = 102
        '
        'SubModuleLandUseChange
        '
        Me.SubModuleLandUseChange.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleLandUseChange.Controls.Add(Me.Button135)
        Me.SubModuleLandUseChange.Controls.Add(Me.Button136)
        Me.SubModuleLandUseChange.Controls.Add(Me.DataGridLandUseChange)
        Me.SubModuleLandUseChange.Controls.Add(Me.GroupBox28)
        Me.SubModuleLandUseChange.Controls.Add(Me.Button137)
        Me.SubModuleLandUseChange.Controls.Add(Me.Button138)
        Me.SubModuleLandUseChange.Controls.Add(Me.Button139)
        Me.SubModuleLandUseChange.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleLandUseChange.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleLandUseChange.Name = "SubModuleLandUseChange"
        Me.SubModuleLandUseChange.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleLandUseChange.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleLandUseChange.TabIndex = 0
        Me.SubModuleLandUseChange.Text = "Land Use Change"
        '
        'Button135
        '
        Me.Button135.BackColor = System.Drawing.Color.Orange
        Me.Button135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button135.Location = New System.Drawing.Point(1050, 560)
        Me.Button135.Margin = New System.Windows.Forms.Padding(4)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(133, 33)
        Me.Button135.TabIndex = 67
        Me.Button135.Text = "Next >>"
        Me.Button135.UseVisualStyleBackColor = False
        '
        'Button136
        '
        Me.Button136.BackColor = System.Drawing.Color.Orange
        Me.Button136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button136.Location = New System.Drawing.Point(900, 560)
        Me.Button136.Margin = New System.Windows.Forms.Padding(4)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(133, 33)
        Me.Button136.TabIndex = 66
        Me.Button136.Text = "<< Previous"
        Me.Button136.UseVisualStyleBackColor = False
        '
        'DataGridLandUseChange
        '
        DataGridViewCellStyle98.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridLandUseChange.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle98
        Me.DataGridLandUseChange.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle99.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle99.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle99.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle99.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridLandUseChange.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle99
        Me.DataGridLandUseChange.ColumnHeadersHeight = 80
        Me.DataGridLandUseChange.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridLandUseChange.Location = New System.Drawing.Point(77, 76)
        Me.DataGridLandUseChange.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridLandUseChange.Name = "DataGridLandUseChange"
        DataGridViewCellStyle100.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle100.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle100.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle100.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle100.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridLandUseChange.RowHeadersDefaultCellStyle = DataGridViewCellStyle100
        Me.DataGridLandUseChange.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridLandUseChange.RowTemplate.Height = 24
        Me.DataGridLandUseChange.Size = New System.Drawing.Size(800, 460)
        Me.DataGridLandUseChange.TabIndex = 79
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.txtLandUseChangeRemarks)
        Me.GroupBox28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox28.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox28.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox28.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox28.TabIndex = 69
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Remarks"
        '
        'txtLandUseChangeRemarks
        '
        Me.txtLandUseChangeRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtLandUseChangeRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLandUseChangeRemarks.Name = "txtLandUseChangeRemarks"
        Me.txtLandUseChangeRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtLandUseChangeRemarks.TabIndex = 32
        Me.txtLandUseChangeRemarks.Text = ""
        '
        'Button137
        '
        Me.Button137.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button137.Location = New System.Drawing.Point(740, 28)
        Me.Button137.Margin = New System.Windows.Forms.Padding(4)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(125, 32)
        Me.Button137.TabIndex = 42
        Me.Button137.Text = "Undo"
        Me.Button137.UseVisualStyleBackColor = False
        '
        'Button138
        '
        Me.Button138.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button138.Location = New System.Drawing.Point(405, 28)
        Me.Button138.Margin = New System.Windows.Forms.Padding(4)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(125, 32)
        Me.Button138.TabIndex = 39
        Me.Button138.Text = "Import csv"
        Me.Button138.UseVisualStyleBackColor = False
        '
        'Button139
        '
        Me.Button139.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button139.Location = New System.Drawing.Point(570, 28)
        Me.Button139.Margin = New System.Windows.Forms.Padding(4)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(125, 32)
        Me.Button139.TabIndex = 38
        Me.Button139.Text = "Default"
        Me.Button139.UseVisualStyleBackColor = False
        '
        'SubModuleSequestration
        '
        Me.SubModuleSequestration.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleSequestration.Controls.Add(Me.Button140)
        Me.SubModuleSequestration.Controls.Add(Me.Button141)
        Me.SubModuleSequestration.Controls.Add(Me.DataGridSequestration)
        Me.SubModuleSequestration.Controls.Add(Me.GroupBox29)
        Me.SubModuleSequestration.Controls.Add(Me.Button142)
        Me.SubModuleSequestration.Controls.Add(Me.Button143)
        Me.SubModuleSequestration.Controls.Add(Me.Button144)
        Me.SubModuleSequestration.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleSequestration.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleSequestration.Name = "SubModuleSequestration"
        Me.SubModuleSequestration.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleSequestration.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleSequestration.TabIndex = 3
        Me.SubModuleSequestration.Text = "Sequestration"
        '
        'Button140
        '
        Me.Button140.BackColor = System.Drawing.Color.Orange
        Me.Button140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button140.Location = New System.Drawing.Point(1050, 560)
        Me.Button140.Margin = New System.Windows.Forms.Padding(4)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(133, 33)
        Me.Button140.TabIndex = 84
        Me.Button140.Text = "Next >>"
        Me.Button140.UseVisualStyleBackColor = False
        '
        'Button141
        '
        Me.Button141.BackColor = System.Drawing.Color.Orange
        Me.Button141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button141.Location = New System.Drawing.Point(900, 560)
        Me.Button141.Margin = New System.Windows.Forms.Padding(4)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(133, 33)
        Me.Button141.TabIndex = 83
        Me.Button141.Text = "<< Previous"
        Me.Button141.UseVisualStyleBackColor = False
        '
        'DataGridSequestration
        '
        DataGridViewCellStyle101.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridSequestration.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle101
        Me.DataGridSequestration.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle102.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle102.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle102.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle102.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle102.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridSequestration.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle102
        Me.DataGridSequestration.ColumnHeadersHeight = 80
        Me.DataGridSequestration.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridSequestration.Location = New System.Drawing.Point(77, 76)
        Me.DataGridSequestration.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridSequestration.Name = "DataGridSequestration"
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle103.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle103.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle103.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle103.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridSequestration.RowHeadersDefaultCellStyle = DataGridViewCellStyle103
        Me.DataGridSequestration.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridSequestration.RowTemplate.Height = 24
        Me.DataGridSequestration.Size = New System.Drawing.Size(800, 460)
        Me.DataGridSequestration.TabIndex = 86
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.txtSequestrationRemarks)
        Me.GroupBox29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox29.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox29.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox29.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox29.TabIndex = 85
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Remarks"
        '
        'txtSequestrationRemarks
        '
        Me.txtSequestrationRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtSequestrationRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSequestrationRemarks.Name = "txtSequestrationRemarks"
        Me.txtSequestrationRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtSequestrationRemarks.TabIndex = 32
        Me.txtSequestrationRemarks.Text = ""
        '
        'Button142
        '
        Me.Button142.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button142.Location = New System.Drawing.Point(740, 28)
        Me.Button142.Margin = New System.Windows.Forms.Padding(4)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(125, 32)
        Me.Button142.TabIndex = 82
        Me.Button142.Text = "Undo"
        Me.Button142.UseVisualStyleBackColor = False
        '
        'Button143
        '
        Me.Button143.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button143.Location = New System.Drawing.Point(405, 28)
        Me.Button143.Margin = New System.Windows.Forms.Padding(4)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(125, 32)
        Me.Button143.TabIndex = 81
        Me.Button143.Text = "Import csv"
        Me.Button143.UseVisualStyleBackColor = False
        '
        'Button144
        '
        Me.Button144.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button144.Location = New System.Drawing.Point(570, 28)
        Me.Button144.Margin = New System.Windows.Forms.Padding(4)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(125, 32)
        Me.Button144.TabIndex = 80
        Me.Button144.Text = "Default"
        Me.Button144.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(13, 12)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(133, 25)
        Me.Label37.TabIndex = 101
        Me.Label37.Text = "Vegetation"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.RichTextBox3)
        Me.GroupBox30.Location = New System.Drawing.Point(37, 773)
        Me.GroupBox30.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox30.Size = New System.Drawing.Size(1339, 98)
        Me.GroupBox30.TabIndex = 99
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Remarks"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(8, 17)
        Me.RichTextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(1321, 74)
        Me.RichTextBox3.TabIndex = 32
        Me.RichTextBox3.Text = ""
        '
        'Button145
        '
        Me.Button145.Location = New System.Drawing.Point(1247, 720)
        Me.Button145.Margin = New System.Windows.Forms.Padding(4)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(88, 28)
        Me.Button145.TabIndex = 98
        Me.Button145.Text = "Next >>"
        Me.Button145.UseVisualStyleBackColor = True
        '
        'Button146
        '
        Me.Button146.Location = New System.Drawing.Point(1133, 720)
        Me.Button146.Margin = New System.Windows.Forms.Padding(4)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(88, 28)
        Me.Button146.TabIndex = 97
        Me.Button146.Text = "< Previous"
        Me.Button146.UseVisualStyleBackColor = True
        '
        'ModuleMitigation
        '
        Me.ModuleMitigation.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleMitigation.Controls.Add(Me.Label123)
        Me.ModuleMitigation.Controls.Add(Me.TabMitigation)
        Me.ModuleMitigation.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModuleMitigation.Location = New System.Drawing.Point(4, 24)
        Me.ModuleMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleMitigation.Name = "ModuleMitigation"
        Me.ModuleMitigation.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleMitigation.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleMitigation.TabIndex = 11
        Me.ModuleMitigation.Text = "Mitigation"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(13, 12)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(125, 25)
        Me.Label123.TabIndex = 69
        Me.Label123.Text = "Mitigation"
        '
        'TabMitigation
        '
        Me.TabMitigation.Controls.Add(Me.SubModuleConstEquipMitigation)
        Me.TabMitigation.Controls.Add(Me.SubModuleTraffic)
        Me.TabMitigation.Controls.Add(Me.SubModuleAreaMitigation)
        Me.TabMitigation.Controls.Add(Me.SubModuleEnergyMitigation)
        Me.TabMitigation.Controls.Add(Me.SubModuleWaterMitigation)
        Me.TabMitigation.Controls.Add(Me.SubModuleWasteMitigation)
        Me.TabMitigation.Location = New System.Drawing.Point(15, 55)
        Me.TabMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.TabMitigation.Name = "TabMitigation"
        Me.TabMitigation.SelectedIndex = 0
        Me.TabMitigation.Size = New System.Drawing.Size(1210, 704)
        Me.TabMitigation.TabIndex = 2
        '
        'SubModuleConstEquipMitigation
        '
        Me.SubModuleConstEquipMitigation.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleConstEquipMitigation.Controls.Add(Me.Label131)
        Me.SubModuleConstEquipMitigation.Controls.Add(Me.Label104)
        Me.SubModuleConstEquipMitigation.Controls.Add(Me.Button148)
        Me.SubModuleConstEquipMitigation.Controls.Add(Me.Button147)
        Me.SubModuleConstEquipMitigation.Controls.Add(Me.GroupBox31)
        Me.SubModuleConstEquipMitigation.Controls.Add(Me.GroupBox63)
        Me.SubModuleConstEquipMitigation.Controls.Add(Me.GroupBox62)
        Me.SubModuleConstEquipMitigation.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleConstEquipMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleConstEquipMitigation.Name = "SubModuleConstEquipMitigation"
        Me.SubModuleConstEquipMitigation.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleConstEquipMitigation.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleConstEquipMitigation.TabIndex = 0
        Me.SubModuleConstEquipMitigation.Text = "Construction"
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label131.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label131.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Firebrick
        Me.Label131.Location = New System.Drawing.Point(121, 579)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(450, 15)
        Me.Label131.TabIndex = 96
        Me.Label131.Text = """Remarks"" box should contain percent reduction justification."
        '
        'Label104
        '
        Me.Label104.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label104.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Firebrick
        Me.Label104.Location = New System.Drawing.Point(115, 563)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.MaximumSize = New System.Drawing.Size(520, 35)
    End Sub

End Class
