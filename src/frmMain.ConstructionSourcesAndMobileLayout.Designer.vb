Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridOffRoadEquipment.Location = New System.Drawing.Point(15, 110)
        Me.DataGridOffRoadEquipment.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridOffRoadEquipment.Name = "DataGridOffRoadEquipment"
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle84.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle84.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle84.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle84.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle84.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle84.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridOffRoadEquipment.RowHeadersDefaultCellStyle = DataGridViewCellStyle84
        Me.DataGridOffRoadEquipment.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridOffRoadEquipment.RowTemplate.Height = 24
        Me.DataGridOffRoadEquipment.Size = New System.Drawing.Size(1170, 420)
        Me.DataGridOffRoadEquipment.TabIndex = 46
        '
        'SubModuleGrading
        '
        Me.SubModuleGrading.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleGrading.Controls.Add(Me.Button56)
        Me.SubModuleGrading.Controls.Add(Me.Button57)
        Me.SubModuleGrading.Controls.Add(Me.GroupBox11)
        Me.SubModuleGrading.Controls.Add(Me.Button41)
        Me.SubModuleGrading.Controls.Add(Me.Button44)
        Me.SubModuleGrading.Controls.Add(Me.Button45)
        Me.SubModuleGrading.Controls.Add(Me.DataGridGrading)
        Me.SubModuleGrading.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleGrading.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleGrading.Name = "SubModuleGrading"
        Me.SubModuleGrading.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleGrading.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleGrading.TabIndex = 5
        Me.SubModuleGrading.Text = "Dust from Material Movement"
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.Orange
        Me.Button56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.Location = New System.Drawing.Point(1050, 560)
        Me.Button56.Margin = New System.Windows.Forms.Padding(4)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(133, 33)
        Me.Button56.TabIndex = 67
        Me.Button56.Text = "Next >>"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.Orange
        Me.Button57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.Location = New System.Drawing.Point(900, 560)
        Me.Button57.Margin = New System.Windows.Forms.Padding(4)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(133, 33)
        Me.Button57.TabIndex = 66
        Me.Button57.Text = "<< Previous"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.txtGradingRemarks)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox11.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox11.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox11.TabIndex = 68
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Remarks"
        '
        'txtGradingRemarks
        '
        Me.txtGradingRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtGradingRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtGradingRemarks.Name = "txtGradingRemarks"
        Me.txtGradingRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtGradingRemarks.TabIndex = 32
        Me.txtGradingRemarks.Text = ""
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button41.Location = New System.Drawing.Point(1031, 25)
        Me.Button41.Margin = New System.Windows.Forms.Padding(4)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(125, 32)
        Me.Button41.TabIndex = 57
        Me.Button41.Text = "Undo"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button44.Location = New System.Drawing.Point(729, 25)
        Me.Button44.Margin = New System.Windows.Forms.Padding(4)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(125, 32)
        Me.Button44.TabIndex = 54
        Me.Button44.Text = "Import csv"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button45.Location = New System.Drawing.Point(880, 25)
        Me.Button45.Margin = New System.Windows.Forms.Padding(4)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(125, 32)
        Me.Button45.TabIndex = 53
        Me.Button45.Text = "Default"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'DataGridGrading
        '
        DataGridViewCellStyle85.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridGrading.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle85
        Me.DataGridGrading.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle86.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle86.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle86.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle86.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridGrading.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle86
        Me.DataGridGrading.ColumnHeadersHeight = 60
        Me.DataGridGrading.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridGrading.Location = New System.Drawing.Point(15, 75)
        Me.DataGridGrading.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridGrading.Name = "DataGridGrading"
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle87.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle87.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle87.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle87.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridGrading.RowHeadersDefaultCellStyle = DataGridViewCellStyle87
        Me.DataGridGrading.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridGrading.RowTemplate.Height = 24
        Me.DataGridGrading.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridGrading.TabIndex = 52
        '
        'SubModuleDemolition
        '
        Me.SubModuleDemolition.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleDemolition.Controls.Add(Me.Button13)
        Me.SubModuleDemolition.Controls.Add(Me.Button12)
        Me.SubModuleDemolition.Controls.Add(Me.Button48)
        Me.SubModuleDemolition.Controls.Add(Me.GroupBox10)
        Me.SubModuleDemolition.Controls.Add(Me.Button36)
        Me.SubModuleDemolition.Controls.Add(Me.Button39)
        Me.SubModuleDemolition.Controls.Add(Me.DataGridDemolition)
        Me.SubModuleDemolition.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleDemolition.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleDemolition.Name = "SubModuleDemolition"
        Me.SubModuleDemolition.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleDemolition.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleDemolition.TabIndex = 4
        Me.SubModuleDemolition.Text = "Demolition"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Orange
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(900, 560)
        Me.Button13.Margin = New System.Windows.Forms.Padding(4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(133, 33)
        Me.Button13.TabIndex = 64
        Me.Button13.Text = "<< Previous"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Orange
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(1050, 560)
        Me.Button12.Margin = New System.Windows.Forms.Padding(4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(133, 33)
        Me.Button12.TabIndex = 65
        Me.Button12.Text = "Next >>"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button48.Location = New System.Drawing.Point(500, 25)
        Me.Button48.Margin = New System.Windows.Forms.Padding(4)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(125, 32)
        Me.Button48.TabIndex = 86
        Me.Button48.Text = "Default"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.txtDemolitionRemarks)
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox10.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox10.TabIndex = 66
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Remarks"
        '
        'txtDemolitionRemarks
        '
        Me.txtDemolitionRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtDemolitionRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDemolitionRemarks.Name = "txtDemolitionRemarks"
        Me.txtDemolitionRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtDemolitionRemarks.TabIndex = 32
        Me.txtDemolitionRemarks.Text = ""
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button36.Location = New System.Drawing.Point(654, 25)
        Me.Button36.Margin = New System.Windows.Forms.Padding(4)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(125, 32)
        Me.Button36.TabIndex = 57
        Me.Button36.Text = "Undo"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button39.Location = New System.Drawing.Point(346, 25)
        Me.Button39.Margin = New System.Windows.Forms.Padding(4)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(125, 32)
        Me.Button39.TabIndex = 54
        Me.Button39.Text = "Import csv"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'DataGridDemolition
        '
        DataGridViewCellStyle90.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridDemolition.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle90
        Me.DataGridDemolition.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle91.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle91.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle91.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle91.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridDemolition.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle91
        Me.DataGridDemolition.ColumnHeadersHeight = 30
        Me.DataGridDemolition.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridDemolition.Location = New System.Drawing.Point(75, 75)
        Me.DataGridDemolition.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridDemolition.Name = "DataGridDemolition"
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle92.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle92.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle92.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle92.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridDemolition.RowHeadersDefaultCellStyle = DataGridViewCellStyle92
        Me.DataGridDemolition.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridDemolition.RowTemplate.Height = 24
        Me.DataGridDemolition.Size = New System.Drawing.Size(730, 460)
        Me.DataGridDemolition.TabIndex = 52
        '
        'SubModuleTripsAndVMT
        '
        Me.SubModuleTripsAndVMT.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleTripsAndVMT.Controls.Add(Me.Button52)
        Me.SubModuleTripsAndVMT.Controls.Add(Me.Button53)
        Me.SubModuleTripsAndVMT.Controls.Add(Me.GroupBox3)
        Me.SubModuleTripsAndVMT.Controls.Add(Me.Button26)
        Me.SubModuleTripsAndVMT.Controls.Add(Me.Button29)
        Me.SubModuleTripsAndVMT.Controls.Add(Me.Button30)
        Me.SubModuleTripsAndVMT.Controls.Add(Me.DataGridTripsAndVMT)
        Me.SubModuleTripsAndVMT.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleTripsAndVMT.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleTripsAndVMT.Name = "SubModuleTripsAndVMT"
        Me.SubModuleTripsAndVMT.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleTripsAndVMT.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleTripsAndVMT.TabIndex = 2
        Me.SubModuleTripsAndVMT.Text = "Trips And VMT"
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.Orange
        Me.Button52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.Location = New System.Drawing.Point(1050, 560)
        Me.Button52.Margin = New System.Windows.Forms.Padding(4)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(133, 33)
        Me.Button52.TabIndex = 71
        Me.Button52.Text = "Next >>"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.Orange
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.Location = New System.Drawing.Point(900, 560)
        Me.Button53.Margin = New System.Windows.Forms.Padding(4)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(133, 33)
        Me.Button53.TabIndex = 70
        Me.Button53.Text = "<< Previous"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtTripsAndVMTRemarks)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox3.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox3.TabIndex = 75
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Remarks"
        '
        'txtTripsAndVMTRemarks
        '
        Me.txtTripsAndVMTRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtTripsAndVMTRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTripsAndVMTRemarks.Name = "txtTripsAndVMTRemarks"
        Me.txtTripsAndVMTRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtTripsAndVMTRemarks.TabIndex = 32
        Me.txtTripsAndVMTRemarks.Text = ""
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button26.Location = New System.Drawing.Point(1035, 25)
        Me.Button26.Margin = New System.Windows.Forms.Padding(4)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(125, 32)
        Me.Button26.TabIndex = 50
        Me.Button26.Text = "Undo"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button29.Location = New System.Drawing.Point(725, 25)
        Me.Button29.Margin = New System.Windows.Forms.Padding(4)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(125, 32)
        Me.Button29.TabIndex = 47
        Me.Button29.Text = "Import csv"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button30.Location = New System.Drawing.Point(880, 25)
        Me.Button30.Margin = New System.Windows.Forms.Padding(4)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(125, 32)
        Me.Button30.TabIndex = 46
        Me.Button30.Text = "Default"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'DataGridTripsAndVMT
        '
        DataGridViewCellStyle75.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridTripsAndVMT.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle75
        Me.DataGridTripsAndVMT.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle76.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle76.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle76.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle76.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridTripsAndVMT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle76
        Me.DataGridTripsAndVMT.ColumnHeadersHeight = 60
        Me.DataGridTripsAndVMT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridTripsAndVMT.Location = New System.Drawing.Point(15, 75)
        Me.DataGridTripsAndVMT.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridTripsAndVMT.Name = "DataGridTripsAndVMT"
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle77.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle77.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle77.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle77.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridTripsAndVMT.RowHeadersDefaultCellStyle = DataGridViewCellStyle77
        Me.DataGridTripsAndVMT.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridTripsAndVMT.RowTemplate.Height = 24
        Me.DataGridTripsAndVMT.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridTripsAndVMT.TabIndex = 45
        '
        'SubModuleOnRoadDust
        '
        Me.SubModuleOnRoadDust.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleOnRoadDust.Controls.Add(Me.Button55)
        Me.SubModuleOnRoadDust.Controls.Add(Me.Button54)
        Me.SubModuleOnRoadDust.Controls.Add(Me.GroupBox9)
        Me.SubModuleOnRoadDust.Controls.Add(Me.Button31)
        Me.SubModuleOnRoadDust.Controls.Add(Me.Button34)
        Me.SubModuleOnRoadDust.Controls.Add(Me.Button35)
        Me.SubModuleOnRoadDust.Controls.Add(Me.DataGridOnRoadDust)
        Me.SubModuleOnRoadDust.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleOnRoadDust.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleOnRoadDust.Name = "SubModuleOnRoadDust"
        Me.SubModuleOnRoadDust.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleOnRoadDust.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleOnRoadDust.TabIndex = 3
        Me.SubModuleOnRoadDust.Text = "On-Road Fugitive Dust"
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.Orange
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.Location = New System.Drawing.Point(900, 560)
        Me.Button55.Margin = New System.Windows.Forms.Padding(4)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(133, 33)
        Me.Button55.TabIndex = 72
        Me.Button55.Text = "<< Previous"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.Orange
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.Location = New System.Drawing.Point(1050, 560)
        Me.Button54.Margin = New System.Windows.Forms.Padding(4)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(133, 33)
        Me.Button54.TabIndex = 73
        Me.Button54.Text = "Next >>"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtOnRoadDustRemarks)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox9.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox9.TabIndex = 74
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Remarks"
        '
        'txtOnRoadDustRemarks
        '
        Me.txtOnRoadDustRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtOnRoadDustRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOnRoadDustRemarks.Name = "txtOnRoadDustRemarks"
        Me.txtOnRoadDustRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtOnRoadDustRemarks.TabIndex = 32
        Me.txtOnRoadDustRemarks.Text = ""
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button31.Location = New System.Drawing.Point(1036, 25)
        Me.Button31.Margin = New System.Windows.Forms.Padding(4)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(125, 32)
        Me.Button31.TabIndex = 57
        Me.Button31.Text = "Undo"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button34.Location = New System.Drawing.Point(724, 25)
        Me.Button34.Margin = New System.Windows.Forms.Padding(4)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(125, 32)
        Me.Button34.TabIndex = 54
        Me.Button34.Text = "Import csv"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button35.Location = New System.Drawing.Point(880, 25)
        Me.Button35.Margin = New System.Windows.Forms.Padding(4)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(125, 32)
        Me.Button35.TabIndex = 53
        Me.Button35.Text = "Default"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'DataGridOnRoadDust
        '
        DataGridViewCellStyle78.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridOnRoadDust.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle78
        Me.DataGridOnRoadDust.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle79.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle79.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle79.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle79.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridOnRoadDust.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle79
        Me.DataGridOnRoadDust.ColumnHeadersHeight = 60
        Me.DataGridOnRoadDust.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridOnRoadDust.Location = New System.Drawing.Point(15, 75)
        Me.DataGridOnRoadDust.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridOnRoadDust.Name = "DataGridOnRoadDust"
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle80.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle80.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle80.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridOnRoadDust.RowHeadersDefaultCellStyle = DataGridViewCellStyle80
        Me.DataGridOnRoadDust.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridOnRoadDust.RowTemplate.Height = 24
        Me.DataGridOnRoadDust.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridOnRoadDust.TabIndex = 52
        '
        'SubModuleArchitecturalCoating
        '
        Me.SubModuleArchitecturalCoating.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleArchitecturalCoating.Controls.Add(Me.Button58)
        Me.SubModuleArchitecturalCoating.Controls.Add(Me.Button59)
        Me.SubModuleArchitecturalCoating.Controls.Add(Me.GroupBox12)
        Me.SubModuleArchitecturalCoating.Controls.Add(Me.Button46)
        Me.SubModuleArchitecturalCoating.Controls.Add(Me.Button49)
        Me.SubModuleArchitecturalCoating.Controls.Add(Me.Button50)
        Me.SubModuleArchitecturalCoating.Controls.Add(Me.DataGridArchitecturalCoating)
        Me.SubModuleArchitecturalCoating.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleArchitecturalCoating.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleArchitecturalCoating.Name = "SubModuleArchitecturalCoating"
        Me.SubModuleArchitecturalCoating.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleArchitecturalCoating.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleArchitecturalCoating.TabIndex = 6
        Me.SubModuleArchitecturalCoating.Text = "Architectural Coatings"
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.Orange
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.Location = New System.Drawing.Point(1050, 560)
        Me.Button58.Margin = New System.Windows.Forms.Padding(4)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(133, 33)
        Me.Button58.TabIndex = 69
        Me.Button58.Text = "Next >>"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.Orange
        Me.Button59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.Location = New System.Drawing.Point(900, 560)
        Me.Button59.Margin = New System.Windows.Forms.Padding(4)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(133, 33)
        Me.Button59.TabIndex = 68
        Me.Button59.Text = "<< Previous"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.txtArchitecturalCoatingRemarks)
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox12.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox12.TabIndex = 70
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Remarks"
        '
        'txtArchitecturalCoatingRemarks
        '
        Me.txtArchitecturalCoatingRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtArchitecturalCoatingRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtArchitecturalCoatingRemarks.Name = "txtArchitecturalCoatingRemarks"
        Me.txtArchitecturalCoatingRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtArchitecturalCoatingRemarks.TabIndex = 32
        Me.txtArchitecturalCoatingRemarks.Text = ""
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button46.Location = New System.Drawing.Point(1036, 25)
        Me.Button46.Margin = New System.Windows.Forms.Padding(4)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(125, 32)
        Me.Button46.TabIndex = 64
        Me.Button46.Text = "Undo"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button49.Location = New System.Drawing.Point(724, 25)
        Me.Button49.Margin = New System.Windows.Forms.Padding(4)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(125, 32)
        Me.Button49.TabIndex = 61
        Me.Button49.Text = "Import csv"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button50.Location = New System.Drawing.Point(880, 25)
        Me.Button50.Margin = New System.Windows.Forms.Padding(4)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(125, 32)
        Me.Button50.TabIndex = 60
        Me.Button50.Text = "Default"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'DataGridArchitecturalCoating
        '
        DataGridViewCellStyle81.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridArchitecturalCoating.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle81
        Me.DataGridArchitecturalCoating.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle82.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle82.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle82.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridArchitecturalCoating.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle82
        Me.DataGridArchitecturalCoating.ColumnHeadersHeight = 70
        Me.DataGridArchitecturalCoating.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridArchitecturalCoating.Location = New System.Drawing.Point(15, 75)
        Me.DataGridArchitecturalCoating.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridArchitecturalCoating.Name = "DataGridArchitecturalCoating"
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle83.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle83.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle83.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle83.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridArchitecturalCoating.RowHeadersDefaultCellStyle = DataGridViewCellStyle83
        Me.DataGridArchitecturalCoating.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridArchitecturalCoating.RowTemplate.Height = 24
        Me.DataGridArchitecturalCoating.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridArchitecturalCoating.TabIndex = 59
        '
        'ModuleMobile
        '
        Me.ModuleMobile.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleMobile.Controls.Add(Me.Label23)
        Me.ModuleMobile.Controls.Add(Me.TabMobile)
        Me.ModuleMobile.Location = New System.Drawing.Point(4, 24)
        Me.ModuleMobile.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleMobile.Name = "ModuleMobile"
        Me.ModuleMobile.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleMobile.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleMobile.TabIndex = 17
        Me.ModuleMobile.Text = "Mobile"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(13, 12)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(241, 25)
        Me.Label23.TabIndex = 68
        Me.Label23.Text = "Operational - Mobile"
        '
        'TabMobile
        '
        Me.TabMobile.Controls.Add(Me.SubModuleVehicleTrips)
        Me.TabMobile.Controls.Add(Me.SubModuleVehicleEF)
        Me.TabMobile.Controls.Add(Me.SubModuleRoadDust)
        Me.TabMobile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabMobile.Location = New System.Drawing.Point(15, 55)
        Me.TabMobile.Margin = New System.Windows.Forms.Padding(4)
        Me.TabMobile.Name = "TabMobile"
        Me.TabMobile.SelectedIndex = 0
        Me.TabMobile.Size = New System.Drawing.Size(1210, 704)
        Me.TabMobile.TabIndex = 67
        '
        'SubModuleVehicleTrips
        '
        Me.SubModuleVehicleTrips.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleVehicleTrips.Controls.Add(Me.Button65)
        Me.SubModuleVehicleTrips.Controls.Add(Me.Button64)
        Me.SubModuleVehicleTrips.Controls.Add(Me.GroupBox13)
        Me.SubModuleVehicleTrips.Controls.Add(Me.DataGridVehicleTrips)
        Me.SubModuleVehicleTrips.Controls.Add(Me.Button66)
        Me.SubModuleVehicleTrips.Controls.Add(Me.Button69)
        Me.SubModuleVehicleTrips.Controls.Add(Me.Button70)
        Me.SubModuleVehicleTrips.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleVehicleTrips.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleTrips.Name = "SubModuleVehicleTrips"
        Me.SubModuleVehicleTrips.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleTrips.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleVehicleTrips.TabIndex = 0
        Me.SubModuleVehicleTrips.Text = "Vehicle Trips"
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.Orange
        Me.Button65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.Location = New System.Drawing.Point(900, 560)
        Me.Button65.Margin = New System.Windows.Forms.Padding(4)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(133, 33)
        Me.Button65.TabIndex = 66
        Me.Button65.Text = "<< Previous"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.Orange
        Me.Button64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.Location = New System.Drawing.Point(1050, 560)
        Me.Button64.Margin = New System.Windows.Forms.Padding(4)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(133, 33)
        Me.Button64.TabIndex = 67
        Me.Button64.Text = "Next >>"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.txtVehicleTripsRemarks)
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox13.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox13.TabIndex = 69
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Remarks"
        '
        'txtVehicleTripsRemarks
        '
        Me.txtVehicleTripsRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtVehicleTripsRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtVehicleTripsRemarks.Name = "txtVehicleTripsRemarks"
        Me.txtVehicleTripsRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtVehicleTripsRemarks.TabIndex = 32
        Me.txtVehicleTripsRemarks.Text = ""
        '
        'DataGridVehicleTrips
        '
        DataGridViewCellStyle93.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle93.ForeColor = System.Drawing.Color.Black
        Me.DataGridVehicleTrips.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle93
        Me.DataGridVehicleTrips.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle94.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle94.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle94.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle94.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleTrips.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle94
        Me.DataGridVehicleTrips.ColumnHeadersHeight = 120
        Me.DataGridVehicleTrips.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridVehicleTrips.Location = New System.Drawing.Point(15, 75)
        Me.DataGridVehicleTrips.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridVehicleTrips.Name = "DataGridVehicleTrips"
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle95.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle95.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle95.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle95.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleTrips.RowHeadersDefaultCellStyle = DataGridViewCellStyle95
        Me.DataGridVehicleTrips.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridVehicleTrips.RowTemplate.Height = 24
        Me.DataGridVehicleTrips.Size = New System.Drawing.Size(1170, 460)
        Me.DataGridVehicleTrips.TabIndex = 68
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.Location = New System.Drawing.Point(1040, 25)
        Me.Button66.Margin = New System.Windows.Forms.Padding(4)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(125, 32)
        Me.Button66.TabIndex = 42
        Me.Button66.Text = "Undo"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.Location = New System.Drawing.Point(720, 25)
        Me.Button69.Margin = New System.Windows.Forms.Padding(4)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(125, 32)
        Me.Button69.TabIndex = 39
        Me.Button69.Text = "Import csv"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.Location = New System.Drawing.Point(880, 25)
        Me.Button70.Margin = New System.Windows.Forms.Padding(4)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(125, 32)
        Me.Button70.TabIndex = 38
        Me.Button70.Text = "Default"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'SubModuleVehicleEF
        '
        Me.SubModuleVehicleEF.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleVehicleEF.Controls.Add(Me.TabVehicleEF)
        Me.SubModuleVehicleEF.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleVehicleEF.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEF.Name = "SubModuleVehicleEF"
        Me.SubModuleVehicleEF.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEF.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleVehicleEF.TabIndex = 3
        Me.SubModuleVehicleEF.Text = "Vehicle Emissions"
        '
        'TabVehicleEF
        '
        Me.TabVehicleEF.Controls.Add(Me.SubModuleVehicleEFAnnual)
        Me.TabVehicleEF.Controls.Add(Me.SubModuleVehicleEFSummer)
        Me.TabVehicleEF.Controls.Add(Me.SubModuleVehicleEFWinter)
        Me.TabVehicleEF.Location = New System.Drawing.Point(0, 4)
        Me.TabVehicleEF.Margin = New System.Windows.Forms.Padding(4)
        Me.TabVehicleEF.Name = "TabVehicleEF"
        Me.TabVehicleEF.SelectedIndex = 0
        Me.TabVehicleEF.Size = New System.Drawing.Size(1200, 673)
        Me.TabVehicleEF.TabIndex = 2
        '
        'SubModuleVehicleEFAnnual
        '
        Me.SubModuleVehicleEFAnnual.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleVehicleEFAnnual.Controls.Add(Me.Button2)
        Me.SubModuleVehicleEFAnnual.Controls.Add(Me.Button3)
        Me.SubModuleVehicleEFAnnual.Controls.Add(Me.GroupBox15)
        Me.SubModuleVehicleEFAnnual.Controls.Add(Me.Button4)
        Me.SubModuleVehicleEFAnnual.Controls.Add(Me.Button5)
        Me.SubModuleVehicleEFAnnual.Controls.Add(Me.Button6)
        Me.SubModuleVehicleEFAnnual.Controls.Add(Me.DataGridVehicleEFAnnual)
        Me.SubModuleVehicleEFAnnual.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleVehicleEFAnnual.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEFAnnual.Name = "SubModuleVehicleEFAnnual"
        Me.SubModuleVehicleEFAnnual.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEFAnnual.Size = New System.Drawing.Size(1192, 643)
        Me.SubModuleVehicleEFAnnual.TabIndex = 3
        Me.SubModuleVehicleEFAnnual.Text = "Annual"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Orange
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(1050, 530)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(133, 33)
        Me.Button2.TabIndex = 73
        Me.Button2.Text = "Next >>"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Orange
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(900, 530)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(133, 33)
        Me.Button3.TabIndex = 72
        Me.Button3.Text = "<< Previous"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.txtVehicleEFAnnualRemarks)
        Me.GroupBox15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox15.Location = New System.Drawing.Point(15, 560)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox15.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox15.TabIndex = 74
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Remarks"
        '
        'txtVehicleEFAnnualRemarks
        '
        Me.txtVehicleEFAnnualRemarks.Location = New System.Drawing.Point(15, 15)
    End Sub

End Class
