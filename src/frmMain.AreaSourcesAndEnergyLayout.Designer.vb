Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        Me.Button76.Size = New System.Drawing.Size(125, 32)
        Me.Button76.TabIndex = 39
        Me.Button76.Text = "Import csv"
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button77.Location = New System.Drawing.Point(904, 25)
        Me.Button77.Margin = New System.Windows.Forms.Padding(4)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(125, 32)
        Me.Button77.TabIndex = 38
        Me.Button77.Text = "Default"
        Me.Button77.UseVisualStyleBackColor = False
        '
        'SubModuleConsumerProducts
        '
        Me.SubModuleConsumerProducts.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleConsumerProducts.Controls.Add(Me.Button79)
        Me.SubModuleConsumerProducts.Controls.Add(Me.Button78)
        Me.SubModuleConsumerProducts.Controls.Add(Me.Button67)
        Me.SubModuleConsumerProducts.Controls.Add(Me.GroupBox18)
        Me.SubModuleConsumerProducts.Controls.Add(Me.GroupBox19)
        Me.SubModuleConsumerProducts.Controls.Add(Me.Button87)
        Me.SubModuleConsumerProducts.Controls.Add(Me.Button91)
        Me.SubModuleConsumerProducts.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleConsumerProducts.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleConsumerProducts.Name = "SubModuleConsumerProducts"
        Me.SubModuleConsumerProducts.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleConsumerProducts.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleConsumerProducts.TabIndex = 2
        Me.SubModuleConsumerProducts.Text = "Consumer Products"
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.Orange
        Me.Button79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.Location = New System.Drawing.Point(900, 560)
        Me.Button79.Margin = New System.Windows.Forms.Padding(4)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(133, 33)
        Me.Button79.TabIndex = 70
        Me.Button79.Text = "<< Previous"
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.Orange
        Me.Button78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.Location = New System.Drawing.Point(1050, 560)
        Me.Button78.Margin = New System.Windows.Forms.Padding(4)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(133, 33)
        Me.Button78.TabIndex = 71
        Me.Button78.Text = "Next >>"
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button67.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.Location = New System.Drawing.Point(90, 53)
        Me.Button67.Margin = New System.Windows.Forms.Padding(4)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(125, 32)
        Me.Button67.TabIndex = 87
        Me.Button67.Text = "Import csv"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.txtDefaultROG_EF)
        Me.GroupBox18.Controls.Add(Me.txtROG_EF)
        Me.GroupBox18.Controls.Add(Me.Label34)
        Me.GroupBox18.Location = New System.Drawing.Point(60, 105)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox18.Size = New System.Drawing.Size(527, 84)
        Me.GroupBox18.TabIndex = 86
        Me.GroupBox18.TabStop = False
        '
        'txtDefaultROG_EF
        '
        Me.txtDefaultROG_EF.Location = New System.Drawing.Point(421, 37)
        Me.txtDefaultROG_EF.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultROG_EF.Name = "txtDefaultROG_EF"
        Me.txtDefaultROG_EF.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultROG_EF.TabIndex = 86
        Me.txtDefaultROG_EF.Visible = False
        '
        'txtROG_EF
        '
        Me.txtROG_EF.Location = New System.Drawing.Point(331, 33)
        Me.txtROG_EF.Margin = New System.Windows.Forms.Padding(4)
        Me.txtROG_EF.Name = "txtROG_EF"
        Me.txtROG_EF.Size = New System.Drawing.Size(160, 24)
        Me.txtROG_EF.TabIndex = 79
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(27, 37)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(255, 17)
        Me.Label34.TabIndex = 78
        Me.Label34.Text = "Emission Factor (lb ROG/sqft/year)"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.txtConsumerProductsRemarks)
        Me.GroupBox19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox19.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox19.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox19.TabIndex = 85
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Remarks"
        '
        'txtConsumerProductsRemarks
        '
        Me.txtConsumerProductsRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtConsumerProductsRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtConsumerProductsRemarks.Name = "txtConsumerProductsRemarks"
        Me.txtConsumerProductsRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtConsumerProductsRemarks.TabIndex = 32
        Me.txtConsumerProductsRemarks.Text = ""
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button87.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button87.Location = New System.Drawing.Point(417, 53)
        Me.Button87.Margin = New System.Windows.Forms.Padding(4)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(125, 32)
        Me.Button87.TabIndex = 50
        Me.Button87.Text = "Undo"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button91.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button91.Location = New System.Drawing.Point(253, 53)
        Me.Button91.Margin = New System.Windows.Forms.Padding(4)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(125, 32)
        Me.Button91.TabIndex = 46
        Me.Button91.Text = "Default"
        Me.Button91.UseVisualStyleBackColor = False
        '
        'SubModuleAreaCoating
        '
        Me.SubModuleAreaCoating.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleAreaCoating.Controls.Add(Me.Button92)
        Me.SubModuleAreaCoating.Controls.Add(Me.Button93)
        Me.SubModuleAreaCoating.Controls.Add(Me.GroupBox20)
        Me.SubModuleAreaCoating.Controls.Add(Me.GroupBox72)
        Me.SubModuleAreaCoating.Controls.Add(Me.Button94)
        Me.SubModuleAreaCoating.Controls.Add(Me.Button95)
        Me.SubModuleAreaCoating.Controls.Add(Me.Button96)
        Me.SubModuleAreaCoating.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubModuleAreaCoating.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleAreaCoating.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleAreaCoating.Name = "SubModuleAreaCoating"
        Me.SubModuleAreaCoating.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleAreaCoating.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleAreaCoating.TabIndex = 3
        Me.SubModuleAreaCoating.Text = "Area Architectural Coatings"
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.Orange
        Me.Button92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button92.Location = New System.Drawing.Point(1050, 560)
        Me.Button92.Margin = New System.Windows.Forms.Padding(4)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(133, 33)
        Me.Button92.TabIndex = 74
        Me.Button92.Text = "Next >>"
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.Orange
        Me.Button93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button93.Location = New System.Drawing.Point(900, 560)
        Me.Button93.Margin = New System.Windows.Forms.Padding(4)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(133, 33)
        Me.Button93.TabIndex = 73
        Me.Button93.Text = "<< Previous"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.txtDefaultAreaCoatingYear)
        Me.GroupBox20.Controls.Add(Me.Label94)
        Me.GroupBox20.Controls.Add(Me.txtAreaCoatingYear)
        Me.GroupBox20.Controls.Add(Me.GroupBox61)
        Me.GroupBox20.Controls.Add(Me.txtDefaultReapplicationRatePercent)
        Me.GroupBox20.Controls.Add(Me.GroupBox58)
        Me.GroupBox20.Controls.Add(Me.GroupBox60)
        Me.GroupBox20.Controls.Add(Me.txtReapplicationRatePercent)
        Me.GroupBox20.Controls.Add(Me.GroupBox59)
        Me.GroupBox20.Controls.Add(Me.Label18)
        Me.GroupBox20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.Location = New System.Drawing.Point(60, 105)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox20.Size = New System.Drawing.Size(943, 347)
        Me.GroupBox20.TabIndex = 96
        Me.GroupBox20.TabStop = False
        '
        'txtDefaultAreaCoatingYear
        '
        Me.txtDefaultAreaCoatingYear.Location = New System.Drawing.Point(743, 37)
        Me.txtDefaultAreaCoatingYear.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultAreaCoatingYear.Name = "txtDefaultAreaCoatingYear"
        Me.txtDefaultAreaCoatingYear.Size = New System.Drawing.Size(160, 24)
        Me.txtDefaultAreaCoatingYear.TabIndex = 107
        Me.txtDefaultAreaCoatingYear.Visible = False
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(537, 33)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(120, 17)
        Me.Label94.TabIndex = 102
        Me.Label94.Text = "Application Year"
        Me.Label94.Visible = False
        '
        'txtAreaCoatingYear
        '
        Me.txtAreaCoatingYear.Location = New System.Drawing.Point(680, 30)
        Me.txtAreaCoatingYear.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAreaCoatingYear.Name = "txtAreaCoatingYear"
        Me.txtAreaCoatingYear.Size = New System.Drawing.Size(160, 24)
        Me.txtAreaCoatingYear.TabIndex = 101
        Me.txtAreaCoatingYear.Visible = False
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.txtDefaultArea_Nonresidential_Exterior)
        Me.GroupBox61.Controls.Add(Me.txtDefaultArea_EF_Nonresidential_Exterior)
        Me.GroupBox61.Controls.Add(Me.Label86)
        Me.GroupBox61.Controls.Add(Me.txtArea_Nonresidential_Exterior)
        Me.GroupBox61.Controls.Add(Me.txtArea_EF_Nonresidential_Exterior)
        Me.GroupBox61.Controls.Add(Me.Label127)
        Me.GroupBox61.Location = New System.Drawing.Point(485, 209)
        Me.GroupBox61.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox61.Size = New System.Drawing.Size(431, 111)
        Me.GroupBox61.TabIndex = 100
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "Non-residential Exterior"
        '
        'txtDefaultArea_Nonresidential_Exterior
        '
        Me.txtDefaultArea_Nonresidential_Exterior.Location = New System.Drawing.Point(291, 76)
        Me.txtDefaultArea_Nonresidential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultArea_Nonresidential_Exterior.Name = "txtDefaultArea_Nonresidential_Exterior"
        Me.txtDefaultArea_Nonresidential_Exterior.Size = New System.Drawing.Size(119, 24)
        Me.txtDefaultArea_Nonresidential_Exterior.TabIndex = 83
        Me.txtDefaultArea_Nonresidential_Exterior.Visible = False
        '
        'txtDefaultArea_EF_Nonresidential_Exterior
        '
        Me.txtDefaultArea_EF_Nonresidential_Exterior.Location = New System.Drawing.Point(291, 39)
        Me.txtDefaultArea_EF_Nonresidential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultArea_EF_Nonresidential_Exterior.Name = "txtDefaultArea_EF_Nonresidential_Exterior"
        Me.txtDefaultArea_EF_Nonresidential_Exterior.Size = New System.Drawing.Size(119, 24)
        Me.txtDefaultArea_EF_Nonresidential_Exterior.TabIndex = 82
        Me.txtDefaultArea_EF_Nonresidential_Exterior.Visible = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(27, 74)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(120, 17)
        Me.Label86.TabIndex = 81
        Me.Label86.Text = "Square Footage"
        '
        'txtArea_Nonresidential_Exterior
        '
        Me.txtArea_Nonresidential_Exterior.Location = New System.Drawing.Point(240, 70)
        Me.txtArea_Nonresidential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtArea_Nonresidential_Exterior.Name = "txtArea_Nonresidential_Exterior"
        Me.txtArea_Nonresidential_Exterior.Size = New System.Drawing.Size(160, 24)
        Me.txtArea_Nonresidential_Exterior.TabIndex = 80
        '
        'txtArea_EF_Nonresidential_Exterior
        '
        Me.txtArea_EF_Nonresidential_Exterior.Location = New System.Drawing.Point(240, 33)
        Me.txtArea_EF_Nonresidential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtArea_EF_Nonresidential_Exterior.Name = "txtArea_EF_Nonresidential_Exterior"
        Me.txtArea_EF_Nonresidential_Exterior.Size = New System.Drawing.Size(160, 24)
        Me.txtArea_EF_Nonresidential_Exterior.TabIndex = 79
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(27, 37)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(159, 17)
        Me.Label127.TabIndex = 78
        Me.Label127.Text = "Emission Factor (g/L)"
        '
        'txtDefaultReapplicationRatePercent
        '
        Me.txtDefaultReapplicationRatePercent.Location = New System.Drawing.Point(296, 44)
        Me.txtDefaultReapplicationRatePercent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultReapplicationRatePercent.Name = "txtDefaultReapplicationRatePercent"
        Me.txtDefaultReapplicationRatePercent.Size = New System.Drawing.Size(160, 24)
        Me.txtDefaultReapplicationRatePercent.TabIndex = 105
        Me.txtDefaultReapplicationRatePercent.Visible = False
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.txtDefaultArea_Nonresidential_Interior)
        Me.GroupBox58.Controls.Add(Me.Label29)
        Me.GroupBox58.Controls.Add(Me.txtArea_Nonresidential_Interior)
        Me.GroupBox58.Controls.Add(Me.txtDefaultArea_EF_Nonresidential_Interior)
        Me.GroupBox58.Controls.Add(Me.txtArea_EF_Nonresidential_Interior)
        Me.GroupBox58.Controls.Add(Me.Label14)
        Me.GroupBox58.Location = New System.Drawing.Point(484, 78)
        Me.GroupBox58.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox58.Size = New System.Drawing.Size(431, 111)
        Me.GroupBox58.TabIndex = 99
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "Non-residential Interior"
        '
        'txtDefaultArea_Nonresidential_Interior
        '
        Me.txtDefaultArea_Nonresidential_Interior.Location = New System.Drawing.Point(292, 76)
        Me.txtDefaultArea_Nonresidential_Interior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultArea_Nonresidential_Interior.Name = "txtDefaultArea_Nonresidential_Interior"
        Me.txtDefaultArea_Nonresidential_Interior.Size = New System.Drawing.Size(119, 24)
        Me.txtDefaultArea_Nonresidential_Interior.TabIndex = 83
        Me.txtDefaultArea_Nonresidential_Interior.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(27, 74)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 17)
        Me.Label29.TabIndex = 81
        Me.Label29.Text = "Square Footage"
        '
        'txtArea_Nonresidential_Interior
        '
        Me.txtArea_Nonresidential_Interior.Location = New System.Drawing.Point(240, 70)
        Me.txtArea_Nonresidential_Interior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtArea_Nonresidential_Interior.Name = "txtArea_Nonresidential_Interior"
        Me.txtArea_Nonresidential_Interior.Size = New System.Drawing.Size(160, 24)
        Me.txtArea_Nonresidential_Interior.TabIndex = 80
        '
        'txtDefaultArea_EF_Nonresidential_Interior
        '
        Me.txtDefaultArea_EF_Nonresidential_Interior.Location = New System.Drawing.Point(292, 39)
        Me.txtDefaultArea_EF_Nonresidential_Interior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultArea_EF_Nonresidential_Interior.Name = "txtDefaultArea_EF_Nonresidential_Interior"
        Me.txtDefaultArea_EF_Nonresidential_Interior.Size = New System.Drawing.Size(119, 24)
        Me.txtDefaultArea_EF_Nonresidential_Interior.TabIndex = 82
        Me.txtDefaultArea_EF_Nonresidential_Interior.Visible = False
        '
        'txtArea_EF_Nonresidential_Interior
        '
        Me.txtArea_EF_Nonresidential_Interior.Location = New System.Drawing.Point(240, 33)
        Me.txtArea_EF_Nonresidential_Interior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtArea_EF_Nonresidential_Interior.Name = "txtArea_EF_Nonresidential_Interior"
        Me.txtArea_EF_Nonresidential_Interior.Size = New System.Drawing.Size(160, 24)
        Me.txtArea_EF_Nonresidential_Interior.TabIndex = 79
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(27, 37)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(159, 17)
        Me.Label14.TabIndex = 78
        Me.Label14.Text = "Emission Factor (g/L)"
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.txtDefaultArea_Residential_Exterior)
        Me.GroupBox60.Controls.Add(Me.txtDefaultArea_EF_Residential_Exterior)
        Me.GroupBox60.Controls.Add(Me.txtArea_Residential_Exterior)
        Me.GroupBox60.Controls.Add(Me.Label27)
        Me.GroupBox60.Controls.Add(Me.txtArea_EF_Residential_Exterior)
        Me.GroupBox60.Controls.Add(Me.Label16)
        Me.GroupBox60.Location = New System.Drawing.Point(27, 209)
        Me.GroupBox60.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox60.Size = New System.Drawing.Size(431, 111)
        Me.GroupBox60.TabIndex = 99
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "Residential Exterior"
        '
        'txtDefaultArea_Residential_Exterior
        '
        Me.txtDefaultArea_Residential_Exterior.Location = New System.Drawing.Point(292, 76)
        Me.txtDefaultArea_Residential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultArea_Residential_Exterior.Name = "txtDefaultArea_Residential_Exterior"
        Me.txtDefaultArea_Residential_Exterior.Size = New System.Drawing.Size(119, 24)
        Me.txtDefaultArea_Residential_Exterior.TabIndex = 83
        Me.txtDefaultArea_Residential_Exterior.Visible = False
        '
        'txtDefaultArea_EF_Residential_Exterior
        '
        Me.txtDefaultArea_EF_Residential_Exterior.Location = New System.Drawing.Point(292, 39)
        Me.txtDefaultArea_EF_Residential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultArea_EF_Residential_Exterior.Name = "txtDefaultArea_EF_Residential_Exterior"
        Me.txtDefaultArea_EF_Residential_Exterior.Size = New System.Drawing.Size(119, 24)
        Me.txtDefaultArea_EF_Residential_Exterior.TabIndex = 82
        Me.txtDefaultArea_EF_Residential_Exterior.Visible = False
        '
        'txtArea_Residential_Exterior
        '
        Me.txtArea_Residential_Exterior.Location = New System.Drawing.Point(240, 70)
        Me.txtArea_Residential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtArea_Residential_Exterior.Name = "txtArea_Residential_Exterior"
        Me.txtArea_Residential_Exterior.Size = New System.Drawing.Size(160, 24)
        Me.txtArea_Residential_Exterior.TabIndex = 81
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(27, 74)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 17)
        Me.Label27.TabIndex = 80
        Me.Label27.Text = "Square Footage"
        '
        'txtArea_EF_Residential_Exterior
        '
        Me.txtArea_EF_Residential_Exterior.Location = New System.Drawing.Point(240, 33)
        Me.txtArea_EF_Residential_Exterior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtArea_EF_Residential_Exterior.Name = "txtArea_EF_Residential_Exterior"
        Me.txtArea_EF_Residential_Exterior.Size = New System.Drawing.Size(160, 24)
        Me.txtArea_EF_Residential_Exterior.TabIndex = 79
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(27, 37)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(159, 17)
        Me.Label16.TabIndex = 78
        Me.Label16.Text = "Emission Factor (g/L)"
        '
        'txtReapplicationRatePercent
        '
        Me.txtReapplicationRatePercent.Location = New System.Drawing.Point(243, 33)
        Me.txtReapplicationRatePercent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtReapplicationRatePercent.Name = "txtReapplicationRatePercent"
        Me.txtReapplicationRatePercent.Size = New System.Drawing.Size(160, 24)
        Me.txtReapplicationRatePercent.TabIndex = 92
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.txtDefaultArea_Residential_Interior)
        Me.GroupBox59.Controls.Add(Me.txtDefaultArea_EF_Residential_Interior)
        Me.GroupBox59.Controls.Add(Me.Label28)
        Me.GroupBox59.Controls.Add(Me.txtArea_Residential_Interior)
        Me.GroupBox59.Controls.Add(Me.txtArea_EF_Residential_Interior)
        Me.GroupBox59.Controls.Add(Me.Label125)
        Me.GroupBox59.Location = New System.Drawing.Point(27, 78)
        Me.GroupBox59.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox59.Size = New System.Drawing.Size(431, 111)
        Me.GroupBox59.TabIndex = 98
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "Residential Interior"
        '
        'txtDefaultArea_Residential_Interior
        '
        Me.txtDefaultArea_Residential_Interior.Location = New System.Drawing.Point(292, 76)
        Me.txtDefaultArea_Residential_Interior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultArea_Residential_Interior.Name = "txtDefaultArea_Residential_Interior"
        Me.txtDefaultArea_Residential_Interior.Size = New System.Drawing.Size(119, 24)
        Me.txtDefaultArea_Residential_Interior.TabIndex = 83
        Me.txtDefaultArea_Residential_Interior.Visible = False
        '
        'txtDefaultArea_EF_Residential_Interior
        '
        Me.txtDefaultArea_EF_Residential_Interior.Location = New System.Drawing.Point(292, 39)
        Me.txtDefaultArea_EF_Residential_Interior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultArea_EF_Residential_Interior.Name = "txtDefaultArea_EF_Residential_Interior"
        Me.txtDefaultArea_EF_Residential_Interior.Size = New System.Drawing.Size(119, 24)
        Me.txtDefaultArea_EF_Residential_Interior.TabIndex = 82
        Me.txtDefaultArea_EF_Residential_Interior.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(27, 74)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 17)
        Me.Label28.TabIndex = 81
        Me.Label28.Text = "Square Footage"
        '
        'txtArea_Residential_Interior
        '
        Me.txtArea_Residential_Interior.Location = New System.Drawing.Point(240, 70)
        Me.txtArea_Residential_Interior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtArea_Residential_Interior.Name = "txtArea_Residential_Interior"
        Me.txtArea_Residential_Interior.Size = New System.Drawing.Size(160, 24)
        Me.txtArea_Residential_Interior.TabIndex = 80
        '
        'txtArea_EF_Residential_Interior
        '
        Me.txtArea_EF_Residential_Interior.Location = New System.Drawing.Point(240, 33)
        Me.txtArea_EF_Residential_Interior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtArea_EF_Residential_Interior.Name = "txtArea_EF_Residential_Interior"
        Me.txtArea_EF_Residential_Interior.Size = New System.Drawing.Size(160, 24)
        Me.txtArea_EF_Residential_Interior.TabIndex = 79
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(27, 37)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(159, 17)
        Me.Label125.TabIndex = 78
        Me.Label125.Text = "Emission Factor (g/L)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(27, 37)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(169, 17)
        Me.Label18.TabIndex = 99
        Me.Label18.Text = "Reapplication Rate (%)"
        '
        'GroupBox72
        '
        Me.GroupBox72.Controls.Add(Me.txtAreaCoatingRemarks)
        Me.GroupBox72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox72.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox72.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox72.Name = "GroupBox72"
        Me.GroupBox72.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox72.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox72.TabIndex = 95
        Me.GroupBox72.TabStop = False
        Me.GroupBox72.Text = "Remarks"
        '
        'txtAreaCoatingRemarks
        '
        Me.txtAreaCoatingRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtAreaCoatingRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAreaCoatingRemarks.Name = "txtAreaCoatingRemarks"
        Me.txtAreaCoatingRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtAreaCoatingRemarks.TabIndex = 32
        Me.txtAreaCoatingRemarks.Text = ""
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button94.Location = New System.Drawing.Point(646, 62)
        Me.Button94.Margin = New System.Windows.Forms.Padding(4)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(125, 32)
        Me.Button94.TabIndex = 71
        Me.Button94.Text = "Undo"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button95.Location = New System.Drawing.Point(313, 62)
        Me.Button95.Margin = New System.Windows.Forms.Padding(4)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(125, 32)
        Me.Button95.TabIndex = 70
        Me.Button95.Text = "Import csv"
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button96.Location = New System.Drawing.Point(479, 62)
        Me.Button96.Margin = New System.Windows.Forms.Padding(4)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(125, 32)
        Me.Button96.TabIndex = 69
        Me.Button96.Text = "Default"
        Me.Button96.UseVisualStyleBackColor = False
        '
        'SubModuleLandscapeEquipment
        '
        Me.SubModuleLandscapeEquipment.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleLandscapeEquipment.Controls.Add(Me.Button97)
        Me.SubModuleLandscapeEquipment.Controls.Add(Me.Button98)
        Me.SubModuleLandscapeEquipment.Controls.Add(Me.GroupBox54)
        Me.SubModuleLandscapeEquipment.Controls.Add(Me.GroupBox73)
        Me.SubModuleLandscapeEquipment.Controls.Add(Me.Button99)
        Me.SubModuleLandscapeEquipment.Controls.Add(Me.Button100)
        Me.SubModuleLandscapeEquipment.Controls.Add(Me.Button101)
        Me.SubModuleLandscapeEquipment.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubModuleLandscapeEquipment.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleLandscapeEquipment.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleLandscapeEquipment.Name = "SubModuleLandscapeEquipment"
        Me.SubModuleLandscapeEquipment.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleLandscapeEquipment.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleLandscapeEquipment.TabIndex = 4
        Me.SubModuleLandscapeEquipment.Text = "Landscape Equipment"
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.Orange
        Me.Button97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button97.Location = New System.Drawing.Point(1050, 560)
        Me.Button97.Margin = New System.Windows.Forms.Padding(4)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(133, 33)
        Me.Button97.TabIndex = 74
        Me.Button97.Text = "Next >>"
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.Orange
        Me.Button98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button98.Location = New System.Drawing.Point(900, 560)
        Me.Button98.Margin = New System.Windows.Forms.Padding(4)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(133, 33)
        Me.Button98.TabIndex = 73
        Me.Button98.Text = "<< Previous"
        Me.Button98.UseVisualStyleBackColor = False
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.txtDefaultNumberSummerDays)
        Me.GroupBox54.Controls.Add(Me.txtDefaultNumberSnowDays)
        Me.GroupBox54.Controls.Add(Me.Label19)
        Me.GroupBox54.Controls.Add(Me.Label17)
        Me.GroupBox54.Controls.Add(Me.txtNumberSnowDays)
        Me.GroupBox54.Controls.Add(Me.txtNumberSummerDays)
        Me.GroupBox54.Location = New System.Drawing.Point(60, 105)
        Me.GroupBox54.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox54.Size = New System.Drawing.Size(660, 80)
        Me.GroupBox54.TabIndex = 100
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Number of Days"
        '
        'txtDefaultNumberSummerDays
        '
        Me.txtDefaultNumberSummerDays.Location = New System.Drawing.Point(491, 47)
        Me.txtDefaultNumberSummerDays.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultNumberSummerDays.Name = "txtDefaultNumberSummerDays"
        Me.txtDefaultNumberSummerDays.Size = New System.Drawing.Size(160, 24)
        Me.txtDefaultNumberSummerDays.TabIndex = 84
        Me.txtDefaultNumberSummerDays.Visible = False
        '
        'txtDefaultNumberSnowDays
        '
        Me.txtDefaultNumberSnowDays.Location = New System.Drawing.Point(148, 47)
        Me.txtDefaultNumberSnowDays.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultNumberSnowDays.Name = "txtDefaultNumberSnowDays"
        Me.txtDefaultNumberSnowDays.Size = New System.Drawing.Size(160, 24)
        Me.txtDefaultNumberSnowDays.TabIndex = 83
        Me.txtDefaultNumberSnowDays.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(344, 37)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(107, 17)
        Me.Label19.TabIndex = 82
        Me.Label19.Text = "Summer Days"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(27, 37)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(87, 17)
        Me.Label17.TabIndex = 81
        Me.Label17.Text = "Snow Days"
        '
        'txtNumberSnowDays
        '
        Me.txtNumberSnowDays.Location = New System.Drawing.Point(129, 33)
        Me.txtNumberSnowDays.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNumberSnowDays.Name = "txtNumberSnowDays"
        Me.txtNumberSnowDays.Size = New System.Drawing.Size(160, 24)
        Me.txtNumberSnowDays.TabIndex = 80
        '
        'txtNumberSummerDays
        '
        Me.txtNumberSummerDays.Location = New System.Drawing.Point(471, 33)
        Me.txtNumberSummerDays.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNumberSummerDays.Name = "txtNumberSummerDays"
        Me.txtNumberSummerDays.Size = New System.Drawing.Size(160, 24)
        Me.txtNumberSummerDays.TabIndex = 79
        '
        'GroupBox73
        '
        Me.GroupBox73.Controls.Add(Me.txtLandscapeEquipmentRemarks)
        Me.GroupBox73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox73.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox73.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox73.Name = "GroupBox73"
        Me.GroupBox73.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox73.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox73.TabIndex = 76
        Me.GroupBox73.TabStop = False
        Me.GroupBox73.Text = "Remarks"
        '
        'txtLandscapeEquipmentRemarks
        '
        Me.txtLandscapeEquipmentRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtLandscapeEquipmentRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLandscapeEquipmentRemarks.Name = "txtLandscapeEquipmentRemarks"
        Me.txtLandscapeEquipmentRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtLandscapeEquipmentRemarks.TabIndex = 32
        Me.txtLandscapeEquipmentRemarks.Text = ""
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button99.Location = New System.Drawing.Point(493, 54)
        Me.Button99.Margin = New System.Windows.Forms.Padding(4)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(125, 32)
        Me.Button99.TabIndex = 71
        Me.Button99.Text = "Undo"
        Me.Button99.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button100.Location = New System.Drawing.Point(160, 54)
        Me.Button100.Margin = New System.Windows.Forms.Padding(4)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(125, 32)
        Me.Button100.TabIndex = 70
        Me.Button100.Text = "Import csv"
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button101.Location = New System.Drawing.Point(327, 54)
        Me.Button101.Margin = New System.Windows.Forms.Padding(4)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(125, 32)
        Me.Button101.TabIndex = 69
        Me.Button101.Text = "Default"
        Me.Button101.UseVisualStyleBackColor = False
        '
        'ModuleEnergyUse
        '
        Me.ModuleEnergyUse.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleEnergyUse.Controls.Add(Me.Button102)
        Me.ModuleEnergyUse.Controls.Add(Me.Button103)
        Me.ModuleEnergyUse.Controls.Add(Me.GroupBox21)
        Me.ModuleEnergyUse.Controls.Add(Me.Label20)
        Me.ModuleEnergyUse.Controls.Add(Me.chkUsingHistoricalEnergyUseData)
        Me.ModuleEnergyUse.Controls.Add(Me.DataGridEnergyUse)
        Me.ModuleEnergyUse.Controls.Add(Me.Button104)
        Me.ModuleEnergyUse.Controls.Add(Me.Button105)
        Me.ModuleEnergyUse.Controls.Add(Me.Button106)
        Me.ModuleEnergyUse.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModuleEnergyUse.Location = New System.Drawing.Point(4, 24)
        Me.ModuleEnergyUse.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleEnergyUse.Name = "ModuleEnergyUse"
        Me.ModuleEnergyUse.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleEnergyUse.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleEnergyUse.TabIndex = 19
        Me.ModuleEnergyUse.Text = "Energy"
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.Orange
        Me.Button102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button102.Location = New System.Drawing.Point(1080, 640)
        Me.Button102.Margin = New System.Windows.Forms.Padding(4)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(133, 33)
        Me.Button102.TabIndex = 81
        Me.Button102.Text = "Next >>"
        Me.Button102.UseVisualStyleBackColor = False
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.Orange
        Me.Button103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button103.Location = New System.Drawing.Point(920, 640)
        Me.Button103.Margin = New System.Windows.Forms.Padding(4)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(133, 33)
        Me.Button103.TabIndex = 80
        Me.Button103.Text = "<< Previous"
        Me.Button103.UseVisualStyleBackColor = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.txtEnergyUseRemarks)
        Me.GroupBox21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox21.Location = New System.Drawing.Point(45, 670)
        Me.GroupBox21.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox21.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox21.TabIndex = 103
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Remarks"
        '
        'txtEnergyUseRemarks
        '
        Me.txtEnergyUseRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtEnergyUseRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEnergyUseRemarks.Name = "txtEnergyUseRemarks"
        Me.txtEnergyUseRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtEnergyUseRemarks.TabIndex = 32
        Me.txtEnergyUseRemarks.Text = ""
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(13, 12)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(293, 25)
        Me.Label20.TabIndex = 102
        Me.Label20.Text = "Operational - Energy Use"
        '
        'chkUsingHistoricalEnergyUseData
        '
        Me.chkUsingHistoricalEnergyUseData.AutoSize = True
        Me.chkUsingHistoricalEnergyUseData.Location = New System.Drawing.Point(150, 70)
        Me.chkUsingHistoricalEnergyUseData.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsingHistoricalEnergyUseData.Name = "chkUsingHistoricalEnergyUseData"
        Me.chkUsingHistoricalEnergyUseData.Size = New System.Drawing.Size(175, 21)
        Me.chkUsingHistoricalEnergyUseData.TabIndex = 101
        Me.chkUsingHistoricalEnergyUseData.Text = "Using Historical Data"
        Me.chkUsingHistoricalEnergyUseData.UseVisualStyleBackColor = True
        '
        'DataGridEnergyUse
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridEnergyUse.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridEnergyUse.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridEnergyUse.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridEnergyUse.ColumnHeadersHeight = 60
        Me.DataGridEnergyUse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridEnergyUse.Location = New System.Drawing.Point(45, 105)
        Me.DataGridEnergyUse.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridEnergyUse.Name = "DataGridEnergyUse"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridEnergyUse.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridEnergyUse.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridEnergyUse.RowTemplate.Height = 24
        Me.DataGridEnergyUse.Size = New System.Drawing.Size(1170, 490)
        Me.DataGridEnergyUse.TabIndex = 82
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button104.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub
End Class
